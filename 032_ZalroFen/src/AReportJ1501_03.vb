' Sets up an ActiveReports report class whose constructor builds its designed layout and which
' caps the display at 31 rows.
Imports YJComWait.c_Wait
Imports IxtaTix.c_Talralia
Imports YJComPreview.c_Preview
Imports DordaVo.c_Proc
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1501_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private Const MAX_ROWS As Long = 31											' 表示行数

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Only the base report's disposal runs here, with nothing extra released.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
