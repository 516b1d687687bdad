' Partial ActiveReports report class whose constructor builds its designed layout and whose
' disposal defers entirely to the base report.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1701
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region " ActiveReports Designer generated code "

    Private Const MAX_ROWS As Long = 25

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' No cleanup of its own runs here.
        MyBase.Dispose(disposing)
    End Sub

#End Region
End Class
