Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ121_04
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
