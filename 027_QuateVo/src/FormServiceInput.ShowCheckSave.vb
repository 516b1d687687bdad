Imports OleDb
Imports C1.Win.C1FlexGrid
Imports DordaVo

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 入力コントロールの色付けイベント（ComEvent）の添字
    ''' </summary>
    Private Enum EventIndex
        ''' <summary>
        ''' Members take consecutive values from 0 in declaration order, so ComboKeiyakuValue is 0
        ''' and GcNumFukusuValue is 13. Inserting or reordering a member shifts every index after
        ''' it.
        ''' </summary>
        ComboKeiyakuValue       '契約
        GcDateFromValue         '開始時刻
        GcDateToValue           '終了時刻
        ComboTimeFromValue      '開始時刻コンボ
        ComboTimeToValue        '終了時刻コンボ
        ComboNinmeValue         '派遣人数
        ComboHelperTypeMeiValue 'ヘルパー区分
        ComboHelperMeiValue     'ヘルパー名
        CheckIdouValue          '移動介護
        GcDateIdouFromValue     '移動開始時刻
        GcDateIdouToValue       '移動終了時刻
        CheckJougenValue        '上限管理
        CheckPreChangeValue     '変換前表示
        GcNumFukusuValue        '複数支援人数
    End Enum

    '補助レコード(T036_OyaSvcHojo)の種類
    Private Const RcdTypeService As Integer = 0     'サービス提供時間
    ''' <summary>
    ''' Each row of T036_OyaSvcHojo carries one of these types. ShowEntryService reads types 0 and
    ''' 1, SaveServiceOyaHojoData rewrites types 0 and 1, and SaveServiceUntenData writes type 2.
    ''' </summary>
    Private Const RcdTypeIdou As Integer = 1        '移動介護時間
    Private Const RcdTypeUnten As Integer = 2       '運転時間

    '対象月データの条件（strSQLWhere と同じ条件、値は ? で渡す：SQLWhereValues）
    Private Const SQLWhereParam As String = " WHERE ShikyuuKanriID = ? AND JgySvcKanriID = ? AND Month = ?"

    '=========================================================
    '機能      :SQLWhereParam の値（支給管理ID・事業所サービス管理ID・年月）に
    '　　　　　：Others を続けたパラメータ配列を返す
    '=========================================================
    Private Function SQLWhereValues(ByVal ParamArray Others() As Object) As Object()
        ' The first three values must stay in this order to match the three ? in SQLWhereParam.
        ' Placeholders appended after SQLWhereParam take the Others values in the order they are
        ' given.
        Dim Values As New System.Collections.Generic.List(Of Object)
        ' The IDs and the month are held as strings and converted with CInt here, so a non-numeric
        ' value throws before any query runs.
        Values.Add(CInt(strCurShikyuID))
        Values.Add(CInt(strSelJgSvcID))
        Values.Add(CInt(strCurMonth))
        ' With no Others this gives just the three base values. SaveSyoguKaizen passes one extra
        ' SvcDay, and InputCheck passes one value per selected day.
        Values.AddRange(Others)
        Return Values.ToArray()
    End Function

    '=========================================================
    '機能      :時刻を Jet の時刻のみの値（1899/12/30 の時分秒）にする
    '=========================================================
    Private Function JetTime(ByVal Value As Date) As Date
        ' The caller's date part is dropped so stored start and end times compare on time of day
        ' only. For example, any value at 14:30:15 becomes 1899/12/30 14:30:15, and milliseconds
        ' are lost.
        Return New Date(1899, 12, 30, Value.Hour, Value.Minute, Value.Second)
    End Function

