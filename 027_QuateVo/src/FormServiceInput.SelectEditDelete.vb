' Moves data between the service and cost entry grids, the input panel, the calendar and the
' database for this form. Selecting one service entry row loads its contract, times, staff, travel
' times and service codes into the input controls and service list grid, then highlights the cost
' rows whose UserData matches. Selecting one cost row queries T033_KoHiyou and fills the daily or
' monthly cost grid. ChangeEditMode switches the panel between input and browse states, clears
' selections outside edit mode and applies defaults for a new entry. The delete functions run
' DELETE and UPDATE statements through ComDB and stop at the first failure.
Imports DordaVo.ClassComProc
Imports GrapeCity.Win.Calendar
Imports C1.Win.C1FlexGrid

'情報共用アセンブリの取り込み
Imports IxtaTix

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    'エントリーグリッドのカーソル行のサービス情報をサービス情報入力欄に表示
    Private Sub SelectEntryServiceRow()

        'カーソル行に関連する費用行のみを選択
        Dim objProc As New DordaVo.ClassComProc
        Dim SelectedIndex As Integer
        Dim r As Row
        Dim KoID As Integer
        Dim SvcCD As String
        Dim SvcList() As String
        Dim KeySvcID As String
        Dim strWork As String
        Dim s As Integer
        Dim Service As Object
        Dim ComboListNum As Integer


        ' The input panel is filled only when exactly one entry row is selected; otherwise that
        ' block is skipped, but cost rows for every selected entry row are still highlighted
        ' further down.
        With FGridEntryService
            'カーソル行を代表行としてLIST設定
            'グリッドでは選択行が複数あるとき、フォーカス行が選択されない可能性あり
            If .Rows.Selected.Count = 1 Then

                SelectedIndex = .Rows.Selected(0).Index
                .Row = SelectedIndex

                ' User data column 0 is a key compared as a string against each contract's
                ' FromDay..ToDay range, and column 3 is the service code.
                KeySvcID = CType(.GetUserData(SelectedIndex, 0), String)
                SvcCD = CType(.GetUserData(SelectedIndex, 3), String)

                '契約もどる
                Dim ComboNo As Integer
                Dim KeiyakuFind As Boolean
                KeiyakuFind = False

                ' A service code of "0" skips the contract lookup, so KeiyakuFind stays False and
                ' the helper-type combos below are left unchanged.
                If SvcCD <> "0" Then

                    For ComboNo = 0 To dsKeiyaku.Tables(0).Rows.Count - 1
                        Dim r2 As DataRow
                        r2 = dsKeiyaku.Tables(0).Rows(ComboNo)

                        ' A contract matches when SvcNx1CD is the code with "0" appended or
                        ' prepended and the key lies in its date range; e.g. code "1" matches "10"
                        ' or "01". The table row number becomes the combo index, so ComboKeiyaku
                        ' must list contracts in the same order as dsKeiyaku's first table.
                        If (r2("SvcNx1CD") = SvcCD & "0" Or r2("SvcNx1CD") = "0" & SvcCD) And r2("FromDay") <= KeySvcID And r2("ToDay") >= KeySvcID Then
                            KeiyakuFind = True
                            ComboKeiyaku.SelectedIndex = ComboNo
                            Exit For
                        End If

                        r2 = Nothing
                    Next

                    ' Without a matching contract the user is warned and the method ends, so no
                    ' fields are loaded and no cost rows are highlighted.
                    If Not KeiyakuFind Then
                        MsgBox("契約情報のない不正なサービスです。確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                        Exit Sub
                    End If

                End If

                strWork = .Item(SelectedIndex, 1)
                ' Empty time cells become midnight so the DateTime conversion gets a valid value.
                If strWork = "" Then strWork = "00:00:00"
                GcDateTimeFrom.Value = CType(strWork, DateTime)

                strWork = .Item(SelectedIndex, 2)
                If strWork = "" Then strWork = "00:00:00"
                GcDateTimeTo.Value = CType(strWork, DateTime)

                '時間帯指定は従来どおりコントロールに表示する
                Service = .Item(SelectedIndex, 10)

                ' Column 10 values 1 or 6 pick the first slot and 2 or 7 the second; any other
                ' value also picks index 1 but relabels it 人同時.
                If Service = 1 OrElse Service = 6 Then
                    ComboNinMe.SelectedIndex = 0
                    LabelNinMe.Text = "人目"
                Else
                    If Service = 2 OrElse Service = 7 Then
                        ComboNinMe.SelectedIndex = 1
                        LabelNinMe.Text = "人目"
                    Else
                        ComboNinMe.SelectedIndex = 1
                        LabelNinMe.Text = "人同時"
                    End If
                End If

                If KeiyakuFind Then
                    ' Setting the code combo's text selects its item and the name combo follows by
                    ' index, so both combos must list helper types in the same order.
                    ComboHelperTypeCD.Text = CType(.Item(SelectedIndex, 8), String)
                    ComboHelperType.SelectedIndex = ComboHelperTypeCD.SelectedIndex
                End If

                '人数共用
                ComboHelperMei.SelectedIndex = 0
                ComboHelperMei.Text = CType(.Item(SelectedIndex, 23), String)

                GcNumberFukusu.Value = CType(.GetUserData(SelectedIndex, 22), Integer)

                '移動時間指定は従来どおりコントロールに表示する
                If .Item(SelectedIndex, 5) <> "" Then
                    ' Travel times load only when column 5 is non-empty; otherwise CheckIdou and
                    ' the travel pickers keep their earlier values.
                    CheckIdou.Checked = True
                    strWork = .Item(SelectedIndex, 6)
                    If strWork = "" Then strWork = "00:00:00"
                    GcDateIdouFrom.Value = CType(strWork, DateTime)

                    strWork = .Item(SelectedIndex, 7)
                    If strWork = "" Then strWork = "00:00:00"
                    GcDateIdouTo.Value = CType(strWork, DateTime)
                End If


                'サービスグリッドもフォーカスを当てる
                Dim rowCnt As Integer

                FGridServiceList.BeginUpdate()

                For rowCnt = 1 To FGridServiceList.Rows.Count - 1
                    ' Column 6 of each service list row names the entry row's user-data column
                    ' holding that row's code; a negative value ends the scan.
                    s = CType(FGridServiceList.Item(rowCnt, 6), Integer)
                    If s < 0 Then Exit For

                    SvcCD = objProc.NothingToBlank(.GetUserData(SelectedIndex, s))

                    If SvcCD <> "" Then
                        With FGridServiceList
                            ' The code is located by position in the row's code list and the name
                            ' at the same position is shown; e.g. list "11|12|13" and code "12"
                            ' give index 1, so the second name is written and the row is checked.
                            SvcList = .Styles("ComboSvcCD" & CType(rowCnt, String)).ComboList.Split("|")
                            ComboListNum = Array.IndexOf(SvcList, SvcCD)
                            If ComboListNum >= 0 Then
                                SvcList = .Styles("ComboSvcMei" & CType(rowCnt, String)).ComboList.Split("|")
                                .Item(rowCnt, 3) = SvcList(ComboListNum)
                                .Item(rowCnt, 0) = True
                            End If
                        End With
                    End If
                Next

                FGridServiceList.EndUpdate()

                ' Total units are columns 11 plus 12 with thousands separators; e.g. 1200 and 50
                ' show 1,250.
                LabelTanisu.Text = Format(.Item(SelectedIndex, 11) + .Item(SelectedIndex, 12), "#,##0")

            End If
        End With

        '費用グリッドの該当する行の選択を解除する
        EventOff = True
        ' EventOff is raised only while the cost grid cursor is cleared, marking the change as
        ' made by code.
        FGridEntryHiyo.Row = -1
        EventOff = False

        '該当する費用グリッドの行を選択状態にする
        With FGridEntryService
            For Each r In .Rows.Selected
                ' Each entry row's UserData is matched against cost rows from row 2 on; only the
                ' first match per entry row is selected, and the first match overall becomes the
                ' cursor row.
                KoID = CType(.Rows(r.Index).UserData, Integer)

                With FGridEntryHiyo
                    For intRow As Integer = 2 To .Rows.Count - 1
                        If .Rows(intRow).UserData = KoID Then
                            .Rows(intRow).Selected = True
                            If .Row = -1 Then .Row = intRow
                            Exit For
                        End If
                    Next
                End With
            Next
        End With

    End Sub

    'エントリーグリッドのカーソル行の費用情報を売上グリッドに表示する
    Private Sub SelectEntryHiyoRow()

        ' Both cost grids suspend redrawing even though only one of them is written below.
        FGridHiyoDayList.BeginUpdate()
        FGridHiyoMonthList.BeginUpdate()

        Dim SelectedIndex As Integer
        Dim ds As DataSet
        Dim OyaID As Integer
        Dim KoID As Integer
        Dim SanteiTani As Integer
        Dim strSQL As String
        Dim dv As DataView
        Dim FGrid As C1.Win.C1FlexGrid.C1FlexGrid
        Dim cndwhere As String
        Dim RowIndex As Integer

        With FGridEntryHiyo
            If .Rows.Selected.Count = 1 Then

                SelectedIndex = .Rows.Selected(0).Index
                .Row = SelectedIndex

                ' Row UserData gives the parent service ID, user data column 0 the service day and
                ' column 5 the billing unit; unit 0 uses the daily grid, any other value the
                ' monthly grid.
                OyaID = CType(.Rows(SelectedIndex).UserData, Integer)
                KoID = CType(.GetUserData(SelectedIndex, 0), Integer)
                SanteiTani = CType(.Item(SelectedIndex, 5), Integer)
                strSQL = "SELECT * FROM T033_KoHiyou"
                ' strSQLWhere supplies the base WHERE clause, and the AND conditions are appended
                ' to it.
                strSQL = strSQL & strSQLWhere
                strSQL = strSQL & " AND OyaSvcID = " & OyaID
                strSQL = strSQL & " AND FukaTani = " & SanteiTani
                strSQL = strSQL & " AND SvcDay = " & KoID
                ds = New DataSet
                If ComDB.DataFill(ds, strSQL, "KoHiyo", False) Then
                    ' The tab index is set straight from the billing unit, so unit 0 shows the
                    ' first tab and unit 1 the second.
                    TabHiyo.SelectedIndex = SanteiTani
                    If SanteiTani = 0 Then
                        FGrid = FGridHiyoDayList
                    Else
                        FGrid = FGridHiyoMonthList
                    End If
                    With FGrid
                        For RowIndex = 1 To .Rows.Count - 1
                            ' Each grid row is matched by its code in column 1; only the first
                            ' fetched row is used, and rows without a match keep their current
                            ' values.
                            cndwhere = "SvcCD = '" & .Item(RowIndex, 1) & "'"
                            dv = New DataView(ds.Tables(0), cndwhere, "", DataViewRowState.CurrentRows)
                            If dv.Count > 0 Then
                                .Item(RowIndex, 3) = dv(0).Item("TankaZn")
                                .Item(RowIndex, 6) = dv(0).Item("Tax")
                                .Item(RowIndex, 7) = dv(0).Item("Suuryou")
                                .Item(RowIndex, 10) = dv(0).Item("Kingaku")
                                ' Column 8 is unit price times quantity and column 9 tax times
                                ' quantity; e.g. 500 and 50 with quantity 3 give 1500 and 150,
                                ' while column 10 takes the stored amount as is.
                                .Item(RowIndex, 8) = .Item(RowIndex, 3) * .Item(RowIndex, 7)
                                .Item(RowIndex, 9) = .Item(RowIndex, 6) * .Item(RowIndex, 7)
                                .Item(RowIndex, 0) = True
                            End If
                        Next
                    End With
                    ' The DataSet is released only when the fill succeeded.
                    ds.Dispose()
                    ds = Nothing
                End If
            End If
        End With

        FGridHiyoDayList.EndUpdate()
        FGridHiyoMonthList.EndUpdate()

    End Sub

    'カレンダー上で選択されてる日を選択状態に変更
    Private Sub SelectCalenderService()

        Dim r As Row

        GcCalendarService.Redraw = False

        With FGridEntryService
            GcCalendarService.Selections.Clear()
            For Each r In .Rows.Selected
                ' Previous calendar selections were cleared first, so the calendar then shows
                ' exactly the dates in column 0 of the selected entry rows.
                GcCalendarService.Selections.Add(CType(.Item(r.Index, 0), Date))
            Next
        End With

        GcCalendarService.Redraw = True

    End Sub

    'カレンダー上で選択されてる日を選択状態に変更(費用)
    Private Sub SelectCalenderHiyo()

        Dim r As Row

        GcCalendarService.Redraw = False

        With FGridEntryHiyo
            GcCalendarService.Selections.Clear()
            For Each r In .Rows.Selected
                ' Only daily cost rows (column 5 equal to 0) mark dates; monthly rows are skipped.
                If .Item(r.Index, 5) = 0 Then
                    GcCalendarService.Selections.Add(CType(.Item(r.Index, 0), Date))
                End If
            Next
        End With

        GcCalendarService.Redraw = True

    End Sub

    'サービス入力欄の編集モード変更
    Private Sub ChangeEditMode(ByVal mode As EditType)

        Dim Enabled As Boolean
        Dim modeName As String
        Dim intDiv As Integer

        ' Every mode except modeOff enables the input controls, so the buttons and grids set from
        ' Not Enabled below work only in browse mode.
        EditMode = mode
        If mode = EditType.modeOff Then
            Enabled = False
        Else
            Enabled = True
        End If

        ' modeOff and any unlisted mode leave the label blank.
        modeName = ""
        Select Case mode
            Case EditType.modeNew : modeName = "新規"
            Case EditType.modeEdit : modeName = "修正中"
        End Select
        LabelEditMode.Text = modeName

        If DispMode <> DataType.HiyoOnly Then

            ComboKeiyaku.Enabled = Enabled
            ComboNinMe.Enabled = Enabled
            ComboHelperType.Enabled = Enabled
            ComboHelperMei.Enabled = Enabled
            GcNumberFukusu.Enabled = Enabled

            ComboTimeFrom.Enabled = Enabled
            ComboTimeTo.Enabled = Enabled
            GcDateTimeFrom.Enabled = Enabled
            GcDateTimeTo.Enabled = Enabled
            CheckIdou.Enabled = Enabled
            GcDateIdouFrom.Enabled = Enabled
            GcDateIdouTo.Enabled = Enabled

            With FGridServiceList
                ' The service list cursor is cleared before editing is allowed or blocked.
                .Col = -1
                .Row = -1
                .AllowEditing = Enabled
                If Enabled Then
                    .FocusRect = FocusRectEnum.Light
                Else
                    .FocusRect = FocusRectEnum.None
                End If
            End With

        End If

        If DispMode <> DataType.SvcOnly Then

            TabHiyo.Enabled = Enabled

            '一貫サービスのとき呼び出し以降も照会モード
            If mode <> EditType.modeNew Or DispMode <> DataType.HiyoOnly Then
                ' Skipped only for a new entry on a cost-only screen; otherwise every tab except
                ' the current one gets the opposite of Enabled, so input stays on the current cost
                ' tab.
                For intDiv = 0 To 1
                    If intDiv <> TabHiyo.SelectedIndex Then
                        TabHiyo.TabPages(intDiv).Enabled = Not Enabled
                    End If
                Next
            End If

        End If

        '処理日付はカレンダー上の日付を選択する
        With GcCalendarService
            ' Calendar dates are limited to the first and last day of the processing month.
            .MinDate = dteMonth1st
            .MaxDate = dteMonthEnd
        End With

        'サービスのカレンダー選択は更新時以外
        If mode <> EditType.modeEdit Then
            ' In edit mode the calendar buttons keep whatever state they already had.
            ButtonCalSelect.Enabled = Enabled
            ButtonCalClear.Enabled = Enabled
        End If

        '費用のカレンダー選択は更新時ことなる
        ButtonGridSelect.Enabled = Not Enabled
        ButtonGridClear.Enabled = Not Enabled

        If DispMode <> DataType.HiyoOnly Then
            ButtonBikou.Enabled = Not Enabled
            ButtonDetail.Enabled = Not Enabled
            ButtonFutari.Enabled = Not Enabled
            ButtonSyukei.Enabled = Not Enabled

            CheckPreChange.Enabled = Not Enabled
        End If

        RadioServiceHiyou.Enabled = Not Enabled
        RadioService.Enabled = Not Enabled
        RadioHiyou.Enabled = Not Enabled

        ButtonNew.Enabled = Not Enabled
        ButtonEdit.Enabled = Not Enabled
        ButtonDelete.Enabled = Not Enabled
        ButtonAllDelete.Enabled = Not Enabled
        ButtonSave.Enabled = Enabled
        ButtonCancel.Enabled = Enabled

        If mode <> EditType.modeEdit Then
            ' Outside edit mode, selections and cursors of both entry grids and the calendar are
            ' cleared with EventOff raised around the changes.
            EventOff = True
            '選択状態クリアは更新時以外
            ListSelectClear(DataType.SvcAndHiyo)
            ' 選択状態クリア
            GcCalendarService.Selections.Clear()
            ' カーソル位置クリア
            FGridEntryService.Row = -1
            FGridEntryHiyo.Row = -1
            EventOff = False
        End If

        If DispMode <> DataType.HiyoOnly Then
            FGridEntryService.Enabled = Not Enabled
        End If
        FGridEntryHiyo.Enabled = Not Enabled

        'カレンダー入力範囲チェックのため修正モードのときは使用不可にする
        If mode = EditType.modeEdit Then
            ' Only edit mode disables the calendar, so dates cannot change while a record is being
            ' revised.
            GcCalendarService.Enabled = False
        Else
            GcCalendarService.Enabled = True
        End If

        ' A new entry receives defaults only after the selections above have been cleared.
        If mode = EditType.modeNew Then DefaultCheck()

    End Sub

    'デフォルト値設定チェック 
    Private Sub DefaultCheck()

        Dim SvcList() As String
        Dim s As Integer
        Dim RowIndex As Integer

        'サービス画面でサービスコードが保存されていた場合は初期表示
        If DispMode <> DataType.HiyoOnly Then
            '契約は常に第一候補
            ComboKeiyaku.SelectedIndex = 0
            ' Contract, person slot and staff reset to their first items, with a count of 1 and
            ' the default start and end times.
            ComboNinMe.SelectedIndex = 0
            ComboHelperMei.SelectedIndex = 0
            GcNumberFukusu.Value = 1

            GcDateTimeFrom.Value = DefStartTime
            GcDateTimeTo.Value = DefEndTime

            With FGridServiceList
                For RowIndex = 1 To .Rows.Count - 1
                    ' Column 7 is a one-based position in the row's name list; e.g. 2 writes the
                    ' second name. Zero or less leaves the row unchanged.
                    s = CType(.Item(RowIndex, 7), Integer)
                    If s > 0 Then

                        .Item(RowIndex, 0) = True

                        SvcList = .Styles("ComboSvcMei" & CType(RowIndex, String)).ComboList.Split("|")
                        .Item(RowIndex, 3) = SvcList(s - 1)

                        SelectServiceList(RowIndex, -1)

                    End If
                Next
            End With
        End If

        If DispMode <> DataType.SvcOnly Then
            With FGridHiyoDayList
                For RowIndex = 1 To .Rows.Count - 1
                    ' Cost rows with a nonzero column 13 are pre-checked; the daily grid whenever
                    ' costs are shown, the monthly grid only on a cost-only screen.
                    If .Item(RowIndex, 13) <> 0 Then
                        '選択列セット
                        .Item(RowIndex, 0) = True
                    End If
                Next
            End With
        End If

        If DispMode = DataType.HiyoOnly Then
            With FGridHiyoMonthList
                For RowIndex = 1 To .Rows.Count - 1
                    If .Item(RowIndex, 13) <> 0 Then
                        '選択列セット
                        .Item(RowIndex, 0) = True
                    End If
                Next
            End With
        End If

    End Sub

    'サービス情報と請求情報の該当レコードから削除 
    Private Function DeleteEntryData(ByVal mode As DataType, Optional ByVal OyaID As Integer = -1, _
                                     Optional ByVal SanteiTani As Integer = -1, _
                                     Optional ByVal intSvcDate As Integer = -1) As Boolean

        Dim StrSQL As String
        Dim WhereString As String

        ' Without a parent ID the form's strSQLWhere scope applies; with one, only that parent's
        ' rows are removed.
        If OyaID < 0 Then
            WhereString = strSQLWhere
        Else
            WhereString = " WHERE OyaSvcID = " & OyaID
        End If

        ' Service tables are cleared in the order T031, T036, T032; the first failing statement
        ' returns False, later statements do not run and earlier deletes are not undone here.
        If mode <> DataType.HiyoOnly Then

            StrSQL = "DELETE FROM T031_OyaSvc" & WhereString
            If Not ComDB.ExecuteSQL(StrSQL, False) Then
                Return False
            End If

            StrSQL = "DELETE FROM T036_OyaSvcHojo" & WhereString
            If Not ComDB.ExecuteSQL(StrSQL, False) Then
                Return False
            End If

            StrSQL = "DELETE FROM T032_KoSvc" & WhereString
            If Not ComDB.ExecuteSQL(StrSQL, False) Then
                Return False
            End If

        End If

        If mode <> DataType.SvcOnly Then
            StrSQL = "DELETE FROM T033_KoHiyou" & WhereString
            ' In charge-only mode a cost without a parent (ID -1) narrows to that unit and day.
            If mode = DataType.HiyoOnly And OyaID < 0 Then
                ' With OyaID -1, unit 0 and day 15 the statement ends "AND OyaSvcID = -1 AND
                ' FukaTani = 0 AND SvcDay = 15".
                StrSQL = StrSQL & " AND OyaSvcID = " & OyaID
                StrSQL = StrSQL & " AND FukaTani = " & SanteiTani
                StrSQL = StrSQL & " AND SvcDay = " & intSvcDate

            End If
            If ComDB.ExecuteSQL(StrSQL, False) = False Then
                Return False
            End If
        End If

        ' True is returned only after every statement run for the given mode succeeded.
        Return True

    End Function

    '旧親情報を新親に移し替え
    Private Function DeleteChangeOldData(ByVal OldOyaIDList As String, ByVal NewOyaID As Integer) As Boolean

        Dim StrSQL As String
        ' Rows of the old parents are deleted from these four tables in this order.
        Dim TableList() As String = {"T031_OyaSvc", "T036_OyaSvcHojo", "T032_KoSvc", "T033_KoHiyou"}
        Dim intTable As Integer

        ' Helper rows are moved to NewOyaID before the deletes, so the T036 delete no longer
        ' matches them; OldOyaIDList is inserted as is, e.g. "3,5" gives IN (3,5).
        StrSQL = "UPDATE T036_OyaSvcHojo"
        StrSQL = StrSQL & " SET OyaSvcID = " & NewOyaID
        StrSQL = StrSQL & " WHERE OyaSvcID IN (" & OldOyaIDList & ")"

        If Not ComDB.ExecuteSQL(StrSQL, False) Then
            Return False
        End If

        For intTable = 0 To TableList.Length - 1
            StrSQL = "DELETE FROM " & TableList(intTable)
            StrSQL = StrSQL & " WHERE OyaSvcID IN (" & OldOyaIDList & ")"

            ' The first failing statement stops the loop and returns False, leaving the remaining
            ' tables untouched.
            If Not ComDB.ExecuteSQL(StrSQL, False) Then
                Return False
            End If
        Next

        Return True

    End Function

End Class
