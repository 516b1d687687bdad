Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AReportJ0301
    Inherits DataDynamics.ActiveReports.ActiveReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    'ActiveReport は Dispose をオーバーライドし、コンポーネントの一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'JJ‚Ì–‡”‚ðÝ’è
    Private Const MAX_ROWS As Long = 29

    'ActiveReports ƒfƒUƒCƒiŠÇ—‚É•K—v‚ÅŽŸ‚Ì•Ï”‚Å‚·B
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents fldDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldWDay As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKFrom As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKTime As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKIdou As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJFrom As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTo As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJTime As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJIdou As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldNinzuu As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As Label
    Private WithEvents Label30 As Label
    Private WithEvents fldBikou As DataDynamics.ActiveReports.TextBox
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJkyNo_01 As TextBox
    Private WithEvents fldJkyNo_02 As TextBox
    Private WithEvents fldJkyNo_03 As TextBox
    Private WithEvents fldJkyNo_04 As TextBox
    Private WithEvents fldJkyNo_05 As TextBox
    Private WithEvents fldJkyNo_06 As TextBox
    Private WithEvents fldJkyNo_07 As TextBox
    Private WithEvents fldJkyNo_08 As TextBox
    Private WithEvents fldJkyNo_09 As TextBox
    Private WithEvents fldJkyNo_10 As TextBox
    Private WithEvents Label3 As Label
    Private WithEvents fldJkyMei As TextBox
    Private WithEvents Label4 As Label
    Private WithEvents fldJgyNo_01 As TextBox
    Private WithEvents fldJgyNo_02 As TextBox
    Private WithEvents fldJgyNo_03 As TextBox
    Private WithEvents fldJgyNo_04 As TextBox
    Private WithEvents fldJgyNo_05 As TextBox
    Private WithEvents fldJgyNo_06 As TextBox
    Private WithEvents fldJgyNo_07 As TextBox
    Private WithEvents fldJgyNo_08 As TextBox
    Private WithEvents fldJgyNo_09 As TextBox
    Private WithEvents fldJgyNo_10 As TextBox
    Private WithEvents Label1 As Label
    Private WithEvents fldKeiyakuRyou As TextBox
    Private WithEvents Label5 As Label
    Private WithEvents fldJgyMei As TextBox
    Private WithEvents Label7 As Label
    Private WithEvents fldTopMonth As TextBox
    Private WithEvents fldTopYear As TextBox
    Private WithEvents Label9 As Label
    Private WithEvents Label10 As Label
    Private WithEvents Label11 As Label
    Private WithEvents Label13 As Label
    Private WithEvents Label14 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label16 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label18 As Label
    Private WithEvents Label19 As Label
    Private WithEvents Label20 As Label
    Private WithEvents Label21 As Label
    Private WithEvents Label22 As Label
    Private WithEvents Label23 As Label
    Private WithEvents Label24 As Label
    Private WithEvents Label25 As Label
    Private WithEvents Label26 As Label
    Private WithEvents Label27 As Label
    Private WithEvents Label28 As Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label61 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label62 As Label
    Private WithEvents Label63 As Label
    Private WithEvents fldKIdouSum As TextBox
    Private WithEvents Label64 As Label
    Private WithEvents Label65 As Label
    Private WithEvents Label66 As Label
    Private WithEvents fldJIdouSum As TextBox
    Private WithEvents Label67 As Label
    Private WithEvents Label68 As Label
    Private WithEvents Label69 As Label
    Private WithEvents Label70 As Label
    Private WithEvents Label71 As Label
    Private WithEvents fldKTimeSum1 As TextBox
    Private WithEvents Label72 As Label
    Private WithEvents Label73 As Label
    Private WithEvents Label74 As Label
    Private WithEvents fldJTimeSum1 As TextBox
    Private WithEvents Label75 As Label
    Private WithEvents Label76 As Label
    Private WithEvents Label77 As Label
    Private WithEvents Label78 As Label
    Private WithEvents Label79 As Label
    Private WithEvents Line1 As Line
    Private WithEvents Line2 As Line
    Private WithEvents Line3 As Line
    Private WithEvents Line4 As Line
    Private WithEvents Line5 As Line
    Private WithEvents Line6 As Line
    Private WithEvents Line7 As Line
    Private WithEvents Line8 As Line
    Private WithEvents Line9 As Line
    Private WithEvents Line10 As Line
    Private WithEvents Line11 As Line
    Private WithEvents Line12 As Line
    Private WithEvents Line13 As Line
    Private WithEvents Line14 As Line
    Private WithEvents Line15 As Line
    Private WithEvents Line16 As Line
    Private WithEvents Label80 As Label

End Class
