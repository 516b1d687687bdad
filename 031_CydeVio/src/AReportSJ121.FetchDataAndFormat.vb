' Drives one ActiveReports layout whose rows come from three record arrays rather than a bound
' data source. ReportStart sizes the bottom margin and calls MeisaiDataRead before any row is
' fetched, and FetchData ends the report once the three array indexes reach their lengths. The
' header, detail and footer Format handlers fill controls through shared helpers, using the shared
' KihonRecord values and the PageNo and DetailNo counters. PageNo is raised in the page header, so
' the footer of the same page prints the number the header already set. When TeikyoPrint is set,
' the style label is shown and several field groups are grayed out.
Option Strict Off
Option Explicit On

Partial Public Class AReportSJ121
    Inherits DataDynamics.ActiveReports.ActiveReport

    Private WithEvents fldJgyNoK_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label76 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKekka As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label77 As DataDynamics.ActiveReports.Label
    Private WithEvents fldKekkaGaku_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldKekkaGaku_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label78 As DataDynamics.ActiveReports.Label
    Private WithEvents fldJgyMeiK As DataDynamics.ActiveReports.TextBox
    Private WithEvents LabelYoshiki As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox
    Private WithEvents Label179 As DataDynamics.ActiveReports.Label
    Private WithEvents Label180 As DataDynamics.ActiveReports.Label
    Private WithEvents Label181 As DataDynamics.ActiveReports.Label
    Private WithEvents Label182 As DataDynamics.ActiveReports.Label
    Private WithEvents Label183 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Footer boxes are numbered from _01, and each group's count matches the count that
    ''' PageFooter_Format passes with the group's name prefix.
    ''' </summary>
    Private WithEvents fldTkfNgk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNgk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNis_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfNis_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfScySky_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldTkfSgk_05 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Page count and page number each use two boxes, which are filled in PageFooter_Format.
    ''' </summary>
    Private WithEvents fldPageCnt_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label184 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label185 As DataDynamics.ActiveReports.Label

	' 各セクション固有の処理

	' *****************************************************************************************
	' プロシージャ名	: AReportSJ121_FetchData
	' 機能			: このイベントは、データ・ソースで１レコードが読み込まれた後にトリガされる
	'  				  データがバインドされていない場合でもこのイベントは、詳細領域が印刷される
	'  				  前に呼ばれます

	' 返り値			: なし
	' *****************************************************************************************
	Private Sub AReportSJ121_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

		' The rows end only when all three indexes equal their array lengths. If any array still
		' has entries, EOF stays False and another detail row is formatted. This handler reads the
		' indexes without changing them.
		If NissuIdx = NissuRecord.Length And MeisaiIdx = MeisaiRecord.Length And SyukeiIdx = SyukeiRecord.Length Then
			eArgs.EOF = True
		Else
			eArgs.EOF = False
		End If

	End Sub

	' *****************************************************************************************
	' プロシージャ名	: AReportSJ121_ReportStart
	' 返り値			: なし
	' *****************************************************************************************
	Private Sub AReportSJ121_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

		'下マージンの調整
		Dim pbm As Double   'ページフッタの下部マージン

		' The bottom margin is whatever is left of the paper after the top margin and the three
		' sections. For example, paper 11.69, top 0.5 and sections totalling 10.0 give 1.19.
		pbm = Me.Document.Printer.PaperHeight - Me.PageSettings.Margins.Top - _
			 (Me.PageHeader.Height + Detail.Height + PageFooter.Height)
		' The 0.01 is taken off so that the header, detail and footer still fit on one page. In
		' the example above, the margin becomes 1.18.
		Me.PageSettings.Margins.Bottom = pbm - 0.01

		' The data is read here because ReportStart runs before the first FetchData, which checks
		' the index and length values.
		Call MeisaiDataRead(3, 13, 4, 0)

		If TeikyoPrint = True Then

			'帳票様式印刷
			LabelYoshiki.Text = "(様式第八)"

			Dim nm As String
			For i As Integer = 1 To 4
				' The format "00" turns i into 01 to 04, giving prefixes such as fldDecRyoFtn01_.
				' Each prefix covers six numbered controls in the detail section.
				nm = Format(i, "00")

				Call TextBackColorGraySet("fldDecRyoFtn" & nm & "_", 6, Detail.Controls)
				Call TextBackColorGraySet("fldRcpKigKyf" & nm & "_", 6, Detail.Controls)
				Call TextBackColorGraySet("fldRcpTkbTsh" & nm & "_", 6, Detail.Controls)
				Call TextBackColorGraySet("fldJctJosRcp" & nm & "_", 6, Detail.Controls)
			Next
			' The Sum groups are outside the loop because their names have no number.
			Call TextBackColorGraySet("fldDecRyoFtnSum_", 6, Detail.Controls)
			Call TextBackColorGraySet("fldRcpKigKyfSum_", 6, Detail.Controls)
			Call TextBackColorGraySet("fldRcpTkbTshSum_", 6, Detail.Controls)
			Call TextBackColorGraySet("fldJctJosRcpSum_", 6, Detail.Controls)


		End If

	End Sub

	' *****************************************************************************************
	' プロシージャ名	: PageHeader_Format
	' 返り値			: なし
	' *****************************************************************************************
	Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

		' The counter goes up each time a page header is formatted. PageFooter_Format then prints
		' this value, and the last value is the final page.
		PageNo = PageNo + 1

		' Only the first page's header is filled, so later pages show the header controls as they
		' were left.
		If PageNo = 1 Then

			Call MeisaiPageHeaderFormat(Me)

			' 加算項目
			fldATypGenJ.Text = IIf(KihonRecord(12) = "2", "有", "無")
			' A value of "2" shows 有 and any other value shows 無. The same rule applies to item 12
			' above.
			fldATypGenR.Text = IIf(KihonRecord(14) = "2", "有", "無")

		End If

	End Sub

	' *****************************************************************************************
	' プロシージャ名	: Detail_Format
	' 返り値			: なし
	' *****************************************************************************************
	Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

		' DetailNo counts formatted detail rows so that MeisaiDetailFormat can read the current
		' position.
		DetailNo = DetailNo + 1

		Call MeisaiDetailFormat(Me)

	End Sub

	' *****************************************************************************************
	' プロシージャ名	: PageFooter_Format
	' 返り値			: なし
	' *****************************************************************************************
	Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format
		' A new helper object is created for each footer and released at the end of the handler.
		Dim Obj As New YJComPreview.ClassAReportProc

		' Each call passes a name prefix and a control count, and the helper fills controls from
		' the prefix plus a two-digit number with the given value.
		Call Obj.StringCutSetControl("fldTkfNgk_", 4, KihonRecord(33), PageFooter.Controls)
		Call Obj.StringCutSetControl("fldTkfNis_", 2, KihonRecord(34), PageFooter.Controls)

		' With TeikyoPrint set, the five fldTkfScySky_ boxes are grayed instead of filled, to
		' match the grayed detail groups set up in ReportStart.
		If TeikyoPrint = True Then
			Call TextBackColorGraySet("fldTkfScySky_", 5, PageFooter.Controls)
		Else
			Call Obj.StringCutSetControl("fldTkfScySky_", 5, KihonRecord(35), PageFooter.Controls)
		End If

		Call Obj.StringCutSetControl("fldTkfSgk_", 5, KihonRecord(36), PageFooter.Controls)

		' PageMax is read here and not set in this class.
		Call Obj.StringCutSetControl("fldPageCnt_", 2, PageMax, PageFooter.Controls)
		Call Obj.StringCutSetControl("fldPageNo_", 2, PageNo, PageFooter.Controls)

		Obj = Nothing

	End Sub

End Class
