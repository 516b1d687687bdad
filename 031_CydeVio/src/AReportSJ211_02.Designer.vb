<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ211_02
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
