' Partial ActiveReports report: the constructor builds its layout through InitializeComponent, and
' disposal is handed straight to the base report.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AReportJ1601_03
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "ActiveReports 標準コード"

    Private Const MAX_ROWS As Long = 25

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' No resources of its own are released here.
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
