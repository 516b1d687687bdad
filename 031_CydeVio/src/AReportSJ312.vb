' The designer half of an ActiveReports report, with two integer fields, a flag and a 10-row
' limit; the constructor lays out the report and disposal goes to the base report.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportSJ312
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "宣言"
    Private RowNo As Integer            '行№
    Private KoBan As Integer            '項番
    Private DataNon As Boolean          'データ無しフラグ

    Private Const MAX_ROWS As Integer = 10           '一明細に表示する最大行数

#End Region

    ''' <summary>
    ''' Construction only runs the designer's layout setup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Nothing is released here.
        MyBase.Dispose(disposing)
    End Sub

    'DataDynamics ActiveReports デザイナで必要です。
End Class
