' Designer half of an ActiveReports report class: the constructor builds the report's controls
' through InitializeComponent, and disposal passes straight to the base ActiveReport.
Imports IxtaTix.HabilPub
Imports YJComPreview.Preview
Imports DordaVo.CmnReport
Imports YJComWait.ProWaitForm

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ1301_03
    Inherits DataDynamics.ActiveReports.ActiveReport

    Const MAX_ROWS As Long = 25  '１ページ当たりの行数

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base report is constructed first, so InitializeComponent can build its controls onto
        ' it.
        MyBase.New()
        InitializeComponent()
    End Sub

    'ActiveReport overrides Dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
