Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ131_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReports デザイナで生成されたコード "

    'ActiveReports Designer でセクションまたはコントロールごとにコントロール インスタンスを生成します
#End Region

End Class
