<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AReportSJ221_02
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
