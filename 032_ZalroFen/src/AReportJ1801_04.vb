' Designer-generated ActiveReports report class whose constructor builds the designed layout and
' whose disposal is left entirely to the base report.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1801_04
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ﾚｺｰﾄﾞ件数
    Private Const MAX_ROWS As Long = 31

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' Runs after the base report is constructed, so the designer-defined controls are added to
        ' an initialized report.
        Me.InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
