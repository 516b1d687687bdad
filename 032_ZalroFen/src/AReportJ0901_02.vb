' Declares a designer-generated ActiveReports report class with a Long constant of 31, a
' constructor that builds the base report before running designer setup, and a Dispose that leaves
' all cleanup to the base report.
Imports OleDb
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0901_02
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReport Designer で生成されたコード"

#End Region

#Region " Private変数 "
    ''' <summary>１度の処理で取得できる最大ページ数</summary>
    Private Const MAX_ROWS As Long = 31
#End Region

    '''------------------------------------------------------------------------------
    ''' <summary>
    '''     初期処理  </summary>
    ''' <remarks>
    ''' </remarks>
    '''------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' Base ActiveReport construction must come first so InitializeComponent has a report
        ' object to attach its designer layout to.
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    '''------------------------------------------------------------------------------
    ''' <summary>
    '''     オブジェクトの後処理をする </summary>
    ''' <remarks>
    ''' </remarks>
    '''------------------------------------------------------------------------------
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposal happens only in the base class, with the disposing flag passed through
        ' unchanged.
        MyBase.Dispose(disposing)
    End Sub

End Class
