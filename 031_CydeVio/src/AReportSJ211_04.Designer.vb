<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AReportSJ211_04
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
