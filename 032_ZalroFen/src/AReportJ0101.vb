' Defines the ActiveReports report AReportJ0101, which builds its layout in its constructor and
' leaves all cleanup to the ActiveReport base class.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports IxtaTix.DBUtil
Imports IxtaTix.YJCommon
Imports IxtaTix.YJCommonDB
Imports DordaVo.JgyCommon
Imports DordaVo.JgyCommonDB
Imports YJComPreview.YJPreviewMgr
Imports YJComPreview.TruncReportBase
Imports YJComWait.YJWaitWnd

'''<summary>
'''AReportJ0101 の概要の説明です。
'''</summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0101
    Inherits DataDynamics.ActiveReports.ActiveReport

#Region "＜クラス内定数＞"
    Private Const MAX_ROWS As Long = 28
#End Region

    ''' <summary>
    ''' The designer's InitializeComponent runs here, so the report layout exists before any caller
    ''' runs the report.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Adds no cleanup of its own and passes disposing straight to the base class.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
