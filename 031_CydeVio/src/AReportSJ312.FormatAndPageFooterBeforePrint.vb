' Lays out one ActiveReports form page by page. The page header handler bumps PageNo and fills the
' claim header only on page 1, reading KihonRecord and the office details returned by
' ComReport.JigyoInfoGet; later pages blank the boxed header fields. Each detail pass first clears
' every "fld" control, then, unless DataNon is set, numbers the row with KoBan and spreads CSVItem
' values across per-character box controls. Just before the footer prints, the footer handler
' copies the total and page-counter texts into their boxed controls.
Imports YJComPreview.ClassAReportProc
Imports DordaVo.ClassComProc
Imports DordaVo.ClassComProc.DateFormat
Imports IxtaTix.ClassComReport

Partial Public Class AReportSJ312
	Inherits DataDynamics.ActiveReports.ActiveReport

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

		'頁編集
		PageNo += 1

		Dim ap As YJComPreview.ClassAReportProc
		Dim cpc As DordaVo.ClassComProc

		cpc = New DordaVo.ClassComProc
		ap = New YJComPreview.ClassAReportProc

		'サービス提供年月
		Dim syym As String = KihonRecord(4)

		' Only the first page carries the header values. On later pages the boxed fields are
		' filled with spaces so that page 1 values do not repeat.
		If PageNo = 1 Then

			Dim dt As String
            Dim syuno() As String
			Dim pflg As Boolean

			'請求年月
            dt = cpc.LongDateToString(CInt(SeikyuBi), DateFormat.WaReki, True, False)
            ' The era date is cut at fixed positions 3, 6 and 9, two characters each, for year,
            ' month and day. CInt drops a leading zero and StrConv widens the digits, so "05"
            ' prints as a full-width 5.
            fldYear1.Text = StrConv(CInt(Mid(dt, 3, 2)), VbStrConv.Wide)
            fldMonth1.Text = StrConv(CInt(Mid(dt, 6, 2)), VbStrConv.Wide)
            fldDay1.Text = StrConv(CInt(Mid(dt, 9, 2)), VbStrConv.Wide)


            '市町村名


            pflg = True
            fldSyucyouMei.Text = SeikyuName(KihonRecord(5), pflg)

            ap.StringCutSetControl("fldJgyNo_", MAX_ROWS, KihonRecord(6), PageHeader.Controls)

            ' JigyoInfoGet gets a one-element array here, but indexes 0 to 4 are read afterwards.
            ' The array has to come back with at least five elements.
            ReDim syuno(0)

            ComReport.JigyoInfoGet(KihonRecord(6), syym, syuno)

            '郵便番号
            fldJgyPostCD.Text = syuno(0)

            '所在地
            fldJgyAddress.Text = syuno(1)

            '電話番号
            fldJgyTelephone.Text = syuno(2)

            '事業所名
            fldJgyMei.Text = syuno(3)

            '代表者名
            fldJgyKanrisyaMei.Text = syuno(4)

            'サービス提供年月(年)
			dt = cpc.LongDateToString(CInt(syym), DateFormat.WaReki, True, False)
			' The year goes in as the raw two characters and keeps its leading zero. The month
			' goes through CInt, so "05" becomes 5.
			ap.StringCutSetControl("fldYear2_", 2, Mid(dt, 3, 2), PageHeader.Controls)

			'サービス提供年月(月)
            ap.StringCutSetControl("fldMonth2_", 2, CInt(Mid(dt, 6, 2)), PageHeader.Controls)

			'合計単位数
			ap.StringCutSetControl("fldSeikyuSumH1_", 7, StrConv(KihonRecord(9), VbStrConv.Wide), PageHeader.Controls)

			'明細行数
			ap.StringCutSetControl("fldMeisaiCnt_", 3, KihonRecord(7), PageHeader.Controls)

			'地域区分
			Dim chiku As String
			chiku = ""
			chiku = ChiikiKubunMei(syym, KihonRecord(8))
			fldChiikiKbn.Text = chiku

            '単位数単価
            Dim tnk As String
            ' The first two digits lose any leading zero and the last two are appended as they
            ' are. For example, "1045" stays "1045", while "0950" becomes "950".
            tnk = CInt(Mid(KihonRecord(10), 1, 2)) & Mid(KihonRecord(10), 3, 2)
            ap.StringCutSetControl("fldTniTnk_", 4, tnk, PageHeader.Controls)

		Else
			'サービス提供年月(年)
			ap.StringCutSetControl("fldYear2_", 2, Space(2), PageHeader.Controls)
			'サービス提供年月(月)
			ap.StringCutSetControl("fldMonth2_", 2, Space(2), PageHeader.Controls)

			'合計単位数
			ap.StringCutSetControl("fldSeikyuSumH1_", 7, Space(7), PageHeader.Controls)

			'明細行数
			ap.StringCutSetControl("fldMeisaiCnt_", 3, Space(3), PageHeader.Controls)

			'地域区分
			fldChiikiKbn.Text = ""

			'単位数単価
			ap.StringCutSetControl("fldTniTnk_", 4, Space(4), PageHeader.Controls)

		End If

		ap = Nothing
		cpc = Nothing

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

		Dim ap As YJComPreview.ClassAReportProc
		Dim cpc As DordaVo.ClassComProc

        ' Every "fld" control is cleared on each pass, so a row that exits early on DataNon prints
        ' blank rather than showing the previous row's values.
        For Each obj As Object In Detail.Controls

            If Mid(obj.Name, 1, 3) = "fld" Then

                obj.Text = ""


            End If

        Next obj

		' With DataNon the row stays empty and KoBan is not advanced.
		If DataNon Then Exit Sub

		cpc = New DordaVo.ClassComProc
		ap = New YJComPreview.ClassAReportProc

		' KoBan is never reset in these handlers. It keeps counting rows across pages.
		KoBan += 1
		fldNo.Text = CStr(KoBan)

		Dim tmp As String

		'被保険者番号
		ap.StringCutSetControl("fldJkyNo_", MAX_ROWS, CSVItem(8), Detail.Controls)


		'提供開始年月
        tmp = cpc.LongDateToString(CInt(CSVItem(11)), DateFormat.WaReki, True, False)

		' The same fixed-position cut of the era date as in the header, split into two-box day,
		' month and year fields.
		ap.StringCutSetControl("fldYearD_", 2, CInt(Mid(tmp, 3, 2)), Detail.Controls)
        ap.StringCutSetControl("fldMonthD_", 2, CInt(Mid(tmp, 6, 2)), Detail.Controls)
        ap.StringCutSetControl("fldDayD_", 2, CInt(Mid(tmp, 9, 2)), Detail.Controls)

		'利用者名カナ
		fldJkyMeiKana.Text = CSVItem(9)


		'利用者名
        fldJkyMei.Text = ComReport.JyukyusyaMei(CSVItem(5), CSVItem(8), KihonRecord(4), "")

		'サービス内容
        ap.StringCutSetControl("fldSvcCD_", 6, CSVItem(12), Detail.Controls)

		'単位数
		ap.StringCutSetControl("fldTanisuD_", 4, CSVItem(13), Detail.Controls)

		'回数
		ap.StringCutSetControl("fldRcpD_", 5, CSVItem(14), Detail.Controls)

		ap = Nothing
		cpc = Nothing

    End Sub

    ''' <summary>
    ''' This runs at BeforePrint, so it copies whatever text fldSyoKei, fldPageCnt and fldPageNo
    ''' hold once the footer has been formatted.
    ''' </summary>
    Private Sub PageFooter_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.BeforePrint

		Dim ap As YJComPreview.ClassAReportProc
		ap = New YJComPreview.ClassAReportProc

        '合計
        ap.StringCutSetControl("fldRcpSumF_", 6, fldSyoKei.Text, PageFooter.Controls)

		'印字ページ数　←最後にのみ印字
        ap.StringCutSetControl("fldPageCnt_", 2, fldPageCnt.Text, PageFooter.Controls)

		'ページ番号　←最後にのみ印字
        ap.StringCutSetControl("fldPageNo_", 2, fldPageNo.Text, PageFooter.Controls)

		ap = Nothing

    End Sub

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

	End Sub

End Class
