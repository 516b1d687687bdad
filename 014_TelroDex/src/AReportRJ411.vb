' Designer-generated ActiveReports report class, declaring a single private Boolean flag field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportRJ411
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "変数宣言"
    Private DataNon As Boolean
#End Region

End Class
