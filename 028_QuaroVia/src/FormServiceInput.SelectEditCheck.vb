' Loads the selected rows of the service and cost entry grids back into the editing controls,
' switches the form between off, new and edit modes, deletes stored entries and validates input
' before a save. Selecting one service row fills the time pickers, status combos and service-list
' checkboxes, and every selected service row is then mirrored into the cost grid by matching row
' UserData. Selecting one cost row queries the child cost table and fills the day or month cost
' list. ChangeEditMode enables or disables controls in groups keyed on DispMode, clears selections
' with EventOff set to True around the changes, and calls DefaultCheck on entering new mode.
' DeleteEntryData and InputCheck build SQL from strSQLWhere and the table-name fields and run it
' through ComDB.
Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    Private Sub SelectEntryServiceRow()
        Dim com As New DordaVo.ClassComProc
        Dim intFocusRow As Integer
        Dim intUserData As Integer
        Dim dtCalendar As C1.Win.C1FlexGrid.Row
        Dim recService As String
        Dim intSvcDay As Integer
        Dim strSvcCD() As String
        Dim intItem As Integer
        Dim intIdx As Integer
        Dim arrItem() As String
        Dim intUnit As Integer
        Dim strDetail As String
        Dim intJyokyo As Integer
        Dim intKeitai As Integer
        Dim intService As Integer
        Dim intRow As Integer

        With FGridEntryService
            ' The form fields are loaded only when exactly one row is selected, but the cost-grid
            ' mirroring further down runs for any selection.
            If .Rows.Selected.Count = 1 Then

                'フォーカスセル初期化
                intFocusRow = .Rows.Selected(0).Index
                .Row = intFocusRow

                If PanelTime.Visible Then
                    'Time
                    strDetail = CStr(.Item(intFocusRow, 3))
                    ' An empty time cell falls back to midnight so that CDate is never given an
                    ' empty string.
                    If strDetail = "" Then
                        strDetail = "00:00:00"
                    End If
                    GcDateTimeFrom.Value = CDate(strDetail)

                    strDetail = CStr(.Item(intFocusRow, 4))
                    If strDetail = "" Then
                        strDetail = "00:00:00"
                    End If
                    GcDateTimeTo.Value = CDate(strDetail)
                End If

                If ComboSvcJyokyo.Visible Then
                    'サービス状況
                    intJyokyo = CInt(.Item(intFocusRow, 1))
                    ' Column 1 holds the status as the combo's item index, so it is assigned to
                    ' SelectedIndex unchanged.
                    ComboSvcJyokyo.SelectedIndex = intJyokyo
                End If

                If ComboSvcKeitai.Visible Then
                    'サービス形態
                    intKeitai = CInt(.Item(intFocusRow, 2))
                    ComboSvcKeitai.SelectedIndex = intKeitai
                End If

                FGridServiceList.BeginUpdate()
                ' arrItem starts as a one-element array, so the Length <= 2 test at column 27
                ' holds even before any Split has run.
                arrItem = New String(0) {}
                intIdx = 0
                ' Column 6 of each service-list row says where its code is kept in the entry row:
                ' a negative value ends the scan, 0 means the UserData of column 5 with the unit
                ' in column 5's text, and a positive value names the entry column whose UserData
                ' holds "code,unit" or "code,unit,code,unit".
                For intService = 1 To FGridServiceList.Rows.Count - 1
                    intSvcDay = CInt(FGridServiceList.Item(intService, 6))

                    If intSvcDay < 0 Then
                        Exit For
                    ElseIf intSvcDay = 0 Then
                        recService = com.NothingToBlank(.GetUserData(intFocusRow, 5))
                        intUnit = CInt(.Item(intFocusRow, 5))
                    Else
                        recService = com.NothingToBlank(.GetUserData(intFocusRow, intSvcDay))
                    End If
                    If recService = "" Then
                        ' A row with no stored code is skipped and intIdx is left unchanged, so
                        ' the pairing check below only compares against the last column that had
                        ' data.
                        Continue For
                    End If

                    If intSvcDay > 0 Then
                        arrItem = recService.Split(","c)
                        recService = arrItem(0)
                        intUnit = CInt(arrItem(1))
                        ' When two consecutive list rows point at the same entry column, the
                        ' second one reads the second pair; for example UserData "A,2,B,3" gives A
                        ' with unit 2 to the first row and B with unit 3 to the next.
                        If intSvcDay = intIdx Then
                            recService = arrItem(2)
                            intUnit = CInt(arrItem(3))
                        End If
                    End If

                    ' A cell starting with 送 moves the For counter on by one, so the match is
                    ' written to the next list row and that row is not visited on its own.
                    If Mid(CStr(.Item(intFocusRow, intSvcDay)), 1, 1) = "送" Then
                        intService = intService + 1
                    End If

                    With FGridServiceList
                        ' The ComboSvcCD and ComboSvcMei styles of a row are parallel
                        ' pipe-separated lists; for codes "11|12|13" and names "X|Y|Z", code 12 is
                        ' found at index 1 and the name Y is written to column 3.
                        strSvcCD = .Styles("ComboSvcCD" & intService).ComboList.Split("|"c)
                        intItem = Array.IndexOf(strSvcCD, recService)
                        If intItem >= 0 Then
                            strSvcCD = .Styles("ComboSvcMei" & intService).ComboList.Split("|"c)
                            .Item(intService, 3) = strSvcCD(intItem)
                            ' The unit goes to column 4 only on an editable row, while column 0 is
                            ' ticked for every code that is found.
                            If .Rows(intService).AllowEditing Then
                                .Item(intService, 4) = intUnit
                            End If
                            .Item(intService, 0) = True
                        End If
                    End With

                    intIdx = intSvcDay

                    ' After writing, a 迎 prefix also skips a row, as does column 27 from month
                    ' 201204 onward when the last split held only one code/unit pair.
                    If Mid(CStr(.Item(intFocusRow, intSvcDay)), 1, 1) = "迎" Then
                        intService = intService + 1
                    ElseIf intSvcDay = 27 And CInt(strCurMonth) >= 201204 _
                    And arrItem.Length <= 2 Then
                        intService = intService + 1
                    End If

                Next
                FGridServiceList.EndUpdate()

                ' A non-empty column 81 ticks CheckSisetuGai; this routine never unticks it.
                If .Item(intFocusRow, 81) <> "" Then
                    CheckSisetuGai.Checked = True
                End If

            End If

            ' The cost grid's current row is cleared with EventOff set to True; then each selected
            ' service row's UserData is matched against cost rows from row 2 on, the first match
            ' per service row is selected, and the first match overall becomes the current row.
            EventOff = True
            FGridEntryHiyo.Row = -1
            EventOff = False

            For Each dtCalendar In .Rows.Selected
                intUserData = CInt(.Rows(dtCalendar.Index).UserData)
                With FGridEntryHiyo
                    'フォーカス行確認
                    For intRow = 2 To .Rows.Count - 1
                        If .Rows(intRow).UserData = intUserData Then
                            .Rows(intRow).Selected = True
                            If .Row = -1 Then .Row = intRow
                            Exit For
                        End If
                    Next
                End With
            Next
        End With
        com = Nothing

    End Sub

    ''' <summary>
    ''' Reads the parent ID from the row's UserData, the service day from column 0's UserData and
    ''' the charge unit from column 5, then loads the matching child cost rows into the day or month
    ''' list.
    ''' </summary>
    Private Sub SelectEntryHiyoRow()

        FGridHiyoDayList.BeginUpdate()
        FGridHiyoMonthList.BeginUpdate()

        Dim intFocusRow As Integer
        Dim ds As DataSet
        Dim intOyaID As Integer
        Dim intFukaTani As Integer
        Dim intSvcDate As Integer
        Dim strWhere As String
        Dim dv As DataView
        Dim FGridList As C1.Win.C1FlexGrid.C1FlexGrid
        Dim strRowFilter As String
        Dim intService As Integer

        With FGridEntryHiyo
            If .Rows.Selected.Count = 1 Then

                'フォーカスセル初期化
                intFocusRow = .Rows.Selected(0).Index
                .Row = intFocusRow

                intOyaID = .Rows(intFocusRow).UserData
                intSvcDate = CInt(.GetUserData(intFocusRow, 0))
                intFukaTani = .Item(intFocusRow, 5)

                ' The conditions added after strSQLWhere all start with AND, so the statement only
                ' parses if strSQLWhere already supplies the WHERE clause.
                strWhere = "SELECT * FROM " & KoHiyoTable
                strWhere = strWhere & strSQLWhere
                strWhere = strWhere & " AND " & OyaIDField & " = " & intOyaID
                strWhere = strWhere & " AND FukaTani = " & intFukaTani
                strWhere = strWhere & " AND SvcDay = " & intSvcDate

                ds = New DataSet
                ' The tab index is set to the charge unit itself: 0 selects the day list and any
                ' other value the month list.
                If ComDB.DataFill(ds, strWhere, "KoHiyo", False) Then
                    TabHiyo.SelectedIndex = intFukaTani
                    If intFukaTani = 0 Then
                        FGridList = FGridHiyoDayList
                    Else
                        FGridList = FGridHiyoMonthList
                    End If

                    With FGridList
                        For intService = 1 To .Rows.Count - 1
                            ' Each list row's code in column 1 filters the result. The first
                            ' matching row supplies unit price, tax, quantity and amount, and
                            ' columns 8 and 9 are recomputed; for price 500, tax 40 and quantity 3
                            ' they become 1500 and 120.
                            strRowFilter = "SvcCD = '" & .Item(intService, 1) & "'"
                            dv = New DataView(ds.Tables(0), strRowFilter, "", DataViewRowState.CurrentRows)
                            If dv.Count > 0 Then
                                .Item(intService, 3) = dv.Item(0)("TankaZn")
                                .Item(intService, 6) = dv.Item(0)("Tax")
                                .Item(intService, 7) = dv.Item(0)("Suuryou")
                                .Item(intService, 10) = dv.Item(0)("Kingaku")

                                .Item(intService, 8) = .Item(intService, 3) * .Item(intService, 7)
                                .Item(intService, 9) = .Item(intService, 6) * .Item(intService, 7)

                                .Item(intService, 0) = True
                            End If
                        Next
                    End With

                    ' The DataSet is disposed only inside the successful-fill branch.
                    ds.Dispose()
                    ds = Nothing

                End If
            End If
        End With

        FGridHiyoDayList.EndUpdate()
        FGridHiyoMonthList.EndUpdate()

    End Sub

    ''' <summary>
    ''' Rebuilds the calendar selection from the column 0 dates of every selected service row;
    ''' Redraw stays off while the dates are added.
    ''' </summary>
    Private Sub SelectCalenderService()

        ' ※表示月のサービスで選択カレンダーを設定する
        GcCalendarService.Redraw = False
        Dim dtCalendar As C1.Win.C1FlexGrid.Row
        With FGridEntryService
            GcCalendarService.Selections.Clear()
            For Each dtCalendar In .Rows.Selected
                GcCalendarService.Selections.Add(CDate(.Item(dtCalendar.Index, 0)))
            Next
        End With
        GcCalendarService.Redraw = True

    End Sub

    Private Sub SelectCalenderHiyo()

        ' ※表示月の費用で選択カレンダーを設定する
        GcCalendarService.Redraw = False
        Dim dtCalendar As C1.Win.C1FlexGrid.Row
        With FGridEntryHiyo
            GcCalendarService.Selections.Clear()
            For Each dtCalendar In .Rows.Selected
                ' Only day-unit cost rows (column 5 equal to 0) have a date to mark, so month-unit
                ' rows are skipped.
                If .Item(dtCalendar.Index, 5) = 0 Then
                    GcCalendarService.Selections.Add(CDate(.Item(dtCalendar.Index, 0)))
                End If
            Next
        End With
        GcCalendarService.Redraw = True

    End Sub

    ''' <summary>
    ''' fStatus is True in every mode except modeOff. Input controls follow fStatus and the list,
    ''' radio and function buttons take the opposite value, so exactly one of the two groups is
    ''' usable at a time.
    ''' </summary>
    Private Sub ChangeEditMode(ByVal mode As EditType)

        Dim fStatus As Boolean
        Dim strMode As String

        EditMode = mode

        If mode = EditType.modeOff Then
            fStatus = False
        Else
            fStatus = True
        End If

        strMode = ""
        Select Case mode
            Case EditType.modeNew
                strMode = "新規"
            Case EditType.modeEdit
                strMode = "修正中"
        End Select
        LabelEditMode.Text = strMode

        Dim intIndex As Integer

        'サービス
        If DispMode <> DataType.HiyoOnly Then
            ' In edit mode the contract combo keeps whatever state it already had.
            If mode <> EditType.modeEdit Then
                ComboKeiyaku.Enabled = fStatus
            End If

            ComboSvcJyokyo.Enabled = fStatus
            ComboSvcKeitai.Enabled = fStatus
            CheckSisetuGai.Enabled = fStatus

            ComboTimeFrom.Enabled = fStatus
            ComboTimeTo.Enabled = fStatus
            GcDateTimeFrom.Enabled = fStatus
            GcDateTimeTo.Enabled = fStatus
            With FGridServiceList
                ' The current cell is cleared before editing is switched on or off.
                .Col = -1
                .Row = -1
                .AllowEditing = fStatus
                If fStatus Then
                    .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Light
                Else
                    .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.None
                End If
            End With
        End If

        '費用
        If DispMode <> DataType.SvcOnly Then
            TabHiyo.Enabled = fStatus
            ' Except in new mode with costs only, the tab page that is not selected gets the
            ' opposite of fStatus, so while editing only the current page can be used.
            If Not (mode = EditType.modeNew And DispMode = DataType.HiyoOnly) Then
                For intIndex = 0 To 1
                    If intIndex <> TabHiyo.SelectedIndex Then
                        TabHiyo.TabPages(intIndex).Enabled = Not (fStatus)
                    End If
                Next
            End If
        End If

        'カレンダー
        With GcCalendarService
            ' The calendar range is reset to the displayed month on every call.
            .MinDate = dteMonth1st
            .MaxDate = dteMonthEnd
        End With
        If mode <> EditType.modeEdit Then
            ButtonCalSelect.Enabled = fStatus
            ButtonCalClear.Enabled = fStatus
        End If

        'グリッドリスト
        ButtonGridSelect.Enabled = Not (fStatus)
        ButtonGridClear.Enabled = Not (fStatus)
        If DispMode <> DataType.HiyoOnly Then ButtonBikou.Enabled = Not (fStatus)
        'データタイプラジオボタン
        RadioServiceHiyou.Enabled = Not (fStatus)
        RadioService.Enabled = Not (fStatus)
        RadioHiyou.Enabled = Not (fStatus)
        'ファンクション
        ButtonNew.Enabled = Not (fStatus)
        ButtonEdit.Enabled = Not (fStatus)
        ButtonDelete.Enabled = Not (fStatus)
        ButtonAllDelete.Enabled = Not (fStatus)
        'セーブキャンセル
        ButtonSave.Enabled = fStatus
        ButtonCancel.Enabled = fStatus

        'サービス、費用選択クリア
        If mode <> EditType.modeEdit Then
            EventOff = True
            ListSelectClear(DataType.SvcAndHiyo)
            GcCalendarService.Selections.Clear()
            FGridEntryService.Row = -1
            FGridEntryHiyo.Row = -1
            EventOff = False
        End If

        If DispMode <> DataType.HiyoOnly Then FGridEntryService.Enabled = Not (fStatus)
        FGridEntryHiyo.Enabled = Not (fStatus)

        ' The calendar is locked in edit mode, so the dates of the entry being edited cannot be
        ' changed.
        If mode = EditType.modeEdit Then
            GcCalendarService.Enabled = False
        Else
            GcCalendarService.Enabled = True
        End If

        If mode = EditType.modeNew Then
            Call DefaultCheck()
        End If

    End Sub

    ''' <summary>
    ''' Column 7 of the service list holds a 1-based default index into that row's name list; a
    ''' value of 2 ticks the row, writes the second name and calls SelectServiceList for it. Cost
    ''' rows with a non-zero column 13 are pre-ticked, and the month list only when costs alone are
    ''' shown.
    ''' </summary>
    Private Sub DefaultCheck()

        Dim strSvcMei() As String
        Dim intService As Integer
        Dim intUnit As Integer
        Dim intRow As Integer

        If DispMode <> DataType.HiyoOnly Then
            ComboKeiyaku.SelectedIndex = 0
            If ComboSvcJyokyo.Visible Then ComboSvcJyokyo.SelectedIndex = 0
            If ComboSvcKeitai.Visible Then ComboSvcKeitai.SelectedIndex = 0
            If PanelTime.Visible = True Then
                GcDateTimeFrom.Value = CDate(DefStartTime)
                GcDateTimeTo.Value = CDate(DefEndTime)
            End If

            With FGridServiceList
                For intService = 1 To .Rows.Count - 1
                    intUnit = CInt(.Item(intService, 7))
                    If intUnit > 0 Then
                        .Item(intService, 0) = True
                        strSvcMei = .Styles("ComboSvcMei" & intService).ComboList.Split("|"c)
                        .Item(intService, 3) = strSvcMei((intUnit - 1))
                        Call SelectServiceList(intService, -1)
                    End If
                Next
            End With
        End If

        If DispMode <> DataType.SvcOnly Then
            With FGridHiyoDayList
                For intRow = 1 To .Rows.Count - 1
                    If .Item(intRow, 13) <> 0 Then
                        .Item(intRow, 0) = True
                    End If
                Next
            End With
        End If

        If DispMode = DataType.HiyoOnly Then
            With FGridHiyoMonthList
                For intRow = 1 To .Rows.Count - 1
                    If .Item(intRow, 13) <> 0 Then
                        .Item(intRow, 0) = True
                    End If
                Next
            End With
        End If

    End Sub

    ''' <summary>
    ''' A negative OyaID deletes everything in the strSQLWhere scope; otherwise only that parent ID
    ''' is deleted. Service parent and child tables are cleared unless the mode is HiyoOnly, the
    ''' cost table unless it is SvcOnly, and the first failed statement returns False.
    ''' </summary>
    Private Function DeleteEntryData(ByVal mode As DataType, Optional ByVal OyaID As Integer = -1, Optional ByVal SanteiTani As Integer = -1, Optional ByVal intSvcDate As Integer = -1) As Boolean

        Dim strExSQL As String
        Dim strDeleteWhere As String

        If OyaID < 0 Then
            strDeleteWhere = strSQLWhere
        Else
            strDeleteWhere = " WHERE " & OyaIDField & " = " & OyaID
        End If

        If mode <> DataType.HiyoOnly Then

            strExSQL = "DELETE FROM " & OyaSvcTable & strDeleteWhere
            If Not (ComDB.ExecuteSQL(strExSQL, False)) Then
                Return False
            End If

            strExSQL = "DELETE FROM " & KoSvcTable & strDeleteWhere
            If Not (ComDB.ExecuteSQL(strExSQL, False)) Then
                Return False
            End If
        End If

        If mode <> DataType.SvcOnly Then
            strExSQL = "DELETE FROM " & KoHiyoTable & strDeleteWhere
            ' With costs only and a negative OyaID, the delete is narrowed by parent ID, charge
            ' unit and service day; with all defaults each of these three conditions compares
            ' against -1.
            If mode = DataType.HiyoOnly And OyaID < 0 Then
                strExSQL = strExSQL & " AND " & OyaIDField & " = " & OyaID
                strExSQL = strExSQL & " AND FukaTani = " & SanteiTani
                strExSQL = strExSQL & " AND SvcDay = " & intSvcDate
            End If
            If Not (ComDB.ExecuteSQL(strExSQL, False)) Then
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' HiyoMonth is True only when costs alone are shown on the month tab, and in every other case
    ''' FirstDay receives the first calendar date as a yyyyMMdd integer. Errors are shown in a
    ''' message box; a failed count query returns False with no message from here.
    ''' </summary>
    Private Function InputCheck(ByRef FirstDay As Integer, ByRef HiyoMonth As Boolean) As Boolean

        Dim errMessage As String
        Dim recIndex As Integer
        Dim intCount As Object
        Dim strServiceDay As String
        Dim strExSQL As String
        Dim i As Integer

        errMessage = ""

        If DispMode = DataType.HiyoOnly And TabHiyo.SelectedIndex = 1 Then
            HiyoMonth = True
        Else
            HiyoMonth = False
        End If

        If Not HiyoMonth Then
            If GcCalendarService.Selections.Count = 0 Then
                errMessage = "日付を選択してください。"
                GoTo InputCheckExit
            End If
            FirstDay = CInt(Format(GcCalendarService.Selections(0), "yyyyMMdd"))
        End If

        ' DispMode is compared by its numeric value, so this check depends on the enum's ordering.
        If DispMode <= 1 And PanelTime.Visible Then
            If GcDateTimeFrom.Value.ToString = "" Or GcDateTimeTo.Value.ToString = "" Then
                errMessage = "開始時間・終了時間を指定してください。"
                GoTo InputCheckExit
            End If
        End If

        If DispMode = DataType.HiyoOnly Then
            Dim FGridList As C1.Win.C1FlexGrid.C1FlexGrid
            If HiyoMonth Then
                FGridList = FGridHiyoMonthList
            Else
                FGridList = FGridHiyoDayList
            End If
            With FGridList
                ' If no row is ticked, the loop ends with recIndex equal to Rows.Count, which is
                ' how an empty choice is detected.
                For recIndex = 1 To .Rows.Count - 1
                    If .Item(recIndex, 0) = True Then Exit For
                Next
                If recIndex = .Rows.Count Then
                    errMessage = "登録する費用を選択してください。"
                    GoTo InputCheckExit
                End If
            End With
        End If

        If EditMode = EditType.modeNew Then

            strServiceDay = ""
            With GcCalendarService
                ' The dates are joined as a comma list such as 20120401,20120415 for the IN
                ' clause; the month-unit query does not use this list.
                For i = 0 To .Selections.Count - 1
                    If strServiceDay <> "" Then strServiceDay = strServiceDay & ","
                    strServiceDay = strServiceDay & Format(.Selections(i), "yyyyMMdd")
                Next
            End With

            If DispMode <= 1 Then
                strExSQL = "SELECT COUNT(SvcDay) FROM " & OyaSvcTable
                strExSQL = strExSQL & strSQLWhere
                strExSQL = strExSQL & " AND SvcDay IN (" & strServiceDay & ")"
            Else
                If Not HiyoMonth Then
                    strExSQL = "SELECT COUNT(SvcDay) FROM " & KoHiyoTable
                    strExSQL = strExSQL & strSQLWhere
                    ' Day costs entered without a service are stored with parent ID -1, while the
                    ' month check counts any FukaTani 1 row in the current scope.
                    strExSQL = strExSQL & " AND " & OyaIDField & " = -1"
                    strExSQL = strExSQL & " AND SvcDay IN (" & strServiceDay & ")"
                Else
                    strExSQL = "SELECT COUNT(SvcDay) FROM " & KoHiyoTable
                    strExSQL = strExSQL & strSQLWhere
                    strExSQL = strExSQL & " AND FukaTani = 1"
                End If
            End If

            intCount = New Object
            If Not (ComDB.GetScalar(strExSQL, intCount, True)) Then
                GoTo InputCheckExit
            End If

            ' Any existing row for the chosen days, or any month cost at all, rejects the new
            ' entry and tells the user to change it in edit mode instead.
            If CInt(intCount) > 0 Then
                If HiyoMonth Then
                    errMessage = "当月の月単位費用は登録済みです。"
                Else
                    errMessage = "選択された日は登録済みです。"
                End If
                errMessage = errMessage & "修正で変更してください。"
                GoTo InputCheckExit
            End If

        End If

        Return True

' Every failed check arrives here by GoTo, with errMessage left empty when the database call
' failed.
InputCheckExit:

        If errMessage <> "" Then MsgBox(errMessage, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "ゆう！ケア")
        Return False

    End Function

End Class