#Region "画面表示"

    '=========================================================
    '機能      :当月のサービス実績を一覧に表示する
    '
    '返り値    :True=成功 False=失敗
    '
    '機能説明  :T031(親)ごとに１行。時間・担当者・備考はT036、
    '　　　　　：加算列はT032の加算明細から表示する。
    '　　　　　：上限管理加算と月加算(処遇改善)の行は一覧に出さず、
    '　　　　　：CheckJougenKanri.Tag と MonthKasanTani に単位数を持つ。
    '=========================================================
    Private Function ShowEntryService() As Boolean

        ' The add-on details and the auxiliary rows are loaded into memory first, and then T031 is
        ' streamed with a reader. Each parent row is matched against the two DataSets with
        ' DataView filters rather than with a query per row.
        Dim objCom As New DordaVo.ClassComProc
        Dim dr As OleDbDataReader = Nothing
        Dim dsKo As DataSet
        Dim dsHojo As DataSet
        Dim dvWork As DataView
        Dim strSQL As String
        Dim intRow As Integer
        Dim intOyaID As Integer
        Dim intLongDay As Integer
        Dim strYMD As String
        Dim intMonth As Integer
        Dim intDay As Integer
        Dim intFutari As Integer
        Dim intFukusu As Integer
        Dim intHelperID As Integer
        Dim intCol As Integer
        Dim i As Integer
        Dim CellRangeObj As C1.Win.C1FlexGrid.CellRange

        ' Cutting the row count back to the fixed header rows empties the list before it is
        ' refilled.
        FGridEntryService.Rows.Count = FGridEntryService.Rows.Fixed

        ' These values are reset before reading so that a month without an upper-limit row or a
        ' monthly add-on row leaves the box unticked and the total at zero. The loop sets them
        ' only when such rows exist.
        CheckJougenKanri.Checked = False
        CheckJougenKanri.Tag = "0"
        MonthKasanTani = 0

        '休日(サービス日)の一括クリア
        With GcCalendarService
            ' The lists of every holiday style are emptied, not only hsSvc, so days marked for a
            ' previously shown month do not stay highlighted.
            For i = 0 To .HolidayStyles.Count - 1
                .HolidayStyles(i).Holidays.Clear()
            Next i
        End With

        '加算明細
        strSQL = "SELECT OyaSvcID, AddNo, SvcCD FROM T032_KoSvc" & SQLWhereParam
        ' Only add-on rows are needed here. Base service detail rows are saved with a NULL AddNo
        ' by SaveServiceMeisaiData.
        strSQL &= " AND AddNo IS NOT NULL"
        dsKo = New DataSet
        ' A failure here returns before anything other than the cleared grid, check box and
        ' calendar has changed.
        If ComDB.DataFill(dsKo, strSQL, "KoSvc", SQLWhereValues()) = False Then
            Return False
        End If

        '提供時間・移動時間・担当者・備考
        strSQL = "SELECT * FROM T036_OyaSvcHojo" & SQLWhereParam
        ' The DataViews below sort by StartTime themselves, so the first and last rows of each
        ' view give the earliest start and the end of the latest-starting row.
        strSQL &= " ORDER BY OyaSvcID, RcdType, StartTime"
        dsHojo = New DataSet
        If ComDB.DataFill(dsHojo, strSQL, "Hojo", SQLWhereValues()) = False Then
            ' Each early exit disposes the DataSets that were already filled, because the normal
            ' disposal happens only after the loop.
            dsKo.Dispose()
            Return False
        End If

        strSQL = "SELECT * FROM T031_OyaSvc" & SQLWhereParam
        ' Rows arrive in day order, so the grid lists services chronologically. MarkKeiyakuOver
        ' relies on this order to build up usage totals row by row.
        strSQL &= " ORDER BY SvcDay, OyaSvcID"
        If ComDB.OpenReader(dr, strSQL, SQLWhereValues()) = False Then
            dsKo.Dispose()
            dsHojo.Dispose()
            Return False
        End If

        ' strCurMonth is handled as yyyyMM, so Mid from position 5 takes the last two digits. A
        ' value ending in 07 gives month 7 for the calendar holidays.
        intMonth = CInt(Mid(strCurMonth, 5))

        ' Painting of the grid and the calendar is suspended for the whole fill and resumed only
        ' after MarkKeiyakuOver has applied its styles.
        FGridEntryService.BeginUpdate()
        GcCalendarService.Redraw = False

        With FGridEntryService
            Do While dr.Read()
                intOyaID = CInt(dr("OyaSvcID"))
                intLongDay = CInt(dr("SvcDay"))

                '上限管理加算
                If CBool(objCom.DBNullToZero(dr("JougenKanri"))) Then
                    CheckJougenKanri.Checked = True
                    CheckJougenKanri.Tag = CStr(objCom.DBNullToZero(dr("KsTanisuu")))
                    Continue Do
                End If
                '月加算(処遇改善)は日付99
                If intLongDay Mod 100 = 99 Then
                    MonthKasanTani += CInt(objCom.DBNullToZero(dr("KsTanisuu")))
                    Continue Do
                End If

                .Rows.Add()
                intRow = .Rows.Count - 1
                ' The row keeps the parent ID, and the day cell keeps the yyyyMMdd number as a
                ' string. MarkKeiyakuOver reads that number back with CInt.
                .Rows(intRow).UserData = intOyaID

                'サービス提供日
                strYMD = objCom.LongDateToString(intLongDay, DordaVo.ClassComProc.DateFormat.Slash, True, False)
                .Item(intRow, EntrySvcCol.SvcDay) = strYMD
                .SetUserData(intRow, EntrySvcCol.SvcDay, CStr(intLongDay))
                CellRangeObj = .GetCellRange(intRow, EntrySvcCol.SvcDay)
                ' Only Saturday and Sunday get their own style. Other days keep the column's
                ' default look.
                Select Case Weekday(CDate(strYMD))
                    Case vbSaturday
                        CellRangeObj.Style = .Styles("Sat")
                    Case vbSunday
                        CellRangeObj.Style = .Styles("Sun")
                End Select

                ' The day is the last two digits of the yyyyMMdd number, so a SvcDay ending in 15
                ' gives 15. Together with intMonth, it adds the day to hsSvc so that every service
                ' day shows on the calendar.
                intDay = intLongDay Mod 100
                GcCalendarService.HolidayStyles("hsSvc").Holidays.Add(New GrapeCity.Win.Calendar.Holiday(intMonth, intDay))

                ' FutariFlg selects which auxiliary rows are shown. Normally these are the rows
                ' matching the parent's stored flag. With CheckPreChange ticked, the flag is
                ' forced to 0 so the pre-conversion rows are shown.
                intFutari = CInt(objCom.DBNullToZero(dr("FutariFlg")))
                '「変換前」では２人変換前の提供時間を表示する
                If CheckPreChange.Checked Then intFutari = 0

                'サービス提供時間（一連集計されたものは最初の開始から最後の終了まで）
                .Item(intRow, EntrySvcCol.TimeFrom) = ""
                .Item(intRow, EntrySvcCol.TimeTo) = ""
                intFukusu = 1
                intHelperID = 0
                .Item(intRow, EntrySvcCol.Biko) = ""
                .SetUserData(intRow, EntrySvcCol.Biko, 0)
                ' The filter keeps one parent's service-time rows for the chosen flag. For a
                ' combined series the first row gives the start and the last the end, so
                ' 09:00–10:00 plus 11:00–12:30 displays as 09:00 to 12:30.
                dvWork = New DataView(dsHojo.Tables(0), "OyaSvcID = " & intOyaID & " AND RcdType = " & RcdTypeService _
                                      & " AND FutariFlg = " & intFutari, "StartTime", DataViewRowState.CurrentRows)
                If dvWork.Count > 0 Then
                    .Item(intRow, EntrySvcCol.TimeFrom) = Format(dvWork(0)("StartTime"), "HH:mm")
                    .Item(intRow, EntrySvcCol.TimeTo) = Format(dvWork(dvWork.Count - 1)("EndTime"), "HH:mm")
                    ' The headcount, helper and note come only from the first row of the series.
                    ' The note cell's UserData keeps that row's OyaSvcHojoID.
                    intFukusu = CInt(objCom.DBNullToZero(dvWork(0)("Ninzuu")))
                    intHelperID = CInt(objCom.DBNullToZero(dvWork(0)("HelperID")))
                    .Item(intRow, EntrySvcCol.Biko) = dvWork(0)("Bikou").ToString
                    .SetUserData(intRow, EntrySvcCol.Biko, CInt(dvWork(0)("OyaSvcHojoID")))
                End If
                dvWork.Dispose()

                'サービス内容
                .Item(intRow, EntrySvcCol.ServiceMei) = dr("SvcNx1AMei").ToString
                .SetUserData(intRow, EntrySvcCol.ServiceMei, dr("SvcNx1ACD").ToString)
                .Item(intRow, EntrySvcCol.TuinJouKou) = IIf(CBool(objCom.DBNullToZero(dr("JoukouKaijo"))), "○", "")

                '移動介護
                .Item(intRow, EntrySvcCol.IdouJikan) = ""
                .Item(intRow, EntrySvcCol.IdouTimeFrom) = ""
                .Item(intRow, EntrySvcCol.IdouTimeTo) = ""
                ' The movement columns stay blank unless Idou is positive. The hours are shown as
                ' text and also kept as a Decimal in UserData.
                If CDec(objCom.DBNullToZero(dr("Idou"))) > 0 Then
                    .Item(intRow, EntrySvcCol.IdouJikan) = NumTimeToString(CDec(dr("Idou")), True)
                    .SetUserData(intRow, EntrySvcCol.IdouJikan, CDec(dr("Idou")))
                    ' This uses the same filter as the service times, but on movement rows, and
                    ' takes the first start and last end in the same way.
                    dvWork = New DataView(dsHojo.Tables(0), "OyaSvcID = " & intOyaID & " AND RcdType = " & RcdTypeIdou _
                                          & " AND FutariFlg = " & intFutari, "StartTime", DataViewRowState.CurrentRows)
                    If dvWork.Count > 0 Then
                        .Item(intRow, EntrySvcCol.IdouTimeFrom) = Format(dvWork(0)("StartTime"), "HH:mm")
                        .Item(intRow, EntrySvcCol.IdouTimeTo) = Format(dvWork(dvWork.Count - 1)("EndTime"), "HH:mm")
                    End If
                    dvWork.Dispose()
                End If

                ' Null numeric fields become 0 through DBNullToZero before conversion, so a
                ' missing value shows as 0 rather than failing.
                .Item(intRow, EntrySvcCol.HelperType) = CInt(objCom.DBNullToZero(dr("HlpType")))
                .Item(intRow, EntrySvcCol.JikanSu) = NumTimeToString(CDec(objCom.DBNullToZero(dr("JisshiJikan"))), True)
                .Item(intRow, EntrySvcCol.NinMe) = CInt(objCom.DBNullToZero(dr("Ninzuu")))
                .Item(intRow, EntrySvcCol.KihonTani) = CInt(objCom.DBNullToZero(dr("KhTanisuu")))
                .Item(intRow, EntrySvcCol.KasanTani) = CInt(objCom.DBNullToZero(dr("KsTanisuu")))

                '加算列：加算番号の表示列に加算コードを持つ
                dvWork = New DataView(dsKo.Tables(0), "OyaSvcID = " & intOyaID, "", DataViewRowState.CurrentRows)
                For i = 0 To dvWork.Count - 1
                    intCol = AddNoToCol(dvWork(i)("AddNo").ToString)
                    If intCol >= EntrySvcCol.AddStart And intCol <= EntrySvcCol.AddEnd Then
                        .Item(intRow, intCol) = "○"
                        .SetUserData(intRow, intCol, dvWork(i)("SvcCD").ToString)
                    End If
                Next
                dvWork.Dispose()

                '実人数（同時は２人、複数支援はその人数）
                If intFukusu > 1 Then
                    .Item(intRow, EntrySvcCol.JituNinzu) = intFukusu
                ElseIf .Item(intRow, EntrySvcCol.NinMe) = 3 Then
                    .Item(intRow, EntrySvcCol.JituNinzu) = 2
                Else
                    .Item(intRow, EntrySvcCol.JituNinzu) = 1
                End If

                ' The conversion mark uses the stored FutariFlg rather than intFutari. It
                ' therefore still appears when CheckPreChange forces the pre-conversion times.
                .Item(intRow, EntrySvcCol.FutariChange) = IIf(CInt(objCom.DBNullToZero(dr("FutariFlg"))) <> 0, "済", "")
                .Item(intRow, EntrySvcCol.Syukei) = IIf(CBool(objCom.DBNullToZero(dr("SyuukeiFlg"))), "済", "")
                .Item(intRow, EntrySvcCol.Fukusu) = IIf(intFukusu > 1, "○", "")
                ' The multi-support count is kept in UserData as well as being shown as a mark, so
                ' the number itself is available from the cell.
                .SetUserData(intRow, EntrySvcCol.Fukusu, intFukusu)

                '担当者（ヘルパーコンボの並びから名前を引く）
                .Item(intRow, EntrySvcCol.HelperMei) = ""
                .SetUserData(intRow, EntrySvcCol.HelperMei, intHelperID)
                ' ComboHelperID and ComboHelperMei are read as parallel lists. A match at index i
                ' takes the name at the same index. Index 0 is skipped, and an ID found at no
                ' index from 1 upward leaves the name blank.
                For i = 1 To ComboHelperID.Items.Count - 1
                    If CStr(ComboHelperID.Items(i)) = CStr(intHelperID) Then
                        .Item(intRow, EntrySvcCol.HelperMei) = ComboHelperMei.Items(i).ToString
                        Exit For
                    End If
                Next
            Loop
        End With

        ' The reader and both DataSets are released before MarkKeiyakuOver, which works only from
        ' grid cells and dsKeiyaku.
        dr.Close()
        dr = Nothing
        dsKo.Dispose()
        dsHojo.Dispose()
        objCom = Nothing

        '契約支給量を超えたサービスに印を付ける
        MarkKeiyakuOver()

        ' Painting resumes only after marking, so the Over styles appear together with the data.
        FGridEntryService.EndUpdate()
        GcCalendarService.Redraw = True

        Return True

    End Function

    '=========================================================
    '機能      :契約支給量を超えたサービス行の開始時間に「Over」書式を付ける
    '
    '機能説明  :日付順に契約（サービス内容・期間）ごとの提供量を積み上げ、
    '　　　　　：契約量を超えた行から印を付ける。提供量は時間数
    '　　　　　：（訪問介護の通院等乗降介助は回数）。
    '=========================================================
    Private Sub MarkKeiyakuOver()
        ' decUsed keeps one running total per contract row, using the same index as the rows of
        ' dsKeiyaku.
        Dim decUsed() As Decimal
        Dim intRow As Integer
        Dim intK As Integer
        Dim strCD As String
        Dim intDay As Integer

        ' Without contract data, no row is marked.
        If dsKeiyaku Is Nothing Then Exit Sub
        ReDim decUsed(dsKeiyaku.Tables(0).Rows.Count)

        With FGridEntryService
            ' Rows are visited top-down, which is day order as filled by ShowEntryService. Totals
            ' therefore build up chronologically, and only rows at or after the point where a
            ' limit is crossed are marked.
            For intRow = .Rows.Fixed To .Rows.Count - 1
                strCD = CStr(.GetUserData(intRow, EntrySvcCol.ServiceMei))
                intDay = CInt(.GetUserData(intRow, EntrySvcCol.SvcDay))
                For intK = 0 To dsKeiyaku.Tables(0).Rows.Count - 1
                    With dsKeiyaku.Tables(0).Rows(intK)
                        ' A contract matches when its SvcNx1CD equals the row's code with "0"
                        ' appended or prepended, so code "5" matches "50" or "05". The row's day
                        ' must also fall within FromDay..ToDay inclusive.
                        If (.Item("SvcNx1CD") = strCD & "0" Or .Item("SvcNx1CD") = "0" & strCD) _
                                And .Item("FromDay") <= intDay And .Item("ToDay") >= intDay Then
                            ' For service type "11" with code "5", each row counts as one use. In
                            ' every other case the row's hours, taken from JikanSu through
                            ' TimeToNumber, are added.
                            If SelSvcSyuruiCD = "11" And strCD = "5" Then
                                decUsed(intK) += 1
                            Else
                                decUsed(intK) += TimeToNumber(CStr(FGridEntryService.Item(intRow, EntrySvcCol.JikanSu)))
                            End If
                            ' Only the start-time cell is restyled. For example, with a limit of
                            ' 10 and rows of 4, 4 and 4 hours, the totals are 4, 8 and 12, so only
                            ' the third row is marked.
                            If decUsed(intK) > CDec(.Item("KeiyakuRyou")) Then
                                FGridEntryService.GetCellRange(intRow, EntrySvcCol.TimeFrom).Style = FGridEntryService.Styles("Over")
                            End If
                            ' Each grid row is charged only to the first contract that matches it.
                            Exit For
                        End If
                    End With
                Next
            Next
        End With
    End Sub

    '加算番号から一覧の加算列を求める（該当なしは-1）
    Private Function AddNoToCol(ByVal AddNo As String) As Integer
        ' This is a linear search of dsAddCD by AddNo text. The first matching row's Col is
        ' returned, and -1 is returned when none matches.
        Dim rowAdd As DataRow
        For Each rowAdd In dsAddCD.Tables(0).Rows
            If rowAdd("AddNo").ToString = AddNo Then
                Return CInt(rowAdd("Col"))
            End If
        Next
        Return -1
    End Function

    '=========================================================
    '機能      :当月の費用実績を一覧に表示する
    '
    '返り値    :True=成功 False=失敗
    '
    '機能説明  :課金単位・親サービス・日ごとに１行。日ごと費用
    '　　　　　：グリッドの該当日に「Entry」書式を付ける。
    '=========================================================
    Private Function ShowEntryHiyou() As Boolean

        ' The cost list is emptied down to its header rows before the query refills it.
        FGridEntryHiyo.Rows.Count = FGridEntryHiyo.Rows.Fixed

        Dim objCom As DordaVo.ClassComProc
        Dim i As Integer
        Dim j As Integer
        Dim dr As OleDbDataReader
        Dim intDay As Integer
        Dim intLongDay As Integer
        Dim CellRangeObj As C1.Win.C1FlexGrid.CellRange
        Dim intRow As Integer
        Dim strSQL As String
        Dim strYMD As String, strSTY As String

        '前回の表示の印を消す（Entry… → 元の書式）
        With FGridEntryHiyoDay
            ' Day-grid cells marked by a previous display use style names starting with "Entry".
            ' Stripping that prefix restores the base style, so "EntrySat" becomes "Sat" and plain
            ' "Entry" becomes "Normal". Row 0 is never touched.
            For i = 1 To .Rows.Count - 1
                For j = 0 To .Cols.Count - 1
                    CellRangeObj = .GetCellRange(i, j)
                    strSTY = CellRangeObj.StyleDisplay.Name
                    If Mid(strSTY, 1, 5) = "Entry" Then
                        strSTY = Mid(strSTY, 6)
                        If strSTY = "" Then strSTY = "Normal"
                        CellRangeObj.Style = .Styles(strSTY)
                    End If
                Next j
            Next i
        End With

        ' Cost details are grouped by billing unit, parent and day. HskKyfSum is the constant 0,
        ' and TktHyoSum repeats the Kingaku sum.
        strSQL = "SELECT FukaTani, SvcDay, OyaSvcID"
        strSQL &= ", Sum(TankaKei) AS TankaKeiSum"
        strSQL &= ", Sum(TaxKei) AS TaxKeiSum"
        strSQL &= ", Sum(Kingaku) AS KingakuSum"
        strSQL &= ", 0 AS HskKyfSum"
        strSQL &= ", Sum(Kingaku) AS TktHyoSum"
        strSQL &= " FROM T033_KoHiyou"
        strSQL &= SQLWhereParam
        strSQL &= " GROUP BY FukaTani, OyaSvcID, SvcDay"
        ' Ordering by billing unit first lists the daily costs (FukaTani 0) before the monthly
        ' ones, and each group in day order.
        strSQL &= " ORDER BY FukaTani, SvcDay"
        dr = Nothing
        ' Neither grid has been suspended yet at this point, so a failure can simply return False.
        If Not ComDB.OpenReader(dr, strSQL, SQLWhereValues()) Then
            Return False
        End If

        objCom = New DordaVo.ClassComProc

        FGridEntryHiyo.BeginUpdate()
        FGridEntryHiyoDay.BeginUpdate()

        With FGridEntryHiyo
            Do While dr.Read()
                .Rows.Add()
                intRow = .Rows.Count - 1
                ' The row keeps OyaSvcID, and column 0 shows the date while keeping the yyyyMMdd
                ' number as its UserData.
                .Rows(intRow).UserData = CInt(dr("OyaSvcID"))
                intLongDay = CInt(dr("SvcDay"))
                strYMD = objCom.LongDateToString(intLongDay, DordaVo.ClassComProc.DateFormat.Slash, True, False)
                .Item(intRow, 0) = strYMD
                .SetUserData(intRow, 0, intLongDay)

                CellRangeObj = .GetCellRange(intRow, 0)
                ' strSTY becomes "Sat", "Sun" or blank. It is reused below to build the Entry
                ' style name for the day grid.
                Select Case Weekday(CDate(strYMD))
                    Case vbSaturday
                        strSTY = "Sat"
                    Case vbSunday
                        strSTY = "Sun"
                    Case Else
                        strSTY = ""
                End Select
                If strSTY <> "" Then
                    CellRangeObj.Style = .Styles(strSTY)
                End If

                ' 1:サービスと同時の費用 0:費用単独
                .Item(intRow, 1) = IIf(CInt(dr("OyaSvcID")) > 0, 1, 0)
                ' The sums are converted with CInt, so any fractional amount is rounded to a whole
                ' number, with halves going to the even value.
                .Item(intRow, 2) = CInt(objCom.DBNullToZero(dr("TankaKeiSum")))
                .Item(intRow, 3) = CInt(objCom.DBNullToZero(dr("TaxKeiSum")))
                .Item(intRow, 4) = CInt(objCom.DBNullToZero(dr("KingakuSum")))
                .Item(intRow, 5) = CInt(dr("FukaTani"))
                .Item(intRow, 6) = CInt(objCom.DBNullToZero(dr("HskKyfSum")))
                .Item(intRow, 7) = CInt(objCom.DBNullToZero(dr("TktHyoSum")))

                ' The day number is the last two digits of SvcDay. It chooses the cell in the day
                ' grid, which has ten rows of days in three columns.
                intDay = intLongDay Mod 100
                '月単位の費用は「月」欄、日ごとの費用はその日の欄（曜日の色は残す）
                If CInt(dr("FukaTani")) = 1 Then
                    ' Monthly costs (FukaTani 1) mark row 11, column 0 with plain "Entry",
                    ' deliberately dropping any weekday colour.
                    i = 11 : j = 0 : strSTY = ""
                Else
                    If intDay = 31 Then
                        ' Day 31 does not fit the ten-by-three block, so it goes to row 11, column
                        ' 2.
                        i = 11 : j = 2
                    Else
                        ' Other days fill the block column by column. Day 15 goes to row ((15-1)
                        ' Mod 10)+1 = 5, column (15-1)\10 = 1. Day 30 goes to row 10, column 2,
                        ' and day 1 to row 1, column 0.
                        i = ((intDay - 1) Mod 10) + 1
                        j = (intDay - 1) \ 10
                    End If
                End If
                With FGridEntryHiyoDay
                    CellRangeObj = .GetCellRange(i, j)
                    ' The style name is "Entry" plus the weekday suffix, such as "EntrySun", which
                    ' the reset loop at the top turns back into "Sun" next time.
                    CellRangeObj.Style = .Styles("Entry" & strSTY)
                End With
            Loop
        End With

        ' The reader is closed before both grids resume painting, and True is returned only after
        ' a complete read.
        dr.Close()
        dr = Nothing
        objCom = Nothing

        FGridEntryHiyo.EndUpdate()
        FGridEntryHiyoDay.EndUpdate()

        Return True

    End Function

