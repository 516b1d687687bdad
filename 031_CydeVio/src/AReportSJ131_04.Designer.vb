<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AReportSJ131_04
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
