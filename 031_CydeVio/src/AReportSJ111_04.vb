' An ActiveReports report that calls InitializeComponent when constructed and leaves disposal
' entirely to the base report.
Partial Public Class AReportSJ111_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
