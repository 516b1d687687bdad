' Defines an ActiveReports report whose constructor calls InitializeComponent and whose Dispose
' simply passes disposal on to the base report.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1101
    Inherits DataDynamics.ActiveReports.ActiveReport

    ''最大行数
    Private Const MAX_ROWS As Long = 31

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
