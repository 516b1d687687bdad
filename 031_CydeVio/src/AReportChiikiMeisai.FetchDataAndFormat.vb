' Fills a printed statement form, one Detail section per page, from comma-separated detail and
' summary record arrays plus a basic record array. ReportStart sets the bottom margin so only one
' header, detail and footer fit on a page, then calls MeisaiDataRead. FetchData keeps the report
' running while either record array still has unread entries. Each Detail_Format takes up to
' MeisaiRowMax detail entries and SyukeiRowMax summary entries through the shared MeisaiIdx and
' SyukeiIdx counters, and adds totals on the page where DetailNo reaches PageMax.
' PageHeader_Format counts PageNo and fills the heading on page one only, and PageFooter_Format
' prints PageNo and PageMax.
Partial Public Class AReportChiikiMeisai
    Inherits DataDynamics.ActiveReports.ActiveReport
    '地域支援事業請求書Ｄ（支給分）明細票の設定を行うクラス

    Private WithEvents fldJgyNoS_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_03 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_04 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_05 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_06 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_07 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_08 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_09 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyNoS_10 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldJgyMeiS As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label188 As DataDynamics.ActiveReports.Label
    Private WithEvents Label66 As DataDynamics.ActiveReports.Label
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    Private WithEvents fldPageCnt_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageCnt_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label184 As DataDynamics.ActiveReports.Label
    Private WithEvents fldPageNo_01 As DataDynamics.ActiveReports.TextBox
    Private WithEvents fldPageNo_02 As DataDynamics.ActiveReports.TextBox
    Private WithEvents Label185 As DataDynamics.ActiveReports.Label
    Private WithEvents CrossSectionBox1 As DataDynamics.ActiveReports.CrossSectionBox

#Region "AReportChiikiMeisai_FetchData イベント"
    '************************************************************************************************
    '*　処 理 名：データが取り込まれた時に発生します
    '*　関 数 名：AReportChiikiMeisai_FetchData() Handles AReportChiikiMeisai.FetchData
    '*　引    数：sender   : 呼び出し元のインスタンス
    '*              eArgs   : FetchEventArgs型のEOF
    '*　戻 り 値：なし
    '*　処理説明：呼び出し元：
    '************************************************************************************************
    Private Sub AReportChiikiMeisai_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        '明細データがなくなった時点で終了
        If MeisaiIdx = MeisaiRecord.Length And SyukeiIdx = SyukeiRecord.Length Then
            ' EOF is set only when both MeisaiIdx and SyukeiIdx have reached their array lengths,
            ' so pages keep coming while either list has entries left. This handler only reads the
            ' counters, so Detail_Format must advance them or the report never ends. Two empty
            ' arrays with both counters at zero end the report before any Detail is formatted.
            eArgs.EOF = True
        Else
            eArgs.EOF = False
        End If

    End Sub
#End Region

#Region "AReportChiikiMeisai_ReportStart イベント"
    '************************************************************************************************
    '*　処 理 名：レポートの処理が開始された時に発生します
    '*　関 数 名：AReportChiikiMeisai_ReportStart() Handles MyBase.ReportStart
    '*　引    数：sender   : 呼び出し元のインスタンス
    '*              e       : イベント発生時に渡される値
    '*　戻 り 値：なし
    '*　処理説明：呼び出し元：
    '************************************************************************************************
    Private Sub AReportChiikiMeisai_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim PaperHeight As Double
        Dim PaperY As Double
        Dim MeisaiY As Double
        Dim pHead As Integer
        Dim pTail As Integer

        '印刷可能エリアの高さを計算
        PaperY = Document.Printer.PaperHeight - Me.PageSettings.Margins.Top
        MeisaiY = PageHeader.Height + Detail.Height + PageFooter.Height
        ' PaperHeight is what remains below the top margin after one header, one detail and one
        ' footer. Using it, less 0.01, as the bottom margin leaves room for just one Detail per
        ' page, so DetailNo and PageNo move together. Example: paper 11.69, top 0.5 and sections
        ' totalling 10.0 give a bottom margin of 1.18.
        PaperHeight = PaperY - MeisaiY

        '改ページの制御
        Me.PageSettings.Margins.Bottom = PaperHeight - 0.01

        '請求データからサービス内容を作成する
        ' この様式に日数・処遇改善の欄は無いので、その行では改ページしない
        pHead = 99 : pTail = 99
        ' Called once at report start, before the first FetchData compares MeisaiIdx and SyukeiIdx
        ' with the array lengths.
        Call MeisaiDataRead(pHead, 13, 4, pTail)


    End Sub
