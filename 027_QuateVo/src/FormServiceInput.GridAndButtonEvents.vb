' Handles the grid, tab, calendar, radio-button and button events of the service input form,
' keeping the grids, the calendar selection, the total labels and the database in step. A shared
' EventOff flag silences the CellChanged and AfterSelChange handlers while code itself changes
' cells or selection, and CalenderSetOn stops the calendar from being re-synced while a calendar
' click is driving the grid selection. DispMode, set by the three radio buttons, decides whether
' the service grid or the fee grid acts as the main grid for calendar, edit and select-all
' actions. The upper-limit checkbox inserts or deletes a parent service record and its detail rows
' inside one transaction, then saves further data and recalculates the monthly totals.
Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

#Region "サービス種類リスト処理関連"

    'サービス種類変更時
    Private Sub FGridServiceList_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridServiceList.CellChanged

        ' Cell values written by code while EventOff is True must not change the running unit
        ' total.
        If EventOff Then Exit Sub

        With FGridServiceList
            Select Case e.Col
                Case 0          '選択ＣＢが変わった場合
                    ' The unit total is only kept up to date while an edit mode is active; ticks
                    ' made outside editing change nothing.
                    If EditMode = EditType.modeOff Then Exit Sub
                    Dim strSvcSyurui As String = .Rows(e.Row).UserData
                    ' Rows whose UserData holds one of these three kind codes are left out of the
                    ' running unit total.
                    If strSvcSyurui = "B001" Or strSvcSyurui = "A039" Or strSvcSyurui = "B014" Then Exit Sub
                    ' Column 4 holds the row's unit count, and LabelTanisu holds the current total
                    ' as formatted text, read back as an Integer here.
                    Dim intTanisu As Integer = .Item(e.Row, 4)
                    Dim intAllTanisu As Integer = LabelTanisu.Text
                    ' Example: a total of 1,200 with a row of 300 ticked becomes 1,500, and
                    ' unticking it returns the total to 1,200.
                    If .Item(e.Row, 0) = True Then
                        intAllTanisu += intTanisu
                    Else
                        intAllTanisu -= intTanisu
                    End If
                    LabelTanisu.Text = Format(intAllTanisu, "#,##0")
                Case 3             'サービス種類変更時
                    ' The combo editor's selected index is passed, so SelectServiceList receives a
                    ' list position rather than the cell text.
                    Dim intSelected As Integer = .ComboBoxEditor.SelectedIndex
                    SelectServiceList(e.Row, intSelected)
            End Select
        End With
    End Sub

#End Region

#Region "費用タブ処理"

    '費用タブ変更禁止処理
    Private Sub TabHiyo_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabHiyo.Selecting
        ' While the whole tab control is disabled, no check is made here.
        If TabHiyo.Enabled = False Then Exit Sub
        ' A switch to a disabled page is cancelled, so individual pages are locked simply by
        ' disabling them.
        If e.TabPage.Enabled = False Then
            e.Cancel = True
        End If
    End Sub

#End Region

