<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ131
    Inherits DataDynamics.ActiveReports.ActiveReport
End Class