#End Region

#Region "入力チェック"

    '=========================================================
    '機能      :サービス・費用入力項目のチェック
    '
    '返り値    :True=登録可 False=登録不可（メッセージ表示済み）
    '
    '引数      :FirstDay  先頭の選択日(OUT)
    '　　　　　：HiyoMonth 月単位費用の登録(OUT)
    '=========================================================
    Private Function InputCheck(ByRef FirstDay As Date, ByRef HiyoMonth As Boolean) As Boolean

        ' Every failed check sets strMsg and jumps to InputCheckExit, where the message is shown
        ' once and False is returned.
        Dim strMsg As String = ""
        Dim i As Integer

        '費用のみの月単位費用は日付不要
        If DispMode = DataType.HiyoOnly And TabHiyo.SelectedIndex = 1 Then
            HiyoMonth = True
        Else
            HiyoMonth = False

            ' Every later use of the selections assumes at least one date, so an empty selection
            ' stops here.
            If GcCalendarService.Selections.Count = 0 Then
                strMsg = "日付を選択してください。"
                GoTo InputCheckExit
            End If
            ' FirstDay is assigned only on this path. In the monthly case it keeps whatever value
            ' the caller passed in.
            FirstDay = GcCalendarService.Selections(0)

            '修正は１日ずつ
            If EditMode = EditType.modeEdit And GcCalendarService.Selections.Count > 1 Then
                strMsg = "複数の日付が選択されています。" & vbCrLf & "修正は１日ずつ行ってください。"
                GoTo InputCheckExit
            End If
        End If

        'サービスの入力項目
        If DispMode <> DataType.HiyoOnly Then

            If ComboKeiyaku.SelectedIndex < 0 Then
                strMsg = "契約（サービス内容）を選択してください。"
                GoTo InputCheckExit
            End If

            ' The start and end are checked for being entered, and LabelJikanSu is checked
            ' separately. A pair whose duration label is blank gets a different message.
            If GcDateTimeFrom.Value.ToString = "" Or GcDateTimeTo.Value.ToString = "" Then
                strMsg = "開始時間・終了時間を指定してください。"
                GoTo InputCheckExit
            End If

            If LabelJikanSu.Text = "" Then
                strMsg = "開始時間・終了時間が正しくありません。"
                GoTo InputCheckExit
            End If

            If ComboNinMe.SelectedIndex < 0 Then
                strMsg = "派遣人数を選択してください。"
                GoTo InputCheckExit
            End If

            ' The helper type is required only while its combo is visible.
            If ComboHelperType.Visible And ComboHelperType.SelectedIndex < 0 Then
                strMsg = "ヘルパー区分を選択してください。"
                GoTo InputCheckExit
            End If

            ' The movement times and their duration label are checked only when movement care is
            ' ticked.
            If CheckIdou.Checked Then
                If GcDateIdouFrom.Value.ToString = "" Or GcDateIdouTo.Value.ToString = "" _
                        Or LabelIdouJikanSu.Text = "" Then
                    strMsg = "移動介護の開始時間・終了時間を正しく指定してください。"
                    GoTo InputCheckExit
                End If
            End If

            'サービスコードが決まっていない（単位数が計算できない）
            If LabelTanisu.Text = "" Or LabelTanisu.Text = "0" Then
                ' A blank or zero unit label means no service code was resolved for the current
                ' inputs, and SaveService could not price the record.
                strMsg = "サービスコードが決まりません。" & vbCrLf & "時間・区分を確認してください。"
                GoTo InputCheckExit
            End If

            '選択日が契約期間内か
            If HiyoMonth = False Then
                ' HiyoMonth is always False inside this block, because it can only become True in
                ' cost-only mode. The contract period is read as a start date from the first 10
                ' characters and an end date from character 14. A blank end counts as open-ended,
                ' 9999/12/31, and every selected date must fall within the range inclusive.
                Dim dteMin As Date = CDate(Mid(LabelKeiyakuKikan.Text, 1, 10))
                Dim strMax As String = Mid(LabelKeiyakuKikan.Text, 14)
                Dim dteMax As Date = CDate(IIf(strMax = "", "9999/12/31", strMax))
                For i = 0 To GcCalendarService.Selections.Count - 1
                    If GcCalendarService.Selections(i) < dteMin Or GcCalendarService.Selections(i) > dteMax Then
                        strMsg = "契約期間外の日付が選択されています。"
                        GoTo InputCheckExit
                    End If
                Next
            End If
        End If

        '費用のみの時は費用にチェックがついているか
        If DispMode = DataType.HiyoOnly Then
            ' fg points at the monthly or the daily cost list. A row is chosen for saving when
            ' column 0 holds True.
            Dim fg As C1.Win.C1FlexGrid.C1FlexGrid
            If HiyoMonth Then
                fg = FGridHiyoMonthList
            Else
                fg = FGridHiyoDayList
            End If
            With fg
                ' The loop leaves i equal to Rows.Count only when no row was ticked. For example,
                ' with 4 rows and none ticked, i ends at 4.
                For i = 1 To .Rows.Count - 1
                    If .Item(i, 0) = True Then
                        Exit For
                    End If
                Next
                If i = .Rows.Count Then
                    strMsg = "登録する費用を選択してください。"
                    GoTo InputCheckExit
                End If
            End With
        End If

        '費用のみの新規登録で、すでに登録された日（月）があるとき
        If EditMode = EditType.modeNew And DispMode = DataType.HiyoOnly Then
            ' The duplicate check runs only for new registrations in cost-only mode. Edits replace
            ' their own rows.
            Dim strSelDate As String = ""
            Dim SelDays As New System.Collections.Generic.List(Of Object)
            Dim strSQL As String
            Dim vnt0 As Object
            Dim blnGet As Boolean

            '選択日は日ごとに ? を置き、値（yyyyMMdd）はパラメータで渡す
            With GcCalendarService
                ' One ? is added per selected day, so three days give "?,?,?". Their yyyyMMdd
                ' integers are appended after the three base values by SQLWhereValues.
                For i = 0 To .Selections.Count - 1
                    If strSelDate <> "" Then strSelDate &= ","
                    strSelDate &= "?"
                    SelDays.Add(CInt(Format(.Selections(i), "yyyyMMdd")))
                Next
            End With

            strSQL = "SELECT COUNT(SvcDay) FROM T033_KoHiyou"
            strSQL &= SQLWhereParam
            ' Standalone daily costs are matched by OyaSvcID -1, FukaTani 0 and the selected days.
            ' Monthly costs are matched only by FukaTani 1, so the day list is cleared to keep
            ' exactly three parameter values.
            If Not HiyoMonth Then
                '単独の日ごと費用は親サービスID -1
                strSQL &= " AND OyaSvcID = -1"
                strSQL &= " AND FukaTani = 0"
                strSQL &= " AND SvcDay IN (" & strSelDate & ")"
            Else
                strSQL &= " AND FukaTani = 1"
                SelDays.Clear()
            End If
            vnt0 = New Object
            ' The connection is opened only around this scalar query and closed right after it.
            blnGet = ComDB.OpenConnection()
            If blnGet Then
                blnGet = ComDB.GetScalar(strSQL, vnt0, SQLWhereValues(SelDays.ToArray()))
                ComDB.CloseConnection()
            End If
            ' If the query fails, the jump to exit happens with strMsg still empty, so False is
            ' returned without a message box.
            If blnGet Then
                If CInt(vnt0) > 0 Then
                    If HiyoMonth Then
                        strMsg = "当月の月単位費用は登録済みです。"
                    Else
                        strMsg = "選択された日は登録済みです。"
                    End If
                    strMsg &= "修正で変更してください。"
                    GoTo InputCheckExit
                End If
            Else
                GoTo InputCheckExit
            End If
        End If

        ' Reaching this point means every check passed. FirstDay and HiyoMonth have already been
        ' set for the caller.
        Return True
