' Handles the events of a service and fee entry form. Two fee-list grids recalculate each row's
' amounts and a running total. Calendar clicks and entry-grid selection changes keep each other in
' step, guarded by the EventOff and CalenderSetOn flags. The radio buttons set DispMode, which
' decides which entry grid the edit, select, delete and save buttons work on. Save and delete run
' their database work inside one ComDB transaction, commit or roll back, then reset the edit mode
' and reload through ShowInputData. ResultEdit records the last successful outcome, and ButtonEnd
' turns it into the form's DialogResult.
Imports C1.Win.C1FlexGrid

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    '*************************************************************************************
    '　処理概要：費用グリッドのセルが変更された場合の処理
    '　引　　数：sender as object, e as C1.Win.C1FlexGrid.RowColEventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub FGridHiyoDayList_CellChanged(ByVal sender As Object, ByVal e As RowColEventArgs) Handles FGridHiyoDayList.CellChanged, FGridHiyoMonthList.CellChanged
        ' EventOff is raised while code changes grids itself, so this handler does no
        ' recalculation during that work.
        If EventOff Then Exit Sub

        Dim Grid As C1FlexGrid
        Grid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)

        ' Column layout used here: 3 unit price, 4 add-on kind, 5 add-on percent, 6 add-on amount,
        ' 7 days, 8 to 10 totals. Columns 0 and 10 skip recalculation but still fall through to
        ' refresh the sum label. Every other column leaves without touching the label.
        Select Case e.Col
            Case 0, 10
            Case 3, 6, 7
                '単価、加算、日数
                Dim intKasanKbn, intKasanPer, intTanka, intKasan As Integer

                intTanka = CInt(Grid.Item(e.Row, 3))
                ' The add-on amount is derived only when the price itself changed. Edits to
                ' columns 6 or 7 keep the add-on amount that is already in the row.
                If e.Col = 3 Then
                    intKasanKbn = CInt(Grid.Item(e.Row, 4))
                    intKasanPer = CInt(Grid.Item(e.Row, 5))
                    ' A zero add-on kind means column 6 is never overwritten. For example, price
                    ' 1234 at 15 percent gives Floor(1234*15/100) = Floor(185.1) = 185.
                    If intKasanKbn <> 0 Then
                        Grid.Item(e.Row, 6) = System.Math.Floor(intTanka * intKasanPer / 100)
                    End If
                End If
                intKasan = CInt(Grid.Item(e.Row, 6))

                Dim intDays As Integer
                intDays = CInt(Grid.Item(e.Row, 7))

                ' Worked example: price 1000, add-on 150, 3 days gives 3000 in column 8, 450 in
                ' column 9 and 3450 in column 10.
                Grid.Item(e.Row, 8) = intTanka * intDays
                Grid.Item(e.Row, 9) = intKasan * intDays
                Grid.Item(e.Row, 10) = (intTanka + intKasan) * intDays

            Case 1, 2, 4, 5, 8, 9
                Exit Sub
            Case Else
                Exit Sub
        End Select

        ' The label is chosen by which of the two grids raised the event, because both grids share
        ' this handler.
        Dim lblSum As Label
        If sender Is FGridHiyoDayList Then
            lblSum = LabelHiyoDaySum
        Else
            lblSum = LabelHiyoMonthSum
        End If
        ' CalcHiyouSum works on the grid that raised the event, and the "#,##0" format shows 3450
        ' as "3,450".
        lblSum.Text = Format(CalcHiyouSum(Grid), "#,##0")

    End Sub

    '*************************************************************************************
    '　処理概要：費用グリッドのセル編集が開始された場合の処理
    '　引　　数：sender as object, e as C1.Win.C1FlexGrid.RowColEventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub FGridHiyoDayList_StartEdit(ByVal sender As Object, ByVal e As RowColEventArgs) Handles FGridHiyoDayList.StartEdit, FGridHiyoMonthList.StartEdit

        Dim Grid As C1FlexGrid
        Grid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)

        ' The grid reuses one text editor, so its length limit is set each time editing starts on
        ' one of these columns. For example, days are capped at three digits, which is at most
        ' 999.
        Select Case e.Col
            Case 3 '実施单位
                CType(Grid.Editor, TextBox).MaxLength = 7
            Case 6 '利用者負担
                CType(Grid.Editor, TextBox).MaxLength = 6
            Case 7 '利用日数
                CType(Grid.Editor, TextBox).MaxLength = 3
            Case 10 '費用合計
                CType(Grid.Editor, TextBox).MaxLength = 11
        End Select
        Grid = Nothing

    End Sub

    '*************************************************************************************
    '　処理概要：カレンダーで日付が選択された場合の処理
    '　引　　数：sender as object, e as GrapeCity.Win.Calendar.ClickDateEventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub GcCalendarService_ClickDate(ByVal sender As Object, ByVal e As GrapeCity.Win.Calendar.ClickDateEventArgs) Handles GcCalendarService.ClickDate
        ' Calendar clicks drive grid selection only outside new or edit mode.
        If EditMode <> EditType.modeOff Then Exit Sub

        '選択不選択
        Dim blnSel As Boolean = True
        ' If the clicked date is already among the calendar's selections, matching rows are
        ' deselected. Otherwise they are selected.
        With GcCalendarService
            Dim I As Integer
            For I = 0 To .Selections.Count - 1
                If .Selections(I) = e.Date Then
                    blnSel = False
                    Exit For
                End If
            Next
        End With

        ' The fee entry grid is targeted only in fee-only mode. Both other modes use the service
        ' grid.
        Dim Grid As C1FlexGrid
        If DispMode = DataType.HiyoOnly Then
            '費用のみ入力
            Grid = FGridEntryHiyo
        Else
            Grid = FGridEntryService
        End If

        ' CalenderSetOn stays False while rows are selected here. The AfterSelChange handlers call
        ' SelectCalenderService or SelectCalenderHiyo only when it is True, so the calendar is not
        ' rewritten from this loop.
        CalenderSetOn = False

        Dim intRowFirst As Integer = 0
        ' A row matches when the user data of its column 0 equals the clicked date as an
        ' eight-digit year-month-day string.
        Dim strDate As String = e.Date.ToString("yyyyMMdd")
        Dim intRow As Integer
        With Grid
            For intRow = .Rows.Fixed To .Rows.Count - 1
                If .GetUserData(intRow, 0) = strDate Then
                    .Rows(intRow).Selected = blnSel
                    ' Zero means no row has been found yet. This works because data rows start at
                    ' Rows.Fixed, so a data row never has index 0 while the grid has a fixed row.
                    If intRowFirst = 0 Then intRowFirst = intRow
                End If
            Next
        End With
        ' The grid scrolls only when rows were selected, not when they were deselected.
        If blnSel And intRowFirst > 0 Then
            '先頭行のカレンダー位置移動
            If Grid.Row = -1 Then Grid.Row = intRowFirst
            Grid.ShowCell(intRowFirst, 0)
        End If
        CalenderSetOn = True
    End Sub

    '*************************************************************************************
    '　処理概要：選択が変更された場合の処理（サービス入力）
    '　引　　数：sender as object, e as C1.Win.C1FlexGrid.RangeEventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub FGridEntryService_AfterSelChange(ByVal sender As Object, ByVal e As RangeEventArgs) Handles FGridEntryService.AfterSelChange
        ' Nothing happens when the selected row span is unchanged, for example when only the
        ' column moves.
        If e.NewRange.r1 = e.OldRange.r1 And e.NewRange.r2 = e.OldRange.r2 Then Exit Sub

        ' A range of -1 to -1 means the selection was cleared, as ButtonGridClear does by setting
        ' Row to -1.
        If e.NewRange.r1 = -1 And e.NewRange.r2 = -1 Then Exit Sub

        If EventOff Then Exit Sub

        ' Both detail lists are cleared before SelectEntryServiceRow fills them for the new
        ' selection.
        ListSelectClear(DataType.SvcAndHiyo)

        SelectEntryServiceRow()

        If CalenderSetOn Then SelectCalenderService()
    End Sub

    '*************************************************************************************
    '　処理概要：選択が変更された場合の処理（費用入力）
    '　引　　数：sender as object, e as C1.Win.C1FlexGrid.RangeEventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub FGridEntryHiyo_AfterSelChange(ByVal sender As Object, ByVal e As RangeEventArgs) Handles FGridEntryHiyo.AfterSelChange
        If e.NewRange.r1 = e.OldRange.r1 And e.NewRange.r2 = e.OldRange.r2 Then Exit Sub

        If e.NewRange.r1 = -1 And e.NewRange.r2 = -1 Then Exit Sub

        If EventOff Then Exit Sub

        ' In fee-only mode the service grid's selection is dropped with EventOff raised. This
        ' stops the service grid's own AfterSelChange handler from acting on the change.
        If DispMode = DataType.HiyoOnly Then
            EventOff = True
            ListSelectClear(DataType.SvcOnly)
            FGridEntryService.Row = -1
            EventOff = False
        End If

        ListSelectClear(DataType.HiyoOnly)

        SelectEntryHiyoRow()

        ' The calendar follows the fee grid only in fee-only mode. In the other modes it follows
        ' the service grid.
        If DispMode = DataType.HiyoOnly Then
            If CalenderSetOn Then SelectCalenderHiyo()
        End If
    End Sub

    '*************************************************************************************
    '　処理概要：入力種類が変更された場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし　　
    '*************************************************************************************
    Private Sub RadioServiceHiyou_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioHiyou.CheckedChanged, RadioService.CheckedChanged, RadioServiceHiyou.CheckedChanged

        Dim btn As RadioButton = CType(sender, RadioButton)
        ' CheckedChanged fires both for the button being cleared and for the one being set. Only
        ' the newly checked button continues, so the body runs once per switch.
        If Not btn.Checked Then Exit Sub

        If sender Is RadioServiceHiyou Then
            DispMode = DataType.SvcAndHiyo
        ElseIf sender Is RadioService Then
            DispMode = DataType.SvcOnly
        Else
            DispMode = DataType.HiyoOnly
        End If

        ' All three buttons are reset to the save button's colours, and then only the chosen one
        ' is highlighted.
        RadioServiceHiyou.BackColor = ButtonSave.BackColor
        RadioServiceHiyou.ForeColor = ButtonSave.ForeColor
        RadioService.BackColor = ButtonSave.BackColor
        RadioService.ForeColor = ButtonSave.ForeColor
        RadioHiyou.BackColor = ButtonSave.BackColor
        RadioHiyou.ForeColor = ButtonSave.ForeColor
        btn.BackColor = Color.LightCoral
        btn.ForeColor = Color.Blue

        ' The fee-per-day grid is shown only in combined mode, and the fee entry grid only in
        ' fee-only mode.
        If DispMode = DataType.SvcAndHiyo Then
            FGridEntryHiyoDay.Visible = True
        Else
            FGridEntryHiyoDay.Visible = False
        End If

        If DispMode = DataType.HiyoOnly Then
            FGridEntryHiyo.Visible = True
        Else
            FGridEntryHiyo.Visible = False
        End If

        ' The resize must come after DispMode is set, because the width is chosen from it.
        ResizeEntryServiceGrid()

        ' In fee-only mode the service grid and the remarks button are disabled, so
        ' ButtonBikou_Click is never reached in that mode.
        If DispMode = DataType.HiyoOnly Then
            ButtonBikou.Enabled = False
            FGridEntryService.Enabled = False
            ' With exactly one fee row selected, its column 5 value is used as the fee tab index.
            ' ButtonDelete reads the same column as the fee kind.
            If FGridEntryHiyo.Rows.Selected.Count = 1 Then
                TabHiyo.SelectedIndex = CInt(FGridEntryHiyo.Rows.Selected.Item(0).Item(5))
            End If
            SelectCalenderHiyo()
        Else
            ButtonBikou.Enabled = True
            FGridEntryService.Enabled = True
            TabHiyo.SelectedIndex = 0
            SelectCalenderService()
        End If
    End Sub

    ''' <summary>
    ''' The service grid's width is stretched to the edge of the grid beside it. In combined mode it
    ''' stops 16 pixels before the per-day fee grid. In service-only mode it extends to 10 pixels
    ''' short of the hidden fee grid's right edge. In fee-only mode it stops 16 pixels before the
    ''' fee grid.
    ''' </summary>
    Private Sub ResizeEntryServiceGrid()
        With FGridEntryService
            Select Case DispMode
                Case DataType.SvcAndHiyo
                    .Width = FGridEntryHiyoDay.Left - 16
                Case DataType.SvcOnly
                    .Width = FGridEntryHiyo.Right - 10
                Case Else
                    .Width = FGridEntryHiyo.Left - 16
            End Select
        End With
    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（新規作成）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonNew.Click
        ChangeEditMode(EditType.modeNew)
    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（修正）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEdit.Click
        ' The same DispMode rule as Save and Delete picks the grid, so the row checked here is the
        ' one whose data gets edited.
        Dim Grid As C1FlexGrid
        If DispMode = DataType.HiyoOnly Then
            Grid = FGridEntryHiyo
        Else
            Grid = FGridEntryService
        End If

        ' Editing needs exactly one selected row and at most one calendar date before
        ' ChangeEditMode switches the form into edit mode.
        If Grid.Rows.Selected.Count = 0 Then
            MsgBox("修正するサービスまたは費用を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If Grid.Rows.Selected.Count > 1 Then
            MsgBox("複数のサービスまたは費用が選択されています。" & vbCrLf & "修正は１つずつ行ってください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If GcCalendarService.Selections.Count > 1 Then
            MsgBox("複数の日付が選択されています。" & vbCrLf & "クリアしてもう一度選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ChangeEditMode(EditType.modeEdit)

    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（カレンダー選択）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonCalSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCalSelect.Click
        With GcCalendarService
            ' Every day from MinDate to MaxDate inclusive is added, one at a time. With the month
            ' bounds set in InitControl, a 30-day month gives 30 additions.
            Dim dteDay As Date = CDate(.MinDate)
            While dteDay <= CDate(.MaxDate)
                .Selections.Add(dteDay)
                dteDay = DateAdd(DateInterval.Day, 1, dteDay)
            End While
        End With
    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（カレンダークリア）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonCalClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCalClear.Click
        GcCalendarService.Selections.Clear()
    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（備考入力）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonBikou_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonBikou.Click

        ' Remarks are edited only on the service grid. The button is disabled in fee-only mode.
        Dim Grid As C1FlexGrid = FGridEntryService
        If Grid.Rows.Selected.Count = 0 Then
            MsgBox("編集する行を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If Grid.Rows.Selected.Count > 1 Then
            MsgBox("複数の行が選択されています。" & vbCrLf & "修正は１行ずつ行ってください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ' UserData on the selected row holds the record ID used in the UPDATE, and column 7 holds
        ' the remark shown in the grid.
        Dim intPos As Integer = Grid.Rows.Selected.Item(0).Index
        Dim intID As Integer = CInt(Grid.Rows(intPos).UserData)
        Dim strBikou As String = CStr(Grid.Item(intPos, 7))

        '備考入力フォームを開く
        Dim Frm As New FormBiko
        With Frm
            .GcTextBiko.Text = strBikou
            .Top = ButtonBikou.Top - 60
            .Left = ButtonBikou.Left - 100
        End With
        ' A cancelled dialog leaves both the grid and the table untouched.
        If Frm.ShowDialog = DialogResult.Cancel Then Frm.Dispose() : Frm = Nothing : Exit Sub
        strBikou = Frm.GcTextBiko.Text
        Frm.Dispose()
        Frm = Nothing

        '更新
        Dim ClassCom As New DordaVo.ClassComProc
        Dim strUpd As String = "UPDATE T131_CksOyaSvc"
        strUpd &= " SET Bikou = " & ClassCom.SQLEditBlankToNULL(strBikou)
        strUpd &= " WHERE CksOyaSvcID = " & CStr(intID)
        ClassCom = Nothing
        ' The grid cell is updated only after the statement succeeds, so the grid shows what was
        ' stored.
        If Not ComDB.ExecuteSQL(strUpd, True) Then
            Exit Sub
        Else
            '該当行変更
            Grid.Item(intPos, 7) = strBikou
        End If

    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（一覧選択）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonGridSelect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonGridSelect.Click
        Dim Grid As C1FlexGrid
        If DispMode = DataType.HiyoOnly Then
            Grid = FGridEntryHiyo
        Else
            Grid = FGridEntryService
        End If

        ' When there are no data rows below the fixed ones, the select-all step is skipped.
        If Grid.Rows.Count <= Grid.Rows.Fixed Then Exit Sub

        With Grid
            ' Every data row is selected across all columns. The header rows are excluded.
            .Select(.Rows.Fixed, 0, .Rows.Count - 1, .Cols.Count - 1)
        End With

    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（一覧クリア）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonGridClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonGridClear.Click
        ' EventOff makes both AfterSelChange handlers return early while the calendar, the lists
        ' and both cursors are cleared.
        EventOff = True

        GcCalendarService.Selections.Clear()

        ListSelectClear(DataType.SvcAndHiyo)

        FGridEntryService.Row = -1
        FGridEntryHiyo.Row = -1

        EventOff = False
    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（保存）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSave.Click

        Dim dteEntryDate As Date
        Dim blnSaveAfter As Boolean
        ' InputCheck fills dteEntryDate and blnSaveAfter by reference. It returns False to stop
        ' the save.
        If Not InputCheck(dteEntryDate, blnSaveAfter) Then Exit Sub

        Dim intOyaID As Integer = 0
        ' A new entry takes its parent ID from GetMaxOyaID, and a negative value aborts the save.
        ' An edit reuses the ID stored in the UserData of the current row of the mode's grid.
        If EditMode = EditType.modeNew Then
            intOyaID = GetMaxOyaID(True)
            If intOyaID < 0 Then Exit Sub
        Else
            If DispMode = DataType.HiyoOnly Then
                intOyaID = CInt(FGridEntryHiyo.Rows(FGridEntryHiyo.Row).UserData)
            Else
                intOyaID = CInt(FGridEntryService.Rows(FGridEntryService.Row).UserData)
            End If
        End If

        ' The connection is opened before the transaction begins. The form is disabled while the
        ' work runs.
        If Not ComDB.OpenConnection() Then Exit Sub

        ComDB.BeginTransaction()

        Me.Enabled = False
        Dim blnUpdate As Boolean = True

        ' Services are saved unless the mode is fee-only. Fees are saved unless the mode is
        ' service-only, and only if the service save succeeded. In combined mode both use the same
        ' parent ID inside one transaction, so a fee failure also rolls back the services.
        If DispMode <> DataType.HiyoOnly Then
            blnUpdate = SaveService(intOyaID)
        End If

        If blnUpdate Then
            If DispMode <> DataType.SvcOnly Then
                blnUpdate = SaveHiyou(intOyaID)
            End If
        End If

        If blnUpdate Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        ' The reload through ShowInputData runs after the transaction ends but before the
        ' connection closes.
        ComDB.EndTransaction()

        If blnUpdate Then
            ChangeEditMode(EditType.modeOff)
            ShowInputData()
        End If

        ComDB.CloseConnection()
        ' The form is re-enabled on both the success and failure paths. Scrolling and ResultEdit
        ' happen only after a successful save.
        Me.Enabled = True

        If Not blnUpdate Then Exit Sub

        ' Otherwise the first row whose column 0 equals the entry date is scrolled into view in
        ' the mode's grid.
        If blnSaveAfter Then
            FGridEntryHiyo.ShowCell(FGridEntryHiyo.Rows.Count - 1, 0)
        Else
            Dim Grid As C1FlexGrid

            If DispMode = DataType.HiyoOnly Then
                Grid = FGridEntryHiyo
            Else
                Grid = FGridEntryService
            End If

            '追加行のカレンダー位置移動
            With Grid
                Dim I As Integer
                For I = .Rows.Fixed To .Rows.Count - 1
                    If .Item(I, 0) = dteEntryDate Then
                        .ShowCell(I, 0)
                        Exit For
                    End If
                Next
            End With
        End If

        ButtonNew.Focus()

        ' ButtonEnd reads this value to decide the dialog result. Each later successful action
        ' overwrites it.
        ResultEdit = EditResultType.Update
    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（キャンセル）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCancel.Click
        ChangeEditMode(EditType.modeOff)
    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（削除）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDelete.Click

        Dim Grid As C1FlexGrid

        Dim strMessage As String
        ' Both the target grid and the confirmation text depend on the mode. The text tells the
        ' user whether linked fees are removed along with the services.
        Select Case DispMode
            Case DataType.SvcAndHiyo
                '費用が同時入力可能の場合、費用も同時削除
                Grid = FGridEntryService
                strMessage = "選択されたサービスを削除します。" & vbCrLf & "同時に入力された費用も削除します。"
            Case DataType.SvcOnly
                '費用が同時入力ではない場合（サービスのみ）
                Grid = FGridEntryService
                strMessage = "選択されたサービスを削除します。" & vbCrLf & "入力された費用は削除されません。"
            Case Else
                Grid = FGridEntryHiyo
                strMessage = "選択された特定費用を削除します。"
        End Select

        If Grid.Rows.Selected.Count = 0 Then
            MsgBox("削除するサービスまたは費用を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If MsgBox(strMessage & vbCrLf & vbCrLf & "よろしいですか？", _
            MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "ゆう！ケア") = MsgBoxResult.Cancel Then Exit Sub

        If Not ComDB.OpenConnection() Then Exit Sub

        ComDB.BeginTransaction()

        Me.Enabled = False
        ' blnUpdate starts False, so nothing is committed unless at least one delete succeeds.
        Dim blnUpdate As Boolean = False
        Dim intPos As Integer
        Dim intUserDataId, intUserDataHiyouKbn As Integer
        intUserDataId = -1
        intUserDataHiyouKbn = -1
        With Grid
            Dim Row As Row
            For Each Row In .Rows.Selected
                ' Each selected row's UserData is passed as the record ID. In fee-only mode,
                ' column 0's user data and the column 5 kind are also passed; the calendar handler
                ' matches that same cell against an eight-digit date, which fits in an Integer. In
                ' other modes both stay -1.
                intPos = CInt(.Rows(Row.Index).UserData)
                If DispMode = DataType.HiyoOnly Then
                    intUserDataId = CInt(.GetUserData(Row.Index, 0))
                    intUserDataHiyouKbn = CInt(.Item(Row.Index, 5))
                End If

                blnUpdate = DeleteEntryData(DispMode, intPos, intUserDataHiyouKbn, intUserDataId)

                ' The loop stops at the first failed delete, and the rollback below then undoes
                ' the deletes that did succeed in this transaction.
                If Not blnUpdate Then Exit For
            Next
        End With

        If blnUpdate Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        ComDB.EndTransaction()

        If blnUpdate Then
            ChangeEditMode(EditType.modeOff)
            ShowInputData()
        End If

        ComDB.CloseConnection()

        If blnUpdate Then
            ' ResultEdit changes only after a successful delete. The form is re-enabled in every
            ' case.
            ResultEdit = EditResultType.Delete
        End If

        Me.Enabled = True
    End Sub

    '*************************************************************************************
    '　処理概要：ボタン（当月全削除）がクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonAllDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAllDelete.Click

        Dim strMessage As String = "当月入力済みの「サービス」「加算」「費用」をすべて削除します。" & vbCrLf & vbCrLf & "よろしいですか？"
        If MsgBox(strMessage, MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, "ゆう！ケア") = MsgBoxResult.Cancel Then Exit Sub

        If Not ComDB.OpenConnection() Then Exit Sub

        ComDB.BeginTransaction()

        Me.Enabled = False

        ' Combined mode is passed with -1 for the ID, the kind and the date key. ButtonDelete also
        ' uses -1 for keys that do not apply.
        Dim blnUpdate As Boolean = DeleteEntryData(DataType.SvcAndHiyo, -1, -1, -1)

        If blnUpdate Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        ComDB.EndTransaction()

        If blnUpdate Then
            ChangeEditMode(EditType.modeOff)
            ShowInputData()
        End If

        ComDB.CloseConnection()

        If blnUpdate Then
            ResultEdit = EditResultType.AllDelete
        End If

        Me.Enabled = True

    End Sub

    '*************************************************************************************
    '　処理概要：終了ボタンがクリックされた場合の処理
    '　引　　数：sender as object, e as System.EventArgs
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub ButtonEnd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEnd.Click
        ' The last recorded outcome is mapped to a DialogResult for the caller: update gives Yes,
        ' delete gives Retry, full delete gives No, and no change gives Cancel.
        Select Case ResultEdit
            Case EditResultType.Update
                DialogResult = Windows.Forms.DialogResult.Yes
            Case EditResultType.Delete
                DialogResult = Windows.Forms.DialogResult.Retry
            Case EditResultType.AllDelete
                DialogResult = Windows.Forms.DialogResult.No
            Case Else
                DialogResult = Windows.Forms.DialogResult.Cancel
        End Select
        Me.Close()
    End Sub

    '*************************************************************************************
    '　処理概要：コントロールを初期化
    '　引　　数：なし
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub InitControl()

        ' The calendar is limited to the month from dteMonth1st to dteMonthEnd, which
        ' ButtonCalSelect relies on for its whole-month selection.
        With GcCalendarService
            .MinDate = dteMonth1st
            .MaxDate = dteMonthEnd
        End With

        ' Both fee lists are cut back to their single header row, and their sum labels are blanked
        ' to match.
        FGridHiyoDayList.Rows.Count = 1
        FGridHiyoMonthList.Rows.Count = 1

        LabelHiyoDaySum.Text = ""
        LabelHiyoMonthSum.Text = ""

        InitEntryServiceGrid()

        InitEntryHiyoGrid()

        InitEntryHiyoDayGrid()

        ' Checking this button last raises CheckedChanged when its state changes. That handler
        ' sets DispMode, grid visibility and width, so the grids must already be initialized.
        RadioServiceHiyou.Checked = True
    End Sub

    '*************************************************************************************
    '　処理概要：サービス入力グリッドを初期化
    '　引　　数：なし
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub InitEntryServiceGrid()
        With FGridEntryService
            ' Rows 0 to 2 act as headers, and row 2 is hidden.
            .Rows(2).Visible = False  ' <== グリッド項目ヘッダー（3行目）を非表示

            ' Row 1 is copied from row 0 before columns 1 and 2 get a shared caption. Equal text
            ' in rows 0 and 1 then merges vertically, and the shared caption in row 0 merges
            ' across columns 1 and 2.
            .Item(0, 4) = "実施" & vbCrLf & "時間"
            .Item(0, 6) = "利用者" & vbCrLf & "負担"
            Dim i As Integer
            For i = 0 To .Cols.Count - 1
                .Item(1, i) = .Item(0, i)
            Next

            .Item(0, 1) = "提供時間"
            .Item(0, 2) = "提供時間"
            .AllowMerging = AllowMergingEnum.FixedOnly
            .Rows(0).AllowMerging = True
            Dim intCol As EntrySvcCol
            .Cols(0).AllowMerging = True
            ' Vertical merging is allowed for column 0 and for columns from EntrySvcCol.ServiceMei
            ' through 7. Fixed-only merging keeps data cells unmerged.
            For intCol = EntrySvcCol.ServiceMei To 7
                .Cols(intCol).AllowMerging = True
            Next

            ' These named styles, "Sat" and "Sun", are added to the grid's style collection so
            ' they can be looked up by name.
            Dim stlSat As CellStyle = .Styles.Add("Sat")
            stlSat.ForeColor = Color.Blue
            Dim stlSun As CellStyle = .Styles.Add("Sun")
            stlSun.ForeColor = Color.Red

        End With
    End Sub

    '*************************************************************************************
    '　処理概要：費用入力グリッドを初期化
    '　引　　数：なし
    '　戻 り 値：なし
    '*************************************************************************************
    Private Sub InitEntryHiyoGrid()
        With FGridEntryHiyo
            Dim i As Integer
            For i = 0 To .Cols.Count - 1
                .Item(1, i) = .Item(0, i)
            Next

            ' Row 1 keeps the per-column captions copied above. Row 0 cells 0 to 4 all get one
            ' caption, so they merge into a single band.
            Dim rngCommon As C1.Win.C1FlexGrid.CellRange = .GetCellRange(0, 0, 0, 4)
            rngCommon.Data = "特定費用"
            .AllowMerging = AllowMergingEnum.FixedOnly
            .Rows(0).AllowMerging = True

            .Rows(2).Visible = False ' <== グリッド項目ヘッダー（3行目）を非表示

            Dim stlSat As CellStyle = .Styles.Add("Sat")
            stlSat.ForeColor = Color.Blue
            Dim stlSun As CellStyle = .Styles.Add("Sun")
            stlSun.ForeColor = Color.Red

            ' The column 1 data map shows the stored values 0 and 1 as their two text labels,
            ' centred.
            Dim DicList As New System.Collections.Specialized.ListDictionary
            DicList.Add(0, "単独")
            DicList.Add(1, "同時")
            .Cols(1).DataMap = DicList
            .Cols(1).TextAlign = TextAlignEnum.CenterCenter
        End With
    End Sub


End Class
