''' <summary>
''' A Windows form that lists the rows of table T071_OtherJgy in FGridMain and lets the user add,
''' change or delete one row through a detail area of two text boxes and two check boxes. Load fills
''' the grid through ItiranShow, and the toolbar handlers then move the form between browsing and
''' editing: Add and Change lock the grid and unlock the detail controls, and Save or Cancel give
''' the grid back. EditMode is the shared state that decides which SQL Save builds, whether the
''' number box can be typed in, and whether closing asks first. EventFlg mutes the grid's row-change
''' handler while code loads, removes or sorts rows, so the detail area is not overwritten. After a
''' save or delete the grid is patched in memory instead of being reloaded from the table.
''' </summary>
Public Class FormMain
    Private Enum EditType
        ADD                     '追加
        CORRECT                 '変更
        OFF                     '操作なし
    End Enum

    ''' <summary>
    ''' OFF while browsing; ADD or CORRECT from an Add or Change click until Save succeeds or Cancel
    ''' is confirmed. It is read by ControlEnabled, TButtonSave_Click and FormMain_FormClosing.
    ''' </summary>
    Private EditMode As EditType = EditType.OFF     '編集モード
    ''' <summary>
    ''' When False, FGridMain_BeforeRowColChange returns at once; it is set False only around
    ''' code-driven grid changes and set back to True right after them.
    ''' </summary>
    Private EventFlg As Boolean = True              'イベント実行判断フラグ

    ''' <summary>
    ''' Grid row to return to when editing ends; Cancel selects it again if it is 1 or more and
    ''' clears the detail area otherwise.
    ''' </summary>
    Private SelectRowNo As Integer = 0              '選択行番号

    ''' <summary>
    ''' Set up in FormMain_Load with dbMain and empty strings, then used for every query on this
    ''' form.
    ''' </summary>
    Private ComDB As New IxtaTix.ClassComDB()     'コンポーネント用DB操作クラス
    ''' <summary>
    ''' Declared with upper bound 3, so it holds four elements, indexes 0 to 3, one for each detail
    ''' control bound below.
    ''' </summary>
    Private ComEvent(3) As JaldeTro.ClassComEvent 'コンポーネント用イベントクラス

