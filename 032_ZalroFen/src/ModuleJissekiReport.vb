''' <summary>
''' Fills the text boxes of an ActiveReports page header, detail section and page footer from the
''' KihonRecord values and the rows that CSVReadLine loads into CSVItem. PageHeaderFormat must run
''' before the other two. It caches the billing month, Yoshiki, the month's last day and the
''' HosokuKyufu flag in module fields, resets the per-day numbering, and reads the first row.
''' DetailFormat either prints one line per calendar day or one line per row, depending on Yoshiki;
''' after each consumed row it reads the next one and keeps DataNon current. PageFooterFormat prints
''' totals from KihonRecord on page 1 only, and KeikakuPrt and JissekiPrt decide whether the K and J
''' columns are filled.
''' </summary>
Module ModuleJissekiReport

    ''' <summary>
    ''' Billing month as a six-digit yyyyMM string. The code appends "01" or a two-digit day to it
    ''' to build dates, and compares CInt of it against six-digit thresholds, so any other length
    ''' breaks those steps.
    ''' </summary>
    Private strCurMonth As String = ""
    ''' <summary>
    ''' Yoshiki code taken from KihonRecord(8). Nearly every branch in the three Format methods
    ''' tests it against fixed code lists, so adding a code means checking each of those Select Case
    ''' lists.
    ''' </summary>
    Private Yoshiki As String = ""
    ''' <summary>
    ''' Number of days in the billing month. DetailFormat uses it to leave the weekday blank on rows
    ''' past the month's end, for example rows 31 of a 30-day month.
    ''' </summary>
    Private LastDay As Integer = 0
    ''' <summary>
    ''' True only when KihonRecord(9) is "2". It gates every rate and amount column in the header,
    ''' detail and footer.
    ''' </summary>
    Private HosokuKyufu As Boolean = False
    ''' <summary>
    ''' Day value (CSVItem(10)) of the last detail row that printed data. DetailFormat compares the
    ''' next row against it to number several rows on the same day.
    ''' </summary>
    Private KeyDay As String = ""
    ''' <summary>
    ''' Position of the current row within its run of same-day rows: 1 for the first row of a day, 2
    ''' for the second, and so on.
    ''' </summary>
    Private RenBan As Integer = 0

    ''' <summary>
    ''' Formats the page header and primes the module state that DetailFormat and PageFooterFormat
    ''' rely on. It must therefore run before them for each page.
    ''' </summary>
    Public Sub PageHeaderFormat(ByRef rptMe As DataDynamics.ActiveReports.ActiveReport)

        Dim Ctl As Object
        Dim txt1 As DataDynamics.ActiveReports.TextBox
        Dim rptPrc As YJComPreview.ClassAReportProc

        ' Clearing these means a run of same-day rows that crosses a page break restarts its
        ' numbering at 1 on the new page.
        KeyDay = ""
        RenBan = 0

        '受給情報
        Dim cDsp As New DordaVo.ClassComProc
        ' Both indexes are read before anything else because every later date, threshold and
        ' format choice in this module depends on them.
        strCurMonth = KihonRecord(4)        '請求月
        Yoshiki = KihonRecord(8)            '様式

        Dim strYYYYMM As String
        ' The era-style string is cut by character position below, so the year must sit at
        ' characters 3–4 and the month at 6–7 of whatever LongDateToString returns.
        strYYYYMM = cDsp.LongDateToString(strCurMonth, DordaVo.ClassComProc.DateFormat.WaReki, True, False)

        '当月末日
        LastDay = cDsp.MonthLastDay(strCurMonth)

        ' Only "2" turns the flag on. "1" and any other value leave it False; fldHkfUmu below
        ' tells those two cases apart.
        HosokuKyufu = IIf(KihonRecord(9) = "2", True, False)

        cDsp = Nothing

        ' 情報を印字
        For Each Ctl In rptMe.Sections.Item("PageHeader").Controls
            If TypeOf Ctl Is DataDynamics.ActiveReports.TextBox Then
                txt1 = DirectCast(Ctl, DataDynamics.ActiveReports.TextBox)
                '空白に
                If Mid(txt1.Name, 1, 3) = "fld" Then
                    txt1.Text = ""
                End If

                Select Case txt1.Name
                    Case "fldJgyMei"
                        '事業種別名称
                        txt1.Text = ComReport.JigyoMei(KihonRecord(6), strCurMonth)
                    Case "fldTopYear"
                        '年
                        txt1.Text = CInt(Mid(strYYYYMM, 3, 2)).ToString
                    Case "fldTopMonth"
                        '月
                        txt1.Text = CInt(Mid(strYYYYMM, 6, 2)).ToString
                    Case "fldJkyMei"
                        '受給者氏名
                        Dim jkyNmK As String = ""
                        ' jkyNmK starts empty and is read after the call. The output depends on
                        ' whether it comes back non-empty.
                        Dim jkyNm As String = ComReport.JyukyusyaMei(KihonRecord(5), KihonRecord(7), strCurMonth, jkyNmK)
                        Select Case Yoshiki
                            Case "0801", "0901", "1001", "1101", "1201", "1501", "1801", "1802"
                                txt1.Text = jkyNm
                            Case Else
                                ' For every Yoshiki outside the list above, a non-empty jkyNmK
                                ' goes on a second line in parentheses; when it is empty only the
                                ' name prints.
                                txt1.Text = jkyNm & IIf(jkyNmK <> "", vbNewLine & "(" & jkyNmK & ")", "")
                        End Select
                    Case "fldHkfUmu"
                        '補足給付額
                        txt1.Text = IIf(HosokuKyufu, "有", IIf(KihonRecord(9) = "1", "無", ""))
                    Case "fldHkfDayTnk"
                        '日額単価
                        If HosokuKyufu = True Then
                            ' "#,##0" prints zero as "0", unlike the "#,###" boxes below, where a
                            ' zero amount becomes an empty string. CInt throws if the field is
                            ' empty while the flag is on.
                            txt1.Text = Format(CInt(KihonRecord(10)), "#,##0")
                        End If
                    Case "fldSyhBrfTnk"
                        '食費・光熱水費日額単価１
                        If HosokuKyufu = True Then
                            ' With "#,###" a value of 0 formats to an empty string, and 1500
                            ' formats to "1,500".
                            txt1.Text = Format(CInt(KihonRecord(11)), "#,###")
                        End If
                    Case "fldSyhLncTnk"
                        '食費・光熱水費日額単価２
                        If HosokuKyufu = True Then
                            txt1.Text = Format(CInt(KihonRecord(12)), "#,###")
                        End If
                    Case "fldSyhSprTnk"
                        '食費・光熱水費日額単価３
                        If HosokuKyufu = True Then
                            txt1.Text = Format(CInt(KihonRecord(13)), "#,###")
                        End If
                    Case "fldSyhDayTnk"
                        '食費・光熱水費　日額
                        If HosokuKyufu = True Then
                            txt1.Text = Format(CInt(KihonRecord(14)), "#,###")
                        End If
                    Case "fldKnsDayTnk"
                        '訪問看護　日額
                        If HosokuKyufu = True Then
                            txt1.Text = Format(CInt(KihonRecord(15)), "#,###")
                        End If
                    Case "fldKnsMonTnk"
                        '訪問看護　月額
                        If HosokuKyufu = True Then
                            txt1.Text = Format(CInt(KihonRecord(16)), "#,###")
                        End If
                    Case "fldKeiyakuRyou"
                        '契約料
                        txt1.Text = SikyuuRyouGet(strCurMonth, KihonRecord(5), KihonRecord(6), KihonRecord(7), Yoshiki)
                End Select

            End If
        Next

        '受給者番号分割表示
        rptPrc = New YJComPreview.ClassAReportProc

        ' Both calls use the same helper with a control-name prefix, the value 10 and the header's
        ' control collection, once for KihonRecord(6) and once for KihonRecord(7).
        Call rptPrc.StringCutSetControl("fldJgyNo_", 10, KihonRecord(6), rptMe.Sections.Item("PageHeader").Controls)
        Call rptPrc.StringCutSetControl("fldJkyNo_", 10, KihonRecord(7), rptMe.Sections.Item("PageHeader").Controls)

        rptPrc = Nothing

        ' Loads the first row for DetailFormat. Once DataNon is True no more rows are read here,
        ' and detail lines print without row data.
        If DataNon = False Then
            ' The same three checks follow the read in DetailFormat: no row read, CSVItem(0) equal
            ' to "3", or CSVItem(3) equal to "01" each end data output by setting DataNon.
            If CSVReadLine() = False Then
                '1行目が取得できない場合（データが１行もない）
                DataNon = True
            ElseIf CSVItem(0) = "3" Then
                'データ無し
                DataNon = True
            ElseIf CSVItem(3) = "01" Then
                'データ行でない場合は印字対象外
                DataNon = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Formats one detail line. It decides whether the current CSV row belongs on this line, fills
    ''' the day and weekday boxes, fills the data boxes from CSVItem when the row belongs, and then
    ''' reads the next row.
    ''' </summary>
    Public Sub DetailFormat(ByRef rptMe As DataDynamics.ActiveReports.ActiveReport)

        Dim Ctl As Object
        Dim txt1 As DataDynamics.ActiveReports.TextBox

        Dim cDsp As New DordaVo.ClassComProc
        Dim strWork As String = ""
        Dim strWDay As String = ""
        Dim DataShori As Boolean = False
        Dim strWork2 As String = ""
        Dim intWork As Integer = 0

        ' The listed codes use one line per calendar day, driven by RowNo, with data merged in on
        ' matching days. Every other code prints one line per CSV row, taking the day from the
        ' row.
        Select Case Yoshiki
            Case "0801", "0901", "1001", "1101", "1501", "1801"
                '行番号
                strWork = Right(Space(2) & CStr(RowNo), 2)
                ' Weekdays are only computed for real days of the month. Without this check, day
                ' 31 of a 30-day month would be passed to CDate and fail. "ddd" gives the current
                ' culture's abbreviated day name.
                If RowNo <= LastDay Then
                    '曜日
                    strWDay = Format(CDate(cDsp.LongDateToString(strCurMonth & Format(RowNo, "00"), DordaVo.ClassComProc.DateFormat.Slash, True, False)), "ddd")
                End If

                If DataNon = False Then
                    ' A row is consumed only on the line whose RowNo equals its day. This layout
                    ' therefore relies on rows arriving in ascending day order; until then the
                    ' line shows only the day and weekday.
                    If RowNo = CInt(CSVItem(10)) Then
                        DataShori = True
                    End If
                End If

            ' In this layout each line shows exactly one row, so once DataNon is True the line
            ' stays entirely blank, including its day and weekday.
            Case Else
                If DataNon = False Then
                    '行番号
                    strWork = Right(Space(2) & CStr(CInt(CSVItem(10))), 2)
                    ' When CSVItem(21) is "1" the row's day belongs to the month before the
                    ' billing month. The previous month is found by taking the first of the
                    ' billing month and subtracting one month, so a January billing month yields
                    ' December of the prior year and the weekday is looked up there.
                    If CSVItem(21) = "1" Then
                        '過年月の場合
                        '前月を求める
                        strWork2 = Format(DateAdd(DateInterval.Month, -1, CDate(cDsp.LongDateToString(strCurMonth & "01", DordaVo.ClassComProc.DateFormat.Slash, True, False))), "yyyyMM")
                        strWDay = Format(CDate(cDsp.LongDateToString(strWork2 & Format(CInt(CSVItem(10)), "00"), DordaVo.ClassComProc.DateFormat.Slash, True, False)), "ddd")
                    Else
                        '通常（請求月のデータ）
                        strWDay = Format(CDate(cDsp.LongDateToString(strCurMonth & Format(CInt(CSVItem(10)), "00"), DordaVo.ClassComProc.DateFormat.Slash, True, False)), "ddd")
                    End If
                    ' Always set here while data remains, so every line of this layout consumes
                    ' one row and triggers the read at the end of the method.
                    DataShori = True
                End If

        End Select

        cDsp = Nothing

        ' The Detail controls are reused for every line, so each "fld" box is emptied first and
        ' then refilled for this line only.
        For Each Ctl In rptMe.Sections.Item("Detail").Controls
            If TypeOf Ctl Is DataDynamics.ActiveReports.TextBox Then
                txt1 = DirectCast(Ctl, DataDynamics.ActiveReports.TextBox)
                '空白に
                If Mid(txt1.Name, 1, 3) = "fld" Then
                    txt1.Text = ""
                End If

                Select Case txt1.Name
                    ' Day and weekday are filled even when DataShori is False. This gives the
                    ' fixed-day layout its empty calendar lines.
                    Case "fldDay"
                        txt1.Text = strWork
                    Case "fldWDay"
                        txt1.Text = strWDay
                End Select

                ' All remaining boxes come from the current row, so they are filled only when this
                ' line consumed it.
                If DataShori = True Then
                    Select Case txt1.Name
                        ' The first row of a day prints no number here. Only from the second
                        ' same-day row on does it get MaruSuujiSet(RenBan), and the first row is
                        ' handled by the lookahead after the next read.
                        Case "fldNo"
                            ' KeyDay holds the previous data row's day. Because it is compared
                            ' before being updated on the next statement, this tells whether the
                            ' current row continues that day's run.
                            If KeyDay = CSVItem(10) Then
                                RenBan = RenBan + 1
                                txt1.Text = MaruSuujiSet(RenBan)
                            Else
                                ' A new day, or the first row after a page header reset, starts a
                                ' new run at 1 without printing a number.
                                RenBan = 1
                            End If
                            KeyDay = CSVItem(10)
                        Case "fldSrvMei"
                            ' CSVItem(14) equal to "1" overrides the code lookup entirely.
                            ' Otherwise the first three characters of CSVItem(12) pick the label,
                            ' and unknown prefixes give an empty label.
                            If CSVItem(14) = "1" Then
                                strWork2 = "運転"
                            Else
                                Select Case Mid(CSVItem(12), 1, 3)
                                    Case "111"
                                        strWork2 = "身体"
                                    Case "112"
                                        strWork2 = "家事"
                                    Case "113"
                                        strWork2 = "通院(伴う)"
                                    Case "114"
                                        strWork2 = "通院(伴ず)"
                                    Case "115"
                                        strWork2 = "乗降"
                                    Case "151"
                                        strWork2 = "同行(伴う)"
                                    Case "152"
                                        strWork2 = "同行(伴ず)"
                                    Case Else
                                        strWork2 = ""
                                End Select
                                ' The suffix is appended on a new line even when the label above
                                ' is empty, in which case the box starts with a line break.
                                Select Case CSVItem(13)
                                    Case "12"
                                        ' The suffix text for "12" depends on whether the billing
                                        ' month is on or after the threshold month in the
                                        ' comparison.
                                        If CInt(strCurMonth) >= 201404 Then
                                            strWork2 = strWork2 & vbNewLine & "(基礎等)"
                                        Else
                                            strWork2 = strWork2 & vbNewLine & "(３級)"
                                        End If
                                    Case "13"
                                        strWork2 = strWork2 & vbNewLine & "(重訪)"
                                End Select
                            End If
                            txt1.Text = strWork2
                        Case "fldKFrom"
                            If CSVItem(15) <> "" And KeikakuPrt = True Then
                                ' Turns an hhmm string into a right-aligned time: "0930" gives "
                                ' 9:30", and "1405" gives "14:05". The hour part goes through
                                ' CInt, so a non-numeric value throws.
                                txt1.Text = Right(Space(2) & CStr(CInt(Left(CSVItem(15), 2))), 2) & ":" & Right(CSVItem(15), 2)
                            End If
                        Case "fldJFrom"
                            If CSVItem(15) <> "" Then
                                ' For the listed codes, start times need JissekiPrt. For every
                                ' other Yoshiki the J start time prints whenever the field is
                                ' non-empty.
                                Select Case Yoshiki
                                    Case "0101", "0201", "0301", "0501", "1802", "1901"
                                        If JissekiPrt = True Then
                                            txt1.Text = Right(Space(2) & CStr(CInt(Left(CSVItem(15), 2))), 2) & ":" & Right(CSVItem(15), 2)
                                        End If
                                    Case Else
                                        txt1.Text = Right(Space(2) & CStr(CInt(Left(CSVItem(15), 2))), 2) & ":" & Right(CSVItem(15), 2)
                                End Select
                            End If
                        Case "fldKTo"
                            If CSVItem(16) <> "" And KeikakuPrt = True Then
                                txt1.Text = Right(Space(2) & CStr(CInt(Left(CSVItem(16), 2))), 2) & ":" & Right(CSVItem(16), 2)
                            End If
                        Case "fldJTo"
                            If CSVItem(16) <> "" Then
                                ' Same rule as the J start time: the listed codes need JissekiPrt
                                ' and others print unconditionally.
                                Select Case Yoshiki
                                    Case "0101", "0201", "0301", "0501", "1802", "1901"
                                        If JissekiPrt = True Then
                                            txt1.Text = Right(Space(2) & CStr(CInt(Left(CSVItem(16), 2))), 2) & ":" & Right(CSVItem(16), 2)
                                        End If
                                    Case Else
                                        txt1.Text = Right(Space(2) & CStr(CInt(Left(CSVItem(16), 2))), 2) & ":" & Right(CSVItem(16), 2)
                                End Select

                            End If
                        Case "fldKTime"
                            If CSVItem(17) <> "" And KeikakuPrt = True Then
                                ' The first two characters are the integer part and the rest the
                                ' fraction: "0150" becomes "01.50", then 1.5, which formats as
                                ' "1.5".
                                txt1.Text = Format(CSng(Mid(CSVItem(17), 1, 2) & "." & Mid(CSVItem(17), 3)), "#,##0.##")
                                ' "#,##0.##" prints zero as "0", so a zero duration is blanked
                                ' here explicitly. The "#,###" boxes need no such check because
                                ' they already format zero as empty.
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldJTime"
                            If CSVItem(17) <> "" Then
                                ' For "0302" the J duration prints without JissekiPrt; all other
                                ' codes require it.
                                If Yoshiki = "0302" Then
                                    txt1.Text = Format(CSng(Mid(CSVItem(17), 1, 2) & "." & Mid(CSVItem(17), 3)), "#,##0.##")
                                Else
                                    If JissekiPrt = True Then
                                        txt1.Text = Format(CSng(Mid(CSVItem(17), 1, 2) & "." & Mid(CSVItem(17), 3)), "#,##0.##")
                                    End If
                                End If
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKJyoko"
                            If CSVItem(18) <> "" And KeikakuPrt = True Then
                                ' "#,###" turns 0 into an empty string, so a zero count leaves the
                                ' box blank.
                                txt1.Text = Format(CInt(CSVItem(18)), "#,###")
                            End If
                        Case "fldJJyoko"
                            If CSVItem(18) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CInt(CSVItem(18)), "#,###")
                            End If
                        Case "fldKIdou"
                            If CSVItem(19) <> "" And KeikakuPrt = True Then
                                ' From the threshold month on, the value carries one integer digit
                                ' and a fraction ("15" becomes 1.5). Before it, the value is
                                ' printed as a whole number.
                                If CInt(strCurMonth) >= 200904 Then
                                    txt1.Text = Format(CSng(Mid(CSVItem(19), 1, 1) & "." & Mid(CSVItem(19), 2)), "#,##0.#")
                                    If txt1.Text = "0" Then
                                        txt1.Text = ""
                                    End If
                                Else
                                    txt1.Text = Format(CInt(CSVItem(19)), "#,###")
                                End If
                            End If
                        Case "fldJIdou"
                            If CSVItem(19) <> "" Then
                                If CInt(strCurMonth) >= 200904 Then
                                    ' Built once into strWork2 so the Yoshiki check below only
                                    ' decides whether it is shown. A zero value has already been
                                    ' blanked by this point.
                                    strWork2 = Format(CSng(Mid(CSVItem(19), 1, 1) & "." & Mid(CSVItem(19), 2)), "#,##0.#")
                                    If strWork2 = "0" Then
                                        strWork2 = ""
                                    End If
                                Else
                                    strWork2 = Format(CInt(CSVItem(19)), "#,###")
                                End If
                                ' Only "0302" bypasses JissekiPrt for this column.
                                If Yoshiki = "0302" Then
                                    txt1.Text = strWork2
                                Else
                                    If JissekiPrt = True Then
                                        txt1.Text = strWork2
                                    End If
                                End If
                            End If
                        ' Copied as-is without formatting or gating, like the other plain CSVItem
                        ' columns further down.
                        Case "fldNinzuu"
                            txt1.Text = CSVItem(20)
                        Case "fldKSogeiO"
                            If CSVItem(22) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CInt(CSVItem(22)), "#,###")
                            End If
                        Case "fldKSogeiH"
                            If CSVItem(23) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CInt(CSVItem(23)), "#,###")
                            End If
                        Case "fldJSogeiO"
                            If CSVItem(22) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CInt(CSVItem(22)), "#,###")
                            End If
                        Case "fldJSogeiH"
                            If CSVItem(23) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CInt(CSVItem(23)), "#,###")
                            End If
                        Case "fldSogeiO"
                            ' Unlike the K/J pick-up columns above, these two print whenever the
                            ' field is non-empty, regardless of KeikakuPrt and JissekiPrt.
                            If CSVItem(22) <> "" Then
                                txt1.Text = Format(CInt(CSVItem(22)), "#,###")
                            End If
                        Case "fldSogeiH"
                            If CSVItem(23) <> "" Then
                                txt1.Text = Format(CInt(CSVItem(23)), "#,###")
                            End If
                        Case "fldKHomeRk"
                            If CSVItem(24) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CSng(Mid(CSVItem(24), 1, 2) & "." & Mid(CSVItem(24), 3)), "#,##0.##")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldJHomeRk"
                            If CSVItem(24) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CSng(Mid(CSVItem(24), 1, 2) & "." & Mid(CSVItem(24), 3)), "#,##0.##")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKHomonSien"
                            If CSVItem(28) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CSng(Mid(CSVItem(28), 1, 2) & "." & Mid(CSVItem(28), 3)), "#,##0.##")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldJHomonSien"
                            If CSVItem(28) <> "" Then
                                ' Only "0501" needs JissekiPrt here; every other Yoshiki prints
                                ' the value whenever the field is non-empty.
                                If Yoshiki = "0501" Then
                                    If JissekiPrt = True Then
                                        txt1.Text = Format(CSng(Mid(CSVItem(28), 1, 2) & "." & Mid(CSVItem(28), 3)), "#,##0.##")
                                    End If
                                Else
                                    txt1.Text = Format(CSng(Mid(CSVItem(28), 1, 2) & "." & Mid(CSVItem(28), 3)), "#,##0.##")
                                End If
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldSrvJyokyo"
                            ' Single-character codes 1–8 map to fixed status texts; any other
                            ' value, including empty, gives a blank box.
                            Select Case CSVItem(37)
                                Case "1"
                                    strWork2 = "宿泊型自立訓練"
                                Case "2"
                                    strWork2 = "入院"
                                Case "3"
                                    strWork2 = "外泊"
                                Case "4"
                                    strWork2 = "入院→外泊"
                                Case "5"
                                    strWork2 = "外泊→入院"
                                Case "6"
                                    strWork2 = "入院→戻る→外泊"
                                Case "7"
                                    strWork2 = "外泊→戻る→入院"
                                Case "8"
                                    strWork2 = "欠席"
                                Case Else
                                    strWork2 = ""
                            End Select
                            txt1.Text = strWork2
                        Case "fldTeikyoKt"
                            ' Codes 1–3 map to fixed texts and anything else is blank.
                            Select Case CSVItem(35)
                                Case "1"
                                    strWork2 = "通所"
                                Case "2"
                                    strWork2 = "訪問"
                                Case "3"
                                    strWork2 = "訪問(視覚)"
                                Case Else
                                    strWork2 = ""
                            End Select
                            txt1.Text = strWork2
                        ' Two control names read the same column, so whichever of them a layout
                        ' contains shows the same value.
                        Case "fldYakanSien"
                            txt1.Text = CSVItem(38)
                        Case "fldBousai"
                            txt1.Text = CSVItem(38)
                        Case "fldNyuinSien"
                            txt1.Text = CSVItem(39)
                        Case "fldKitakuSien"
                            txt1.Text = CSVItem(41)
                        Case "fldJirituSk"
                            txt1.Text = CSVItem(43)
                        Case "fldNtKaigo"
                            txt1.Text = CSVItem(44)
                        Case "fldDonichiSien"
                            txt1.Text = CSVItem(46)
                        Case "fldNyuinGh"
                            txt1.Text = CSVItem(34)
                        Case "fldJikatuKr"
                            txt1.Text = CSVItem(26)
                        Case "fldTnkStay"
                            txt1.Text = CSVItem(27)
                        Case "fldSyokuTk"
                            txt1.Text = CSVItem(33)
                        Case "fldSisetuGai"
                            txt1.Text = CSVItem(30)
                        Case "fldSyhBrf"
                            ' The four columns from here on print raw CSV text, and only when
                            ' HosokuKyufu is set.
                            If HosokuKyufu = True Then
                                txt1.Text = CSVItem(48)
                            End If
                        Case "fldSyhLnc"
                            If HosokuKyufu = True Then
                                txt1.Text = CSVItem(49)
                            End If
                        Case "fldSyhSpr"
                            If HosokuKyufu = True Then
                                txt1.Text = CSVItem(50)
                            End If
                        Case "fldKnsDay"
                            If HosokuKyufu = True Then
                                txt1.Text = CSVItem(51)
                            End If
                        Case "fld01H", "fld02H", "fld03H", "fld04H", "fld05H", "fld06H", "fld07H", "fld08H", "fld09H", "fld10H", "fld11H", "fld12H"
                            '時間区分
                            intWork = CInt(Mid(txt1.Name, 4, 2))
                            ' Slot n reads CSVItem(n + 57), so fld01H through fld12H map to
                            ' CSVItem(58) through CSVItem(69); fld05H reads CSVItem(62).
                            Select Case CSVItem(intWork + 57)
                                Case "1"
                                    strWork2 = "早朝"
                                Case "2"
                                    strWork2 = "日中"
                                Case "3"
                                    strWork2 = "夜間"
                                Case "4"
                                    strWork2 = "深夜"
                                Case Else
                                    strWork2 = ""
                            End Select
                            txt1.Text = strWork2

                        Case "fldBikou"
                            ' When the flag is "1" a fixed text replaces the free text in
                            ' CSVItem(36). For "1801" that text appears only from the threshold
                            ' month on; before that the box stays blank.
                            If CSVItem(32) = "1" Then
                                If Yoshiki = "1801" Then
                                    If CInt(strCurMonth) >= 201404 Then
                                        txt1.Text = "自立生活へ向けた支援を実施"
                                    End If
                                Else
                                    txt1.Text = "地域移行へ向けた支援を実施"
                                End If
                            Else
                                txt1.Text = CSVItem(36)
                            End If

                    End Select
                End If

            End If

        Next

        ' Runs only when this line consumed a row, so in the fixed-day layout an unmatched row
        ' waits for its own day's line.
        If DataShori = True Then
            '次のデータを読み込み
            If CSVReadLine() = False Then
                '1行目が取得できない場合（データが１行もない）
                DataNon = True
            ElseIf CSVItem(0) = "3" Then
                'データ無し
                DataNon = True
            ElseIf CSVItem(3) = "01" Then
                'データ行でない場合は印字対象外
                DataNon = True
            End If

            If DataNon = False Then
                Select Case Yoshiki
                    Case "0101", "0201", "0301", "0302", "1901"
                        ' Lookahead for the listed codes: if the row just read has the same day as
                        ' the run that began on this line (RenBan still 1), the line now being
                        ' formatted gets its number 1 after all. This way the first row of a run
                        ' is numbered only when a second row follows.
                        If RenBan = 1 And KeyDay = CSVItem(10) Then
                            ' The detail control is fetched by name because txt1 still points to
                            ' the last control from the loop above.
                            txt1 = DirectCast(rptMe.Sections.Item("Detail").Controls.Item("fldNo"), DataDynamics.ActiveReports.TextBox)
                            txt1.Text = MaruSuujiSet(RenBan)
                        End If
                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Formats the page footer. It prints totals and dates from KihonRecord on page 1 only, using
    ''' the Yoshiki, billing month and HosokuKyufu values cached by PageHeaderFormat.
    ''' </summary>
    Public Sub PageFooterFormat(ByRef rptMe As DataDynamics.ActiveReports.ActiveReport)

        Dim Ctl As Object
        Dim txt1 As DataDynamics.ActiveReports.TextBox
        Dim strWork As String = ""
        Dim intWork As Integer = 0
        Dim font1 As System.Drawing.Font
        Dim cDsp As New DordaVo.ClassComProc

        'フッダー情報を印字
        For Each Ctl In rptMe.Sections.Item("PageFooter").Controls
            If TypeOf Ctl Is DataDynamics.ActiveReports.TextBox Then
                txt1 = DirectCast(Ctl, DataDynamics.ActiveReports.TextBox)
                ' fldPageCnt and fldPageNo are excluded from clearing, so whatever those boxes
                ' receive elsewhere is not wiped by this method.
                If Mid(txt1.Name, 1, 3) = "fld" And txt1.Name <> "fldPageCnt" And txt1.Name <> "fldPageNo" Then
                    '空白に
                    txt1.Text = ""
                End If

                ' Every page after the first keeps all other "fld" boxes blank, because they were
                ' just cleared and nothing refills them.
                If PageNo = 1 Then
                    '１ページ目の出力
                    Select Case txt1.Name
                        Case "fldKTime100Sum1"
                            If KihonRecord(17) <> "" Then
                                ' Totals use three integer digits: "01250" becomes "012.50", then
                                ' 12.5, which prints as "12.5" with the one-decimal format.
                                txt1.Text = Format(CSng(Mid(KihonRecord(17), 1, 3) & "." & Mid(KihonRecord(17), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTime70Sum1"
                            If KihonRecord(18) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(18), 1, 3) & "." & Mid(KihonRecord(18), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTimeJHSum1"
                            If KihonRecord(19) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(19), 1, 3) & "." & Mid(KihonRecord(19), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTimeSum1"
                            If KihonRecord(20) <> "" And KeikakuPrt = True Then
                                ' "1802" keeps two decimals for this total; other codes round to
                                ' one.
                                If Yoshiki = "1802" Then
                                    txt1.Text = Format(CSng(Mid(KihonRecord(20), 1, 3) & "." & Mid(KihonRecord(20), 4)), "#,##0.##")
                                Else
                                    txt1.Text = Format(CSng(Mid(KihonRecord(20), 1, 3) & "." & Mid(KihonRecord(20), 4)), "#,##0.#")
                                End If
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldJTimeSum1"
                            If KihonRecord(20) <> "" Then
                                ' For "0302" the J total prints with one decimal and no JissekiPrt
                                ' check. For other codes JissekiPrt is required, with "1802" again
                                ' using two decimals.
                                If Yoshiki = "0302" Then
                                    txt1.Text = Format(CSng(Mid(KihonRecord(20), 1, 3) & "." & Mid(KihonRecord(20), 4)), "#,##0.#")
                                Else
                                    If JissekiPrt = True Then
                                        If Yoshiki = "1802" Then
                                            txt1.Text = Format(CSng(Mid(KihonRecord(20), 1, 3) & "." & Mid(KihonRecord(20), 4)), "#,##0.##")
                                        Else
                                            txt1.Text = Format(CSng(Mid(KihonRecord(20), 1, 3) & "." & Mid(KihonRecord(20), 4)), "#,##0.#")
                                        End If
                                    End If
                                End If
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTime100Sum2"
                            If KihonRecord(21) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(21), 1, 3) & "." & Mid(KihonRecord(21), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTime70Sum2"
                            If KihonRecord(22) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(22), 1, 3) & "." & Mid(KihonRecord(22), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTimeJHSum2"
                            If KihonRecord(23) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(23), 1, 3) & "." & Mid(KihonRecord(23), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTimeSum2"
                            If KihonRecord(24) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(24), 1, 3) & "." & Mid(KihonRecord(24), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldJTimeSum2"
                            If KihonRecord(24) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(24), 1, 3) & "." & Mid(KihonRecord(24), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTime100Sum3"
                            If KihonRecord(25) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(25), 1, 3) & "." & Mid(KihonRecord(25), 4)), "#,##0.##")
                                ' Text of six or more characters, such as "123.45", swaps the
                                ' control's font for one 0.5 point smaller with the same family
                                ' and style. This runs before the zero check, so "0" never
                                ' triggers it.
                                If txt1.Text.Length >= 6 Then
                                    font1 = New System.Drawing.Font(txt1.Font.FontFamily, txt1.Font.Size - 0.5F, txt1.Font.Style)
                                    txt1.Font = font1
                                End If
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTime90Sum3"
                            If KihonRecord(26) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(26), 1, 3) & "." & Mid(KihonRecord(26), 4)), "#,##0.##")
                                If txt1.Text.Length >= 6 Then
                                    font1 = New System.Drawing.Font(txt1.Font.FontFamily, txt1.Font.Size - 0.5F, txt1.Font.Style)
                                    txt1.Font = font1
                                End If
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTimeSum3"
                            If KihonRecord(27) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(27), 1, 3) & "." & Mid(KihonRecord(27), 4)), "#,##0.##")
                                If txt1.Text.Length >= 6 Then
                                    ' These two totals shrink by a full point instead of 0.5 when
                                    ' the text reaches six characters.
                                    font1 = New System.Drawing.Font(txt1.Font.FontFamily, txt1.Font.Size - 1, txt1.Font.Style)
                                    txt1.Font = font1
                                End If
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldJTimeSum3"
                            If KihonRecord(27) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(27), 1, 3) & "." & Mid(KihonRecord(27), 4)), "#,##0.##")
                                If txt1.Text.Length >= 6 Then
                                    font1 = New System.Drawing.Font(txt1.Font.FontFamily, txt1.Font.Size - 1, txt1.Font.Style)
                                    txt1.Font = font1
                                End If
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTime100Sum4"
                            If KihonRecord(28) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(28), 1, 3) & "." & Mid(KihonRecord(28), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTime90Sum4"
                            If KihonRecord(29) <> "" Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(29), 1, 3) & "." & Mid(KihonRecord(29), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKTimeSum4"
                            If KihonRecord(30) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(30), 1, 3) & "." & Mid(KihonRecord(30), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldJTimeSum4"
                            If KihonRecord(30) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CSng(Mid(KihonRecord(30), 1, 3) & "." & Mid(KihonRecord(30), 4)), "#,##0.#")
                                If txt1.Text = "0" Then
                                    txt1.Text = ""
                                End If
                            End If
                        Case "fldKJyoko100Sum"
                            If KihonRecord(31) <> "" Then
                                ' Whole-number totals use "#,###", so a zero total prints as an
                                ' empty box and 1234 prints as "1,234".
                                txt1.Text = Format(CInt(KihonRecord(31)), "#,###")
                            End If
                        Case "fldKJyoko90Sum"
                            If KihonRecord(32) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(32)), "#,###")
                            End If
                        Case "fldKJyokoSum"
                            If KihonRecord(33) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CInt(KihonRecord(33)), "#,###")
                            End If
                        Case "fldJJyokoSum"
                            If KihonRecord(33) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CInt(KihonRecord(33)), "#,###")
                            End If
                        Case "fldKIdouSum"
                            If KihonRecord(34) <> "" And KeikakuPrt = True Then
                                ' Same threshold rule as the detail column, but with two integer
                                ' digits: "015" becomes "01.5", then 1.5.
                                If CInt(strCurMonth) >= 200904 Then
                                    txt1.Text = Format(CSng(Mid(KihonRecord(34), 1, 2) & "." & Mid(KihonRecord(34), 3)), "#,##0.#")
                                    If txt1.Text = "0" Then
                                        txt1.Text = ""
                                    End If
                                Else
                                    txt1.Text = Format(CInt(KihonRecord(34)), "#,###")
                                End If
                            End If
                        Case "fldJIdouSum"
                            If KihonRecord(34) <> "" Then
                                If CInt(strCurMonth) >= 200904 Then
                                    strWork = Format(CSng(Mid(KihonRecord(34), 1, 2) & "." & Mid(KihonRecord(34), 3)), "#,##0.#")
                                    If strWork = "0" Then
                                        strWork = ""
                                    End If
                                Else
                                    strWork = Format(CInt(KihonRecord(34)), "#,###")
                                End If
                                ' Only "0301" needs JissekiPrt for this total; other codes print
                                ' it whenever the field is non-empty.
                                If Yoshiki = "0301" Then
                                    If JissekiPrt = True Then
                                        txt1.Text = strWork
                                    End If
                                Else
                                    txt1.Text = strWork
                                End If
                            End If
                        Case "fld1Sc", "fld2Sc", "fld3Sc", "fld4Sc", "fld5Sc", "fld6Sc"
                            '指導員（常勤）
                            intWork = CInt(Mid(txt1.Name, 4, 1))
                            ' The digit in the name picks a block of four KihonRecord entries:
                            ' slot n reads index 88 + (n − 1) × 4, so fld1Sc reads 88 and fld3Sc
                            ' reads 96. The Nc, Yk and Sy cases use offsets 89, 90 and 91 in the
                            ' same block, so slot 6 covers 108 through 111.
                            intWork = 88 + ((intWork - 1) * 4)
                            If KihonRecord(intWork) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(intWork)), "#,###")
                            End If
                        Case "fld1Nc", "fld2Nc", "fld3Nc", "fld4Nc", "fld5Nc", "fld6Nc"
                            '指導員（非常勤）
                            intWork = CInt(Mid(txt1.Name, 4, 1))
                            intWork = 89 + ((intWork - 1) * 4)
                            If KihonRecord(intWork) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(intWork)), "#,###")
                            End If
                        Case "fld1Yk", "fld2Yk", "fld3Yk", "fld4Yk", "fld5Yk", "fld6Yk"
                            '訓練士等
                            intWork = CInt(Mid(txt1.Name, 4, 1))
                            intWork = 90 + ((intWork - 1) * 4)
                            If KihonRecord(intWork) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(intWork)), "#,###")
                            End If
                        Case "fld1Sy", "fld2Sy", "fld3Sy", "fld4Sy", "fld5Sy", "fld6Sy"
                            '事務員
                            intWork = CInt(Mid(txt1.Name, 4, 1))
                            intWork = 91 + ((intWork - 1) * 4)
                            If KihonRecord(intWork) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(intWork)), "#,###")
                            End If
                        Case "fldKSogeiSum"
                            If KihonRecord(35) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CInt(KihonRecord(35)), "#,###")
                            End If
                        Case "fldJSogeiSum"
                            If KihonRecord(35) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CInt(KihonRecord(35)), "#,###")
                            End If
                        Case "fldKHomeRkSum"
                            If KihonRecord(36) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CInt(KihonRecord(36)), "#,###")
                            End If
                        Case "fldJHomeRkSum"
                            If KihonRecord(36) <> "" And JissekiPrt = True Then
                                txt1.Text = Format(CInt(KihonRecord(36)), "#,###")
                            End If
                        Case "fldSanNissuSum"
                            If KihonRecord(38) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(38)), "#,###")
                            End If
                        ' Reads the same index as fldSanNissuSum, so both names show the same
                        ' total.
                        Case "fldDonichiSienSum"
                            If KihonRecord(38) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(38)), "#,###")
                            End If
                        Case "fldTusyoSum"
                            If KihonRecord(42) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(42)), "#,###")
                            End If
                        Case "fldHomon1DSum"
                            If KihonRecord(43) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(43)), "#,###")
                            End If
                        Case "fldHomon1USum"
                            If KihonRecord(44) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(44)), "#,###")
                            End If
                        Case "fldTnkStaySum"
                            If KihonRecord(45) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(45)), "#,###")
                            End If
                        Case "fldKHomonSienSum"
                            If KihonRecord(52) <> "" And KeikakuPrt = True Then
                                txt1.Text = Format(CInt(KihonRecord(52)), "#,###")
                            End If
                        Case "fldJHomonSienSum"
                            If KihonRecord(52) <> "" Then
                                If Yoshiki = "0501" Then
                                    If JissekiPrt = True Then
                                        txt1.Text = Format(CInt(KihonRecord(52)), "#,###")
                                    End If
                                Else
                                    txt1.Text = Format(CInt(KihonRecord(52)), "#,###")
                                End If
                            End If
                        Case "fldSyokuTkSum"
                            If KihonRecord(46) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(46)), "#,###")
                            End If
                        Case "fldYakanSienSum"
                            If KihonRecord(39) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(39)), "#,###")
                            End If
                        ' Shares index 39 with fldYakanSienSum.
                        Case "fldBousaiSum"
                            If KihonRecord(39) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(39)), "#,###")
                            End If
                        Case "fldNyuinSienSum"
                            If KihonRecord(48) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(48)), "#,###")
                            End If
                        Case "fldKitakuSienSum"
                            If KihonRecord(56) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(56)), "#,###")
                            End If
                        Case "fldJirituSkSum"
                            If KihonRecord(50) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(50)), "#,###")
                            End If
                        Case "fldNtKaigoSum"
                            If KihonRecord(40) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(40)), "#,###")
                            End If
                        Case "fldNyuinGhSum"
                            If KihonRecord(47) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(47)), "#,###")
                            End If
                        Case "fldJikatuKrSum"
                            If KihonRecord(51) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(51)), "#,###")
                            End If
                        Case "fldSisetuGaiT"
                            If KihonRecord(54) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(54)), "#,###")
                            End If
                        Case "fldSisetuGaiR"
                            If KihonRecord(55) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(55)), "#,###")
                            End If
                        Case "fldSyhBrfSum"
                            If HosokuKyufu = True Then
                                ' Unlike the other totals, these only check HosokuKyufu and not
                                ' whether the field is empty before CInt, so an empty value with
                                ' the flag on throws.
                                txt1.Text = Format(CInt(KihonRecord(58)), "#,###")
                            End If
                        Case "fldSyhLncSum"
                            If HosokuKyufu = True Then
                                txt1.Text = Format(CInt(KihonRecord(59)), "#,###")
                            End If
                        Case "fldSyhSprSum"
                            If HosokuKyufu = True Then
                                txt1.Text = Format(CInt(KihonRecord(60)), "#,###")
                            End If
                        Case "fldKnsDaySum"
                            If HosokuKyufu = True Then
                                txt1.Text = Format(CInt(KihonRecord(61)), "#,###")
                            End If
                        Case "fldSyhGak"
                            If HosokuKyufu = True Then
                                txt1.Text = Format(CInt(KihonRecord(62)), "#,###")
                            End If
                        Case "fldKnsGak"
                            If HosokuKyufu = True Then
                                txt1.Text = Format(CInt(KihonRecord(63)), "#,###")
                            End If
                        Case "fldJipGak"
                            If HosokuKyufu = True Then
                                txt1.Text = Format(CInt(KihonRecord(64)), "#,###")
                            End If
                        Case "fldNSKaisiY"
                            '入所開始日
                            If KihonRecord(65) <> "" Then
                                ' The year uses characters 3 to 4 of the WaReki string from
                                ' LongDateToString, the same way the header year is built.
                                strWork = cDsp.LongDateToString(KihonRecord(65), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldNSKaisiM"
                            If KihonRecord(65) <> "" Then
                                ' Month and day are cut from the raw value at characters 5–6 and
                                ' 7–8, so it must be in yyyyMMdd form; CInt drops the leading
                                ' zero, so "07" prints as "7".
                                txt1.Text = CInt(Mid(KihonRecord(65), 5, 2)).ToString
                            End If
                        Case "fldNSKaisiD"
                            If KihonRecord(65) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(65), 7, 2)).ToString
                            End If
                        Case "fldNS30DtY"
                            '入所３０日到達日
                            If KihonRecord(66) <> "" Then
                                ' Each date group below repeats the same three-part pattern: era
                                ' year from LongDateToString, then month and day cut from the raw
                                ' yyyyMMdd value.
                                strWork = cDsp.LongDateToString(KihonRecord(66), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldNS30DtM"
                            If KihonRecord(66) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(66), 5, 2)).ToString
                            End If
                        Case "fldNS30DtD"
                            If KihonRecord(66) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(66), 7, 2)).ToString
                            End If
                        Case "fldNSSanNissu"
                            If KihonRecord(67) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(67)), "#,###")
                            End If
                        Case "fldTSNyuSanY"
                            If KihonRecord(68) <> "" Then
                                strWork = cDsp.LongDateToString(KihonRecord(68), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldTSNyuSanM"
                            If KihonRecord(68) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(68), 5, 2)).ToString
                            End If
                        Case "fldTSNyuSanD"
                            If KihonRecord(68) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(68), 7, 2)).ToString
                            End If
                        Case "fldTSTaiY"
                            If KihonRecord(69) <> "" Then
                                strWork = cDsp.LongDateToString(KihonRecord(69), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldTSTaiM"
                            If KihonRecord(69) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(69), 5, 2)).ToString
                            End If
                        Case "fldTSTaiD"
                            If KihonRecord(69) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(69), 7, 2)).ToString
                            End If
                        Case "fldTSTaiSanY"
                            If KihonRecord(70) <> "" Then
                                strWork = cDsp.LongDateToString(KihonRecord(70), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldTSTaiSanM"
                            If KihonRecord(70) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(70), 5, 2)).ToString
                            End If
                        Case "fldTSTaiSanD"
                            If KihonRecord(70) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(70), 7, 2)).ToString
                            End If
                        Case "fldSKKaisiY"
                            '短期入所開始
                            If KihonRecord(71) <> "" Then
                                strWork = cDsp.LongDateToString(KihonRecord(71), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldSKKaisiM"
                            If KihonRecord(71) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(71), 5, 2)).ToString
                            End If
                        Case "fldSKKaisiD"
                            If KihonRecord(71) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(71), 7, 2)).ToString
                            End If
                        Case "fldSK30DtY"
                            If KihonRecord(72) <> "" Then
                                strWork = cDsp.LongDateToString(KihonRecord(72), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldSK30DtM"
                            If KihonRecord(72) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(72), 5, 2)).ToString
                            End If
                        Case "fldSK30DtD"
                            If KihonRecord(72) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(72), 7, 2)).ToString
                            End If
                        Case "fldSKSanNissu"
                            If KihonRecord(73) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(73)), "#,###")
                            End If
                        Case "fldTINyuSanY"
                            If KihonRecord(74) <> "" Then
                                strWork = cDsp.LongDateToString(KihonRecord(74), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldTINyuSanM"
                            If KihonRecord(74) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(74), 5, 2)).ToString
                            End If
                        Case "fldTINyuSanD"
                            If KihonRecord(74) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(74), 7, 2)).ToString
                            End If
                        Case "fldTITaiY"
                            If KihonRecord(75) <> "" Then
                                strWork = cDsp.LongDateToString(KihonRecord(75), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldTITaiM"
                            If KihonRecord(75) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(75), 5, 2)).ToString
                            End If
                        Case "fldTITaiD"
                            If KihonRecord(75) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(75), 7, 2)).ToString
                            End If
                        Case "fldTITaiSanY"
                            If KihonRecord(76) <> "" Then
                                strWork = cDsp.LongDateToString(KihonRecord(76), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                                txt1.Text = CInt(Mid(strWork, 3, 2)).ToString
                            End If
                        Case "fldTITaiSanM"
                            If KihonRecord(76) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(76), 5, 2)).ToString
                            End If
                        Case "fldTITaiSanD"
                            If KihonRecord(76) <> "" Then
                                txt1.Text = CInt(Mid(KihonRecord(76), 7, 2)).ToString
                            End If
                        ' Reads the same index as fldKSogeiSum and fldJSogeiSum but without the
                        ' KeikakuPrt or JissekiPrt gate.
                        Case "fldSogeiSum"
                            If KihonRecord(35) <> "" Then
                                txt1.Text = Format(CInt(KihonRecord(35)), "#,###")
                            End If

                    End Select

                End If

            End If

        Next

        ' cDsp is kept for the whole loop because several date cases call LongDateToString; it is
        ' dropped only once all controls are done.
        cDsp = Nothing

    End Sub

End Module
