Partial Public Class AReportSJ111_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'create a report using the report designer
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'コンポーネント一覧をクリーンアップするために
    'Dispose をオーバーロードします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
