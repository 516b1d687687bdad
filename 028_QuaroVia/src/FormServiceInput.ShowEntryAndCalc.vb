Option Strict Off
Option Explicit On

Imports OleDb

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

#Region " Window Enum "
    'サービスリスト（FGridServiceList）の列
    Private Enum ServiceCol
        Check = 0           '選択
        SvcCode = 1         'サービスコード
        SvcName = 3         'サービス名称
        Tanisu = 4          '単位数
        Hide = 6            '入力グリッドの加算列（0=基本サービス，-1=上限管理）
        gRID = 8            '減算率
    End Enum

    '日単位費用リスト（FGridHiyoDayList）の列
    Private Enum HiyoDayCol
        Check = 0           '選択
        SettingName = 1     '費用コード
        表示有り = 12        '補足給付対象（1=補足給付の費用）
    End Enum
#End Region

#Region "        *** 費用リストの作成 ***        "

    '---------------------------------------------------------------------------
    '　費用リストの作成（事業所の費用＋利用者の補足給付）
    '---------------------------------------------------------------------------
    Private Function MakeHiyouList() As Boolean

        ' EventOff is raised for the whole fill and lowered at EXIT_PROC, so it is cleared on the
        ' success path and on each GoTo failure path alike.
        EventOff = True

        ' Both list grids are put in update mode because any master row may go to either one; the
        ' matching EndUpdate calls sit at EXIT_PROC.
        FGridHiyoDayList.BeginUpdate()
        FGridHiyoMonthList.BeginUpdate()

        Dim blnOK As Boolean = False
        Dim RowPos As Integer
        Dim FGrid As C1.Win.C1FlexGrid.C1FlexGrid

        Dim strSQL As String = JigyoHiyoMasterSQL(SelJigyoCD, strCurMonth, "")

        Dim DRmaster As OleDbDataReader = Nothing

        ' If the master reader cannot be opened, the function returns False before any row is
        ' added.
        If ComDB.OpenReader(DRmaster, strSQL) = False Then
            GoTo EXIT_PROC
        End If

        ' Rows are appended after whatever the two grids already hold, and no row is removed here.
        Do While DRmaster.Read()

            ' TaisyouTani 0 is a per-day charge; any other value a per-month charge.
            If DRmaster("TaisyouTani") = 0 Then
                FGrid = FGridHiyoDayList
            Else
                FGrid = FGridHiyoMonthList
            End If

            FGrid.Rows.Add()
            RowPos = FGrid.Rows.Count - 1

            ' Column layout shared by both lists: 0 check, 1 code, 2 name, 3 pre-tax unit price, 4
            ' tax kind, 5 tax rate, 6 tax per unit, 7 quantity, 8 to 10 derived amounts, 11
            ' currency label, 12 supplementary flag, 13 default flag.
            FGrid(RowPos, 0) = False    '選択
            FGrid(RowPos, 1) = DRmaster("HiyouCD")
            FGrid(RowPos, 2) = DRmaster("HiyouMei")
            FGrid(RowPos, 3) = DRmaster("ZeinukiTanka")
            FGrid(RowPos, 4) = DRmaster("ZeiKbn")
            FGrid(RowPos, 5) = DRmaster("ZeiRitsu")
            FGrid(RowPos, 6) = DRmaster("ZeiGaku")
            FGrid(RowPos, 7) = DRmaster("SellTani")
            ' Column 8 is price times quantity, 9 is tax times quantity, and 10 is their sum. For
            ' example, price 500, tax 50 and quantity 2 give 1000, 100 and 1100. CalcHiyouSum adds
            ' up column 10 for checked rows.
            FGrid(RowPos, 8) = FGrid(RowPos, 3) * FGrid(RowPos, 7)
            FGrid(RowPos, 9) = FGrid(RowPos, 6) * FGrid(RowPos, 7)
            FGrid(RowPos, 10) = FGrid(RowPos, 8) + FGrid(RowPos, 9)
            FGrid(RowPos, 11) = "円"
            ' Column 12 = 0 marks an ordinary charge; the supplementary rows added below set it to
            ' 1, which matches HiyoDayCol.表示有り.
            FGrid(RowPos, 12) = 0
            FGrid(RowPos, 13) = DRmaster("DefaultFlg")

        Loop

        ' The master reader is closed before GetRiyoHosokuKyufu runs its own lookup.
        DRmaster.Close()
        DRmaster = Nothing

        '居住系は補足給付（食費・光熱水費）を費用に加える
        If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
            Dim HosokuInfo() As CodeStruct = Nothing
            ' If the lookup fails, the jump skips blnOK, so False is returned even though the
            ' master rows are already in the grids.
            If GetRiyoHosokuKyufu(HosokuInfo) = False Then
                GoTo EXIT_PROC
            End If
            For i As Integer = 0 To UBound(HosokuInfo)
                ' Entries with an empty code are skipped, so they never produce a row.
                If HosokuInfo(i).Code <> "" Then
                    ' Kubun "0" is a per-day charge, "1" the monthly utility charge.
                    If HosokuInfo(i).Kubun = "0" Then
                        FGrid = FGridHiyoDayList
                    Else
                        FGrid = FGridHiyoMonthList
                    End If
                    FGrid.Rows.Add()
                    RowPos = FGrid.Rows.Count - 1
                    FGrid(RowPos, 0) = False
                    FGrid(RowPos, 1) = HosokuInfo(i).Code
                    FGrid(RowPos, 2) = HosokuInfo(i).Meisyou
                    ' Supplementary rows carry no tax: columns 4 to 6 and 9 are 0 and the quantity
                    ' is 1. Columns 8 and 10 therefore both equal Tanisu; for example, 300 gives
                    ' 300 and 300.
                    FGrid(RowPos, 3) = HosokuInfo(i).Tanisu
                    FGrid(RowPos, 4) = 0
                    FGrid(RowPos, 5) = 0
                    FGrid(RowPos, 6) = 0
                    FGrid(RowPos, 7) = 1
                    FGrid(RowPos, 8) = HosokuInfo(i).Tanisu
                    FGrid(RowPos, 9) = 0
                    FGrid(RowPos, 10) = HosokuInfo(i).Tanisu
                    FGrid(RowPos, 11) = "円"
                    ' The flag value 1 in column 12 marks the row as a supplementary-benefit
                    ' charge, and column 13 marks it as selected by default.
                    FGrid(RowPos, 12) = 1
                    FGrid(RowPos, 13) = 1
                End If
            Next
        End If

        ' blnOK becomes True only after both the master rows and the supplementary rows have been
        ' loaded.
        blnOK = True

