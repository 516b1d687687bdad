Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ111_02
	Inherits DataDynamics.ActiveReports.ActiveReport

	#Region "ActiveReport デザイナで生成されたコード"
#End Region

#Region " ActiveReports デザイナで生成されたコード "
#End Region

End Class
