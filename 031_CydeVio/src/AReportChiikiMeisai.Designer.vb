<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AReportChiikiMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
