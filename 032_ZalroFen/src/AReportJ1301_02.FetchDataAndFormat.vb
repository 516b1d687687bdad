' Lays out each page as a header, a fixed block of detail rows and a footer, with row and page
' counters shared by the event handlers. ReportStart sizes the bottom margin and resets the
' counters. PageHeader_Format counts pages, Detail_Format advances RowNo before DetailFormat fills
' the row, and PageFooter_Format fills every footer. FetchData uses RowNo and DataNon to end the
' data stream.
Partial Public Class AReportJ1301_02
	Inherits DataDynamics.ActiveReports.ActiveReport

	Private WithEvents fldSK30DtD As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label113 As DataDynamics.ActiveReports.Label
	Private WithEvents Label114 As DataDynamics.ActiveReports.Label
	Private WithEvents Label115 As DataDynamics.ActiveReports.Label
	Private WithEvents Label116 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSKSanNissu As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label119 As DataDynamics.ActiveReports.Label
	Private WithEvents Label121 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSyokuTkSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label141 As DataDynamics.ActiveReports.Label
	Private WithEvents fldPageCnt As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label61 As DataDynamics.ActiveReports.Label
	Private WithEvents fldPageNo As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label62 As DataDynamics.ActiveReports.Label
	Private WithEvents Label143 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTusyoSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label144 As DataDynamics.ActiveReports.Label
	Private WithEvents Label145 As DataDynamics.ActiveReports.Label
	Private WithEvents Label146 As DataDynamics.ActiveReports.Label
	Private WithEvents Label92 As DataDynamics.ActiveReports.Label
	Private WithEvents fldHomon1USum As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label147 As DataDynamics.ActiveReports.Label
	Private WithEvents Label148 As DataDynamics.ActiveReports.Label

	Private Sub AReportJ1301_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

		'実績データなしは最終行まで出力
		If DataNon = True And RowNo = MAX_ROWS Then
			' RowNo is advanced in Detail_Format, so EOF is raised only after the row numbered
			' MAX_ROWS has been formatted.
			eArgs.EOF = True
		Else
			eArgs.EOF = False
		End If
	End Sub

	Private Sub AReportJ1301_02_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

		'ページフッタ－上部マージン下限
		Dim lPageFooterTopLimit As Double = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top _
						- (Me.PageHeader.Height + (Me.Detail.Height * 25) + Me.PageFooter.Height)

		'ページフッタ－下部マージン
		Me.PageSettings.Margins.Bottom = lPageFooterTopLimit - 0.01

		'クラス初期化
		PageNo = 0
		RowNo = 0
		DataNon = False
	End Sub

	Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
		PageNo = PageNo + 1
		' Only the first page's header runs PageHeaderFormat; later headers just increment PageNo.
		If PageNo = 1 Then
			Call PageHeaderFormat(Me)
		End If
	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
		If RowNo = MAX_ROWS Then
			' Wrapping makes RowNo the position within the current block of MAX_ROWS rows; e.g.
			' with MAX_ROWS 25, the 26th row is numbered 1.
			RowNo = 1
		Else
			RowNo = RowNo + 1
		End If

		Call DetailFormat(Me)
	End Sub

	Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
		Call PageFooterFormat(Me)
	End Sub
End Class
