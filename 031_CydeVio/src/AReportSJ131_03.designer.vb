Partial Public Class AReportSJ131_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports Designer generated code"

    <DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
