' Totals a month's service and cost entries, keeps the entry grids, the cost lists and the
' calendar selecting the same records, switches the form between browsing and editing, and
' validates and deletes entries. Grid rows carry the keys: a service row's UserData links it to
' cost rows with the same UserData. A cost row's UserData, its column 0 cell user data and column
' 5 give the parent service ID, the day and the charge unit used to query T133_CksKoHiyou.
' DispMode decides whether each routine touches the service half, the cost half or both.
' strSQLWhere scopes every query and must open the WHERE clause, since further conditions are
' appended with AND.
Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Calendar
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    'サービス入力　金額計算（月ごと)
    Private Sub CalcMonthGoukei()
        ' Totals every data row of FGridEntryService into cost, benefit and co-payment labels. It
        ' then adds the summed cost-grid amounts to get the amount billed to the user. Units come
        ' from column 5 and are priced with the unit price shown in LabelTanka, which must parse
        ' as a number.
        Dim cmProc As New DordaVo.ClassComProc
        Dim intServiceSum As Integer
        Dim intHutanSum As Integer
        Dim intKyufuSeikyuSum As Integer
        Dim i As Integer
        Dim intSuu As Integer        '単位数
        Dim intHiyo As Integer       '費用額
        Dim intHutan As Integer      '負担額
        Dim intKyufu As Integer      '給付額
        Dim strTani As String
        Dim intTanka_D As Decimal    '単価（Detail)
        Dim intHiyoSum As Integer
        Dim intRate As Integer


        intServiceSum = 0
        intHutanSum = 0
        intKyufuSeikyuSum = 0

        '単価の取得
        intTanka_D = LabelTanka.Text

        Try
            With FGridEntryService

                For i = .Rows.Fixed To .Rows.Count - 1
                    intSuu = .Item(i, 5)
                    ' Fix truncates toward zero, so 333 units at a price of 10.5 give 3496.5 and a
                    ' cost of 3496.
                    intHiyo = Fix(intSuu * intTanka_D)

                    strTani = .Item(i, 6)           'A2の'%'を取り除き
                    ' Drops the last character; an empty cell gives a length of -1, which makes
                    ' Mid throw, and that lands in the overflow message below like any other
                    ' failure in the loop.
                    strTani = Mid(strTani, 1, strTani.Length - 1)

                    ' A user-data flag of 1 means the cell shows the co-payment percentage (100 -
                    ' KyufuRitsu), so intRate is the benefit rate: cost 10500 at rate 90 gives
                    ' intHutan 9450 (the benefit) and intKyufu 1050 (the co-payment).
                    If .GetUserData(i, 6) = 1 Then     '給付率
                        intRate = 100 - CInt(strTani)

                        intHutan = Fix(intHiyo * intRate / 100)
                        intKyufu = intHiyo - intHutan
                    Else
                        ' In the other case the cell is the co-payment in yen, capped at the cost
                        ' (intKyufu); the rest of the cost is the benefit (intHutan).
                        intKyufu = cmProc.MinValue(CInt(strTani), intHiyo)
                        intHutan = intHiyo - intKyufu
                    End If

                    intServiceSum += intHiyo
                    intHutanSum += intHutan
                    intKyufuSeikyuSum += intKyufu

                Next
            End With
        Catch ex As Exception
            ' Any exception stops the loop, and the sums gathered up to that row are still written
            ' to the labels below.
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf & _
                "サービス単位数を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        End Try

        '表示
        ' intKyufuSeikyuSum holds the co-payments and intHutanSum the benefits (see above).
        LabelServiceSum.Text = Format(intServiceSum, "#,##0")
        LabelKyufuSum.Text = Format(intServiceSum, "#,##0")
        LabelRiyoFutanSum.Text = Format(intKyufuSeikyuSum, "#,##0")
        LabelKyufuSeikyuSum.Text = Format(intHutanSum, "#,##0")

        intHiyoSum = 0
        Try
            With FGridEntryHiyo
                For i = .Rows.Fixed To .Rows.Count - 1      '費用額

                    ' Column 7 of the cost grid is taken as each row's cost; a cell that cannot
                    ' convert to Integer, or a running sum past Integer range, ends in the catch
                    ' and leaves LabelHiyoSum with its previous text.
                    intHiyoSum += .Item(i, 7)

                Next
            End With
            LabelHiyoSum.Text = Format(intHiyoSum, "#,##0")
        Catch ex As Exception
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf & _
                "特定費用が多すぎます。不要なものを削除してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        End Try

        ' Parses the two displayed labels back into numbers instead of reusing the locals, so the
        ' billed total is co-payment plus costs as shown; intRate serves here only as a scratch
        ' sum. For example, 1,050 and 2,000 give 3,050.
        intRate = CInt(LabelRiyoFutanSum.Text) + CInt(LabelHiyoSum.Text)
        LabelRiyoSeikyuSum.Text = Format(intRate, "#,##0")

        cmProc = Nothing
    End Sub

    '一覧上の選択クリア
    '   In: mode  サービス・費用＜＝。サービス　費用
    Private Sub ListSelectClear(Optional ByVal mode As DataType = DataType.SvcAndHiyo)

        ' Resets the input area for the chosen half: the service inputs unless mode is HiyoOnly,
        ' and the cost-list check marks and their sums unless mode is SvcOnly.
        Dim rng As CellRange

        If mode <> DataType.HiyoOnly Then           'ADDif 2012/05/18
            ComboServiceMei.SelectedIndex = -1
            LabelServiceCD.Text = ""
            LabelTanisu.Text = ""
            LabelRiyoFutan.Text = ""

            Dim strNULL As Nullable(Of Date)
            ' A Nullable(Of Date) with no value empties both date-time pickers.
            GcDateTimeFrom.Value = strNULL
            GcDateTimeTo.Value = strNULL
            LabelJikanSu.Text = ""
        End If

        If mode <> DataType.SvcOnly Then        'ADDif 2012/05/18

            With FGridHiyoDayList
                If .Rows.Count > 1 Then
                    ' The range covers column 0, the check column, from row 1 to the last row, so
                    ' the header row is skipped; the Count > 1 guard skips lists that have only a
                    ' header.
                    rng = .GetCellRange(1, 0, .Rows.Count - 1, 0)
                    rng.Data = False
                End If
            End With
            LabelHiyoDaySum.Text = "0"

            With FGridHiyoMonthList
                If .Rows.Count > 1 Then
                    rng = .GetCellRange(1, 0, .Rows.Count - 1, 0)
                    rng.Data = False
                End If
            End With
            LabelHiyoMonthSum.Text = "0"

        End If

    End Sub

    '費用の合計を計算する
    '   IN:fg   計算しようとする対象のグリッド
    Private Function CalcHiyouSum(ByVal fg As C1.Win.C1FlexGrid.C1FlexGrid) As Integer
        ' Sums column 10 of the rows checked in column 0, starting below row 0. The result is
        ' capped at 999999999: 600000000 plus 500000000 gives 1100000000, which still fits an
        ' Integer, so 999999999 is returned. A sum past Integer range throws, and the catch
        ' returns the same cap after a message.
        Dim intHousekiSum As Integer = 0
        Dim i As Integer
        Try
            With fg
                For i = 1 To .Rows.Count - 1        '合計
                    If .Item(i, 0) = True Then      '選択されている場合
                        intHousekiSum += .Item(i, 10)         'ADDif 2011/01/12 2.0版
                    End If
                Next
            End With
        Catch ex As Exception

            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf & _
                "特定費用の単価・数量を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return 999999999
        End Try
        Return IIf(intHousekiSum > 999999999, 999999999, intHousekiSum)

    End Function

    'サービスの行が選択された時
    Private Sub SelectEntryServiceRow()
        ' Copies the single selected service row into the input controls, then selects in
        ' FGridEntryHiyo the cost row linked to each selected service row.
        Dim cmProc As New DordaVo.ClassComProc
        Dim r As Row
        Dim i, j As Integer
        Dim intRowNo As Integer
        Dim strTime As String

        With FGridEntryService
            If .Rows.Selected.Count = 1 Then
                '選択されているのが一行のとき
                i = .Rows.Selected.Item(0).Index

                .Row = i

                ' Empty time cells fall back to midnight, so the pickers always receive a parsable
                ' time.
                strTime = .Item(i, 1)
                If strTime = "" Then strTime = "00:00:00"
                GcDateTimeFrom.Value = strTime

                strTime = .Item(i, 2)
                If strTime = "" Then strTime = "00:00:00"
                GcDateTimeTo.Value = strTime

                ComboServiceMei.Text = .Item(i, 3)

            End If

            '関連しているデータを選択する
            EventOff = True
            ' EventOff is True only while the cost grid's current row is cleared; the cleared row
            ' of -1 lets the loop below make its first match current.
            FGridEntryHiyo.Row = -1
            EventOff = False

            For Each r In .Rows.Selected
                ' Each selected service row's UserData is matched against cost rows' UserData from
                ' row 2 on. Only the first matching cost row is selected per service row, and only
                ' the very first match becomes the current row.
                intRowNo = .Rows.Item(r.Index).UserData

                With FGridEntryHiyo
                    For j = 2 To .Rows.Count - 1
                        If .Rows.Item(j).UserData = intRowNo Then
                            .Rows.Item(j).Selected = True
                            If .Row = -1 Then
                                .Row = j
                            End If
                            Exit For
                        End If
                    Next
                End With
            Next

        End With

        cmProc = Nothing
    End Sub

    '費用の行が選択された時
    Private Sub SelectEntryHiyoRow()

        ' Both BeginUpdate calls are paired with EndUpdate at the end, so the lists repaint once
        ' after all cells are filled.
        FGridHiyoDayList.BeginUpdate()
        FGridHiyoMonthList.BeginUpdate()
        With FGridEntryHiyo

            ' Only a single selected cost row loads its details; with none or several selected,
            ' the lists stay as they are.
            Select Case .Rows.Selected.Count
                Case 1
                    Dim SvcRow As Integer
                    SvcRow = .Rows.Selected(0).Index

                    .Row = SvcRow

                    Dim intSel As Integer
                    Dim intSelDate As Integer
                    Dim intFukaTani As Integer
                    Dim strSQL As String
                    Dim ds0 As DataSet
                    Dim dv As DataView
                    Dim di As Integer
                    Dim strFilterString As String
                    Dim fg As C1.Win.C1FlexGrid.C1FlexGrid

                    ' Row UserData is the parent service ID, the cell user data at column 0 is the
                    ' service day, and column 5 is the charge unit: 0 for per-day, 1 for
                    ' per-month.
                    intSel = .Rows(SvcRow).UserData
                    intSelDate = .GetUserData(SvcRow, 0)
                    intFukaTani = .Item(SvcRow, 5)

                    strSQL = "SELECT * FROM T133_CksKoHiyou"
                    strSQL &= strSQLWhere
                    strSQL &= " AND CksOyaSvcID = " & intSel
                    strSQL &= " AND FukaTani = " & intFukaTani
                    strSQL &= " AND SvcDay = " & intSelDate

                    ds0 = New DataSet

                    '日にち/月ごと・部品サービスを読込
                    If ComDB.DataFill(ds0, strSQL, "KoHiyo", False) Then

                        ' The charge unit doubles as the tab index, so 0 shows the per-day tab and
                        ' 1 the per-month tab, matching the list that is filled below.
                        TabHiyo.SelectedIndex = intFukaTani

                        If intFukaTani = 0 Then
                            fg = FGridHiyoDayList
                        Else
                            fg = FGridHiyoMonthList
                        End If
                        With fg

                            For di = 1 To .Rows.Count - 1

                                ' Each list row is matched on its service code in column 1; rows
                                ' with no stored record keep their current values and check state.
                                strFilterString = "SvcCD = '" & .Item(di, 1) & "'"

                                dv = New DataView(ds0.Tables(0), strFilterString, "", DataViewRowState.CurrentRows)

                                If dv.Count > 0 Then

                                    .Item(di, 3) = dv(0).Item("TankaZn")
                                    .Item(di, 6) = dv(0).Item("Tax")
                                    .Item(di, 7) = dv(0).Item("Suuryou")
                                    .Item(di, 10) = dv(0).Item("Kingaku")

                                    ' Column 8 is price times quantity and column 9 is tax times
                                    ' quantity, so a price of 500, tax of 40 and quantity of 3
                                    ' give 1500 and 120. Column 10 keeps the stored amount as
                                    ' read.
                                    .Item(di, 8) = .Item(di, 3) * .Item(di, 7)
                                    .Item(di, 9) = .Item(di, 6) * .Item(di, 7)

                                    .Item(di, 0) = True

                                End If

                            Next
                        End With

                        ds0.Dispose()
                        ds0 = Nothing

                    End If
            End Select

        End With
        FGridHiyoDayList.EndUpdate()
        FGridHiyoMonthList.EndUpdate()

    End Sub
    'カレンダー選択
    Private Sub SelectCalenderService()
        ' Rebuilds the calendar selection from the dates in column 0 of the selected service rows;
        ' Redraw stays off during the change so the calendar paints once.
        Dim r As C1.Win.C1FlexGrid.Row

        GcCalendarService.Redraw = False

        With FGridEntryService
            GcCalendarService.Selections.Clear()
            For Each r In .Rows.Selected
                GcCalendarService.Selections.Add(.Item(r.Index, 0))
            Next
        End With

        GcCalendarService.Redraw = True
    End Sub
    'カレンダー選択
    Private Sub SelectCalenderHiyo()
        Dim r As C1.Win.C1FlexGrid.Row

        GcCalendarService.Redraw = False

        With FGridEntryHiyo

            GcCalendarService.Selections.Clear()

            For Each r In .Rows.Selected
                ' Only per-day cost rows (column 5 = 0) carry a single date, so per-month rows are
                ' left out of the calendar selection.
                If .Item(r.Index, 5) = 0 Then           '日ごと
                    GcCalendarService.Selections.Add(.Item(r.Index, 0))
                End If
            Next
        End With
        GcCalendarService.Redraw = True

    End Sub
    '追加ADD  2009. 6.30
    'モードの変更　編集可/編集不可
    Private Sub ChangeEditMode(ByVal mode As EditType)
        ' Stores the mode and flips the form between editing and browsing. Editing enables the
        ' input controls and Save/Cancel; browsing enables the lists and the New/Edit/Delete
        ' buttons. Only modeOff counts as browsing, and LabelEditMode is left empty for any mode
        ' other than new or edit.
        EditMode = mode

        Dim bolEdit As Boolean
        Dim strMode As String = ""

        If mode = EditType.modeOff Then
            bolEdit = False
        Else
            bolEdit = True
        End If

        Select Case mode
            Case EditType.modeNew
                strMode = "新規"
            Case EditType.modeEdit
                strMode = "修正中"
        End Select
        LabelEditMode.Text = strMode

        If DispMode <> DataType.HiyoOnly Then           'ADDif 2012/05/18
            ComboServiceMei.Enabled = bolEdit
            ComboTimeFrom.Enabled = bolEdit
            ComboTimeTo.Enabled = bolEdit
            GcDateTimeFrom.Enabled = bolEdit
            GcDateTimeTo.Enabled = bolEdit

        End If

        If DispMode <> DataType.SvcOnly Then            'ADDif 2012/05/18

            TabHiyo.Enabled = bolEdit

            ' Skipped only for a new entry in cost-only mode, so the user can still switch between
            ' the per-day and per-month tabs there. Otherwise every tab other than the selected
            ' one is disabled while editing and re-enabled while browsing.
            If mode <> EditType.modeNew Or DispMode <> DataType.HiyoOnly Then       'ADDif 2012/05/18
                Dim i As Integer
                For i = 0 To 1          '日ごと・月ごと
                    If i <> TabHiyo.SelectedIndex Then
                        TabHiyo.TabPages.Item(i).Enabled = Not bolEdit
                    End If
                Next
            End If

        End If

        With GcCalendarService
            ' Limits the calendar to the month being entered, from dteMonth1st to dteMonthEnd.
            .MinDate = dteMonth1st
            .MaxDate = dteMonthEnd

        End With

        ' In modeEdit the calendar buttons keep whatever state they had, and the calendar itself
        ' is disabled further down, so the dates of the row being edited cannot change.
        If mode <> EditType.modeEdit Then       'MOD 2009.6/30
            ButtonCalSelect.Enabled = bolEdit
            ButtonCalClear.Enabled = bolEdit

        End If

        ButtonGridSelect.Enabled = Not bolEdit
        ButtonGridClear.Enabled = Not bolEdit

        If DispMode <> DataType.HiyoOnly Then       'ADDif 2012/05/18
            ButtonBikou.Enabled = Not bolEdit
        End If

        RadioServiceHiyou.Enabled = Not bolEdit
        RadioService.Enabled = Not bolEdit
        RadioHiyou.Enabled = Not bolEdit

        ButtonNew.Enabled = Not bolEdit
        ButtonEdit.Enabled = Not bolEdit
        ButtonDelete.Enabled = Not bolEdit
        ButtonAllDelete.Enabled = Not bolEdit

        ButtonSave.Enabled = bolEdit
        ButtonCancel.Enabled = bolEdit

        If mode <> EditType.modeEdit Then      'MOD 2009.6/30
            ' In any mode but modeEdit, the inputs, calendar and grid rows are cleared with
            ' EventOff raised. This must run before DefaultCheck, or the defaults it sets would be
            ' wiped.
            EventOff = True

            ListSelectClear()
            GcCalendarService.Selections.Clear()
            '行の選択解除
            FGridEntryService.Row = -1
            FGridEntryHiyo.Row = -1

            EventOff = False
        End If

        If DispMode <> DataType.HiyoOnly Then       'ADDif 2012/05/18
            DirectCast(FGridEntryService, System.Windows.Forms.Control).Enabled = Not bolEdit
        End If
        DirectCast(FGridEntryHiyo, System.Windows.Forms.Control).Enabled = Not bolEdit

        If mode = EditType.modeEdit Then        'MOD 2009.6/30
            GcCalendarService.Enabled = False
        Else
            GcCalendarService.Enabled = True
        End If


        If mode = EditType.modeNew Then
            '初期設定
            DefaultCheck()
        End If

    End Sub
    '初期表示拡張  2009.7.02
    Private Sub DefaultCheck()
        ' Fills new-entry defaults: the first service and the default start and end times unless
        ' cost-only, and check marks on day-list rows whose column 13 is nonzero unless
        ' service-only. The month list gets the same marks only in cost-only mode, so a combined
        ' entry starts with per-day costs alone.
        Dim i As Integer

        '追加ADD 2009. 7.02 初期表示拡張 *********************************************************
        If DispMode <> DataType.HiyoOnly Then           'ADDif 2012/05/18
            ComboServiceMei.SelectedIndex = 0
            GcDateTimeFrom.Value = DefStartTime
            GcDateTimeTo.Value = DefEndTime

        End If

        If DispMode <> DataType.SvcOnly Then            'ADDif 2012/05/18

            '費用・日にちごと
            With FGridHiyoDayList
                For i = 1 To .Rows.Count - 1
                    If .Item(i, 13) <> 0 Then
                        .Item(i, 0) = True
                    End If
                Next
            End With

        End If

        '費用・月ごと
        If DispMode = DataType.HiyoOnly Then
            With FGridHiyoMonthList
                For i = 1 To .Rows.Count - 1
                    If .Item(i, 13) <> 0 Then
                        .Item(i, 0) = True
                    End If
                Next
            End With
        End If

    End Sub
    '削除
    '   IN:mode         削除データ区分
    '       intCksOyaID サービスID
    '戻り値             成否
    Private Function DeleteEntryData(ByVal mode As DataType, _
                     Optional ByVal OyaID As Integer = -1, _
                     Optional ByVal SanteiTani As Integer = -1, _
                     Optional ByVal intSvcDate As Integer = -1) As Boolean

        ' Deletes parent rows from T131_CksOyaSvc unless mode is HiyoOnly, then cost rows from
        ' T133_CksKoHiyou unless mode is SvcOnly. It stops and returns False at the first
        ' statement that fails. A nonnegative OyaID narrows both deletes to that parent; otherwise
        ' strSQLWhere scopes them.
        Dim strSQL As String
        Dim strWhere As String

        If OyaID < 0 Then
            strWhere = strSQLWhere
        Else
            strWhere = " WHERE CksOyaSvcID = " & OyaID
        End If

        If mode <> DataType.HiyoOnly Then       'MOD 2012/05/18

            strSQL = "DELETE FROM T131_CksOyaSvc" & strWhere

            If Not ComDB.ExecuteSQL(strSQL, False) Then Return False

        End If

        If mode <> DataType.SvcOnly Then        'MOD 2012/05/18

            strSQL = "DELETE FROM T133_CksKoHiyou" & strWhere


            '追加ADD 2009. 6.28 毎月削除用 2009.7.10
            If mode = DataType.HiyoOnly And OyaID < 0 Then
                strSQL &= " AND CksOyaSvcID = " & OyaID
                strSQL &= " AND FukaTani = " & SanteiTani
                strSQL &= " AND SvcDay = " & intSvcDate
            End If

            If Not ComDB.ExecuteSQL(strSQL, False) Then Return False

        End If
        Return True

    End Function

    'サービス入力項目のチェック
    '   OUT:FirstDay:先頭の選択日
    '戻り値             成否
    Private Function InputCheck(ByRef FirstDay As Date, ByRef HiyoMonth As Boolean) As Boolean

        ' Validates the inputs before saving and returns True only when every check passes; on
        ' failure it shows the message, if one was set, and returns False. HiyoMonth is set on
        ' every path, FirstDay only when a date is required.
        Dim strMsg As String = ""

        ' A per-month cost entry needs no calendar date, so the date check and FirstDay are
        ' skipped.
        If DispMode = DataType.HiyoOnly And TabHiyo.SelectedIndex = 1 Then
            HiyoMonth = True

        Else
            HiyoMonth = False

            If GcCalendarService.Selections.Count = 0 Then
                strMsg = "日付を選択してください。"
                GoTo InputCheckExit

            Else

                FirstDay = GcCalendarService.Selections(0)

            End If
        End If

        ' Relies on the DataType ordering: modes whose value is not above SvcOnly include services
        ' and so need both times.
        If DispMode <= DataType.SvcOnly Then

            Dim strTimeFrom As Nullable(Of DateTime)
            strTimeFrom = GcDateTimeFrom.Value
            ' ToString on a Nullable with no value returns an empty string, which is how an unset
            ' picker is detected.
            If strTimeFrom.ToString = "" Or GcDateTimeTo.Value.ToString = "" Then       'ADDif 2012/05/18
                strMsg = "開始時間・終了時間を指定してください。"
                GoTo InputCheckExit

            End If

        End If


        '費用区分・月ごとにチェックがついているかを確認
        If DispMode = DataType.HiyoOnly Then

            Dim fg As C1.Win.C1FlexGrid.C1FlexGrid
            Dim i As Integer

            'USEIF 既に登録を終えているとき 2009.7.10
            If HiyoMonth Then
                fg = FGridHiyoMonthList
            Else
                fg = FGridHiyoDayList
            End If

            With fg
                i = 0

                ' When no row is checked, the loop runs out with i equal to Rows.Count: a header
                ' and three unchecked rows leave i at 4, which triggers the message.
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

        '新規登録・費用のみ登録の時に、すでに登録された選択日があるとき

        '追加ADD 2009.7.10 ************************************
        If EditMode = EditType.modeNew And DispMode = DataType.HiyoOnly Then

            Dim strSelDate As String = ""
            Dim i As Integer
            Dim strSQL As String
            Dim vnt0 As Object


            With GcCalendarService
                ' The selected days are joined as yyyyMMdd numbers for the IN list. The earlier
                ' check guarantees at least one selection in per-day mode, so the list is never
                ' empty there.
                For i = 0 To .Selections.Count - 1      '－選択項目

                    If strSelDate <> "" Then strSelDate &= ","

                    strSelDate &= Format(.Selections(i), "yyyyMMdd")

                Next
            End With

            If Not HiyoMonth Then   '日別

                strSQL = "SELECT COUNT(SvcDay) FROM T133_CksKoHiyou"
                strSQL &= strSQLWhere
                strSQL &= " AND CksOyaSvcID = -1"
                strSQL &= " AND SvcDay IN (" & strSelDate & ")"

            Else        '月ごと

                ' Per-month mode looks for any per-month cost row under strSQLWhere, whatever its
                ' parent or day, and does not use the date list.
                strSQL = "SELECT COUNT(SvcDay) FROM T133_CksKoHiyou"
                strSQL &= strSQLWhere
                strSQL &= " AND FukaTani = 1"

            End If
            vnt0 = New Object
            If ComDB.GetScalar(strSQL, vnt0, True) Then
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
                ' A failed query leaves strMsg empty, so the function returns False without
                ' showing a message.
                GoTo InputCheckExit

            End If
        End If

        Return True
InputCheckExit:
        If strMsg <> "" Then
            MsgBox(strMsg, MsgBoxStyle.Exclamation, "ゆう！ケア")
        End If
        Return False
    End Function
End Class