EXIT_PROC:
        FGridHiyoDayList.EndUpdate()
        FGridHiyoMonthList.EndUpdate()

        EventOff = False

        Return blnOK

    End Function

#End Region

#Region "        *** 画面表示ロジック ***        "

    '対象月データの条件（strSQLWhere と同じ条件、値は ? で渡す：SQLWhereValues）
    Private Const SQLWhereParam As String = " WHERE ShikyuuKanriID = ? AND JgySvcKanriID = ? AND Month = ?"

    '--------------------------------------------------------------------
    '   SQLWhereParam の値（支給管理ID・事業所サービス管理ID・年月）
    '--------------------------------------------------------------------
    Private Function SQLWhereValues() As Object()
        ' The order of the values must match the three ? placeholders in SQLWhereParam. The
        ' support ID and the yyyymm month are converted with CInt, so non-numeric text throws
        ' here, while the office-service ID is passed as a string.
        Return New Object() {CInt(strCurShikyuID), strSelJgSvcID, CInt(strCurMonth)}
    End Function

    '--------------------------------------------------------------------
    '   入力データの再表示（ComDB は開いていること）
    '--------------------------------------------------------------------
    Private Sub ShowInputData()

        ' The order matters: ShowEntryService fills FGridEntryService, CheckJougenKanri.Tag and
        ' MonthKasanTani, and ShowEntryHiyo fills FGridEntryHiyo; CalcMonthGoukei reads all of
        ' them. The Boolean results of both loaders are ignored.
        EventOff = True

        'サービス
        ShowEntryService()

        '費用
        ShowEntryHiyou()

        '金額計算
        CalcMonthGoukei()

        EventOff = False

    End Sub

    ''' <summary>
    ''' Rebuilds the service entry grid and the calendar marks from the parent service table, and
    ''' builds the added-item cells from the child table. Returns False when either query fails.
    ''' </summary>
    Private Function ShowEntryService() As Boolean

        Dim objCom As New DordaVo.ClassComProc
        Dim dr As OleDbDataReader = Nothing
        Dim dsKo As DataSet
        Dim dvKo As DataView
        Dim strSQL As String
        Dim intRow As Integer
        Dim intLongDay As Integer
        Dim strYMD As String
        Dim strData As String
        Dim strText As String
        Dim intCol As Integer
        Dim intMonth As Integer
        Dim intDay As Integer
        Dim i As Integer
        Dim CellRangeObj As C1.Win.C1FlexGrid.CellRange

        ' Only fixed rows remain after this. The totals are later written to row 2, so that row is
        ' expected to be among the fixed rows.
        FGridEntryService.Rows.Count = FGridEntryService.Rows.Fixed

        '上限管理・処遇改善の月単位レコードは一覧に出さない
        CheckJougenKanri.Checked = False
        ' The Tag and MonthKasanTani are reset here because the reader loop only sets or adds to
        ' them, and CalcMonthGoukei adds both into the added units.
        CheckJougenKanri.Tag = "0"
        MonthKasanTani = 0

        '休日の一括クリア
        With GcCalendarService
            ' Every holiday style is emptied because the calendar's holiday lists are reused as
            ' per-day service marks.
            For i = 0 To .HolidayStyles.Count - 1
                .HolidayStyles(i).Holidays.Clear()
            Next i
        End With

        '子サービス（単位数の取得用）
        strSQL = "SELECT * FROM " & KoSvcTable & SQLWhereParam
        ' All child rows for the month are loaded at once so each parent row can be matched
        ' through a DataView filter instead of a query per row.
        dsKo = New DataSet
        If ComDB.DataFill(dsKo, strSQL, "KoSvc", SQLWhereValues()) = False Then
            Return False
        End If

        strSQL = "SELECT * FROM " & OyaSvcTable & SQLWhereParam
        ' Ordering by SvcDay and then the parent ID keeps the grid rows in date order.
        strSQL &= " ORDER BY SvcDay, " & OyaIDField
        If ComDB.OpenReader(dr, strSQL, SQLWhereValues()) = False Then
            dsKo.Dispose()
            Return False
        End If

        ' The month number comes from yyyymm; for example, "201204" gives 4.
        intMonth = CInt(Mid(strCurMonth, 5))

        FGridEntryService.BeginUpdate()
        ' Calendar redraw is suspended until the loop ends and is turned back on after EndUpdate.
        GcCalendarService.Redraw = False

        With FGridEntryService
            Do While dr.Read()
                ' SvcDay holds a yyyymmdd integer.
                intLongDay = CInt(dr("SvcDay"))

                '上限管理加算のレコード
                If Not IsDBNull(dr("JougenKanri")) AndAlso CBool(dr("JougenKanri")) Then
                    ' The cap-management record gets no grid row; its added units go into the Tag
                    ' as text. If several such rows exist, the last one read wins.
                    CheckJougenKanri.Checked = True
                    CheckJougenKanri.Tag = CStr(objCom.DBNullToZero(dr("KsTanisuu")))
                    Continue Do
                End If
                '処遇改善加算の月レコード（SvcDay = yyyymm99）
                If intLongDay > CInt(strCurMonth & "31") Then
                    MonthKasanTani += CInt(objCom.DBNullToZero(dr("KsTanisuu")))
                    Continue Do
                End If

                .Rows.Add()
                intRow = .Rows.Count - 1
                ' The row's UserData holds the parent ID, which later filters the child rows for
                ' this row.
                .Rows(intRow).UserData = dr(OyaIDField)

                strYMD = objCom.LongDateToString(intLongDay, DordaVo.ClassComProc.DateFormat.Slash, True, False)
                .Item(intRow, EntrySvcCol.SvcDay) = strYMD
                ' The cell text is the slash date, and its user data keeps the integer date.
                .SetUserData(intRow, EntrySvcCol.SvcDay, intLongDay)
                CellRangeObj = .GetCellRange(intRow, EntrySvcCol.SvcDay)
                Select Case Weekday(CDate(strYMD))
                    Case vbSaturday
                        CellRangeObj.Style = .Styles("Sat")
                    Case vbSunday
                        CellRangeObj.Style = .Styles("Sun")
                End Select

                '日程表示（サービス提供状況・提供形態ごとの色）
                intDay = CInt(Mid(CStr(intLongDay), 7))
                If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
                    .Item(intRow, EntrySvcCol.SvcJyokyo) = CInt(objCom.DBNullToZero(dr("Joukyou")))
                    ' For this service type the status value itself becomes the calendar style
                    ' index i.
                    i = .Item(intRow, EntrySvcCol.SvcJyokyo)
                Else
                    .Item(intRow, EntrySvcCol.SvcKeitai) = CInt(objCom.DBNullToZero(dr("SvcStyle")))
                    ' For other types i is 0 when the style value is 0 and 1 otherwise.
                    i = IIf(.Item(intRow, EntrySvcCol.SvcKeitai) = 0, 0, 1)
                    If Not IsDBNull(dr("FromTime")) Then
                        .Item(intRow, EntrySvcCol.TimeFrom) = Format(CDate(dr("FromTime")), "HH:mm")
                    End If
                    If Not IsDBNull(dr("ToTime")) Then
                        .Item(intRow, EntrySvcCol.TimeTo) = Format(CDate(dr("ToTime")), "HH:mm")
                    End If
                    .Item(intRow, EntrySvcCol.SisetuGai) = IIf(CInt(objCom.DBNullToZero(dr("ShisetsuGai"))) = 1, "○", "")
                End If
                ' A mark is added only when i indexes an active holiday style. For example, status
                ' 3 with two active styles adds no mark.
                If i >= 0 And i < GcCalendarService.ActiveHolidayStyles.Length Then
                    GcCalendarService.HolidayStyles(GcCalendarService.ActiveHolidayStyles(i)).Holidays.Add(New GrapeCity.Win.Calendar.Holiday(intMonth, intDay))
                End If

                '基本・加算単位数（基本のサービスコードは列のユーザーデータ）
                .Item(intRow, EntrySvcCol.KihonTani) = CInt(objCom.DBNullToZero(dr("KhTanisuu")))
                ' The base service code is kept as user data. CalcMonthGoukei counts rows with a
                ' non-blank code here as supplementary days.
                .SetUserData(intRow, EntrySvcCol.KihonTani, dr("KhnSvcCD").ToString)
                .Item(intRow, EntrySvcCol.KasanTani) = CInt(objCom.DBNullToZero(dr("KsTanisuu")))

                '補足給付対象費用
                If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
                    .Item(intRow, EntrySvcCol.SyokujiAsa) = IIf(dr("HkfSyhBrf").ToString <> "", "○", "")
                    ' Lunch and supper are also marked when the breakfast field holds the code
                    ' HYCDSYHDAY.
                    .Item(intRow, EntrySvcCol.SyokujiHiru) = IIf(dr("HkfSyhLnc").ToString <> "" Or dr("HkfSyhBrf").ToString = "HYCDSYHDAY", "○", "")
                    .Item(intRow, EntrySvcCol.SyokujiYoru) = IIf(dr("HkfSyhSpr").ToString <> "" Or dr("HkfSyhBrf").ToString = "HYCDSYHDAY", "○", "")
                    .Item(intRow, EntrySvcCol.Konetu) = IIf(dr("HkfKnsDay").ToString <> "", "○", "")
                End If

                '加算項目：表示は○（送迎は迎・送・往復），ユーザーデータは「コード,単位数[,コード,単位数]」
                For Each AddRow As DataRow In dsAddCD.Tables(0).Rows
                    intCol = CInt(AddRow("Col"))
                    strData = ""
                    dvKo = New DataView(dsKo.Tables(0), _
                                        OyaIDField & " = " & CStr(dr(OyaIDField)) & " AND AddNo = '" & AddRow("AddNo").ToString & "'", _
                                        "", DataViewRowState.CurrentRows)
                    For Each KoRow As DataRowView In dvKo
                        ' Child rows are joined as code,units pairs; for example, rows A/10 and
                        ' B/20 give "A,10,B,20".
                        If strData <> "" Then strData &= ","
                        strData &= KoRow("SvcCD").ToString & "," & CStr(objCom.DBNullToZero(KoRow("Tanisuu")))
                    Next
                    dvKo.Dispose()

                    Select Case AddRow("AddFldName").ToString
                        Case "Sougei", "Sougei2"
                            Dim sIn As String = IIf(AddRow("AddFldName") = "Sougei", "SougeiIn", "SougeiIn2")
                            Dim sOut As String = IIf(AddRow("AddFldName") = "Sougei", "SougeiOut", "SougeiOut2")
                            ' If both pick-up fields are set the cell shows 往復; if only the first
                            ' is set it shows 迎; if only the second is set it shows 送.
                            If dr(sIn).ToString <> "" And dr(sOut).ToString <> "" Then
                                strText = "往復"
                            ElseIf dr(sIn).ToString <> "" Then
                                strText = "迎"
                            ElseIf dr(sOut).ToString <> "" Then
                                strText = "送"
                            Else
                                strText = ""
                            End If
                        Case Else
                            ' For the other items the cell shows ○ whenever the parent field is
                            ' non-empty.
                            strText = IIf(dr(AddRow("AddFldName").ToString).ToString <> "", "○", "")
                            ' The monthly-rate column keeps no daily child row, so its unit is 0.
                            If strText <> "" And strData = "" Then
                                strData = dr(AddRow("AddFldName").ToString).ToString & ",0"
                            End If
                    End Select
                    ' Blank items leave the cell empty and without user data, which the totals
                    ' below rely on.
                    If strText <> "" Then
                        .Item(intRow, intCol) = strText
                        .SetUserData(intRow, intCol, strData)
                    End If
                Next

                .Item(intRow, EntrySvcCol.Biko) = dr("Bikou").ToString
            Loop

            '提供回数（合計行）
            For intCol = EntrySvcCol.KihonTani To EntrySvcCol.SisetuGai
                Dim intSum As Integer = 0
                For intRow = .Rows.Fixed To .Rows.Count - 1
                    If intCol <= EntrySvcCol.KasanTani Then
                        ' Val turns non-numeric text into 0, so blank cells add nothing.
                        intSum += CInt(Val(CStr(.Item(intRow, intCol))))
                    ElseIf objCom.NothingToBlank(.Item(intRow, intCol)) <> "" Then
                        intSum += 1
                    End If
                Next
                .Item(2, intCol) = IIf(intSum = 0, "", CStr(intSum))
            Next
        End With

        dr.Close()
        dr = Nothing
        ' The child DataSet is disposed only after the loop, because each DataView reads from it.
        dsKo.Dispose()
        objCom = Nothing

        FGridEntryService.EndUpdate()
        GcCalendarService.Redraw = True

        Return True

    End Function

    ''' <summary>
    ''' Rebuilds the charge entry grid from per-day grouped charges and marks each charged day in
    ''' the day grid. Returns False when the query fails.
    ''' </summary>
    Private Function ShowEntryHiyou() As Boolean

        Dim objCom As New DordaVo.ClassComProc
        Dim dr As OleDbDataReader = Nothing
        Dim strSQL As String
        Dim intRow As Integer
        Dim intLongDay As Integer
        Dim intDay As Integer
        Dim strYMD As String
        Dim strSTY As String
        Dim i As Integer
        Dim j As Integer
        Dim CellRangeObj As C1.Win.C1FlexGrid.CellRange

        FGridEntryHiyo.Rows.Count = FGridEntryHiyo.Rows.Fixed

        '日別費用表の印を消す（"Entry..." の書式を元に戻す）
        With FGridEntryHiyoDay
            ' Every cell whose style name starts with "Entry" is set back to its base style; for
            ' example, "EntrySat" becomes "Sat" and "Entry" becomes "Normal".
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

        '日・親サービスごとの費用（補足給付対象とそれ以外の特定費用に分ける）
        strSQL = "SELECT FukaTani, SvcDay, " & OyaIDField
        strSQL &= ", Sum(TankaKei) AS TankaKeiSum"
        strSQL &= ", Sum(TaxKei) AS TaxKeiSum"
        strSQL &= ", Sum(Kingaku) AS KingakuSum"
        ' Kingaku is split by HskKyfFlg: rows flagged 1 go into HskKyfSum and all others into
        ' TktHyoSum, so the two sums add up to KingakuSum.
        strSQL &= ", Sum(IIf(HskKyfFlg = 1, Kingaku, 0)) AS HskKyfSum"
        strSQL &= ", Sum(IIf(HskKyfFlg = 1, 0, Kingaku)) AS TktHyoSum"
        strSQL &= " FROM " & KoHiyoTable
        strSQL &= SQLWhereParam
        ' Grouping by unit type, parent and day gives one grid row per day for each parent service
        ' and each unit type.
        strSQL &= " GROUP BY FukaTani, " & OyaIDField & ", SvcDay"
        strSQL &= " ORDER BY FukaTani, SvcDay"
        If ComDB.OpenReader(dr, strSQL, SQLWhereValues()) = False Then
            Return False
        End If

        FGridEntryHiyo.BeginUpdate()
        FGridEntryHiyoDay.BeginUpdate()

        With FGridEntryHiyo
            Do While dr.Read()
                .Rows.Add()
                intRow = .Rows.Count - 1
                ' A parent ID greater than 0 ties the charge to a service; otherwise it was
                ' entered alone, as column 1 records.
                .Rows(intRow).UserData = CInt(dr(OyaIDField))
                intLongDay = CInt(dr("SvcDay"))
                strYMD = objCom.LongDateToString(intLongDay, DordaVo.ClassComProc.DateFormat.Slash, True, False)
                .Item(intRow, 0) = strYMD
                .SetUserData(intRow, 0, intLongDay)

                CellRangeObj = .GetCellRange(intRow, 0)
                Select Case Weekday(CDate(strYMD))
                    Case vbSaturday
                        strSTY = "Sat"
                    Case vbSunday
                        strSTY = "Sun"
                    Case Else
                        strSTY = ""
                End Select
                ' Only weekend dates get a special style; other dates keep the default.
                If strSTY <> "" Then
                    CellRangeObj.Style = .Styles(strSTY)
                End If

                ' 1 (同時) marks a charge entered with a service, 0 (単独) one entered alone.
                .Item(intRow, 1) = IIf(CInt(dr(OyaIDField)) > 0, 1, 0)
                .Item(intRow, 2) = dr("TankaKeiSum")
                .Item(intRow, 3) = dr("TaxKeiSum")
                .Item(intRow, 4) = dr("KingakuSum")
                ' Column 5 is the charge unit type, and CalcMonthGoukei sums column 6
                ' (supplementary) and column 7 (other charges).
                .Item(intRow, 5) = CInt(dr("FukaTani"))
                .Item(intRow, 6) = dr("HskKyfSum")
                .Item(intRow, 7) = dr("TktHyoSum")

                '日別費用表に印（月単位費用は「月」の欄）
                intDay = CInt(Mid(CStr(intLongDay), 7))
                If CInt(dr("FukaTani")) = 1 Then
                    ' Monthly charges use row 11, column 0, with the plain "Entry" style.
                    i = 11 : j = 0 : strSTY = ""
                ElseIf intDay = 31 Then
                    ' Day 31 uses row 11, column 2, and keeps the weekday suffix already chosen,
                    ' so it can become EntrySat or EntrySun.
                    i = 11 : j = 2
                Else
                    ' Days 1 to 30 fill rows 1 to 10 in columns of ten. For example, day 15 gives
                    ' row 5, column 1, and day 20 gives row 10, column 1.
                    i = ((intDay - 1) Mod 10) + 1
                    j = (intDay - 1) \ 10
                End If
                With FGridEntryHiyoDay
                    CellRangeObj = .GetCellRange(i, j)
                    ' The style names Entry, EntrySat and EntrySun must exist, and they are
                    ' exactly the names the clearing loop above reverses.
                    CellRangeObj.Style = .Styles("Entry" & strSTY)
                End With
            Loop
        End With

        dr.Close()
        dr = Nothing
        objCom = Nothing

        FGridEntryHiyo.EndUpdate()
        FGridEntryHiyoDay.EndUpdate()

        Return True

    End Function

