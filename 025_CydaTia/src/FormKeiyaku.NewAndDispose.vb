Option Explicit On
Option Strict Off

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormKeiyaku
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent のみ。コントロールを触るのは Load 以降。
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Designer components are released only when disposing is True, meaning an explicit
            ' Dispose or Close rather than finalization; components stays Nothing when the
            ' designer created none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base Form clean up its own handles even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer


End Class