InputCheckExit:
        ' An empty message marks a failure that shows nothing, namely the failed duplicate query.
        If strMsg <> "" Then
            MsgBox(strMsg, MsgBoxStyle.Exclamation, "ゆう！ケア")
        End If
        Return False
    End Function

#End Region

#Region "サービス登録"

    '=========================================================
    '機能      :入力されたサービスを選択日ごとに登録する
    '
    '返り値    :True=成功 False=失敗
    '
    '引数      :OyaID 新規=現在の最大親サービスID、修正=対象の親サービスID
    '
    '備考      :新規は選択日の順に OyaID+1, +2 … を採番する（SaveHiyouと同じ）
    '=========================================================
    Private Function SaveService(ByVal OyaID As Integer) As Boolean

        ' The one-element time arrays are passed to GetServiceCD, which fills SvcCD. KasanCD is
        ' sized to AddEnd so that add-ons can be indexed directly by grid column number.
        Dim SvcTime(0) As ModuleMakeService.SvcTimeStruct
        Dim IdouTime(0) As ModuleMakeService.SvcTimeStruct
        Dim SvcCD() As ModuleMakeService.ServiceCDStruct
        Dim KasanCD(EntrySvcCol.AddEnd) As ModuleMakeService.ServiceCDStruct
        Dim Zone As ModuleMakeService.ZoneTimeStruct
        Dim IdouZone As ModuleMakeService.ZoneTimeStruct
        Dim Svc As ServiceStruct
        Dim intBase As Integer
        Dim intCt As Integer
        Dim intCol As Integer
        Dim intHelpType As Integer
        Dim intNinMe As Integer
        Dim dteDay As Date
        Dim strDay As String
        Dim strSQL As String

        ' Val returns 0 for non-numeric text, so a blank helper-type code becomes type 0.
        intHelpType = CInt(Val(ComboHelperTypeCD.Text))
        ' The raw index, 0 or 1, is what GetServiceCD receives. The stored NinMe adds 6, so index
        ' 0 is stored as 6 and index 1 as 7.
        intNinMe = ComboNinMe.SelectedIndex

        'サービスの内容（画面から）
        Svc.SvcNx1ACD = CStr(ComboKeiyaku.Tag)
        Svc.SvcNx1AMei = ComboKeiyaku.Text
        ' 通常入力の派遣人数は 6:１人目 7:２人目（1・2・3は２人変換後）
        Svc.NinMe = intNinMe + 6
        Svc.HelpType = intHelpType
        Svc.HelperID = 0
        ' Index 0 of ComboHelperID is treated as no helper and keeps HelperID at 0. This matches
        ' ShowEntryService, which starts its name lookup at index 1.
        If ComboHelperID.SelectedIndex > 0 Then
            Svc.HelperID = CInt(ComboHelperID.Items(ComboHelperID.SelectedIndex))
        End If
        Svc.FukusuNinzu = 1
        ' A blank multi-support field keeps the count at 1.
        If GcNumberFukusu.Value.ToString <> "" Then
            Svc.FukusuNinzu = CInt(GcNumberFukusu.Value)
        End If
        Svc.JikanSu = TimeToNumber(LabelJikanSu.Text)
        Svc.IdouJikanSu = 0
        If CheckIdou.Checked Then
            Svc.IdouJikanSu = TimeToNumber(LabelIdouJikanSu.Text)
        End If

        '選択された加算（サービス項目リストのチェック行）
        With FGridServiceList
            ' Column 6 of the service list holds the target grid column. Only ticked rows whose
            ' column lies in AddStart..AddEnd become add-ons. Each is counted once with no time,
            ' and the row's UserData supplies AddNo.
            For intCt = 1 To .Rows.Count - 1
                intCol = CInt(.Item(intCt, 6))
                If .Item(intCt, 0) = True And intCol >= EntrySvcCol.AddStart And intCol <= EntrySvcCol.AddEnd Then
                    KasanCD(intCol).SvcCD = CStr(.Item(intCt, 1))
                    KasanCD(intCol).SvcMei = CStr(.Item(intCt, 3))
                    KasanCD(intCol).Tanisu = CInt(.Item(intCt, 4))
                    KasanCD(intCol).Kaisu = 1
                    KasanCD(intCol).JikanSu = 0
                    KasanCD(intCol).NextDay = False
                    KasanCD(intCol).AddNo = CStr(.Rows(intCt).UserData)
                End If
            Next
        End With

        ' Each selected date gets its own parent record, while the add-on list built above is
        ' shared by all of them.
        For intDay As Integer = 0 To GcCalendarService.Selections.Count - 1

            dteDay = GcCalendarService.Selections(intDay)
            strDay = Format(dteDay, "yyyyMMdd")

            ' New records are numbered OyaID+1, +2 and so on in selection order, so a current
            ' maximum of 40 with three days gives 41, 42 and 43. An edit deletes the detail rows
            ' first and rebuilds them below, while the parent and auxiliary rows are updated.
            If EditMode = EditType.modeNew Then
                OyaID = OyaID + 1
            Else
                '修正は明細を作り直す
                strSQL = "DELETE FROM T032_KoSvc WHERE OyaSvcID = ?"
                If ComDB.ExecuteSQL(strSQL, New Object() {OyaID}) = False Then Return False
            End If

            '時刻は時分のみで計算する
            SvcTime(0).TimeFrom = CDate(Format(GcDateTimeFrom.Value, "HH:mm:ss"))
            SvcTime(0).TimeTo = CDate(Format(GcDateTimeTo.Value, "HH:mm:ss"))

            '基本サービスコード
            ReDim SvcCD(0)
            SvcCD(0).SvcCD = ""
            If GetServiceCD(SvcTime, Svc.SvcNx1ACD, False, intHelpType, intNinMe, SvcCD, Zone) = False Then
                Return False
            End If

            ' Units are split by NextDay, so a code running past midnight counts towards the
            ' next-day total. For example, 200 units once today and 100 units twice the next day
            ' give 200 today and 200 next.
            Svc.KihonTaniToday = 0
            Svc.KihonTaniNext = 0
            Svc.KasanTani = 0
            For intCt = 0 To SvcCD.Length - 1
                If SvcCD(intCt).NextDay Then
                    Svc.KihonTaniNext += SvcCD(intCt).Tanisu * SvcCD(intCt).Kaisu
                Else
                    Svc.KihonTaniToday += SvcCD(intCt).Tanisu * SvcCD(intCt).Kaisu
                End If
            Next

            '移動介護加算
            intBase = SvcCD.Length
            ' Without movement care, both times stay Nothing. SaveServiceOyaHojoData inserts a
            ' movement row only when IdouJikanSu is positive.
            IdouTime(0).TimeFrom = Nothing
            IdouTime(0).TimeTo = Nothing
            If Svc.IdouJikanSu > 0 Then
                IdouTime(0).TimeFrom = CDate(Format(GcDateIdouFrom.Value, "HH:mm:ss"))
                IdouTime(0).TimeTo = CDate(Format(GcDateIdouTo.Value, "HH:mm:ss"))
                If GetServiceCD(IdouTime, Svc.SvcNx1ACD, True, intHelpType, intNinMe, SvcCD, IdouZone) = False Then
                    Return False
                End If
                For intCt = intBase To SvcCD.Length - 1
                    Svc.KasanTani += SvcCD(intCt).Tanisu
                Next
            End If

            '加算（B001・A039・B014は月の計算で扱う）
            For intCol = EntrySvcCol.AddStart To EntrySvcCol.AddEnd
                If KasanCD(intCol).SvcCD <> "" And _
                    KasanCD(intCol).AddNo <> "B001" And _
                    KasanCD(intCol).AddNo <> "A039" And _
                    KasanCD(intCol).AddNo <> "B014" Then
                    Svc.KasanTani += KasanCD(intCol).Tanisu * KasanCD(intCol).Kaisu
                End If
            Next

            ' The parent is saved first, then the auxiliary rows, then the details. Any failure
            ' stops the remaining days with False, and days already processed stay written.
            If SaveServiceOyaData(EditMode, OyaID, strDay, Svc, Zone, KasanCD, False) = False Then Return False
            If SaveServiceOyaHojoData(EditMode, OyaID, strDay, Svc, SvcTime(0), IdouTime(0)) = False Then Return False

            ' Next-day base codes are stored under the following date. A selection on the 30th
            ' writes such a code under the 31st, and DateAdd carries the date across a month end.
            For intCt = 0 To SvcCD.Length - 1
                If SvcCD(intCt).NextDay Then
                    strDay = Format(DateAdd(DateInterval.Day, 1, dteDay), "yyyyMMdd")
                Else
                    strDay = Format(dteDay, "yyyyMMdd")
                End If
                If SaveServiceMeisaiData(OyaID, strDay, SvcCD(intCt), Svc.SvcNx1ACD) = False Then Return False
            Next

            ' strDay is reset to the selected day before the add-ons are saved, because the loop
            ' above may have left it on the next day.
            strDay = Format(dteDay, "yyyyMMdd")
            For intCol = EntrySvcCol.AddStart To EntrySvcCol.AddEnd
                If KasanCD(intCol).SvcCD <> "" And _
                    KasanCD(intCol).AddNo <> "B001" And _
                    KasanCD(intCol).AddNo <> "A039" And _
                    KasanCD(intCol).AddNo <> "B014" Then
                    If SaveServiceMeisaiData(OyaID, strDay, KasanCD(intCol), Svc.SvcNx1ACD) = False Then Return False
                End If
            Next
        Next

        ' True is returned only after every selected day has been saved with its parent, auxiliary
        ' and detail rows.
        Return True

    End Function

    '=========================================================
    '機能      :親サービス(T031_OyaSvc)を登録・更新する
    '
    '引数      :mode     新規(INSERT)・修正(UPDATE)
    '　　　　　：OyaID    親サービスID
    '　　　　　：strDay   サービス提供日(yyyyMMdd)
    '　　　　　：Svc      サービス内容（時間数・単位数）
    '　　　　　：ZoneTime 時間帯ごとの時間数（分）
    '　　　　　：KasanCD  加算（明細はSaveServiceMeisaiDataで登録）
    '　　　　　：Syukei   一連集計したサービス
    '
    '備考      :派遣人数 1・2・3（２人変換後）は２人変換済み(FutariFlg=1)
    '=========================================================
    Private Function SaveServiceOyaData(ByVal mode As EditType, _
                                        ByVal OyaID As Integer, _
                                        ByVal strDay As String, _
                                        ByVal Svc As ServiceStruct, _
                                        ByVal ZoneTime As ModuleMakeService.ZoneTimeStruct, _
                                        ByVal KasanCD() As ModuleMakeService.ServiceCDStruct, _
                                        ByVal Syukei As Boolean) As Boolean

        Dim strSQL As String
        Dim Values As New System.Collections.Generic.List(Of Object)
        ' NinMe values 1 to 3 are converted headcounts and give FutariFlg 1. The values 6 and 7
        ' from normal input give 0.
        Dim intFutari As Integer = IIf(Svc.NinMe <= 3, 1, 0)
        Dim blnJoukou As Boolean = (SelSvcSyuruiCD = "11" And Svc.SvcNx1ACD = "5")   '通院等乗降介助

        ' An edit updates the existing parent by OyaSvcID. A new record inserts it together with
        ' the support, office and month keys.
        If mode = EditType.modeEdit Then
            strSQL = "UPDATE T031_OyaSvc"
            strSQL &= " SET SvcDay = ?"
            strSQL &= ", SvcNx1ACD = ?"
            strSQL &= ", SvcNx1AMei = ?"
            strSQL &= ", SyuukeiFlg = ?"
            strSQL &= ", HlpType = ?"
            strSQL &= ", Ninzuu = ?"
            strSQL &= ", FutariFlg = ?"
            strSQL &= ", JoukouKaijo = ?"
            strSQL &= ", IdouKaigo = ?"
            strSQL &= ", JisshiJikan = ?"
            strSQL &= ", Shinya1 = ?"
            strSQL &= ", Soucyou = ?"
            strSQL &= ", Niccyuu = ?"
            strSQL &= ", Yakan = ?"
            strSQL &= ", Shinya2 = ?"
            strSQL &= ", Idou = ?"
            strSQL &= ", KhTanisuu = ?"
            strSQL &= ", KhTanisuu_Td = ?"
            strSQL &= ", KhTanisuu_Nd = ?"
            strSQL &= ", KsTanisuu = ?"
            strSQL &= ", NyuuryokuTime = NOW"
            strSQL &= " WHERE OyaSvcID = ?"
            ' The values follow the order of the ? placeholders exactly. If(x, "") turns Nothing
            ' strings into blanks, and zone minutes are divided by 60, so 90 becomes 1.5. The base
            ' total is today's units plus next-day units, and OyaID comes last for the WHERE.
            Values.AddRange(New Object() {CInt(strDay), If(Svc.SvcNx1ACD, ""), If(Svc.SvcNx1AMei, ""), Syukei,
                                          Svc.HelpType, Svc.NinMe, intFutari, blnJoukou, (Svc.IdouJikanSu > 0),
                                          Svc.JikanSu, ZoneTime.Sinya1Jikansu / 60, ZoneTime.SoucyoJikansu / 60,
                                          ZoneTime.NiccyuJikansu / 60, ZoneTime.YakanJikansu / 60,
                                          ZoneTime.Sinya2Jikansu / 60, Svc.IdouJikanSu,
                                          (Svc.KihonTaniToday + Svc.KihonTaniNext), Svc.KihonTaniToday,
                                          Svc.KihonTaniNext, Svc.KasanTani, OyaID})
        Else
            ' The insert repeats the update's values, adds the keys for the support, office, month
            ' and service type, and stamps NyuuryokuTime with NOW.
            strSQL = "INSERT INTO T031_OyaSvc"
            strSQL &= " (OyaSvcID"
            strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
            strSQL &= ", JgyNo, SvcSyuruiCD, SvcDay"
            strSQL &= ", SvcNx1ACD, SvcNx1AMei"
            strSQL &= ", SyuukeiFlg, HlpType, Ninzuu, FutariFlg"
            strSQL &= ", JoukouKaijo, IdouKaigo, JougenKanri"
            strSQL &= ", JisshiJikan, Shinya1, Soucyou, Niccyuu, Yakan, Shinya2, Idou"
            strSQL &= ", KhTanisuu, KhTanisuu_Td, KhTanisuu_Nd, KsTanisuu"
            strSQL &= ", NyuuryokuTime"
            strSQL &= ") VALUES ("
            strSQL &= "?, ?, ?, ?, ?, ?, ?, ?, ?"
            strSQL &= ", ?, ?, ?, ?, ?, ?, False"
            strSQL &= ", ?, ?, ?, ?, ?, ?, ?"
            strSQL &= ", ?, ?, ?, ?"
            strSQL &= ", NOW"
            strSQL &= ")"
            Values.AddRange(New Object() {OyaID, CInt(strCurShikyuID), CInt(strSelJgSvcID), CInt(strCurMonth),
                                          If(SelJigyoCD, ""), If(SelSvcSyuruiCD, ""), CInt(strDay),
                                          If(Svc.SvcNx1ACD, ""), If(Svc.SvcNx1AMei, ""),
                                          Syukei, Svc.HelpType, Svc.NinMe, intFutari, blnJoukou, (Svc.IdouJikanSu > 0),
                                          Svc.JikanSu, ZoneTime.Sinya1Jikansu / 60, ZoneTime.SoucyoJikansu / 60,
                                          ZoneTime.NiccyuJikansu / 60, ZoneTime.YakanJikansu / 60,
                                          ZoneTime.Sinya2Jikansu / 60, Svc.IdouJikanSu,
                                          (Svc.KihonTaniToday + Svc.KihonTaniNext), Svc.KihonTaniToday,
                                          Svc.KihonTaniNext, Svc.KasanTani})
        End If

        ' The caller stops on a False result, so one failed statement ends the save for the
        ' remaining days.
        Return ComDB.ExecuteSQL(strSQL, Values.ToArray())

    End Function

    '=========================================================
    '機能      :補助情報(T036_OyaSvcHojo)を登録・更新する
    '
    '引数      :SvcTime  サービス提供時間（RcdType=0、担当者・複数支援人数も持つ）
    '　　　　　：IdouTime 移動介護時間（RcdType=1、移動時間数のある時のみ）
    '
    '備考      :修正の時、提供時間の行は備考を残して更新する
    '=========================================================
    Private Function SaveServiceOyaHojoData(ByVal mode As EditType, _
                                            ByVal OyaID As Integer, _
                                            ByVal strDay As String, _
                                            ByVal Svc As ServiceStruct, _
                                            ByVal SvcTime As ModuleMakeService.SvcTimeStruct, _
                                            ByVal IdouTime As ModuleMakeService.SvcTimeStruct) As Boolean

        Dim strSQL As String
        ' FutariFlg follows the same NinMe ≤ 3 rule as the parent row, so the auxiliary rows match
        ' the parent's conversion state.
        Dim intFutari As Integer = IIf(Svc.NinMe <= 3, 1, 0)
        Dim objVal As Object = New Object

        ' In edit mode the movement rows are always deleted and inserted again below if movement
        ' hours remain. The service-time row is counted to decide between an update and an insert.
        If mode = EditType.modeEdit Then
            '移動介護の行は作り直す
            strSQL = "DELETE FROM T036_OyaSvcHojo"
            strSQL &= " WHERE OyaSvcID = ?"
            strSQL &= " AND RcdType = ?"
            If ComDB.ExecuteSQL(strSQL, New Object() {OyaID, RcdTypeIdou}) = False Then Return False

            strSQL = "SELECT Count(*) FROM T036_OyaSvcHojo"
            strSQL &= " WHERE OyaSvcID = ?"
            strSQL &= " AND RcdType = ?"
            If ComDB.GetScalar(strSQL, objVal, New Object() {OyaID, RcdTypeService}) = False Then Return False
        End If

        ' Because AndAlso is used, objVal is read only in edit mode. In new mode it is never
        ' converted.
        If mode = EditType.modeEdit AndAlso CInt(objVal) > 0 Then
            strSQL = "UPDATE T036_OyaSvcHojo"
            strSQL &= " SET SvcDay = ?"
            strSQL &= ", FutariFlg = ?"
            strSQL &= ", StartTime = ?"
            strSQL &= ", EndTime = ?"
            strSQL &= ", HelperID = ?"
            strSQL &= ", Ninzuu = ?"
            strSQL &= " WHERE OyaSvcID = ?"
            strSQL &= " AND RcdType = ?"
            ' The times pass through JetTime, so only the time of day is stored. The Bikou column
            ' is not in the SET list.
            If ComDB.ExecuteSQL(strSQL, New Object() {CInt(strDay), intFutari, JetTime(SvcTime.TimeFrom), JetTime(SvcTime.TimeTo),
                                                      Svc.HelperID, Svc.FukusuNinzu, OyaID, RcdTypeService}) = False Then Return False
        Else
            ' New records, and edits whose service-time row is missing, both insert a fresh row
            ' without a note.
            If InsertHojoData(OyaID, strDay, intFutari, RcdTypeService, SvcTime, Svc.HelperID, Svc.FukusuNinzu) = False Then
                Return False
            End If
        End If

        ' The same helper and multi-support count are copied onto the movement row.
        If Svc.IdouJikanSu > 0 Then
            If InsertHojoData(OyaID, strDay, intFutari, RcdTypeIdou, IdouTime, Svc.HelperID, Svc.FukusuNinzu) = False Then
                Return False
            End If
        End If

        Return True

    End Function

    '=========================================================
    '機能      :一連集計で「運転」とした時間を補助情報(RcdType=2)に登録する
    '
    '引数      :UntenTime 運転の開始・終了、Jikan 運転時間数（時間）、NinMe 派遣人数
    '=========================================================
    Private Function SaveServiceUntenData(ByVal OyaID As Integer, _
                                          ByVal strDay As String, _
                                          ByVal UntenTime As ModuleMakeService.SvcTimeStruct, _
                                          ByVal Jikan As Decimal, _
                                          ByVal NinMe As Integer) As Boolean

        '時間のない運転は登録しない
        If Jikan <= 0 Then Return True

        ' A driving row has no helper and a headcount of 1. Its FutariFlg follows the same NinMe ≤
        ' 3 rule as the other saves.
        Return InsertHojoData(OyaID, strDay, IIf(NinMe <= 3, 1, 0), RcdTypeUnten, UntenTime, 0, 1)

    End Function

    '補助情報(T036_OyaSvcHojo)を１行追加する
    Private Function InsertHojoData(ByVal OyaID As Integer, ByVal strDay As String, ByVal FutariFlg As Integer, _
                                    ByVal RcdType As Integer, ByVal HojoTime As ModuleMakeService.SvcTimeStruct, _
                                    ByVal HelperID As Integer, ByVal Ninzuu As Integer) As Boolean
        Dim strSQL As String

        ' The twelve values fill the listed columns in order. Bikou is not among them, so a new
        ' row starts without a note.
        strSQL = "INSERT INTO T036_OyaSvcHojo"
        strSQL &= " (OyaSvcID"
        strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month], JgyNo, SvcDay"
        strSQL &= ", FutariFlg, RcdType, StartTime, EndTime, HelperID, Ninzuu"
        strSQL &= ") VALUES ("
        strSQL &= "?, ?, ?, ?, ?, ?"
        strSQL &= ", ?, ?, ?, ?, ?, ?"
        strSQL &= ")"

        ' All times pass through JetTime, so only the time of day is stored whatever the date of
        ' the values passed in.
        Return ComDB.ExecuteSQL(strSQL, New Object() {OyaID, CInt(strCurShikyuID), CInt(strSelJgSvcID), CInt(strCurMonth),
                                                      If(SelJigyoCD, ""), CInt(strDay), FutariFlg, RcdType,
                                                      JetTime(HojoTime.TimeFrom), JetTime(HojoTime.TimeTo), HelperID, Ninzuu})
    End Function

    '=========================================================
    '機能      :サービス明細(T032_KoSvc)を１行登録する
    '
    '引数      :OyaID 親サービスID、strDay サービス日(yyyyMMdd)
    '　　　　　：ServiceCD サービスコード・単位数・回数、SvcNx1ACD 契約のサービス内容
    '
    '備考      :基本サービス(加算番号なし)はRecordKbn=0で実施時間を持つ
    '　　　　　：（契約量の提供量は Sum(JisshiJikan * Suuryou) で求める）
    '=========================================================
    Private Function SaveServiceMeisaiData(ByVal OyaID As Integer, _
                                           ByVal strDay As String, _
                                           ByVal ServiceCD As ModuleMakeService.ServiceCDStruct, _
                                           ByVal SvcNx1ACD As String) As Boolean

        Dim objCom As New DordaVo.ClassComProc
        Dim strSQL As String
        ' A Kaisu of 0 or less counts as 1. For example, Tanisu 250 with Kaisu 0 stores Suuryou 1
        ' and TanisuuSum 250.
        Dim intKaisu As Integer = IIf(ServiceCD.Kaisu > 0, ServiceCD.Kaisu, 1)
        ' A blank AddNo means a base code, stored with RecordKbn 0 and AddNo as NULL. Any AddNo
        ' gives RecordKbn 1 with zero JisshiJikan.
        Dim intKbn As Integer = IIf(objCom.NothingToBlank(ServiceCD.AddNo) = "", 0, 1)
        Dim decJikan As Decimal = 0

        If intKbn = 0 Then
            ' JikanSu is divided by 60, so 90 becomes 1.5. The JikanSu of an add-on never reaches
            ' the table.
            decJikan = ServiceCD.JikanSu / 60
        End If

        strSQL = "INSERT INTO T032_KoSvc"
        strSQL &= " (OyaSvcID, RecordKbn"
        strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
        strSQL &= ", JgyNo, SvcDay, AddNo, SvcCD, SvcSyuruiCD"
        strSQL &= ", SvcNx1CD, SvcNx2CD, SvcNx1ACD, SvcMei"
        strSQL &= ", Tanisuu, Suuryou, TanisuuSum, JisshiJikan"
        strSQL &= ", NyuuryokuTime"
        strSQL &= ") VALUES ("
        strSQL &= "?, ?"
        strSQL &= ", ?, ?, ?"
        strSQL &= ", ?, ?, ?, ?, ?"
        strSQL &= ", ?, ?, ?, ?"
        strSQL &= ", ?, ?, ?, ?"
        strSQL &= ", NOW"
        strSQL &= ")"
        ' 加算番号なしは NULL。サービスコード "xxNNMM" → 種類 xx、NN、MM
        Dim Values() As Object = {OyaID, intKbn, CInt(strCurShikyuID), CInt(strSelJgSvcID), CInt(strCurMonth),
                                  If(SelJigyoCD, ""), CInt(strDay),
                                  If(objCom.NothingToBlank(ServiceCD.AddNo) = "", Nothing, ServiceCD.AddNo),
                                  If(ServiceCD.SvcCD, ""),
                                  If(Mid(ServiceCD.SvcCD, 1, 2), ""), If(Mid(ServiceCD.SvcCD, 3, 2), ""), If(Mid(ServiceCD.SvcCD, 5, 2), ""),
                                  objCom.NothingToBlank(SvcNx1ACD), objCom.NothingToBlank(ServiceCD.SvcMei),
                                  ServiceCD.Tanisu, intKaisu, ServiceCD.Tanisu * intKaisu, decJikan}
        objCom = Nothing

        ' The result comes straight from ExecuteSQL, so callers see False for any failed insert.
        Return ComDB.ExecuteSQL(strSQL, Values)

    End Function

    '=========================================================
    '機能      :選択行の加算を加算列ごとにまとめる
    '
    '引数      :SvcRows  一覧(FGridEntryService)の行番号
    '　　　　　：KasanCD  加算列(AddStart～AddEnd)の添字に加算コードを返す
    '
    '備考      :同じ列は最初に見つかった加算コードを１回分とする
    '=========================================================
    Private Sub KasanServiceCollect(ByVal SvcRows() As Integer, ByRef KasanCD() As ModuleMakeService.ServiceCDStruct)

        ' KasanCD is rebuilt in place. Only the add-on columns are filled; every other index keeps
        ' the cleared values.
        Dim objCom As New DordaVo.ClassComProc
        Dim intCol As Integer
        Dim intRow As Integer
        Dim intList As Integer
        Dim intIdx As Integer
        Dim strCD As String
        Dim SvcList() As String

        ' Every entry is cleared first, so a column with no add-on among the given rows ends with
        ' an empty SvcCD.
        For intCol = 0 To KasanCD.Length - 1
            KasanCD(intCol).SvcCD = ""
            KasanCD(intCol).SvcMei = ""
            KasanCD(intCol).Tanisu = 0
            KasanCD(intCol).Kaisu = 0
            KasanCD(intCol).JikanSu = 0
            KasanCD(intCol).NextDay = False
            KasanCD(intCol).AddNo = ""
        Next

        ' The upper bound is capped at the array's last index, so a shorter KasanCD is never
        ' indexed past its end.
        For intCol = EntrySvcCol.AddStart To Math.Min(EntrySvcCol.AddEnd, KasanCD.Length - 1)
            ' The rows are scanned in the order SvcRows lists them. The first row whose cell keeps
            ' a code in UserData decides that column.
            For Each intRow In SvcRows
                strCD = objCom.NothingToBlank(FGridEntryService.GetUserData(intRow, intCol))
                If strCD <> "" Then
                    KasanCD(intCol).SvcCD = strCD
                    KasanCD(intCol).Kaisu = 1
                    'サービス項目リストから名称・単位数・加算番号
                    With FGridServiceList
                        For intList = 1 To .Rows.Count - 1
                            ' The service-list row whose column 6 equals this grid column supplies
                            ' AddNo. Its combo styles, named with the row number appended, are
                            ' parallel "|"-separated lists, so the code's position gives the name
                            ' and units. A code at position 2 takes the third name and the third
                            ' unit value.
                            If CInt(.Item(intList, 6)) = intCol Then
                                KasanCD(intCol).AddNo = objCom.NothingToBlank(.Rows(intList).UserData)
                                SvcList = .Styles("ComboSvcCD" & intList).ComboList.Split("|"c)
                                intIdx = Array.IndexOf(SvcList, strCD)
                                ' A code missing from the list leaves the name blank and the units
                                ' at 0, but it still counts once.
                                If intIdx >= 0 Then
                                    KasanCD(intCol).SvcMei = .Styles("ComboSvcMei" & intList).ComboList.Split("|"c)(intIdx)
                                    KasanCD(intCol).Tanisu = CInt(.Styles("ComboTanisu" & intList).ComboList.Split("|"c)(intIdx))
                                End If
                                Exit For
                            End If
                        Next
                    End With
                    Exit For
                End If
            Next
        Next

        objCom = Nothing

    End Sub

