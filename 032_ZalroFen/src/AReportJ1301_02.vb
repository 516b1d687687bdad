' Designer-generated ActiveReports report whose constructor builds the layout via
' InitializeComponent and whose disposal is left to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1301_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Const MAX_ROWS As Long = 25

#Region "このコードはデザイナーで必要です。"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base report is constructed first so InitializeComponent can add its sections and
        ' controls.
        MyBase.New()
        InitializeComponent()
    End Sub

    'ActiveReport はコンポーネント一覧をオーバーライドしてクリーンアップを実行します。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

#End Region
End Class