#End Region

#Region "        *** 金額計算・選択 ***        "

    '=========================================================
    '機能      :サービス利用者の月間詳細表示処理
    '　　　　　：請求額の各項目の金額を計算して表示する
    '=========================================================
    Private Sub CalcMonthGoukei()
        Dim ComClass As New DordaVo.ClassComProc

        Dim ix As Integer
        Dim wkTani As Integer = 0
        Dim wkKasan As Integer = 0
        Dim wkSum As Integer
        Dim wkJougen As Integer
        Dim wkIchibu As Integer
        Dim wkNissu As Integer = 0
        Dim wkHosoku As Integer = 0

        '単位数の合計（基本・加算）
        Try
            ' One pass adds base units and added units, and counts rows that carry a base service
            ' code as days for the supplementary benefit.
            With FGridEntryService
                For ix = .Rows.Fixed To .Rows.Count - 1
                    wkTani += CInt(Val(CStr(.Item(ix, EntrySvcCol.KihonTani))))
                    wkKasan += CInt(Val(CStr(.Item(ix, EntrySvcCol.KasanTani))))
                    '補足給付の算定日数（基本サービスのある日）
                    If ComClass.NothingToBlank(.GetUserData(ix, EntrySvcCol.KihonTani)) <> "" Then
                        wkNissu += 1
                    End If
                Next
            End With
            wkKasan += CInt(Val(CStr(CheckJougenKanri.Tag)))   '上限額管理加算
            wkKasan += MonthKasanTani                          '処遇改善加算（月）

            'サービス金額
            LabelServiceSum.Text = Format(Fix(CDec(wkTani) * CDec(LabelTanka.Text)), "#,##0")

            '加算項目
            LabelKasanSum.Text = Format(Fix(CDec(wkKasan) * CDec(LabelTanka.Text)), "#,##0")

            '給付費合計(サービス+加算)
            wkSum = CInt(LabelServiceSum.Text) + CInt(LabelKasanSum.Text)
            LabelKyufuSum.Text = Format(wkSum, "#,##0")

        Catch ex As Exception
            ' After an overflow the labels set before the failure hold their new text, and the
            ' rest of the method still runs on whatever the labels contain.
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf _
                    & "サービス単位数を確認してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
        End Try

        ' Commas are removed before Val, because Val stops at the first comma.
        wkJougen = CInt(Val(Replace(LabelJougenGaku.Text, ",", "")))
        ' Before 201204 the benefit share (90%) is truncated and the co-payment is the rest;
        ' from 201204 the co-payment (10%) itself is truncated.
        If CInt(strCurMonth) < 201204 Then
            wkIchibu = CInt(LabelKyufuSum.Text) - Fix(CInt(LabelKyufuSum.Text) * 0.9)
        Else
            wkIchibu = Fix(CInt(LabelKyufuSum.Text) * 0.1)
        End If

        '利用者負担額（上限額まで）
        LabelRiyoFutanSum.Text = Format(ComClass.MinValue(wkIchibu, wkJougen), "#,##0")

        '給付費請求額(合計-利用者負担額)
        wkSum = CInt(LabelKyufuSum.Text) - CInt(LabelRiyoFutanSum.Text)
        LabelKyufuSeikyuSum.Text = Format(wkSum, "#,##0")

        '特定費用・補足給付対象費用
        wkSum = 0
        Try
            With FGridEntryHiyo
                For ix = .Rows.Fixed To .Rows.Count - 1
                    ' Column 7 holds the non-supplementary charges and column 6 the
                    ' supplementary-eligible charges, as written by ShowEntryHiyo.
                    wkSum += CInt(Val(CStr(.Item(ix, 7))))
                    wkHosoku += CInt(Val(CStr(.Item(ix, 6))))
                Next
            End With
            LabelHiyoSum.Text = Format(wkSum, "#,##0")
        Catch ex As Exception
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf _
                    & "特定費用が多すぎます。不要なものを削除してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
        End Try

        '補足給付：単価×算定日数（対象費用を超えない）
        LabelHosokuNissu.Text = CStr(wkNissu)
        LabelHosokuHiyouSum.Text = Format(wkHosoku, "#,##0")
        ' The benefit is the unit price times the day count, capped at the eligible charges. For
        ' example, 1380 × 20 = 27600 against 25000 of charges gives 25000.
        wkSum = ComClass.MinValue(CInt(Val(Replace(LabelHosokuTanka.Text, ",", ""))) * wkNissu, wkHosoku)
        LabelHosokuGaku.Text = Format(wkSum, "#,##0")

        '利用者請求額（利用者負担額＋特定費用＋補足給付対象費用－補足給付額）
        wkSum = CInt(LabelRiyoFutanSum.Text) + CInt(LabelHiyoSum.Text) + wkHosoku - wkSum
        LabelRiyoSeikyuSum.Text = Format(wkSum, "#,##0")

        ComClass = Nothing

    End Sub

    '=========================================================
    '機能      :サービス・費用リストの選択をクリアする
    '=========================================================
    Private Sub ListSelectClear(Optional ByVal mode As DataType = DataType.SvcAndHiyo)
        Dim pRange As C1.Win.C1FlexGrid.CellRange

        ' HiyoOnly skips the service part, SvcOnly skips the charge part, and SvcAndHiyo clears
        ' both.
        If mode <> DataType.HiyoOnly Then
            ComboKeiyaku.SelectedIndex = -1
            ComboSvcJyokyo.SelectedIndex = -1
            ComboSvcKeitai.SelectedIndex = -1
            CheckSisetuGai.Checked = False
            GcDateTimeFrom.Value = Nothing
            GcDateTimeTo.Value = Nothing
            LabelJikanSu.Text = ""

            With FGridServiceList
                ' The range starts at row 1, which treats row 0 as the only fixed row, and the
                ' guard skips empty lists.
                If .Rows.Count > 1 Then
                    pRange = .GetCellRange(1, ServiceCol.Check, .Rows.Count - 1, ServiceCol.Check)
                    pRange.Data = False
                End If
            End With
        End If

        If mode <> DataType.SvcOnly Then
            With FGridHiyoDayList
                If .Rows.Count > 1 Then
                    pRange = .GetCellRange(1, HiyoDayCol.Check, .Rows.Count - 1, HiyoDayCol.Check)
                    pRange.Data = False
                End If
            End With
            ' The sum labels are reset along with the checkboxes, so the totals match the cleared
            ' selection.
            LabelHiyoDaySum.Text = "0"

            With FGridHiyoMonthList
                If .Rows.Count > 1 Then
                    pRange = .GetCellRange(1, 0, .Rows.Count - 1, 0)
                    pRange.Data = False
                End If
            End With
            LabelHiyoMonthSum.Text = "0"
        End If

    End Sub

    '=========================================================
    '機能      :サービスリストの名称が選ばれたとき、コードと単位数を合わせる
    '　　　　　：SelectIndex 省略時は名称から位置を探す
    '=========================================================
    Private Sub SelectServiceList(ByVal Row As Integer, _
                                  Optional ByVal SelectIndex As Integer = -1)

        ' Each row has its own name, code and unit combo styles, and their pipe lists line up by
        ' position. For example, names A|B|C and codes 1|2|3 map B to code 2.
        Dim pList As String()

        With FGridServiceList
            If SelectIndex = -1 Then
                pList = .Styles("ComboSvcMei" & Row).ComboList.Split("|"c)
                SelectIndex = Array.IndexOf(pList, CStr(.Item(Row, ServiceCol.SvcName)))
                ' A name that is not in the row's list leaves the code and units unchanged.
                If SelectIndex < 0 Then Exit Sub
            End If

            pList = .Styles("ComboSvcCD" & Row).ComboList.Split("|"c)
            .Item(Row, ServiceCol.SvcCode) = pList(SelectIndex)

            pList = .Styles("ComboTanisu" & Row).ComboList.Split("|"c)
            .Item(Row, ServiceCol.Tanisu) = pList(SelectIndex)
        End With

    End Sub

    '=========================================================
    '機能      :費用リストのチェックされた行の合計
    '=========================================================
    Private Function CalcHiyouSum(ByVal fg As C1.Win.C1FlexGrid.C1FlexGrid) As Integer
        ' Adds column 10 of every checked row; for example, checked rows with 1100 and 300 give
        ' 1400. The result is capped at 999999999, and an overflow also returns 999999999 after
        ' the message.
        Dim wkValue As Integer = 0
        Dim ix As Integer

        Try
            With fg
                For ix = 1 To .Rows.Count - 1
                    If .Item(ix, 0) = True Then
                        wkValue += .Item(ix, 10)
                    End If
                Next
            End With
        Catch ex As Exception
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf _
                    & "特定費用の単価・数量を確認してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return 999999999
        End Try

        Return IIf(wkValue > 999999999, 999999999, wkValue)

    End Function

#End Region

End Class
