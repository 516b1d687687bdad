' Defines an ActiveReports report; construction and disposal pass through to the base report, with
' InitializeComponent run after construction.
Option Strict Off
Option Explicit On

Imports YJComPreview
Imports YJComWait

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1401
    Inherits DataDynamics.ActiveReports.ActiveReport


#Region "プロパティ定数の定義"

    Const MAX_ROWS As Long = 25

#End Region

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base report is built first, so InitializeComponent runs on an already constructed
        ' report.
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
