Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AReportSJ111
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