#Region " フォームロードイベント処理 "


    '***************************************************************
    '処理概要　：　フォームロード時処理
    '***************************************************************
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "ゆう！ケア／支援費・請求　他事業者登録"

        '==============================
        '初期設定 

        Dim ComProc As DordaVo.ClassComProc       'コンポーネント用処理クラス

        'DBNAme、サーバー名、ログインID、パスワード、サービスId を設定する。
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        'コントロール用イベントクラスをバインド
        For i As Integer = 0 To ComEvent.Length - 1
            ' Each element must exist before the BindControl calls that follow.
            ComEvent(i) = New JaldeTro.ClassComEvent()
        Next

        'すべてのコントロールをバインドする


        ComEvent(0).BindControl(GcTextJigyosyaNo, Color.SandyBrown)
        ComEvent(1).BindControl(GcTextJigyosyaName, Color.SandyBrown)

        ComEvent(2).BindControl(CheckJyougenJigyosya, Color.LightCoral)
        ComEvent(3).BindControl(CheckServiceJigyosya, Color.LightCoral)


        '一覧表示
        If ItiranShow() = False Then
            ' EditMode is still OFF here, so FormClosing closes the form without asking.
            Me.Close()
            Exit Sub
        End If
        '明細部コントロール使用不可設定
        ControlEnabled(False)
        '最上行をアクティブにする
        If FGridMain.Rows.Count > 1 Then
            ' Going through -1 makes row 1 a real change of row, so the row-change handler fires
            ' and copies row 1 into the detail area; it ignores moves that stay on the same row.
            FGridMain.Row = -1
            FGridMain.Row = 1
            ToolButtonEnabled(1)
        Else
            ' Rows.Count includes header row 0, so a count of 1 means no data rows.
            ControlClear()
            ToolButtonEnabled(2)
        End If
        '・フォームサイズ設定（起動時自動調整）
        ComProc = New DordaVo.ClassComProc
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing
        '==============================

    End Sub

    '***************************************************************
    '処理概要　：　フォームクロース時確認処理
    '***************************************************************
    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '編集中の場合は再確認する。
        If EditMode <> EditType.OFF Then
            Dim RES As MsgBoxResult
            ' Any close during ADD or CORRECT, including the window's close box, asks first;
            ' Cancel sets e.Cancel and keeps the form open.
            RES = MsgBox("現在編集中の内容は保存されません。" & vbCrLf & "終了してもよろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
            If RES = MsgBoxResult.Cancel Then
                e.Cancel = True
            End If
        End If
    End Sub

    '***************************************************************
    '処理概要　：　フォームクロース時処理
    '***************************************************************
    Private Sub FormMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'コンポーネントクラス削除
        ComDB = Nothing

        For i As Integer = 0 To ComEvent.Length - 1
            ComEvent(i) = Nothing
        Next
    End Sub
#End Region

#Region " 一覧行変更イベント処理 "

    '***************************************************************
    '処理概要　：　一覧行変更時処理
    '***************************************************************
    Private Sub FGridMain_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridMain.BeforeRowColChange

        '同一行内の移動ならば、何もしない。
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub

        'イベントのキャンセル設定ならば、何もしない。
        If Not EventFlg Then Exit Sub

        'ヘッダー行ならば、何もしない。
        If e.NewRange.r1 < 1 Then Exit Sub

        '明細部各コントロールに表示する。
        GcTextJigyosyaNo.Text = FGridMain.Item(e.NewRange.r1, 0).ToString
        ' Columns 0 to 3 hold number, name and the two flags, in the order ItiranShow fills them.
        GcTextJigyosyaName.Text = FGridMain.Item(e.NewRange.r1, 1).ToString

        ' The flag cells hold either the raw database values from ItiranShow or the Checked
        ' booleans written by Save, and CBool turns both into a check state.
        CheckJyougenJigyosya.Checked = CBool(FGridMain.Item(e.NewRange.r1, 2))
        CheckServiceJigyosya.Checked = CBool(FGridMain.Item(e.NewRange.r1, 3))

    End Sub

#End Region

#Region " ツールバークリックイベント処理 "

    '***************************************************************
    '処理概要　：　新規登録ボタン押下時処理
    '***************************************************************
    Private Sub TButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAdd.Click

        '追加モード
        EditMode = EditType.ADD

        '一覧使用不可設定
        FGridMain.Enabled = False

        ' Kept so that Cancel can return to this row.
        SelectRowNo = FGridMain.Row

        '選択行をなしにして、イベントにより明細がクリアされないように、明細部コントロール使用可能にする
        FGridMain.Row = -1

        ' Row is already -1, so the handler stops at its header-row check and does not refill what
        ' is cleared here.
        ControlClear()
        ' EditMode was set to ADD first, so ControlEnabled also enables the number box.
        ControlEnabled(True)

        ' New entries start with both flags on.
        CheckJyougenJigyosya.Checked = True
        CheckServiceJigyosya.Checked = True

        ' Pattern 3 leaves only Save and Cancel enabled.
        ToolButtonEnabled(3)

        '事業者番号にフォーカスセット
        GcTextJigyosyaNo.Focus()

    End Sub

    '***************************************************************
    '処理概要　：　変更ボタン押下時処理
    '***************************************************************
    Private Sub TButtonCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCorrect.Click

        '更新モード
        EditMode = EditType.CORRECT

        'ヘッダーのみならば、何もしない。
        If FGridMain.Rows.Count < 2 Then Exit Sub

        '選択行0ならば、何もしない。
        If FGridMain.Row < 1 Then Exit Sub

        '一覧使用不可設定
        FGridMain.Enabled = False


        ' EditMode is CORRECT, so the number box stays disabled and the key used in the UPDATE's
        ' WHERE clause cannot be changed.
        SelectRowNo = FGridMain.Row

        ControlEnabled(True)

        ToolButtonEnabled(3)

        '事業者名にフォーカスセット
        GcTextJigyosyaName.Focus()

    End Sub

    '***************************************************************
    '処理概要　：　削除ボタン押下時処理
    '***************************************************************
    Private Sub TButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click

        Dim ServiceId As String
        Dim RowNo As Integer
        Dim SQLStr As String
        Dim RES As MsgBoxResult

        'ヘッダーのみならば、何もしない。
        If FGridMain.Rows.Count < 2 Then Exit Sub

        '選択行0ならば、何もしない。
        If FGridMain.Row < 1 Then Exit Sub

        '削除確認
        RES = MsgBox("この事業者を削除します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
        If RES = MsgBoxResult.Cancel Then Exit Sub
        '事業者番号取得
        ServiceId = FGridMain.Item(FGridMain.Row, 0).ToString
        'データ削除
        SQLStr = "DELETE FROM T071_OtherJgy"
        ' Each single quote is doubled so that the value stays inside the SQL string literal.
        SQLStr = SQLStr & " WHERE JgyNo = '" & ServiceId.Replace("'", "''") & "'"
        ' If ExecuteSQL returns False, the grid and the detail area are left as they were.
        If ComDB.ExecuteSQL(SQLStr, True) = False Then Exit Sub
        '画面から行削除
        RowNo = FGridMain.Row
        ' The handler is muted while the row is removed, then the row is chosen explicitly below.
        EventFlg = False
        FGridMain.RemoveItem(RowNo)
        EventFlg = True
        If FGridMain.Rows.Count > 1 Then
            ' Going through -1 makes the next assignment fire the handler and refill the detail
            ' area. Example: deleting row 3 of 5 data rows leaves Rows.Count 5, and 5 > 3 selects
            ' row 3, the old row 4. Deleting row 5 leaves 5, which is not > 5, so row 4 is
            ' selected.
            FGridMain.Row = -1
            If FGridMain.Rows.Count > RowNo Then
                FGridMain.Row = RowNo
            Else
                FGridMain.Row = FGridMain.Rows.Count - 1
            End If
        Else
            ' Only the header is left, so nothing can be changed or deleted.
            ControlClear()
            ToolButtonEnabled(2)
        End If

        MsgBox("他事業者情報を削除しました。", MsgBoxStyle.Information, "ゆう！ケア")

    End Sub

    '***************************************************************
    '処理概要　：　取消ボタン押下時処理
    '***************************************************************
    Private Sub TButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click

        Dim RES As MsgBoxResult

        '取り消し確認
        RES = MsgBox("現在編集中の内容を取り消します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
        If RES = MsgBoxResult.Cancel Then Exit Sub
        ' Reset before the row change so the editing state is left before the grid fires again.
        EditMode = EditType.OFF

        '最行以外ならば、選択行を0にして、イベントにより明細がクリアされないようにする
        FGridMain.Row = -1

        ' Choosing the saved row after -1 fires the handler, which reloads that row's stored
        ' values and throws away the edits; an Add started on an empty grid has no row to return
        ' to.
        If SelectRowNo > 0 Then
            FGridMain.Row = SelectRowNo
            ToolButtonEnabled(1)
        Else
            ControlClear()
            ToolButtonEnabled(2)
        End If

        '一覧使用可能設定
        FGridMain.Enabled = True
        ' Focus goes to the grid after it is enabled again.
        FGridMain.Focus()

        '明細部コントロール使用不可設定
        ControlEnabled(False)

    End Sub

    '***************************************************************
    '処理概要　：　保存ボタン押下時処理
    '***************************************************************
    Private Sub TButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonSave.Click

        Dim ComProc As DordaVo.ClassComProc       'コンポーネント用処理クラス
        Dim SQLStr As String = ""

        Dim RES As MsgBoxResult


        'チェック
        '事業者番号必須/長さチェック
        If Len(GcTextJigyosyaNo.Text) <> 10 Then
            MsgBox("事業者番号が不正です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJigyosyaNo.Focus()
            Exit Sub
        End If
        '事業者名入力チェック
        If Trim(GcTextJigyosyaName.Text) = "" Then
            MsgBox("事業者名を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJigyosyaName.Focus()
            Exit Sub
        End If

        ' The duplicate check runs only in ADD, because in CORRECT the key cannot be edited.
        If EditMode = EditType.ADD Then
            SQLStr = "SELECT COUNT(*) FROM T071_OtherJgy"
            SQLStr = SQLStr & " WHERE JgyNo = '" & GcTextJigyosyaNo.Text.Replace("'", "''") & "'"
            Dim rtn As Object = New Object
            'レコード件数判定
            If ComDB.GetScalar(SQLStr, rtn, True) = False Then Exit Sub
            If CInt(rtn) > 0 Then
                MsgBox("この事業者番号は登録済みです。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcTextJigyosyaNo.Focus()
                Exit Sub
            End If
        End If

        '保存確認
        RES = MsgBox("他事業者情報を保存します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
        If RES = MsgBoxResult.Cancel Then Exit Sub

        '挿入文の作成
        ComProc = New DordaVo.ClassComProc
        ' CheckState is joined into the SQL text as its numeric value, 0 for Unchecked and 1 for
        ' Checked.
        If EditMode = EditType.ADD Then
            'insert文の作成
            SQLStr = "INSERT INTO T071_OtherJgy (JgyNo,JgyMei,JgkFlg,SvcFlg) VALUES ("
            SQLStr = SQLStr & " '" & GcTextJigyosyaNo.Text.Replace("'", "''") & "'"
            SQLStr = SQLStr & "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(GcTextJigyosyaName.Text))
            SQLStr = SQLStr & "," & CheckJyougenJigyosya.CheckState
            SQLStr = SQLStr & "," & CheckServiceJigyosya.CheckState
            SQLStr = SQLStr & ")"
        Else
            'update文の作成
            SQLStr = "UPDATE T071_OtherJgy SET"
            SQLStr = SQLStr & " JgyMei = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(GcTextJigyosyaName.Text))
            SQLStr = SQLStr & ",JgkFlg = " & CheckJyougenJigyosya.CheckState
            SQLStr = SQLStr & ",SvcFlg = " & CheckServiceJigyosya.CheckState
            SQLStr = SQLStr & " WHERE JgyNo = '" & GcTextJigyosyaNo.Text.Replace("'", "''") & "'"
        End If
        ComProc = Nothing

        ' On failure EditMode and the enabled controls stay as they are, so the user is still
        ' editing.
        If ComDB.ExecuteSQL(SQLStr, True) = False Then Exit Sub

        '一覧に更新データ設定（一覧表示は行わない）
        If EditMode = EditType.ADD Then
            ' The new row is added at the end, then sorted on column 0 ascending to match the
            ' ORDER BY JgyNo order of ItiranShow, with the handler muted throughout.
            FGridMain.Rows.Add()
            SelectRowNo = FGridMain.Rows.Count - 1
            FGridMain.Item(SelectRowNo, 0) = GcTextJigyosyaNo.Text
            FGridMain.Item(SelectRowNo, 1) = GcTextJigyosyaName.Text
            FGridMain.Item(SelectRowNo, 2) = CheckJyougenJigyosya.Checked
            FGridMain.Item(SelectRowNo, 3) = CheckServiceJigyosya.Checked
            EventFlg = False
            FGridMain.Row = SelectRowNo
            FGridMain.Sort(C1.Win.C1FlexGrid.SortFlags.Ascending, 0)
            EventFlg = True
        Else
            ' CORRECT updates the row chosen when editing began; column 0 is the unchanged key.
            FGridMain.Item(SelectRowNo, 1) = GcTextJigyosyaName.Text
            FGridMain.Item(SelectRowNo, 2) = CheckJyougenJigyosya.Checked
            FGridMain.Item(SelectRowNo, 3) = CheckServiceJigyosya.Checked
        End If

        ' Cleared before the controls are disabled, so ControlEnabled sees browsing mode.
        EditMode = EditType.OFF
        '一覧使用可能設定
        FGridMain.Enabled = True
        ToolButtonEnabled(1)
        FGridMain.Focus()

        '明細部コントロール使用不可設定
        ControlEnabled(False)

        MsgBox("他事業者情報を保存しました。", MsgBoxStyle.Information, "ゆう！ケア")

    End Sub


    '***************************************************************
    '処理概要　：　戻るボタン押下時処理
    '***************************************************************
    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        'フォームのクローズ
        Me.Close()

    End Sub

#End Region

#Region " クラス内関数、プロシージャ "

    '***************************************************************
    '処理概要　：　一覧表示
    '***************************************************************
    Private Function ItiranShow() As Boolean
        Dim Sdr As OleDb.OleDbDataReader
        Dim SQLStr As String
        Dim RowNo As Integer

        ' Stays False unless the reader opens; a False result makes Load close the form.
        ItiranShow = False

        ' A count of 1 removes every data row and keeps the header.
        FGridMain.Rows.Count = 1

        'オープン
        If ComDB.OpenConnection() = False Then Exit Function

        SQLStr = "SELECT * FROM T071_OtherJgy ORDER BY JgyNo"
        'データリーダーオープン
        Sdr = Nothing
        If ComDB.OpenReader(Sdr, SQLStr) Then
            RowNo = 0
            ' The handler is muted during the fill so that adding rows does not write into the
            ' detail area.
            EventFlg = False
            'リードループ
            While Sdr.Read()

                '一覧行追加
                FGridMain.Rows.Add()
                RowNo = FGridMain.Rows.Count - 1
                FGridMain.Item(RowNo, 0) = Sdr("JgyNo").ToString
                FGridMain.Item(RowNo, 1) = Sdr("JgyMei").ToString
                ' The flag cells keep the raw database values; the row-change handler turns them
                ' into booleans with CBool.
                FGridMain.Item(RowNo, 2) = Sdr("JgkFlg")
                FGridMain.Item(RowNo, 3) = Sdr("SvcFlg")

            End While
            EventFlg = True
            ' The reader is closed before CloseConnection below, which runs whether or not the
            ' reader opened.
            Sdr.Close()

            ItiranShow = True
        End If

        'クローズ
        ComDB.CloseConnection()
    End Function

    '***************************************************************
    '処理概要　：　明細部入力エリアクリア
    '***************************************************************
    Private Sub ControlClear()

        GcTextJigyosyaNo.Text = ""
        GcTextJigyosyaName.Text = ""

        CheckJyougenJigyosya.Checked = False
        CheckServiceJigyosya.Checked = False

    End Sub

    '***************************************************************
    '処理概要　：　明細部入力エリア使用可不可設定
    '***************************************************************
    Private Sub ControlEnabled(ByVal BoolValue As Boolean)
        ' The number box can be enabled only in ADD, which protects the key of an existing row.
        GcTextJigyosyaNo.Enabled = BoolValue And (EditMode = EditType.ADD)
        GcTextJigyosyaName.Enabled = BoolValue
        CheckJyougenJigyosya.Enabled = BoolValue
        CheckServiceJigyosya.Enabled = BoolValue
    End Sub

    '***************************************************************
    '処理概要　：　ツールボタン使用可不可設定
    '***************************************************************
    Private Sub ToolButtonEnabled(Optional ByVal Pattern As Integer = 0)

        ' Pattern 1 is browsing with a current row, 2 is no current row, 3 is editing, and any
        ' other value, including the default 0, leaves only End enabled.
        Select Case Pattern
            Case 1
                '一覧表示時
                TButtonAdd.Enabled = True
                TButtonCorrect.Enabled = True
                TButtonDelete.Enabled = True
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
                TButtonEnd.Enabled = True
            Case 2
                '新規追加カレント行なし
                TButtonAdd.Enabled = True
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
                TButtonEnd.Enabled = True
            Case 3
                '登録時にボタンのEnableを設定
                TButtonAdd.Enabled = False
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonSave.Enabled = True
                TButtonCancel.Enabled = True
                TButtonEnd.Enabled = False
            Case Else
                '初期以外
                TButtonAdd.Enabled = False
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
                TButtonEnd.Enabled = True
        End Select

    End Sub

#End Region

End Class