#End Region

#Region "PageHeader_Format イベント"
    '************************************************************************************************
    '*　処 理 名：レポートのフォーマットが終了した時に発生します
    '*　関 数 名：PageHeader_Format() Handles PageHeader.Format
    '*　引    数：sender   : 呼び出し元のインスタンス
    '*              e       : イベント発生時に渡される値
    '*　戻 り 値：なし
    '*　処理説明：呼び出し元：
    '************************************************************************************************
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        '現在のページ数をインクリメント
        PageNo += 1

        ' PageNo was just incremented, so 1 means the first header; nothing here clears the header
        ' controls on later pages.
        If PageNo = 1 Then
            '１ページ目のみヘッダーをセット
            Dim mkNengetu As String
            Dim mstrNengetuH As String
            Dim mstrWork As String
            Dim clsComReport As New DordaVo.ClassComProc
            Dim clsReport As New YJComPreview.ClassAReportProc


            ' The year-month goes through CInt for the date conversion, so it must be numeric; the
            ' name lookups below take it as text.
            mkNengetu = KihonRecord(4)

            '市町村コード
            clsReport.StringCutSetControl("fldScyCD_", 6, KihonRecord(5), PageHeader.Controls)
            ' Positions 3–4 and 6–7 of the WaReki-formatted date are read as the year and
            ' month. These offsets depend on that format's layout, and CInt fails if they are not
            ' digits.
            mstrNengetuH = clsComReport.LongDateToString(CInt(mkNengetu), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
            ' 請求年
            clsReport.StringCutSetControl("fldYear_", 2, CInt(Mid(mstrNengetuH, 3, 2)), PageHeader.Controls)
            ' 請求月
            clsReport.StringCutSetControl("fldMonth_", 2, CInt(Mid(mstrNengetuH, 6, 2)), PageHeader.Controls)

            '受給者番号
            clsReport.StringCutSetControl("fldJkyNo_", 10, KihonRecord(7), PageHeader.Controls)
            '受給者名
            mstrWork = ""
            ' fldJidouMei shows whatever mstrWork holds after this call; emptying it first means
            ' the control gets an empty string rather than Nothing if the call leaves it unset.
            fldJkyMei.Text = ComReport.JyukyusyaMei(KihonRecord(5), KihonRecord(7), mkNengetu, mstrWork)
            fldJidouMei.Text = mstrWork

            '事業所番号(地域支援)
            clsReport.StringCutSetControl("fldJgyNoS_", 10, KihonRecord(6), PageHeader.Controls)
            fldJgyMeiS.Text = ComReport.JigyoMei(KihonRecord(6), mkNengetu)

            clsReport = Nothing
            clsComReport = Nothing

        End If


    End Sub
#End Region

#Region "Detail_Format イベント"
    '************************************************************************************************
    '*　処 理 名：レポートのフォーマットが終了した時に発生します
    '*　関 数 名：Detail_Format() Handles Detail.Format
    '*　引    数：sender   : 呼び出し元のインスタンス
    '*              e       : イベント発生時に渡される値
    '*　戻 り 値：なし
    '*　処理説明：呼び出し元：
    '************************************************************************************************
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim clsReport As YJComPreview.ClassAReportProc
        Dim i, n As Integer
        Dim ctlControl As Object
        Dim ctlDetail As DataDynamics.ActiveReports.TextBox
        Dim strWork() As String
        Dim mkNengetu As String
        Dim strIndex As String
        Dim strNengetu As String

        '現在の行番号をインクリメント
        DetailNo += 1

        '明細サービス項目をクリアする
        For Each ctlControl In Detail.Controls
            ' The Detail section is reused for every page, so each control whose name starts with
            ' fld is emptied first. Without this, rows left unfilled on a later page would show
            ' the previous page's values. Controls are handled late-bound through Object, so Name
            ' and Text are resolved at run time.
            If (Mid(ctlControl.Name, 1, 3) = "fld") Then
                ctlControl.Text = ""
            End If
        Next ctlControl

        clsReport = New YJComPreview.ClassAReportProc

        mkNengetu = KihonRecord(4)


        '明細の設定
        For i = 1 To MeisaiRowMax
            '明細件数に達していたら終了
            If MeisaiIdx = MeisaiRecord.Length Then
                ' MeisaiIdx is shared across calls, so each page resumes where the last stopped.
                ' With 10 entries and MeisaiRowMax 4, pages take entries 0–3, 4–7 and 8–9, and the
                ' last page leaves rows 3 and 4 blank.
                Exit For
            End If

            ' An empty entry still uses a row number and advances MeisaiIdx below, so it prints as
            ' a blank row rather than closing up the list.
            If MeisaiRecord(MeisaiIdx) <> "" Then
                '明細データをサービス内容に分割
                strWork = MeisaiRecord(MeisaiIdx).Split(","c)

                ' Two digits match the control names, e.g. row 3 gives fldSvcNxMei03 and the
                ' prefix fldSvcCD03_.
                strIndex = Format(i, "00")

                ctlDetail = Detail.Controls("fldSvcNxMei" & strIndex)

                ' Field 8 feeds both the name lookup and the six-character code below. Fields up
                ' to index 12 are read, so an entry with fewer than 13 fields raises an index
                ' error.
                ctlDetail.Text = ChiikiServiceName(strWork(8), mkNengetu)

                ' The font is set on every filled row, so a smaller font from an earlier page does
                ' not carry over.
                If Len(ctlDetail.Text) > 14 Then
                    ctlDetail.Font = FontGothic6
                Else
                    ctlDetail.Font = FontGothic7
                End If


                'サービスコード
                clsReport.StringCutSetControl("fldSvcCD" & strIndex & "_", 6, strWork(8), Detail.Controls)

                '単位数
                clsReport.StringCutSetControl("fldTns" & strIndex & "_", 4, strWork(9), Detail.Controls)

                '回数
                clsReport.StringCutSetControl("fldCnt" & strIndex & "_", 2, strWork(10), Detail.Controls)
                'サービス単位数
                clsReport.StringCutSetControl("fldSvcTns" & strIndex & "_", 5, strWork(11), Detail.Controls)

                ctlDetail = Detail.Controls("fldTekiyou" & strIndex)

                ctlDetail.Text = strWork(12)

            End If
            MeisaiIdx = MeisaiIdx + 1
        Next

        ' Summary rows use their own counter and limit, so one list may run out while the other
        ' continues on later pages.
        For n = 1 To SyukeiRowMax

            '集計件数に達していたら終了
            If SyukeiIdx = SyukeiRecord.Length Then
                Exit For
            End If

            If SyukeiRecord(SyukeiIdx) <> "" Then
                strWork = SyukeiRecord(SyukeiIdx).Split(","c)

                strIndex = Format(n, "00")

                'サービス種類コード
                clsReport.StringCutSetControl("fldSvcSyrCD" & strIndex & "_", 2, strWork(8), Detail.Controls)

                'サービス種類名
                ctlDetail = Detail.Controls("fldSvcSyrMei" & strIndex)
                ctlDetail.Text = ChiikiServiceName(strWork(8), mkNengetu)

                ' Here the threshold for the smaller font is 6 characters, against 14 for the
                ' detail rows.
                If Len(ctlDetail.Text) > 6 Then
                    ctlDetail.Font = FontGothic6
                Else
                    ctlDetail.Font = FontGothic7
                End If

                '回数
                clsReport.StringCutSetControl("fldSvcNis" & strIndex & "_", 2, strWork(10), Detail.Controls)

                '介護給付費単位数
                clsReport.StringCutSetControl("fldKyfTns" & strIndex & "_", 6, strWork(11), Detail.Controls)

                '単価
                strNengetu = CInt(Mid(strWork(12), 1, 2)) & Mid(strWork(12), 3, 2)
                ' strNengetu is field 12 with its first two characters passed through CInt and the
                ' next two kept as text, which drops a leading zero: 0950 becomes 950, while 1050
                ' stays 1050. Non-digits in the first two positions make CInt fail.
                clsReport.StringCutSetControl("fldTanTnk" & strIndex & "_", 4, strNengetu, Detail.Controls)

                '率
                clsReport.StringCutSetControl("fldKyfRtu" & strIndex & "_", 3, strWork(13), Detail.Controls)

                '費用総額
                clsReport.StringCutSetControl("fldHyoTtl" & strIndex & "_", 6, strWork(14), Detail.Controls)

                clsReport.StringCutSetControl("fldKyfSky" & strIndex & "_", 6, strWork(15), Detail.Controls)

                clsReport.StringCutSetControl("fldKyfRyoFtn" & strIndex & "_", 6, strWork(16), Detail.Controls)

                '決定給付費額
                clsReport.StringCutSetControl("fldDecRyoFtn" & strIndex & "_", 6, strWork(22), Detail.Controls)

                '利用者負担額
                clsReport.StringCutSetControl("fldRcpCsKyf" & strIndex & "_", 6, strWork(23), Detail.Controls)

            End If
            ' SyukeiIdx advances for every row slot, empty or not, as MeisaiIdx does above.
            SyukeiIdx = SyukeiIdx + 1

        Next

        '終了ページの時は上部項目(給付率,利用者負担額,合計）をセットする
        If DetailNo = PageMax Then

            ' DetailNo counts Detail formats, which with one Detail per page equals the page
            ' count, so these totals from KihonRecord fields 21, 22, 28 and 29 appear only on the
            ' page where it equals PageMax. If PageMax differs from the number of pages FetchData
            ' allows, no page gets them.
            clsReport.StringCutSetControl("fldKyfTnsSum_", 6, KihonRecord(21), Detail.Controls)
            clsReport.StringCutSetControl("fldHyoTtlSum_", 6, KihonRecord(22), Detail.Controls)
            clsReport.StringCutSetControl("fldDecRyoFtnSum_", 6, KihonRecord(28), Detail.Controls)   '決定給付費額(受給者負担以外)
            clsReport.StringCutSetControl("fldRcpCsKyfSum_", 6, KihonRecord(29), Detail.Controls)   '利用者負担額
        End If

        clsReport = Nothing

    End Sub
#End Region

#Region "PageFooter_Format イベント"
    '************************************************************************************************
    '*　処 理 名：各ページのフッター_Formatを設定したときに発生します
    '*　関 数 名：PageFooter_Format() Handles PageFooter.Format
    '*　引    数：sender   : 呼び出し元のインスタンス
    '*              e       : イベント発生時に渡される値
    '*　戻 り 値：なし
    '*　処理説明：呼び出し元：
    '************************************************************************************************
    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        ' PageNo was already incremented by PageHeader_Format for this page, so the footer shows
        ' the current page's number.
        Dim clsReport As New YJComPreview.ClassAReportProc

        '総ページ数
        clsReport.StringCutSetControl("fldPageCnt_", 2, PageMax, PageFooter.Controls)
        '現在のページ数
        clsReport.StringCutSetControl("fldPageNo_", 2, PageNo, PageFooter.Controls)

        clsReport = Nothing

    End Sub
#End Region


End Class