#Region "日ごと費用詳細"

    '日ごと費用詳細　請求額列設定禁止
    Private Sub FGridHiyoDayList_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) _
                                Handles FGridHiyoDayList.BeforeRowColChange, FGridHiyoMonthList.BeforeRowColChange
        ' This handler serves both fee grids, so the grid comes from sender.
        With CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
            ' A move into column 2 is cancelled and the cursor is put on column 3 of the same
            ' target row instead, so column 2 never becomes the current cell through navigation.
            If e.NewRange.c1 = 2 Then
                e.Cancel = True
                .Select(e.NewRange.r1, 3)
            End If
        End With
    End Sub

    '日ごと費用詳細額計算
    Private Sub FGridHiyoDayList_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                                Handles FGridHiyoDayList.CellChanged, FGridHiyoMonthList.CellChanged

        ' Values written by code while EventOff is True must not trigger recalculation.
        If EventOff Then Exit Sub

        With CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
            Select Case e.Col
                ' Columns 0 and 10 need no row work; they only fall through to refresh the sum
                ' label below.
                Case 0, 10        '合計額の更新
                Case 3, 6, 7    '請求額等の更新
                    ' Column 3 holds the fee, which feeds every derived column below.
                    Dim intHiyo As Integer = .Item(e.Row, 3)                '費用
                    If e.Col = 3 Then
                        Dim intHiyoKbn As Integer
                        Dim intSharit As Integer
                        intHiyoKbn = .Item(e.Row, 4)                   '費用区分
                        intSharit = .Item(e.Row, 5)                             '社割
                        ' The billed amount is recalculated only when the fee category in column 4
                        ' is nonzero, as floor(fee × rate / 100) with the rate from column 5. For
                        ' example, fee 1,000 and rate 30 give 300. With category 0, a billed
                        ' amount typed into column 6 is kept.
                        If intHiyoKbn <> 0 Then
                            '請求額
                            .Item(e.Row, 6) = Math.Floor(intHiyo * intSharit / 100)
                        End If
                    End If
                    Dim intSeikyuuGaku As Integer = .Item(e.Row, 6)    '請求額
                    Dim intTanka As Integer = .Item(e.Row, 7)               '単価
                    ' Example: fee 1,000, billed amount 300 and count 2 give subtotals of 2,000
                    ' and 600 in columns 8 and 9 and a total of 2,600 in column 10.
                    .Item(e.Row, 8) = intHiyo * intTanka                         '費用額小計
                    .Item(e.Row, 9) = intSeikyuuGaku * intTanka             '請求額小計
                    .Item(e.Row, 10) = (intHiyo + intSeikyuuGaku) * intTanka  '費用額合計
                Case Else
                    ' Any other column leaves both the row and the sum label untouched.
                    Exit Sub
            End Select

            Dim lblTg As System.Windows.Forms.Label
            ' One handler serves both grids, so the label that receives the sum is chosen by
            ' comparing sender with the day grid.
            If sender Is FGridHiyoDayList Then
                lblTg = LabelHiyoDaySum
            Else
                lblTg = LabelHiyoMonthSum
            End If
            ' CalcHiyouSum works on the grid that raised the event, so each label shows the sum of
            ' its own grid only.
            lblTg.Text = Format(CalcHiyouSum(CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)), "#,##0")
        End With
    End Sub

    'グリッドＩＭＥ－～
    Private Sub FGridHiyoDayList_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) _
                                Handles FGridHiyoDayList.StartEdit, FGridHiyoMonthList.StartEdit
        ' The cast assumes the active editor is a TextBox. Maximum lengths cap the characters
        ' typed: 7 for the fee, 6 for the billed amount, 3 for the count and 11 for the total.
        With CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)
            Select Case e.Col
                Case 3      '費用
                    CType(.Editor, TextBox).MaxLength = 7
                Case 6      '請求額
                    CType(.Editor, TextBox).MaxLength = 6
                Case 7      '加（減）算数
                    CType(.Editor, TextBox).MaxLength = 3
                Case 10     '合計額
                    CType(.Editor, TextBox).MaxLength = 11
            End Select
        End With
    End Sub

#End Region

#Region "カレンダー操作"

    'カレンダークリック
    Private Sub GcCalendarService_ClickDate(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Calendar.ClickDateEventArgs) Handles GcCalendarService.ClickDate
        ' Calendar clicks drive the grid selection only when no edit mode is active.
        If EditMode <> EditType.modeOff Then Exit Sub

        ' If the clicked date is already among the calendar's Selections, blnON becomes False and
        ' the matching rows are deselected; otherwise they are selected.
        Dim blnON As Boolean = True
        With GcCalendarService
            For i As Integer = 0 To .Selections.Count - 1
                If .Selections(i) = e.Date Then
                    blnON = False
                    Exit For
                End If
            Next i
        End With

        Dim mainGrid As C1.Win.C1FlexGrid.C1FlexGrid
        Dim row As Integer
        Dim findRow As Integer = 0
        Dim strFindDate As String
        ' In fee-only mode the fee grid is the one matched against the date; in the other modes it
        ' is the service grid.
        If DispMode = DataType.HiyoOnly Then
            mainGrid = FGridEntryHiyo
        Else
            mainGrid = FGridEntryService
        End If

        ' Turning CalenderSetOn off keeps the AfterSelChange handlers from re-syncing the calendar
        ' from the grid while rows are toggled here, which would undo the click.
        CalenderSetOn = False

        With mainGrid
            strFindDate = e.Date.ToString("yyyyMMdd")
            For row = .Rows.Fixed To .Rows.Count - 1
                ' Column 0 UserData holds each row's date as yyyyMMdd, so every row of the clicked
                ' day is toggled, not just the first.
                If .GetUserData(row, 0) = strFindDate Then
                    .Rows(row).Selected = blnON
                    ' findRow keeps the first matching row, with 0 meaning no match has been found
                    ' yet.
                    If findRow = 0 Then findRow = row
                End If
            Next row
            ' Only when selecting: if the grid has no current row, the first match becomes
            ' current, and that row is scrolled into view.
            If blnON And findRow > 0 Then
                If .Row = -1 Then .Row = findRow
                .ShowCell(findRow, 0)
            End If
        End With

        ' Calendar syncing from grid selection is restored once all rows are toggled.
        CalenderSetOn = True

    End Sub

