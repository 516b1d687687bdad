' Designer-built ActiveReports report whose constructor calls InitializeComponent and whose
' disposal defers entirely to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1601_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'DataDynamics.ActiveReports.ActiveReport で必要です。

    Private Const MAX_ROWS As Long = 25

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' No extra cleanup happens here, so the base report releases everything.
        MyBase.Dispose(disposing)
    End Sub
End Class
