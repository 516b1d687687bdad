' Drives a report that fills every page with exactly MAX_ROWS detail rows. ReportStart sizes the
' bottom margin and resets the shared counters PageNo, RowNo and DataNon. Detail_Format cycles
' RowNo from 1 to MAX_ROWS, and FetchData ends the report only once DataNon is True and RowNo sits
' at MAX_ROWS, so the last page is padded to full. Filling each band is handed to
' PageHeaderFormat, DetailFormat and PageFooterFormat.
Option Strict On
Option Explicit On
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports IxtaTix.YJComFunctions


Partial Public Class AReportJ0701_02
	Inherits DataDynamics.ActiveReports.ActiveReport

	Private WithEvents fldSK30DtM As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label112 As DataDynamics.ActiveReports.Label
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

  '１頁とする時の１日のMAX行数(1日あたり)

  Private Sub AReportJ0701_02_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

    ' Stopping only at RowNo = MAX_ROWS keeps the last page full: with DataNon True and a
    ' part-filled page, rows are still fetched.
    If DataNon = True And RowNo = MAX_ROWS Then
      eArgs.EOF = True
    Else
      eArgs.EOF = False
    End If
  End Sub

	Private Sub AReportJ0701_02_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
		Dim PageHeight As Double
		'１ページの高さをセット
		PageHeight = Document.Printer.PaperHeight
		'１回にセットされる明細の分をマージンとして取得
		With PageSettings.Margins
			'（初期のマージン値）ー（データ部分のマージン分）をマージン値とする
			'→データ部分終了後にフッダーがくる．その時にデータとはフッダーとの間にできる空白分を省く
			Dim margin As Double = PageHeight - .Top -
											(PageHeader.Height + (Detail.Height * MAX_ROWS) + PageFooter.Height)
			' E.g. paper 11, top 0.5, header 1, detail 0.25 with MAX_ROWS 20, footer 1 leaves
			' margin 3.5, so Bottom becomes 3.49, just under the exact fit.
			.Bottom = CType(margin - 0.01, Single)
		End With

		' Reset before any row, since FetchData and the Format handlers read these counters from
		' the first row on.
		PageNo = 0
		RowNo = 0
		DataNon = False
	End Sub

	Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
		PageNo = PageNo + 1
		' PageHeaderFormat runs on page 1 only; later headers only advance PageNo.
		If PageNo = 1 Then
			'印刷日時制御（初版）
			PageHeaderFormat(Me)
		End If

	End Sub

	Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
		' Reaching MAX_ROWS means the previous page is full, so RowNo restarts at 1 on each page's
		' first row.
		If (RowNo = MAX_ROWS) Then
			RowNo = 1
		Else
			RowNo = RowNo + 1
		End If
		'項目セット
		DetailFormat(Me)
	End Sub

	Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
		'終計セット
		PageFooterFormat(Me)

	End Sub

End Class
