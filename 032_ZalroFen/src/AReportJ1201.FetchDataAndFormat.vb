' Drives an ActiveReports page layout that prints a fixed grid of detail rows per page.
' ReportStart sizes the bottom margin to fit one header, MAX_ROWS details and one footer, and
' resets the shared counters PageNo, RowNo and DataNon. Each format event updates those counters
' and then hands the report to ModuleJissekiReport to fill its controls. FetchData reads the same
' counters to decide when the data stream ends. As a result, the report stops only once DataNon is
' set and the current page is full.
Partial Public Class AReportJ1201
	Inherits DataDynamics.ActiveReports.ActiveReport

	Private WithEvents fldNS30DtM As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label112 As DataDynamics.ActiveReports.Label
	Private WithEvents fldNS30DtD As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label113 As DataDynamics.ActiveReports.Label
	Private WithEvents Label114 As DataDynamics.ActiveReports.Label
	Private WithEvents Label115 As DataDynamics.ActiveReports.Label
	Private WithEvents Label116 As DataDynamics.ActiveReports.Label
	Private WithEvents fldNSSanNissu As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label119 As DataDynamics.ActiveReports.Label
	Private WithEvents Label121 As DataDynamics.ActiveReports.Label
	Private WithEvents Label122 As DataDynamics.ActiveReports.Label
	Private WithEvents Label123 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSNyuSanY As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label124 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSNyuSanM As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label125 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSNyuSanD As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label126 As DataDynamics.ActiveReports.Label
	Private WithEvents Label127 As DataDynamics.ActiveReports.Label
	Private WithEvents Label128 As DataDynamics.ActiveReports.Label
	Private WithEvents Label129 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiY As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label130 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiM As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label131 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiD As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label132 As DataDynamics.ActiveReports.Label
	Private WithEvents Label133 As DataDynamics.ActiveReports.Label
	Private WithEvents Label134 As DataDynamics.ActiveReports.Label
	Private WithEvents Label135 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiSanY As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label136 As DataDynamics.ActiveReports.Label
	Private WithEvents Label137 As DataDynamics.ActiveReports.Label
	Private WithEvents Label138 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiSanM As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label139 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiSanD As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label140 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSyokuTkSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label141 As DataDynamics.ActiveReports.Label
	Private WithEvents Label143 As DataDynamics.ActiveReports.Label
	Private WithEvents Label144 As DataDynamics.ActiveReports.Label
	Private WithEvents Label145 As DataDynamics.ActiveReports.Label
	Private WithEvents Label146 As DataDynamics.ActiveReports.Label
	Private WithEvents Label103 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSisetuGaiR As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSisetuGaiT As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label61 As DataDynamics.ActiveReports.Label
	Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label62 As DataDynamics.ActiveReports.Label


	'2.固定値を設定


	'3.データ取得後のイベント
	Private Sub AReportJ1201_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
		' The data stream ends only when both conditions hold. Even after DataNon becomes True,
		' more detail records are requested until RowNo reaches MAX_ROWS, so the last page is
		' still filled to MAX_ROWS rows. RowNo here is the position of the most recently formatted
		' row.
		If DataNon = True And
			RowNo = MAX_ROWS Then
			eArgs.EOF = True
		Else
			eArgs.EOF = False
		End If
	End Sub

	'4.レポート開始時のイベント
	Private Sub AReportJ1201_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

		' The height left below the header, MAX_ROWS details and the footer becomes the bottom
		' margin, so exactly MAX_ROWS rows fit per page. For example, paper 11.69, top 0.5, header
		' 2, detail 0.3 with MAX_ROWS 20, and footer 1 gives 11.69 - 0.5 - 9 = 2.19.
		Dim hh As Double = Document.Printer.PaperHeight - PageSettings.Margins.Top - (PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height)
		' The 0.01 is taken off so the last detail row is not pushed onto a new page by rounding.
		PageSettings.Margins.Bottom = CSng(hh - 0.01)

		' The counters are reset here so that every run of the report starts from page 1, row 0
		' and no end-of-data flag.
		PageNo = 0
		RowNo = 0
		DataNon = False

	End Sub

	'5.ページヘッダーの書式設定イベント
	Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

		' PageNo counts every page header formatted, so it equals the current page number.
		PageNo = PageNo + 1
		' The shared header fill is run only on the first page.
		If PageNo = 1 Then
			ModuleJissekiReport.PageHeaderFormat(Me)
		End If

	End Sub

	'6.明細行の書式設定イベント
	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

		' RowNo wraps from MAX_ROWS back to 1, so it always holds the row's position on the
		' current page (1..MAX_ROWS). With MAX_ROWS 20, the 21st row becomes row 1 of page 2.
		If RowNo = MAX_ROWS Then
			RowNo = 1
		Else
			RowNo = RowNo + 1
		End If
		' The row position is updated before the call, so DetailFormat sees the current row's
		' RowNo.
		ModuleJissekiReport.DetailFormat(Me)

	End Sub

	'7.ページフッターの書式設定イベント
	Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
		ModuleJissekiReport.PageFooterFormat(Me)
	End Sub

End Class
