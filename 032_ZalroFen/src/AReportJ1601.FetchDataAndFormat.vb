' Lays out an ActiveReports report in fixed pages of MAX_ROWS detail rows. ReportStart sizes the
' bottom margin so that exactly MAX_ROWS rows fit on a page, and resets the shared counters. The
' format events advance PageNo and RowNo and pass the report to PageHeaderFormat, DetailFormat and
' PageFooterFormat to fill the controls. FetchData reads DataNon and RowNo to decide when the
' report stops.
Option Strict Off
Option Explicit On

Imports YJCom

Partial Public Class AReportJ1601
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
	Private WithEvents Label149 As DataDynamics.ActiveReports.Label
	Private WithEvents Label150 As DataDynamics.ActiveReports.Label
	Private WithEvents Label151 As DataDynamics.ActiveReports.Label
	Private WithEvents fldSisetuGaiR As DataDynamics.ActiveReports.TextBox
	Private WithEvents fldSisetuGaiT As DataDynamics.ActiveReports.TextBox
	Private WithEvents Label153 As DataDynamics.ActiveReports.Label
	Private WithEvents Label152 As DataDynamics.ActiveReports.Label

	Private Sub AReportJ1601_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

		'データ無しの場合の対応
		If (DataNon = True And RowNo = MAX_ROWS) Then
			eArgs.EOF = True
		Else
			eArgs.EOF = False
		End If

	End Sub

	'---------------------------------------------------------------------
	'処理概要：レポートの開始
	'---------------------------------------------------------------------
	Private Sub AReportJ1601_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

		Dim H As Double

		'マージン
		H = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top
		' H is the height left below the header, MAX_ROWS details and the footer. For example,
		' paper 11.69, top 0.5, header 1, detail 0.3 × 20 rows and footer 1 give H = 3.19, so the
		' bottom margin is 3.18. The 0.01 leaves the printable area slightly taller than the rows
		' need.
		H = H - (Me.PageHeader.Height + (Me.Detail.Height * MAX_ROWS) + Me.PageFooter.Height)
		Me.PageSettings.Margins.Bottom = H - 0.01

		'項目の初期化
		PageNo = 0		                                            '頁
		RowNo = 0		                                            '行
		DataNon = False		                                        'データ無し(False:データ有り)

	End Sub

	Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

		'ページ番号印字
		PageNo = PageNo + 1

		'ページヘッダーＣ
		If PageNo = 1 Then
			PageHeaderFormat(Me)
		End If

	End Sub

	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

		'行数印字
		If RowNo = MAX_ROWS Then
			RowNo = 1
		Else
			RowNo = RowNo + 1
		End If

		'明細部
		DetailFormat(Me)

	End Sub

	Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

		'ページフッターＣ
		PageFooterFormat(Me)

	End Sub
End Class
