<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport

End Class
