' Report class built on ActiveReports; its constructor sets up the base report and then lays out
' its designer-defined controls.
Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0901
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Const MAX_ROWS As Long = 31

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base report must exist before InitializeComponent adds controls to it.
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
