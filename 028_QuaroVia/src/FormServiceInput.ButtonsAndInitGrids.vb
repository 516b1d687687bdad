' Handles the service-entry form's buttons and builds its entry grids. The edit, save and delete
' handlers work on the fee grid when DispMode is HiyoOnly and on the service grid otherwise. Each
' one that writes opens a ComDB connection and transaction, saves or deletes, then commits or
' rolls back. Save and single delete also run SaveSyoguKaizen after the transaction ends, and
' reload with ShowInputData only on success. ResultEdit keeps the last successful outcome, which
' ButtonEnd_Click turns into the DialogResult returned to the caller. InitControl must run after
' dteMonth1st and dteMonthEnd are set, because it bounds the calendar by them before building the
' three grids.
Option Explicit On 

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''''''''''''''''''''''''''''
    '　モジュールレベルの変数

    Private Sub ButtonEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEdit.Click
        ' The grid is chosen by DispMode so the same selection checks apply to whichever grid is
        ' being edited: the fee grid in fee-only mode, the service grid otherwise.
        Dim fg As C1.Win.C1FlexGrid.C1FlexGrid = Nothing

        If DispMode = DataType.HiyoOnly Then
            fg = FGridEntryHiyo
        Else
            fg = FGridEntryService
        End If

        '１行も選択されていない
        If fg.Rows.Selected.Count = 0 Then
            MsgBox("修正するサービスまたは費用を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        '複数行が選択されいる場合
        If fg.Rows.Selected.Count > 1 Then
            MsgBox("複数のサービスまたは費用が選択されています。" + vbCrLf + _
                   "修正は１つずつ行ってください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        '複数の日付が選択されている場合
        If Me.GcCalendarService.Selections.Count > 1 Then
            MsgBox("複数の日付が選択されています。" + vbCrLf + _
                   "クリアしてもう一度選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ' Reached only with exactly one grid row selected and zero or one calendar selection; an
        ' empty calendar selection does not block edit mode.
        ChangeEditMode(EditType.modeEdit)

    End Sub


    ''' <summary>
    ''' Walks the calendar range one day at a time, adding each date to Selections. With the range
    ''' set by InitControl to the month's first and last day, a 30-day month adds 30 selections.
    ''' </summary>
    Private Sub ButtonCalSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalSelect.Click
        '１ヶ月すべて選択するボタン

        Dim dteMin As Date
        Dim dteMax As Date

        dteMin = Me.GcCalendarService.MinDate
        dteMax = Me.GcCalendarService.MaxDate

        ' The <= comparison includes MaxDate itself; the loop ends once dteMin passes it.
        Do While dteMin <= dteMax
            '選択する
            Me.GcCalendarService.Selections.Add(dteMin)
            dteMin = DateAdd(DateInterval.Day, 1, dteMin)
        Loop

    End Sub

    Private Sub ButtonCalClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalClear.Click
        '選択を解除するボタン
        Me.GcCalendarService.Selections.Clear()
    End Sub

    ''' <summary>
    ''' Edits the remark of one service row. The remark is held in column 82 of the service grid,
    ''' and the row's UserData is the parent record ID used as the UPDATE key. Only
    ''' FGridEntryService is checked here, whatever DispMode is.
    ''' </summary>
    Private Sub ButtonBikou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBikou.Click
        Dim SvcID As Integer
        Dim RowIndex As Integer
        Dim strWork As String

        With FGridEntryService
            If .Rows.Selected.Count = 0 Then
                MsgBox("編集する行を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            ElseIf .Rows.Selected.Count > 1 Then
                MsgBox("複数の行が選択されています。" + vbCrLf + _
                       "修正は１行ずつ行ってください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Exit Sub
            End If

            '選択されているサービスIDを取得
            RowIndex = .Rows.Selected(0).Index
            SvcID = CInt(.Rows(RowIndex).UserData)
            strWork = CStr(.Item(RowIndex, 82))
        End With

        '表示させる
        Dim frm As FormBiko
        frm = New FormBiko
        With frm
            With .GcTextBiko
                .Text = strWork
            End With
            ' The dialog position is taken as offsets from the button's Top and Left: 60 above and
            ' 100 to the left.
            .Top = ButtonBikou.Top - 60
            .Left = ButtonBikou.Left - 100
        End With
        ' Cancel leaves both the database and the grid untouched; any other result is treated as a
        ' changed remark.
        If frm.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            frm.Dispose()
            frm = Nothing
            Exit Sub
        End If

        '変更された
        strWork = frm.GcTextBiko.Text
        frm.Dispose()
        frm = Nothing

        '親テーブルを更新
        Dim busClass As New DordaVo.ClassComProc
        Dim SqlStr As String

        ' The UPDATE is built by concatenation: the table name comes from OyaSvcTable and the key
        ' column from OyaIDField. The remark text passes through SQLEditBlankToNULL, and SvcID is
        ' appended as a number.
        SqlStr = "UPDATE " & OyaSvcTable
        SqlStr = SqlStr & " SET Bikou = " & busClass.SQLEditBlankToNULL(strWork)
        SqlStr = SqlStr & " WHERE " & OyaIDField & " = " & SvcID
        busClass = Nothing

        ' The grid cell is changed only after ExecuteSQL reports success, so a failed update keeps
        ' the old remark on screen. No transaction is opened here, unlike in save and delete.
        If ComDB.ExecuteSQL(SqlStr, True) = False Then Exit Sub

        '画面に設定
        FGridEntryService.Item(RowIndex, 82) = strWork

    End Sub

    ''' <summary>
    ''' Selects every non-fixed row across all columns of the current grid.
    ''' </summary>
    Private Sub ButtonGridSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGridSelect.Click
    '全選択クリック
        Dim fg As C1.Win.C1FlexGrid.C1FlexGrid

        If DispMode = DataType.HiyoOnly Then
            fg = FGridEntryHiyo
        Else
            fg = FGridEntryService
        End If

        ' With only fixed rows there is nothing to select. For example, Rows.Count 2 and
        ' Rows.Fixed 2 exit here.
        If fg.Rows.Count <= fg.Rows.Fixed Then Exit Sub

        With fg
            .Select(.Rows.Fixed, 0, .Rows.Count - 1, .Cols.Count - 1)
        End With

    End Sub

    Private Sub ButtonGridClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGridClear.Click
        '全解除クリック
        EventOff = True
        ' EventOff is True while the calendar, lists and both grid rows are reset, so handlers
        ' that test it can skip their work. It is set back to False at the end.
        Me.GcCalendarService.Selections.Clear()
        ListSelectClear(DataType.SvcAndHiyo)
        ' Row = -1 leaves both grids with no current row.
        Me.FGridEntryService.Row = -1
        Me.FGridEntryHiyo.Row = -1

        EventOff = False
    End Sub


    ''' <summary>
    ''' InputCheck fills SelectRow and AddRowFlg by reference and stops the save before any database
    ''' work if the input fails.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim AddRowFlg As Boolean
        Dim SelectRow As Integer
        Dim ParentID As Integer

        '入力されたデータをチェック
        If Not InputCheck(SelectRow, AddRowFlg) Then Exit Sub

        If Me.EditMode = EditType.modeNew Then
            ' A new entry takes its parent ID from GetMaxOyaID(True). A negative result stops the
            ' save before a connection is opened.
            ParentID = ModuleQuaroVia.GetMaxOyaID(True)
            If ParentID < 0 Then
                Exit Sub
            End If
        Else
            ' 修正な場合は、修正対象の親IDを設定
            If Me.DispMode = DataType.HiyoOnly Then
                ' In edit mode the parent ID is the UserData of the grid's current row, so the row
                ' chosen when editing began must still be current.
                ParentID = CInt(Me.FGridEntryHiyo.Rows(Me.FGridEntryHiyo.Row).UserData)
            Else
                ParentID = CInt(Me.FGridEntryService.Rows(Me.FGridEntryService.Row).UserData)
            End If

        End If

        '処理を開始
        If ComDB.OpenConnection() = False Then Exit Sub
        ComDB.BeginTransaction()

        '処理を抜けるまで、修正禁止
        Me.Enabled = False

        ' blnRet starts True so that, in fee-only mode where SaveService is skipped, SaveHiyou
        ' still runs.
        Dim blnRet As Boolean = True

        'サービスを保存
        If Me.DispMode <> DataType.HiyoOnly Then
            blnRet = SaveService(ParentID)
        End If

        'サービス保存が成功した場合に費用を保存する
        '（特定費用のみを表示している時は、本処理を実施しない）
        If blnRet = True Then
            ' In combined mode the service and fees share one transaction, so a fee failure also
            ' rolls back the saved service.
            If Me.DispMode <> DataType.SvcOnly Then
                blnRet = SaveHiyou(ParentID)
            End If
        End If

        'すべて成功した場合、コミットする
        If blnRet = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        'トランザクション終了
        ComDB.EndTransaction()

        ' SaveSyoguKaizen runs after EndTransaction, and only after a commit. If it fails, the
        ' committed service and fee changes stay, but edit mode is kept and the data is not
        ' reloaded.
        If blnRet = True Then
            blnRet = SaveSyoguKaizen()

        End If

        ' ChangeEditMode and ShowInputData run while the connection is still open; CloseConnection
        ' and re-enabling the form follow on every path.
        If blnRet = True Then
            '修正モードを解除
            ChangeEditMode(EditType.modeOff)

            'データを再表示
            ShowInputData()
        End If

        'Connection Close
        ComDB.CloseConnection()

        Me.Enabled = True

        '結果に応じて、メッセージを表示場合はメッセージ
        If blnRet = False Then
            '何もしない
            Exit Sub
        End If

        ' After a successful save the grid is scrolled. With AddRowFlg it goes to the last fee
        ' row. Otherwise it goes to the first row whose column-0 UserData equals SelectRow; for
        ' example, with SelectRow 15 the first such row is shown, and with no match nothing
        ' scrolls. ResultEdit is then set to Update only on this success path.
        If AddRowFlg = True Then
            '回数チェックにて、追加行が入った場合は最終にカーソルを設定(特費チェックにて追加行無し)
            Me.FGridEntryHiyo.ShowCell(Me.FGridEntryHiyo.Rows.Count - 1, 0)
        Else
            Dim fg As C1.Win.C1FlexGrid.C1FlexGrid
            Dim intI As Integer
            If Me.DispMode = DataType.HiyoOnly Then
                fg = FGridEntryHiyo
            Else
                fg = FGridEntryService
            End If
            With fg
                For intI = .Rows.Fixed To .Rows.Count - 1
                    If .GetUserData(intI, 0) = SelectRow Then
                        .ShowCell(intI, 0)
                        Exit For
                    End If
                Next
            End With
        End If

        '新規ボタンにフォーカス設定
        Me.ButtonNew.Focus()

        '処理結果を変更
        Me.ResultEdit = EditResultType.Update

    End Sub


    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        '修正モードを解除
        ChangeEditMode(EditType.modeOff)
    End Sub

    ''' <summary>
    ''' Deletes the selected rows. The message and grid follow DispMode, and the combined and
    ''' service-only modes differ in their message and in the DispMode passed to DeleteEntryData.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
    '個別削除ボタン
        Dim MsgString As String     '確認メッセージ
        Dim fg As C1.Win.C1FlexGrid.C1FlexGrid
        Dim SubNo As Integer
        Dim ParentID As Integer
        Dim ChildID As Integer
        Dim blnRet As Boolean

        '削除行の取得(メッセージ設定用に提供種別を取得)
        Select Case Me.DispMode
            Case DataType.SvcAndHiyo
                fg = FGridEntryService
                MsgString = "選択されたサービスを削除します。" + vbCrLf + _
                            "同時に入力された費用も削除します。"
            Case DataType.SvcOnly
                fg = FGridEntryService
                MsgString = "選択されたサービスを削除します。" + vbCrLf + _
                            "入力された費用は削除されません。"
            Case Else
                fg = FGridEntryHiyo
                MsgString = "選択された特定費用を削除します。"
        End Select

        If fg.Rows.Selected.Count = 0 Then
            MsgBox("削除するサービスまたは費用を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        '注意メッセージ
        If MsgBox(MsgString + vbCrLf + vbCrLf + "よろしいですか？", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then Exit Sub

        '削除処理を開始
        If ComDB.OpenConnection = False Then Exit Sub
        ComDB.BeginTransaction()

        '処理を抜けるまで、修正禁止
        Me.Enabled = False

        ' ParentID and SubNo stay -1 except in fee-only mode, where each row supplies them from
        ' column-0 UserData and column 5.
        blnRet = False
        ParentID = -1
        SubNo = -1

        With fg
            ' All selected rows are deleted in one transaction. The first failure stops the loop,
            ' and the rollback also undoes the rows already deleted.
            For Each RowSelect As C1.Win.C1FlexGrid.Row In .Rows.Selected
                ChildID = CInt(.Rows(RowSelect.Index).UserData)
                If Me.DispMode = DataType.HiyoOnly Then
                    ParentID = CInt(.GetUserData(RowSelect.Index, 0))
                    SubNo = CInt(.Item(RowSelect.Index, 5))
                End If
                blnRet = DeleteEntryData(DispMode, ChildID, SubNo, ParentID)
                If blnRet = False Then Exit For

            Next
        End With

        '正常終了した場合コミットする
        If blnRet = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        ComDB.EndTransaction()

        If blnRet = True Then
            ' As in save, SaveSyoguKaizen runs outside the finished transaction, so its failure
            ' leaves the deletions committed but keeps edit mode and skips the reload.
            blnRet = SaveSyoguKaizen()

        End If

        If blnRet = True Then
            '修正モードを解除
            ChangeEditMode(EditType.modeOff)
            'データを再表示
            ShowInputData()
        End If

        'Connection Close
        ComDB.CloseConnection()

        '処理結果を変更
        If blnRet = True Then
            ' ResultEdit becomes Delete only when the deletion and SaveSyoguKaizen both succeeded.
            Me.ResultEdit = EditResultType.Delete
        End If
        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Deletes all of the month's services, additions and fees without needing a grid selection.
    ''' Unlike the single delete, it does not call SaveSyoguKaizen.
    ''' </summary>
    Private Sub ButtonAllDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAllDelete.Click
        Dim blnRet As Boolean
    '月全削除ボタン

        '注意メッセージ
        If MsgBox("当月入力済みの「サービス」「加算」「費用」をすべて削除します。" + vbCrLf + vbCrLf + "よろしいですか？", MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then Exit Sub

        '削除処理を開始
        If ComDB.OpenConnection = False Then Exit Sub
        ComDB.BeginTransaction()

        '処理を抜けるまで、修正禁止
        Me.Enabled = False

        ' -1 is passed for the child ID, sub number and parent ID because no row is targeted.
        blnRet = DeleteEntryData(DataType.SvcAndHiyo, -1, -1, -1)

        '正常終了した場合コミットする
        If blnRet = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        ComDB.EndTransaction()

        If blnRet = True Then
            '修正モードを解除
            ChangeEditMode(EditType.modeOff)
            'データを再表示
            ShowInputData()
        End If

        'Connection Close
        ComDB.CloseConnection()

        '処理結果を変更
        If blnRet = True Then
            Me.ResultEdit = EditResultType.AllDelete
        End If

        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Maps ResultEdit to the DialogResult: Update gives Yes, Delete gives Retry, AllDelete gives
    ''' No, and anything else gives Cancel. Only the last successful action is reported, so a save
    ''' followed by a delete returns Retry.
    ''' </summary>
    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click

        Select Case Me.ResultEdit
            Case EditResultType.Update
                Me.DialogResult = System.Windows.Forms.DialogResult.Yes
            Case EditResultType.Delete
                Me.DialogResult = System.Windows.Forms.DialogResult.Retry
            Case EditResultType.AllDelete
                Me.DialogResult = System.Windows.Forms.DialogResult.No
            Case Else
                '中止
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Select

        Me.Close()

    End Sub

#Region "入力画面設定"

    Private Sub InitControl()
        ' MinDate and MaxDate also bound the range that ButtonCalSelect_Click walks.
        With GcCalendarService
            '月開始日と終了日で位置決め
            .MinDate = dteMonth1st
            .MaxDate = dteMonthEnd
        End With
        '固有定休日の設定
        Select Case SvcType
            ' Each service type enables its own named holiday styles; other types leave
            ' ActiveHolidayStyles as they are.
            Case ClassSvcInput.ServiceType.Niccyu
                With GcCalendarService
                    .ActiveHolidayStyles = New String() {"hsTusyo", _
                                                          "hsHomon"}
                End With
            Case ClassSvcInput.ServiceType.Kyojyu
                With GcCalendarService
                    .ActiveHolidayStyles = New String() {"hsZai", _
                                                         "hsSyukuHaku", _
                                                         "hsNyuin", _
                                                         "hsGaiHaku", _
                                                         "hsNyuGai", _
                                                         "hsGaiNyu", _
                                                         "hsNyuRetGai", _
                                                         "hsGaiRetNyu"}
                End With
        End Select

        '+boxグリッドの設定
        FGridServiceList.Rows.Count = 1         'ExcelDataクリア
        ' Setting Rows.Count to 1 keeps only the first row of each list grid and drops the earlier
        ' data.
        FGridHiyoDayList.Rows.Count = 1         'ExcelDataクリア
        FGridHiyoMonthList.Rows.Count = 1       'ExcelDataクリア

        '月特定費用のラベル初期化
        Me.LabelHiyoDaySum.Text = ""
        Me.LabelHiyoMonthSum.Text = ""

        'サービス情報グリッドを初期化
        Me.InitEntryServiceGrid()
        '特定費用情報グリッドを初期化
        Me.InitEntryHiyoGrid()
        '日特定費用情報グリッドを初期化
        Me.InitEntryHiyoDayGrid()
        '特定費用のチェックを外す
        Me.RadioServiceHiyou.Checked = True

    End Sub

#Region "入力画面グリッドの設定"

    ''' <summary>
    ''' Builds the service grid. Rows 0 and 1 are headers and row 2 is the total row. Columns up to
    ''' 10 are fixed fields, AddStart to 80 are add-on columns, 81 holds the off-site support
    ''' header, and 82 holds the remark that ButtonBikou_Click edits.
    ''' </summary>
    Private Sub InitEntryServiceGrid()
        'サービス情報入力グリッドを構築

        Dim intWkCol As Integer
        Dim rangeData As C1.Win.C1FlexGrid.CellRange
        Dim fgSat As C1.Win.C1FlexGrid.CellStyle
        Dim fgSun As C1.Win.C1FlexGrid.CellStyle
        Dim ColEnum As EntrySvcCol
        Dim intCol As Integer
        Dim fg As C1.Win.C1FlexGrid.C1FlexGrid

        fg = FGridEntryService
        intWkCol = 0            '追加項目名

        '追加項目のヘッダーを作成
        For ColEnum = EntrySvcCol.AddStart To 80
            ' Walks columns AddStart to 80 alongside the dsAddCD rows, which must list Col values
            ' in ascending order. A column is shown only when it equals the current row's Col, and
            ' intWkCol then advances but stops at the last row. For example, Col values 12 and 15
            ' show columns 12 and 15 and hide every other column.
            If ColEnum = ModuleQuaroVia.dsAddCD.Tables(0).Rows(intWkCol).Item("Col") Then
                fg.Item(0, ColEnum) = ModuleQuaroVia.dsAddCD.Tables(0).Rows(intWkCol).Item("AddShtName")
                If Len(fg.Item(0, ColEnum)) > 2 Then
                    ' Names longer than two characters are broken after the second character, so a
                    ' four-character name shows as two lines of two.
                    fg.Item(0, ColEnum) = Mid(CStr(fg.Item(0, ColEnum)), 1, 2) & vbCrLf & Mid(fg.Item(0, ColEnum), 3)
                End If
                fg.Cols(ColEnum).Visible = True         '表示
                If intWkCol < ModuleQuaroVia.dsAddCD.Tables(0).Rows.Count - 1 Then
                    intWkCol = intWkCol + 1
                End If
            Else
                fg.Cols(ColEnum).Visible = False        '非表示
            End If
        Next

        fg.Rows(1).Height = 30
        fg.Item(0, 81) = "施設外" & vbCrLf & "支援"

        ' Copies row 0 headers into row 1. Jumping intCol from 11 to 81 skips columns 11 to 80, so
        ' the two-character split in the loop applies only to columns 5 to 10.
        For intCol = 0 To fg.Cols.Count - 1
            If intCol = 11 Then
                intCol = 81
            End If
            If intCol >= 5 And _
               intCol <= 80 And _
               Len(fg.Item(0, intCol)) > 2 Then
                fg.Item(1, intCol) = Mid(CStr(fg.Item(0, intCol)), 1, 2) & vbCrLf & Mid(fg.Item(0, intCol), 3)
            Else
                fg.Item(1, intCol) = fg.Item(0, intCol)
            End If
        Next

        ' Equal adjacent captions in row 0 merge because fixed merging is on for row 0: columns
        ' 3–4, 5–6, 7–10 and AddStart–80. Columns 0, 1, 2, 81 and 82 can merge down where rows 0
        ' and 1 match.
        fg.Item(0, 3) = "提供時間"
        fg.Item(0, 4) = "提供時間"
        fg.Item(0, 5) = "単位数"
        fg.Item(0, 6) = "単位数"
        rangeData = fg.GetCellRange(0, 7, 0, 10)
        rangeData.Data = "補足給付対象費用"
        rangeData = fg.GetCellRange(0, EntrySvcCol.AddStart, 0, 80)
        rangeData.Data = "加算項目"
        fg.Item(2, 4) = "回数"
        fg.Item(2, 1) = "提供回数"
        fg.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
        fg.Rows(0).AllowMerging = True
        fg.Cols(0).AllowMerging = True
        fg.Cols(1).AllowMerging = True
        fg.Cols(2).AllowMerging = True
        fg.Cols(81).AllowMerging = True
        fg.Cols(82).AllowMerging = True

        '合計欄の設定
        rangeData = fg.GetCellRange(2, 0, 2, fg.Cols.Count - 1)
        ' Row 2, across all columns, takes the GrandTotal style.
        rangeData.Style = fg.Styles("GrandTotal")

        '土曜表示用
        fgSat = fg.Styles.Add("Sat")
        fgSat.ForeColor = Color.Blue

        '日曜表示用
        fgSun = fg.Styles.Add("Sun")
        fgSun.ForeColor = Color.Red

        '種別用のコンボボックスを設定
        Select Case SvcType
            ' Niccyu maps column 2 values 0 to 2 to fixed labels. Kyojyu maps column 1 values to
            ' dsJyokyo row positions, so a stored value is a row index, not a key from the table;
            ' intCol is reused as the row counter.
            Case ClassSvcInput.ServiceType.Niccyu
                Dim dlisTeikyou As System.Collections.Specialized.ListDictionary
                dlisTeikyou = New System.Collections.Specialized.ListDictionary
                dlisTeikyou.Add(0, "通所")
                dlisTeikyou.Add(1, "訪問")
                dlisTeikyou.Add(2, "訪問(視覚)")
                fg.Cols(2).DataMap = dlisTeikyou
                fg.Cols(2).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter
            Case ClassSvcInput.ServiceType.Kyojyu
                Dim dlisJyoukyou As System.Collections.Specialized.ListDictionary
                dlisJyoukyou = New System.Collections.Specialized.ListDictionary
                For intCol = 0 To ModuleQuaroVia.dsJyokyo.Tables(0).Rows.Count - 1
                    dlisJyoukyou.Add(intCol, ModuleQuaroVia.dsJyokyo.Tables(0).Rows(intCol).Item("JoukyouRyk"))
                Next
                fg.Cols(1).DataMap = dlisJyoukyou
        End Select
    End Sub

    ''' <summary>
    ''' Builds the fee grid. Row 1 copies the row 0 headers, row 0's caption is merged over columns
    ''' 0 to 4, and row 2 is hidden. Column 1 maps 0 and 1 to single and simultaneous.
    ''' </summary>
    Private Sub InitEntryHiyoGrid()
        '特定費用情報入力グリッドを構築
        Dim fg As C1.Win.C1FlexGrid.C1FlexGrid
        Dim intCol As Integer
        Dim rangeData As C1.Win.C1FlexGrid.CellRange
        Dim fgSat As C1.Win.C1FlexGrid.CellStyle
        Dim fgSun As C1.Win.C1FlexGrid.CellStyle
        Dim dlisRenzoku As System.Collections.Specialized.ListDictionary


        fg = FGridEntryHiyo

        For intCol = 0 To fg.Cols.Count - 1
            fg.Item(1, intCol) = fg.Item(0, intCol)
        Next

        rangeData = fg.GetCellRange(0, 0, 0, 4)
        rangeData.Data = "特定費用"
        fg.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
        fg.Rows(0).AllowMerging = True

        fg.Rows(2).Visible = False

        '土曜表示用
        fgSat = fg.Styles.Add("Sat")
        fgSat.ForeColor = Color.Blue

        '日曜表示用
        fgSun = fg.Styles.Add("Sun")
        fgSun.ForeColor = Color.Red

        '連続項目にコンボボックスを設定
        dlisRenzoku = New System.Collections.Specialized.ListDictionary
        dlisRenzoku.Add(0, "単独")
        dlisRenzoku.Add(1, "同時")
        fg.Cols(1).DataMap = dlisRenzoku
        fg.Cols(1).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter

    End Sub


    ''' <summary>
    ''' Lays out the day grid with ten days per band. Day d goes to first index (d-1) Mod 10 + 1 and
    ''' second index (d-1) \ 10, so day 14 goes to (4, 1). Day 31 goes to (11, 2), and (11, 0) holds
    ''' the month label.
    ''' </summary>
    Private Sub InitEntryHiyoDayGrid()
        '日特定費用情報入力グリッドを構築
        Dim fg As C1.Win.C1FlexGrid.C1FlexGrid
        Dim Day As Integer
        Dim DayEnd As Integer
        Dim intCol As Integer
        Dim intRow As Integer
        Dim rangeData As C1.Win.C1FlexGrid.CellRange
        Dim fgSat As C1.Win.C1FlexGrid.CellStyle
        Dim fgSun As C1.Win.C1FlexGrid.CellStyle

        ' Format with "%d" yields the day number without a leading zero, for example 30, which is
        ' then converted to Integer.
        DayEnd = Format(dteMonthEnd, "%d")          '月末日

        fg = FGridEntryHiyoDay
        fg.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
        fg.Rows(0).AllowMerging = True

        '土曜表示用
        fgSat = fg.Styles.Add("Sat")
        fgSat.ForeColor = Color.Blue

        '日曜表示用
        fgSun = fg.Styles.Add("Sun")
        fgSun.ForeColor = Color.Red

        'Grid書式設定
        For Day = 1 To DayEnd
            If Day = 31 Then
                intCol = 11
                intRow = 2
            Else
                intCol = (Day - 1) Mod 10 + 1
                intRow = (Day - 1) \ 10
            End If
            ' A leading space on days below 10 lines single digits up with two-digit days.
            If Day < 10 Then
                fg.Item(intCol, intRow) = Space(1) & CStr(Day)
            Else
                fg.Item(intCol, intRow) = CStr(Day)
            End If
            rangeData = fg.GetCellRange(intCol, intRow)
            ' With vbSunday as the first day, Weekday returns 1 for Sunday and 7 for Saturday. Day
            ' d is dated dteMonth1st plus d-1 days.
            Select Case Weekday(DateAdd(DateInterval.Day, Day - 1, dteMonth1st), vbSunday)
                Case 7
                    rangeData.Style = fgSat
                Case 1
                    rangeData.Style = fgSun
            End Select
        Next
        '合計欄の設定
        fg.Item(11, 0) = "月"

    End Sub

#End Region

#End Region


End Class
