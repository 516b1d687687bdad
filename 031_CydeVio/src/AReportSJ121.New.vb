' Builds an ActiveReports report whose constructor runs InitializeComponent after base
' construction, and whose disposal defers entirely to the base report.
Imports DataDynamics.ActiveReports
Partial Public Class AReportSJ121
    Inherits ActiveReport

    <DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
