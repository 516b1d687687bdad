<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
