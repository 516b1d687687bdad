' Event handlers lay out an ActiveReports page with a fixed number of detail rows. ReportStart
' sizes the bottom margin and clears the shared counters. Each detail row advances RowNo, and the
' page header counts pages. FetchData ends the report only once DataNon is set and a page's last
' row is reached.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class AReportJ1001
	Inherits DataDynamics.ActiveReports.ActiveReport

	Private WithEvents Label135 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiSanY As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label136 As DataDynamics.ActiveReports.Label
	Private WithEvents Label137 As DataDynamics.ActiveReports.Label
	Private WithEvents Label138 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiSanM As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label139 As DataDynamics.ActiveReports.Label
	Private WithEvents fldTSTaiSanD As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label140 As DataDynamics.ActiveReports.Label
	Private WithEvents fldJikatuKrSum As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label141 As DataDynamics.ActiveReports.Label

	Private Sub AReportJ1001_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) _
					Handles Me.FetchData

		' Ending only when RowNo equals MAX_ROWS fills out the final page with rows after the data
		' has run out.
		If (DataNon And RowNo = MAX_ROWS) Then
			eArgs.EOF = True
		Else
			eArgs.EOF = False
		End If

	End Sub

	Private Sub AReportJ1001_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) _
					Handles Me.ReportStart

		'高さの設定
		Dim lngTopMargin As Double = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top
		' The height left after the header, MAX_ROWS details and the footer becomes the bottom
		' margin. For example, 10.5 usable minus (1 + 20×0.25 + 1) gives 3.5, set as 3.49.
		Dim lngMargin As Double = lngTopMargin - (Me.PageHeader.Height + Me.Detail.Height * MAX_ROWS + Me.PageFooter.Height)

		Me.PageSettings.Margins.Bottom = lngMargin - 0.01

		'各種カウンタのクリア
		PageNo = 0
		RowNo = 0
		DataNon = False

	End Sub

	Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) _
					Handles PageHeader.Format

		PageNo = PageNo + 1

		' The print-date setup runs only on page 1.
		If PageNo = 1 Then
			'最初のページ
			'印刷日付設定
			Call PageHeaderFormat(Me)
		End If

	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) _
					Handles Detail.Format

		'罫線の処理===========================================================================
		If RowNo = MAX_ROWS Then
			RowNo = 1
		Else
			RowNo = RowNo + 1
		End If

		Call DetailFormat(Me)

	End Sub

	Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) _
					Handles PageFooter.Format

		'次ページへの繰越し項目設定
		Call PageFooterFormat(Me)

	End Sub

End Class
