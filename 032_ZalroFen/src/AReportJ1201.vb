' A report class built on the ActiveReports base, with its layout set up by InitializeComponent
' and a page limit of 25 rows.
Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class AReportJ1201
    Inherits DataDynamics.ActiveReports.ActiveReport

    '----< 定数 >-----------------------------------------------------------------
    Private Const MAX_ROWS As Long = 25             '１ページの最大行数

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base report is constructed first, so it exists before InitializeComponent configures
        ' it.
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This class releases nothing of its own and leaves all cleanup to the base report.
        MyBase.Dispose(disposing)
    End Sub

End Class