#End Region

#Region "月単位の加算"

    '=========================================================
    '機能      :月単位の加算（処遇改善加算）を作り直す
    '
    '備考      :サービスの登録・削除・集計・２人変換のあとに呼ぶ。
    '　　　　　：MonthKasanTani に月の加算単位数を持つ。
    '=========================================================
    Private Sub SaveMonthKasanService()

        ' The False argument suppresses the message box, and the result is ignored. After a
        ' failure MonthKasanTani is left at 0.
        Call SaveSyoguKaizen(False)

    End Sub

    '=========================================================
    '機能      :処遇改善加算（B014）の月レコードを作り直す
    '
    '引数      :MsgShow 加算コードが取得できない時にメッセージを出す
    '
    '返り値    :True=成功 False=失敗
    '
    '備考      :当月の単位数（B014を除く明細の合計）×加算率(‰)、
    '　　　　　：減算率があれば×減算率(%)、四捨五入。
    '　　　　　：SvcDay＝年月＋"99" の親・明細に登録する。
    '=========================================================
    Private Function SaveSyoguKaizen(ByVal MsgShow As Boolean) As Boolean

        Dim objVal As Object = New Object
        Dim strSQL As String
        ' Monthly rows use day "99" after the month. ShowEntryService recognises them by SvcDay
        ' Mod 100 = 99, which keeps them out of the daily list.
        Dim strMonthDay As String = strCurMonth & "99"
        Dim intRow As Integer
        Dim AddCD As ModuleMakeService.ServiceCDStruct
        Dim intRitu As Integer
        Dim intGensan As Integer
        Dim intTanisu As Integer
        Dim intOyaID As Integer
        Dim blnRc As Boolean

        ' The total is reset first, so every early return leaves it at 0.
        MonthKasanTani = 0

        '平成24年4月より前は対象外
        If CInt(strCurMonth) < 201204 Then Return True

        '処遇改善加算のコード（サービス項目リストのB014行）
        AddCD.SvcCD = ""
        AddCD.SvcMei = ""
        AddCD.AddNo = "B014"
        AddCD.Kaisu = 1
        ' On the B014 row, column 4 is read as the rate per thousand and column 8 as the reduction
        ' percentage. Val gives 0 for blank text.
        With FGridServiceList
            For intRow = 1 To .Rows.Count - 1
                If CStr(.Rows(intRow).UserData) = "B014" Then
                    AddCD.SvcCD = CStr(.Item(intRow, 1))
                    AddCD.SvcMei = CStr(.Item(intRow, 3))
                    intRitu = CInt(Val(.Item(intRow, 4)))
                    intGensan = CInt(Val(.Item(intRow, 8)))
                    Exit For
                End If
            Next
        End With

        ' With SyoguKaizen at 2 or more, the code is required. Below that, the method still
        ' deletes the existing monthly rows but inserts nothing.
        If JigyoServiceInfo.SyoguKaizen >= 2 And AddCD.SvcCD = "" Then
            If MsgShow Then
                MsgBox("処遇改善加算コードが取得できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End If
            Return False
        End If

        ' The deletes and inserts run in one transaction, committed only if every step succeeded
        ' and rolled back otherwise.
        ComDB.BeginTransaction()

        '既存の月レコードの削除
        strSQL = "DELETE FROM T031_OyaSvc" & SQLWhereParam & " AND SvcDay = ?"
        ' The parent and detail rows for day 99 are both removed, so repeated calls never stack up
        ' monthly records.
        blnRc = ComDB.ExecuteSQL(strSQL, SQLWhereValues(CInt(strMonthDay)))
        If blnRc Then
            strSQL = "DELETE FROM T032_KoSvc" & SQLWhereParam & " AND SvcDay = ?"
            blnRc = ComDB.ExecuteSQL(strSQL, SQLWhereValues(CInt(strMonthDay)))
        End If

        If blnRc And JigyoServiceInfo.SyoguKaizen >= 2 Then
            strSQL = "SELECT Sum(TanisuuSum) FROM T032_KoSvc" & SQLWhereParam
            ' Units for B014 itself are excluded. Rows with a NULL AddNo, the base codes, are
            ' included explicitly, because NULL <> 'B014' is not true in SQL.
            strSQL &= " AND (AddNo IS NULL OR AddNo <> 'B014')"
            blnRc = ComDB.GetScalar(strSQL, objVal, SQLWhereValues())
            intTanisu = 0
            ' Sum over no rows returns NULL, which is treated as 0, so no monthly record is
            ' inserted.
            If blnRc AndAlso objVal IsNot Nothing AndAlso Not IsDBNull(objVal) Then
                intTanisu = CInt(objVal)
            End If

            If blnRc And intTanisu > 0 Then
                ' For example, 12345 units at rate 86 give 12345×86/1000 = 1061.67, which rounds
                ' to 1062. Halves round away from zero.
                intTanisu = CInt(Math.Round(intTanisu * intRitu / 1000, 0, MidpointRounding.AwayFromZero))
                ' A reduction of 0 or blank skips this step. A reduction of 90 turns 1062 into
                ' 955.8, which rounds to 956.
                If intGensan > 0 Then
                    intTanisu = CInt(Math.Round(intTanisu * intGensan / 100, 0, MidpointRounding.AwayFromZero))
                End If
                AddCD.Tanisu = intTanisu

                ' A negative result from GetMaxOyaID is treated as failure. Otherwise the monthly
                ' parent takes the next ID.
                intOyaID = GetMaxOyaID(False)
                blnRc = (intOyaID >= 0)
                If blnRc Then
                    intOyaID += 1
                    strSQL = "INSERT INTO T031_OyaSvc"
                    strSQL &= " (OyaSvcID, ShikyuuKanriID, JgySvcKanriID, [Month]"
                    strSQL &= ", JgyNo, SvcSyuruiCD, SvcDay, SvcNx1ACD, SvcNx1AMei"
                    strSQL &= ", SyuukeiFlg, HlpType, Ninzuu, FutariFlg"
                    strSQL &= ", JoukouKaijo, IdouKaigo, JougenKanri"
                    strSQL &= ", JisshiJikan, Shinya1, Soucyou, Niccyuu, Yakan, Shinya2, Idou"
                    strSQL &= ", KhTanisuu, KhTanisuu_Td, KhTanisuu_Nd, KsTanisuu"
                    strSQL &= ", NyuuryokuTime"
                    strSQL &= ") VALUES ("
                    strSQL &= "?, ?, ?, ?"
                    strSQL &= ", ?, ?, ?"
                    ' The monthly parent has fixed values: code "0", name "加算", false flags, and
                    ' zero times and base units. Only the add-on units are passed in as a
                    ' parameter.
                    strSQL &= ", '0', '加算'"
                    strSQL &= ", False, 0, 0, 0"
                    strSQL &= ", False, False, False"
                    strSQL &= ", 0, 0, 0, 0, 0, 0, 0"
                    strSQL &= ", 0, 0, 0, ?"
                    strSQL &= ", NOW"
                    strSQL &= ")"
                    blnRc = ComDB.ExecuteSQL(strSQL, New Object() {intOyaID, CInt(strCurShikyuID), CInt(strSelJgSvcID), CInt(strCurMonth),
                                                                   If(SelJigyoCD, ""), If(SelSvcSyuruiCD, ""), CInt(strMonthDay), intTanisu})
                End If
                If blnRc Then
                    ' The detail row carries AddNo B014, so it is stored with RecordKbn 1 and left
                    ' out of the next recalculation's sum.
                    blnRc = SaveServiceMeisaiData(intOyaID, strMonthDay, AddCD, "0")
                End If
                If blnRc Then
                    ' MonthKasanTani is set only after both inserts succeed, and a rollback below
                    ' resets it to 0.
                    MonthKasanTani = intTanisu
                End If
            End If
        End If

        If blnRc Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
            MonthKasanTani = 0
        End If
        ' EndTransaction runs after either Commit or RollBack, and the result of the whole
        ' sequence is returned.
        ComDB.EndTransaction()

        Return blnRc

    End Function

#End Region

End Class
