' Fills a printed claim form page by page from three report events. The page-header handler counts
' pages in PageNo. On the first page only, it fills the date, office, billing-month, total, count,
' area and unit-price fields from KihonRecord and SeikyuBi; later pages get blanks of matching
' width. The detail handler clears every fld control, stops when DataNon is set, and otherwise
' numbers the row with KoBan and passes CSVItem values to StringCutSetControl, which takes a
' control-name prefix, a count, a value and a control collection. The footer feeds three summary
' field texts through the same call, and PageNo and KoBan carry state across events.
Option Strict Off
Option Explicit On

Imports DordaVo.ClassComProc
Imports YJComPreview.ClassAReportProc

Partial Public Class AReportSJ311
    Inherits DataDynamics.ActiveReports.ActiveReport

    '=========================================================================================
    '       PageHeaderプレフォーマット時イベント()
    '                                                       Ver.1.0     2007/02/09
    '=========================================================================================
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Dim strSeikyuDay As String      '請求年月日(YYMMDD)
        Dim blnTimeOver As Boolean      '時刻外フラグ

        Dim strJgyoKigoYymm As String   '事業所記号(頭5桁・月)
        Dim strChiikiKbn As String      '地域区分

        '***** ｲﾍﾞﾝﾄ内定義(End) *****

        '頁加算
        PageNo = PageNo + 1

        Dim cProc As New DordaVo.ClassComProc
        Dim Fprev As New YJComPreview.ClassAReportProc

        ''事業者記号(頭5桁＋月)
        strJgyoKigoYymm = KihonRecord(4)

        ' Only the first page carries the header values; every other page falls into the Else
        ' branch.
        If PageNo = 1 Then

            '請求日
            strSeikyuDay = cProc.LongDateToString(SeikyuBi, 2, True, False)
            ' Mid takes positions 3, 6 and 9, so the string must have a two-character gap before
            ' the year digits and separators at positions 5 and 8. CType to Integer drops a
            ' leading zero, so a month substring "02" prints as a full-width 2.
            fldYear1.Text = StrConv(CType(Mid(strSeikyuDay, 3, 2), Integer), VbStrConv.Wide)
            fldMonth1.Text = StrConv(CType(Mid(strSeikyuDay, 6, 2), Integer), VbStrConv.Wide)
            fldDay1.Text = StrConv(CType(Mid(strSeikyuDay, 9, 2), Integer), VbStrConv.Wide)

            '事業所区分
            blnTimeOver = True
            fldSyucyouMei.Text = SeikyuName(KihonRecord(5), blnTimeOver)

            'ヘッダー印刷
            Fprev.StringCutSetControl("fldJgyNo_", MAX_ROWS, KihonRecord(6), PageHeader.Controls)
            '　事業者番号兼住所
            Dim strJigyoInfo(0) As String
            ' strJigyoInfo is declared with one slot, yet indexes 0 to 4 are read below, so
            ' JigyoInfoGet must resize it to at least five entries.
            ComReport.JigyoInfoGet(KihonRecord(6), strJgyoKigoYymm, strJigyoInfo) '(0)      '事業者の郵便番号
            fldJgyPostCD.Text = strJigyoInfo(0)
            fldJgyAddress.Text = strJigyoInfo(1)
            fldJgyTelephone.Text = strJigyoInfo(2)   '事業所の電話番号
            fldJgyMei.Text = strJigyoInfo(3)         '事業所名
            fldJgyKanrisyaMei.Text = strJigyoInfo(4)

            '請求年月
            strSeikyuDay = cProc.LongDateToString(strJgyoKigoYymm, 2, True, False)
            ' The year stays a string and keeps any leading zero, while the month goes through
            ' Integer and loses it.
            Fprev.StringCutSetControl("fldYear2_", 2, Mid(strSeikyuDay, 3, 2), PageHeader.Controls)
            Fprev.StringCutSetControl("fldMonth2_", 2, CType(Mid(strSeikyuDay, 6, 2), Integer), PageHeader.Controls)

            Fprev.StringCutSetControl("fldSeikyuSumH1_", 7, StrConv(KihonRecord(9), VbStrConv.Wide), PageHeader.Controls)

            Fprev.StringCutSetControl("fldMeisaiCnt_", 3, KihonRecord(7), PageHeader.Controls)

            strChiikiKbn = ""
            ' The area name depends on both the billing month and KihonRecord(8).
            strChiikiKbn = ChiikiKubunMei(strJgyoKigoYymm, KihonRecord(8))
            fldChiikiKbn.Text = strChiikiKbn

            '単位数単価は「_」にする。社会福祉は1単位10.28→1028で保存　要注意！
            Dim strTempTax As String = CInt(Mid(KihonRecord(10), 1, 2)) & Mid(KihonRecord(10), 3, 2)
            ' The first two characters are converted through CInt, which strips a leading zero,
            ' and the last two are appended as they are. "1028" stays "1028", while "0950" would
            ' become "950" before being split over the four controls.
            Fprev.StringCutSetControl("fldTniTnk_", 4, strTempTax, PageHeader.Controls)
        Else
            '請求年月
            Fprev.StringCutSetControl("fldYear2_", 2, Space(2), PageHeader.Controls)
            ' Blanks of the same width as the first-page values overwrite what page 1 put in these
            ' controls.
            Fprev.StringCutSetControl("fldMonth2_", 2, Space(2), PageHeader.Controls)

            Fprev.StringCutSetControl("fldSeikyuSumH1_", 7, Space(7), PageHeader.Controls)

            Fprev.StringCutSetControl("fldMeisaiCnt_", 3, Space(3), PageHeader.Controls)

            ' This clear is needed because the page-1 text would otherwise stay on later pages.
            fldChiikiKbn.Text = ""

            '単位数単価
            Fprev.StringCutSetControl("fldTniTnk_", 4, Space(4), PageHeader.Controls)
        End If

        '後処理
        Fprev = Nothing
        cProc = Nothing

    End Sub

    '=========================================================================================
    '       Detail_Format()
    '                                                       Ver.1.0     2007/03/26
    '=========================================================================================
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim strYYMMDD As String     '顧客一覧(サービス提供日)  
        Dim objControl As Object
        Dim cProc As DordaVo.ClassComProc
        Dim Fprev As YJComPreview.ClassAReportProc

        'コントロール初期化
        For Each objControl In Detail.Controls
            ' Only controls whose names start with "fld" are cleared, so fixed labels keep their
            ' text. The reset runs before the DataNon check, so a row marked as finished prints
            ' empty.
            If Mid(objControl.Name, 1, 3) = "fld" Then
                objControl.Text = ""
            End If
        Next

        '業務終了マークがセットされたら、何も印字しない
        If DataNon Then
            ' Exiting here skips the KoBan increment, so blank rows do not use up a customer
            ' number.
            Exit Sub
        End If

        cProc = New DordaVo.ClassComProc
        Fprev = New YJComPreview.ClassAReportProc

        '顧客順が変わるここからスタート
        KoBan = KoBan + 1 '顧客番号をカウント

        '顧客番号
        fldNo.Text = KoBan

        '被保険者番号
        Fprev.StringCutSetControl("fldJkyNo_", MAX_ROWS, CSVItem(8), Detail.Controls)

        'サービス提供日(3,4,5)
        strYYMMDD = cProc.LongDateToString(CSVItem(11), 2, True, False)

        ''サービス提供年
        Fprev.StringCutSetControl("fldYearD_", 2, CType(Mid(strYYMMDD, 3, 2), Integer), Detail.Controls)
        'サービス提供月
        Fprev.StringCutSetControl("fldMonthD_", 2, CType(Mid(strYYMMDD, 6, 2), Integer), Detail.Controls)
        'サービス提供日
        Fprev.StringCutSetControl("fldDayD_", 2, CType(Mid(strYYMMDD, 9, 2), Integer), Detail.Controls)

        ''利用者氏名カナ(6)
        fldJkyMeiKana.Text = CSVItem(9)

        ''利用者氏名漢字(７，８)
        fldJkyMei.Text = ComReport.JyukyusyaMei(CSVItem(5), CSVItem(8), KihonRecord(4), "")

        ''サービスコード45-50
        Fprev.StringCutSetControl("fldSvcCD_", 6, CSVItem(12), Detail.Controls)

        ''算定単位数51-54
        Fprev.StringCutSetControl("fldTanisuD_", 4, CSVItem(13), Detail.Controls)

        ''回数DATA 55,56,57,58,59
        Fprev.StringCutSetControl("fldRcpD_", 5, CSVItem(14), Detail.Controls)

        '後処理
        Fprev = Nothing
        ' KoBan is never reset in this file, so numbering continues across pages.
        cProc = Nothing

    End Sub

    '=========================================================================================
    '       PageFooterビフォーフォーマット時イベント()
    '                                                       Ver.1.0     2007/02/09
    '=========================================================================================
    Private Sub PageFooter_BeforePrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.BeforePrint
        ' The footer spreads the subtotal, sheet count and page number, read from the text of
        ' fldSyoKei, fldPageCnt and fldPageNo at BeforePrint, over six-, two- and two-control
        ' groups.
        Dim Fprev As New YJComPreview.ClassAReportProc

        '小計
        Fprev.StringCutSetControl("fldRcpSumF_", 6, fldSyoKei.Text, PageFooter.Controls)

        '印刷枚数
        Fprev.StringCutSetControl("fldPageCnt_", 2, fldPageCnt.Text, PageFooter.Controls)
        '頁数
        Fprev.StringCutSetControl("fldPageNo_", 2, fldPageNo.Text, PageFooter.Controls)

        Fprev = Nothing
    End Sub
End Class
