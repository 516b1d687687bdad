Imports System


Partial Public Class AReportSJ221_03
    Inherits DataDynamics.ActiveReports.ActiveReport
    'ActiveReport1 オブジェクトを継承します。
    'レポートをデザインビューで開き、標準的なテキスト ボックス (TextBox) ツール、
    'およびフィールド一覧から ActiveReports テキスト ボックス (DDActiveReports.TextBox) の
    'コントロールをドラッグして、デザイン サーフェース上にドロップします。

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Base report must exist before InitializeComponent builds the designer-defined sections.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only forwards to the base report, which releases its resources.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
