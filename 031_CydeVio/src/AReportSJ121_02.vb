<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ121_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "デザイナで設定された変数"
#End Region

End Class
