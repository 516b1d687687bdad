' Sets up an ActiveReports report: construction runs the designer's InitializeComponent, and
' disposal is left entirely to the base report.
Option Strict Off
Option Explicit On

Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

'''<summary>
'''AReportJ1401_02 の概要の説明です。
'''</summary>
Partial Public Class AReportJ1401_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows フォーム デザイナで生成されたコード "

    'この行はコンポーネント デザイナに必要です。


    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        ' The base report is constructed first, so InitializeComponent runs on an initialized
        ' ActiveReport.
        MyBase.New()

        'フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    ' フォームは明示的にコンポーネントをクリーンアップする Dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' No cleanup of its own is added here.
        MyBase.Dispose(disposing)
    End Sub
#End Region
End Class