#End Region

#Region "グリッドＣＬＩＣＫ処理"

    'サービス詳細クリック
    Private Sub FGridEntryService_AfterSelChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridEntryService.AfterSelChange
        ' Selection changes that keep the same row span, such as moving between columns, are
        ' ignored.
        If e.NewRange.r1 = e.OldRange.r1 And e.NewRange.r2 = e.OldRange.r2 Then Exit Sub
        ' A cleared selection (row -1, as set by ButtonGridClear) does not rebuild anything.
        If e.NewRange.r1 = -1 And e.NewRange.r2 = -1 Then Exit Sub

        If EventOff Then Exit Sub
        ' Both detail lists are cleared before SelectEntryServiceRow fills them from the new
        ' selection.
        Call ListSelectClear(DataType.SvcAndHiyo)

        Call SelectEntryServiceRow()
        ' The calendar is re-synced from the grid only when the change did not come from a
        ' calendar click.
        If CalenderSetOn Then
            SelectCalenderService()
        End If
    End Sub

    'サービス詳細ダブルクリック
    Private Sub FGridEntryService_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridEntryService.DoubleClick
        ' A double-click opens the same detail editing as ButtonDetail.
        ShowDetailService()
    End Sub

    '費用詳細クリック
    Private Sub FGridEntryHiyo_AfterSelChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridEntryHiyo.AfterSelChange
        If e.NewRange.r1 = e.OldRange.r1 And e.NewRange.r2 = e.OldRange.r2 Then Exit Sub
        If e.NewRange.r1 = -1 And e.NewRange.r2 = -1 Then Exit Sub

        If EventOff Then Exit Sub

        ' In fee-only mode the service grid's selection is dropped, with EventOff set so that its
        ' own AfterSelChange handler does not run.
        If DispMode = DataType.HiyoOnly Then
            EventOff = True
            ListSelectClear(DataType.SvcOnly)
            FGridEntryService.Row = -1
            EventOff = False
        End If
        Call ListSelectClear(DataType.HiyoOnly)

        Call SelectEntryHiyoRow()
        ' The calendar follows the fee grid only in fee-only mode; in the other modes it follows
        ' the service grid.
        If DispMode = DataType.HiyoOnly AndAlso CalenderSetOn Then
            Call SelectCalenderHiyo()
        End If
    End Sub

#End Region

