Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1301
    Inherits DataDynamics.ActiveReports.ActiveReport

    Public Sub New()
        MyBase.New()

        '
        'Windows フォーム デザイナで必要です。
        '
        InitializeComponent()

    End Sub
    'ActiveReport はコンポーネント一覧をフォームのコード クリーン アップ用に破棄するために
    'Overrides を使用します。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private Const MAX_ROWS As Long = 25

End Class
