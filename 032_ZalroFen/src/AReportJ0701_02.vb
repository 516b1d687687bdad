' An ActiveReports report whose constructor runs InitializeComponent and whose disposal is left to
' the base report.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0701_02
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Const MAX_ROWS As Long = 25

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Adds no cleanup of its own; disposal goes straight to the base ActiveReport.
        MyBase.Dispose(disposing)
    End Sub

End Class
