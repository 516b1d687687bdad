<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ111_03
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
