' Computes a bottom margin at report start so that exactly one page header, detail and footer fit
' on a page, and calls SeikyuKagamiDataRead once. The FetchData handler keeps the data stream open
' until both KaigoIdx and KunrenIdx reach the lengths of their record arrays, and it counts PageNo
' as it goes. The page-header and detail Format handlers each pass this report object to a shared
' formatting routine. The ActiveReports engine raises these events, and ReportStart runs before
' any row is fetched.
Imports DataDynamics.ActiveReports

Partial Public Class AReportSJ111
	Inherits DataDynamics.ActiveReports.ActiveReport

#Region "Windows フォーム デザイナで必要です。"

    ''' <summary>
    ''' The section fields are declared WithEvents so that the Handles PageHeader.Format clause
    ''' below can bind to them; without WithEvents that handler would not compile.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents Label20 As DataDynamics.ActiveReports.Label
    Private WithEvents Label21 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' fldJgyNo_01 to _10, and the later numbered series fldYear2_, fldMonth2_ and fldSeikyuSumH1_,
    ''' are separate controls rather than an array, so any code that fills them must address each
    ''' one by name.
    ''' </summary>
    Private WithEvents fldJgyNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNo_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label22 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyPostCD As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label26 As DataDynamics.ActiveReports.Label
    Private WithEvents Label27 As DataDynamics.ActiveReports.Label
    Private WithEvents Label28 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label29 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label30 As DataDynamics.ActiveReports.Label
    Private WithEvents fldDay1 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label31 As DataDynamics.ActiveReports.Label
    Private WithEvents Label50 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents Label23 As DataDynamics.ActiveReports.Label
    Private WithEvents Label24 As DataDynamics.ActiveReports.Label
    Private WithEvents Label32 As DataDynamics.ActiveReports.Label
    Private WithEvents Label33 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSyucyouMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyAddress As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyTelephone As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label25 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyKanrisyaMei As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label17 As DataDynamics.ActiveReports.Label
    Private WithEvents fldYear2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldYear2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label18 As DataDynamics.ActiveReports.Label
    Private WithEvents fldMonth2_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldMonth2_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label19 As DataDynamics.ActiveReports.Label
    Private WithEvents Label4 As DataDynamics.ActiveReports.Label
    Private WithEvents Label58 As DataDynamics.ActiveReports.Label
    Private WithEvents Label59 As DataDynamics.ActiveReports.Label
    Private WithEvents Label5 As DataDynamics.ActiveReports.Label
    Private WithEvents Label6 As DataDynamics.ActiveReports.Label
    Private WithEvents Label7 As DataDynamics.ActiveReports.Label
    Private WithEvents Label8 As DataDynamics.ActiveReports.Label
    Private WithEvents Label9 As DataDynamics.ActiveReports.Label
    Private WithEvents Label10 As DataDynamics.ActiveReports.Label
    Private WithEvents Label11 As DataDynamics.ActiveReports.Label
    Private WithEvents fldSeikyuSumH1_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldSeikyuSumH1_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
#End Region

	'**********************************************************************
	'*                              介護予防サービス・支援計画書以外
	'**********************************************************************

	Private Sub AReportSJ111_FetchData(sender As Object, eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
		' The report ends only when both indexes equal their array lengths. If only one array is
		' exhausted, fetching continues. This handler compares the indexes but never advances
		' them. VB's And evaluates both comparisons. With two empty arrays and both indexes at 0,
		' the very first fetch sets EOF.
		If KaigoIdx = KaigoRecord.Length And KunrenIdx = KunrenRecord.Length Then
			eArgs.EOF = True
		Else
			' Each fetch that leaves EOF False adds one to PageNo, because the margin set at
			' report start leaves room for only one detail per page.
			eArgs.EOF = False
			'ページ番号
			PageNo += 1
		End If
	End Sub

    Private Sub AReportSJ111_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        '用紙高さ計算
        Dim prnHeight As Double = (Me.Document.Printer.PaperHeight) - Me.PageSettings.Margins.Top - (Me.PageHeader.Height + Me.Detail.Height + Me.PageFooter.Height)
        ' This leaves 0.01 of printable height beyond the total of the three sections, so one set
        ' fits and the next detail starts a new page. For example, paper height 11.69, top margin
        ' 0.5 and sections of 3 + 7 + 1 = 11 give prnHeight 0.19. The bottom margin is then 0.18,
        ' and the printable height is 11.01.
        Me.PageSettings.Margins.Bottom = CSng(prnHeight - 0.01)
        '請求書抬頭設定
        Call SeikyuKagamiDataRead(9, 4, 0, 0, 0)
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
		' The report is passed through its base type ActiveReport so the shared routine can work
		' on this page header.
		Dim PrtWork As ActiveReport = Me
		Call SeikyuPageHeaderFormat(PrtWork)
	End Sub

	Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
		Dim PrtWork As ActiveReport = Me
		' Detail formatting is delegated in the same way and runs once for each fetched row.
		Call SeikyuDetailFormat(PrtWork)
	End Sub
End Class
