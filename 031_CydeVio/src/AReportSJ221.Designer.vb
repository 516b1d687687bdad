<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AReportSJ221
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