#Region "サービスのみ・費用のみ切り替え"

    'サービス費用・費用のみ・サービスのみ切り替え
    Private Sub RadioServiceHiyou_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioServiceHiyou.CheckedChanged, RadioHiyou.CheckedChanged, RadioService.CheckedChanged

        Dim rdoTg As System.Windows.Forms.RadioButton
        rdoTg = CType(sender, RadioButton)

        ' CheckedChanged also fires for the button that loses its check, so only the newly checked
        ' button continues.
        If rdoTg.Checked = False Then Exit Sub

        If sender Is RadioServiceHiyou Then
            DispMode = DataType.SvcAndHiyo
        ElseIf sender Is RadioService Then
            DispMode = DataType.SvcOnly
        Else
            DispMode = DataType.HiyoOnly
        End If

        ' All three buttons are first reset to ButtonSave's colours, so only the checked one keeps
        ' the highlight set next.
        RadioServiceHiyou.BackColor = ButtonSave.BackColor
        RadioServiceHiyou.ForeColor = ButtonSave.ForeColor
        RadioService.BackColor = ButtonSave.BackColor
        RadioService.ForeColor = ButtonSave.ForeColor
        RadioHiyou.BackColor = ButtonSave.BackColor
        RadioHiyou.ForeColor = ButtonSave.ForeColor

        rdoTg.BackColor = Color.LightCoral
        rdoTg.ForeColor = Color.Blue

        '日ごと費用グリッド表示切り替え

        If DispMode = DataType.SvcAndHiyo Then
            ' The day fee grid is shown only in the combined mode, and the fee detail grid only in
            ' fee-only mode.
            FGridEntryHiyoDay.Visible = True
        Else
            FGridEntryHiyoDay.Visible = False
        End If
        '費用詳細グリッド表示切り替え
        If DispMode = DataType.HiyoOnly Then
            FGridEntryHiyo.Visible = True
        Else
            FGridEntryHiyo.Visible = False
        End If

        ' The width is reset after the visibility changes because it depends on which neighbouring
        ' grid is shown.
        Call ResizeEntryServiceGrid()

        If DispMode = DataType.HiyoOnly Then
            ButtonBikou.Enabled = False
            ButtonDetail.Enabled = False
            ButtonFutari.Enabled = False
            ButtonSyukei.Enabled = False
            CheckPreChange.Enabled = False
            ' In fee-only mode service editing is blocked by disabling the service grid and the
            ' buttons that act on services.
            FGridEntryService.Enabled = False

            ' When exactly one fee row is selected, its column 5 value is used as the fee tab
            ' index.
            If FGridEntryHiyo.Rows.Selected.Count = 1 Then
                With FGridEntryHiyo.Rows.Selected.Item(0)
                    TabHiyo.SelectedIndex = .Item(5)
                End With
            End If
            Call SelectCalenderHiyo()
        Else
            ButtonBikou.Enabled = True
            ButtonDetail.Enabled = True
            ButtonFutari.Enabled = True
            ButtonSyukei.Enabled = True
            CheckPreChange.Enabled = True

            FGridEntryService.Enabled = True
            ' The other modes always return to the first fee tab.
            TabHiyo.SelectedIndex = 0
            Call SelectCalenderService()

        End If

    End Sub

    '明細グリッドの幅設定
    Private Sub ResizeEntryServiceGrid()

        With FGridEntryService
            Select Case DispMode
                Case DataType.SvcAndHiyo
                    ' The service grid stops 16 pixels short of whichever grid sits to its right;
                    ' in service-only mode it stretches to 10 pixels short of the fee grid's right
                    ' edge.
                    .Width = FGridEntryHiyoDay.Left - 16
                Case DataType.SvcOnly
                    .Width = FGridEntryHiyo.Right - 10
                Case Else
                    .Width = FGridEntryHiyo.Left - 16
            End Select
        End With

    End Sub

#End Region

