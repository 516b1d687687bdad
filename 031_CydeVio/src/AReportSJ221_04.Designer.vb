Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportSJ221_04
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
