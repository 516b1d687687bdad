<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AReportSJ211
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