#Region "上限管理加算チェック時の処理"

    '上限管理チェック時の処理
    Private Sub CheckJougenKanri_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckJougenKanri.CheckedChanged

        ' Changes made by code while loading data must not insert or delete records.
        If EventOff Then Exit Sub

        '接続オープン
        If ComDB.OpenConnection = False Then Exit Sub

        Dim intOyaSvcID As Integer = 0
        Dim objVal As Object = New Object
        Dim Rtn As Boolean = False
        Dim sqlSTR As String

        If CheckJougenKanri.Checked = True Then
            ' When checked, the new parent ID is the current maximum plus one; a negative result
            ' means the lookup failed, and the connection is closed before leaving.
            intOyaSvcID = GetMaxOyaID(False) '親サービスＩＤの取得
            If intOyaSvcID < 0 Then ComDB.CloseConnection() : Exit Sub
            intOyaSvcID += 1

        Else
            'Sqlステートメント作成
            sqlSTR = "SELECT OyaSvcID FROM T031_OyaSvc"
            sqlSTR = sqlSTR & strSQLWhere
            sqlSTR = sqlSTR & " AND JougenKanri = True"
            If ComDB.GetScalar(sqlSTR, objVal, False) = False Then
                ComDB.CloseConnection() : Exit Sub
            End If
            If objVal Is Nothing = False AndAlso IsDBNull(objVal) = False Then
                intOyaSvcID = objVal
            End If
        End If

        ' One transaction covers the parent insert with its detail rows, or the parent delete with
        ' its child rows, so a failure in either step rolls back both.
        ComDB.BeginTransaction()

        '上限管理による下級管理者加算登録処理
        If CheckJougenKanri.Checked = True Then
            Dim stSvcCD As ServiceCDStruct
            stSvcCD.SvcCD = ""
            stSvcCD.SvcMei = ""
            stSvcCD.Tanisu = 0
            stSvcCD.Kaisu = 1
            stSvcCD.JikanSu = 0
            stSvcCD.NextDay = False
            stSvcCD.AddNo = ""

            With FGridServiceList
                '種類コード
                If .Item(.Rows.Count - 1, 6) <> -1 Then
                    MsgBox("上限管理加算コードが取得できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    ComDB.RollBack() : ComDB.EndTransaction() : ComDB.CloseConnection() : Exit Sub
                End If
                stSvcCD.SvcCD = .Item(.Rows.Count - 1, 1)
                stSvcCD.SvcMei = .Item(.Rows.Count - 1, 3)
                stSvcCD.Tanisu = .Item(.Rows.Count - 1, 4)
                stSvcCD.AddNo = "A027"
                ' The Tag keeps the added unit count as text, and is reset to "0" when the
                ' addition is removed.
                CheckJougenKanri.Tag = CStr(stSvcCD.Tanisu)
            End With

            ' The added record is dated the last day of the month.
            Dim strDate As String = dteMonthEnd.ToString("yyyyMMdd")

            '基本情報・親サービス情報
            sqlSTR = "INSERT INTO T031_OyaSvc"
            sqlSTR += " (OyaSvcID"
            sqlSTR += ", ShikyuuKanriID, JgySvcKanriID, [Month]"
            sqlSTR += ", JgyNo, SvcSyuruiCD, SvcDay"
            sqlSTR += ", SvcNx1ACD, SvcNx1AMei"
            sqlSTR += ", SyuukeiFlg, HlpType, Ninzuu, FutariFlg"
            sqlSTR += ", JoukouKaijo, IdouKaigo, JougenKanri"
            '時間
            sqlSTR += ", JisshiJikan, Shinya1, Soucyou, Niccyuu, Yakan, Shinya2, Idou"
            '単位数
            sqlSTR += ", KhTanisuu, KhTanisuu_Td, KhTanisuu_Nd, KsTanisuu"
            sqlSTR += ", NyuuryokuTime"
            sqlSTR += ") VALUES ("
            ' Values are concatenated in the same order as the column list. The unit count lands
            ' in KsTanisuu, and JougenKanri is stored as True, which is what the unchecked branch
            ' searches for.
            sqlSTR += CStr(intOyaSvcID)
            sqlSTR += ", " & strCurShikyuID
            sqlSTR += ", " & strSelJgSvcID
            sqlSTR += ", " & strCurMonth
            sqlSTR += ", '" & SelJigyoCD & "'"
            sqlSTR += ", '" & SelSvcSyuruiCD & "'"
            sqlSTR += ", " & strDate
            sqlSTR += ", '0', '加算'"
            sqlSTR += ", 0, 0, 0, 0"
            sqlSTR += ", False, False, True"    '状況
            sqlSTR += ", 0, 0, 0, 0, 0, 0, 0" '時間
            sqlSTR += ", 0, 0, 0, " & CStr(stSvcCD.Tanisu) '単位数
            sqlSTR += ", NOW"
            sqlSTR += ")"
            Rtn = ComDB.ExecuteSQL(sqlSTR, False)
            If Rtn Then
                ' Detail rows are saved only if the parent insert succeeded, under the same parent
                ' ID and date.
                Rtn = SaveServiceMeisaiData(intOyaSvcID, strDate, stSvcCD, "0")
            End If

            ' ResultEdit records the outcome so callers can tell that data changed.
            If Rtn Then ResultEdit = EditResultType.Update
        Else
            CheckJougenKanri.Tag = "0"
            '上限管理加算を外す場合
            sqlSTR = "DELETE FROM T031_OyaSvc"
            sqlSTR = sqlSTR & " WHERE OyaSvcID = " & CStr(intOyaSvcID)
            Rtn = ComDB.ExecuteSQL(sqlSTR, False)
            If Rtn = True Then
                sqlSTR = "DELETE FROM T032_KoSvc"
                sqlSTR = sqlSTR & " WHERE OyaSvcID = " & CStr(intOyaSvcID)
                Rtn = ComDB.ExecuteSQL(sqlSTR, False)
            End If

            If Rtn Then ResultEdit = EditResultType.Delete
        End If

        '処理結果チェック
        If Rtn Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        'トランザクション終了
        ComDB.EndTransaction()

        ' SaveSyoguKaizen runs after the transaction ends, still on the open connection, and its
        ' result decides whether the totals are recalculated.
        If Rtn Then
            Rtn = SaveSyoguKaizen(True)
        End If

        '接続クローズ
        ComDB.CloseConnection()

        If Rtn Then
            ' Monthly totals are recalculated only after every save step succeeded.
            Call CalcMonthGoukei()
        End If

    End Sub

#End Region

#Region "前月データ表示にする処理"

    '前月データ表示にする処理
    Private Sub CheckPreChange_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckPreChange.CheckedChanged

        '接続オープン
        If ComDB.OpenConnection = False Then Exit Sub
        '編集モード解除
        ChangeEditMode(EditType.modeOff)
        '入力データ表示
        Call ShowInputData()
        '接続クローズ
        ComDB.CloseConnection()
    End Sub

#End Region

#Region "新規・修正・削除ボタン処理"

    '新規ボタンクリック
    Private Sub ButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNew.Click
        ' Entering new-entry mode needs no selection checks, unlike editing.
        Call ChangeEditMode(EditType.modeNew)
    End Sub

    '修正ボタンクリック
    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        Dim mainGrid As C1.Win.C1FlexGrid.C1FlexGrid
        If DispMode = DataType.HiyoOnly Then
            mainGrid = FGridEntryHiyo
        Else
            mainGrid = FGridEntryService
        End If

        ' Editing needs exactly one selected row in the main grid and at most one selected
        ' calendar date.
        If mainGrid.Rows.Selected.Count = 0 Then
            MsgBox("修正するサービスまたは費用を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア") : Exit Sub
        End If
        If mainGrid.Rows.Selected.Count > 1 Then
            MsgBox("複数のサービスまたは費用が選択されています。" & ControlChars.CrLf _
                               & "修正は１つずつ行ってください。", MsgBoxStyle.Exclamation, "ゆう！ケア") : Exit Sub
        End If

        If GcCalendarService.Selections.Count > 1 Then
            MsgBox("複数の日付が選択されています。" & ControlChars.CrLf _
                               & "クリアしてもう一度選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア") : Exit Sub
        End If

        ' Fee-only mode skips the checks on columns 20 and 21 and on the contract combo, which
        ' apply only to service rows.
        If DispMode <> DataType.HiyoOnly Then
            '集計・２人チェック
            If mainGrid.Item(mainGrid.Row, 20) = "済" Or mainGrid.Item(mainGrid.Row, 21) = "済" Then
                MsgBox("２人変換済みまたは集計済みのサービスを修正することはできません。" & ControlChars.CrLf _
                                   & "いったん削除してから再入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア") : Exit Sub
            End If
            '契約チェック
            If ComboKeiyaku.SelectedIndex < 0 Then
                MsgBox("契約情報のないサービスは修正できません。" & ControlChars.CrLf _
                                   & "いったん削除してから再入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア") : Exit Sub
            End If
        End If

        Call ChangeEditMode(EditType.modeEdit)
    End Sub

    '選択ボタン
    Private Sub ButtonCalSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalSelect.Click
        ' Every day from MinDate through MaxDate, both inclusive, is added to the calendar
        ' selection.
        Dim dteDay As Date = CDate(GcCalendarService.MinDate)
        Dim dteEnd As Date = CDate(GcCalendarService.MaxDate)
        Do While dteDay <= dteEnd
            GcCalendarService.Selections.Add(dteDay)
            dteDay = DateAdd(DateInterval.Day, 1, dteDay)
        Loop
    End Sub

    'クリアボタン
    Private Sub ButtonCalClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalClear.Click
        GcCalendarService.Selections.Clear()
    End Sub

    '選択されているサービスを詳細修正
    Private Sub ButtonDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDetail.Click
        Call ShowDetailService()
    End Sub

    '備考の修正
    Private Sub ButtonBikou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBikou.Click
        ' Exactly one service row must be selected.
        If FGridEntryService.Rows.Selected.Count = 0 Then
            MsgBox("編集する行を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア") : Exit Sub
        End If
        If FGridEntryService.Rows.Selected.Count > 1 Then
            MsgBox("複数の行が選択されています。" & ControlChars.CrLf _
                               & "修正は１行ずつ行ってください。", MsgBoxStyle.Exclamation, "ゆう！ケア") : Exit Sub
        End If

        Dim intRow As Integer = FGridEntryService.Rows.Selected.Item(0).Index
        ' Column 24 shows the note text, and its UserData holds the record ID used in the UPDATE.
        Dim intOyaHojoID As Integer = FGridEntryService.GetUserData(intRow, 24)
        Dim strBikou As String = FGridEntryService.Item(intRow, 24)

        Dim frmB As New FormBiko

        With frmB
            .GcTextBiko.Text = strBikou
            .Top = ButtonBikou.Top - 60
            .Left = ButtonBikou.Left - 100
            ' On cancel the dialog is disposed and the handler returns without touching the
            ' database.
            If .ShowDialog = Windows.Forms.DialogResult.Cancel Then .Dispose() : frmB = Nothing : Exit Sub
            strBikou = .GcTextBiko.Text
        End With
        frmB.Dispose()
        frmB = Nothing

        Dim objComPro As New DordaVo.ClassComProc
        Dim sqlSTR As String

        sqlSTR = "UPDATE T036_OyaSvcHojo"
        ' SQLEditBlankToNULL builds the SQL value for the edited note.
        sqlSTR += " SET Bikou = " & objComPro.SQLEditBlankToNULL(strBikou)

        sqlSTR += " WHERE OyaSvcHojoID = " & CStr(intOyaHojoID)

        objComPro = Nothing
        '実行
        If ComDB.ExecuteSQL(sqlSTR, True) = False Then
            ' On failure the grid keeps its old note.
            Exit Sub
        End If

        ' The grid shows the new note only after the database update succeeded.
        FGridEntryService.Item(intRow, 24) = strBikou

    End Sub

    'グリッド全選択
    Private Sub ButtonGridSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGridSelect.Click
        Dim mainGrid As C1.Win.C1FlexGrid.C1FlexGrid
        If DispMode = DataType.HiyoOnly Then
            mainGrid = FGridEntryHiyo
        Else
            mainGrid = FGridEntryService
        End If

        ' With no data rows there is nothing to select.
        If mainGrid.Rows.Count <= mainGrid.Rows.Fixed Then Exit Sub

        With mainGrid
            ' Selection runs from the first data row to the last row across all columns, which
            ' raises AfterSelChange and syncs the calendar.
            .Select(.Rows.Fixed, 0, .Rows.Count - 1, .Cols.Count - 1)
        End With
    End Sub

    '選択クリア
    Private Sub ButtonGridClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGridClear.Click
        ' EventOff keeps the AfterSelChange handlers from rebuilding the lists while the calendar
        ' and both grids are cleared.
        EventOff = True
        GcCalendarService.Selections.Clear()
        Call ListSelectClear(DataType.SvcAndHiyo)
        FGridEntryService.Row = -1
        FGridEntryHiyo.Row = -1
        EventOff = False
    End Sub

#End Region

End Class
