' Creates an ActiveReports report that lays itself out through InitializeComponent when
' constructed, and leaves disposal entirely to the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0701_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Const MAX_ROWS As Long = 25

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
