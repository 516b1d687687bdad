' Maintains the helper master table T006_Helper from one form: at load every row is read into
' FGridMain, which keeps the display columns 0–2, the HelperID key in column 4 and the split
' surname and given-name values in columns 5–8. Selecting a grid row copies columns 0 and 5–8 into
' the input controls. Add and Correct unlock the inputs and lock the grid, and Save or Cancel
' return the form to browsing. EditMode, SelectRowNo and EventFlg are shared by the handlers:
' EditMode picks INSERT or UPDATE, SelectRowNo records which row to restore or rewrite, and
' EventFlg suppresses the row-change copy during programmatic grid changes.
Imports GrapeCity.Win.Editors
Imports IxtaTix
Imports JaldeTro
Imports DordaVo

Public Class FormMain
    '******************************************************************************
    '*     ProjectName;  ゆう！ケア／支援費・請求ソフト
    '*       ClassName;  FormMain
    '*     Description;  ヘルパーマスタメンテ
    '*   
    '*     Environment;  Microsoft(R) Visual Basic 2008 Express Edition 
    '*                       Microsoft .NET Framework Version 3.5
    '*   
    '*       WindowsXP Home Edition 5.1.2600 Service Pack 3 
    '*
    '******************************************************************************

    ' 編集モード
    Private Enum EditType
        ADD = 0 '新規登録
        CORRECT '変更
        OFF 'モードＯＦＦ
    End Enum
    ''' <summary>
    ''' Starts OFF. Any other value makes FormClosing ask before discarding, and Save builds an
    ''' INSERT for ADD and an UPDATE otherwise.
    ''' </summary>
    Private EditMode As EditType = EditType.OFF

    ''' <summary>
    ''' While False, BeforeRowColChange leaves the input controls untouched; it is cleared around
    ''' bulk row adds, removals, selection and sorting.
    ''' </summary>
    Private EventFlg As Boolean = True '一覧イベント制御フラグ
    ''' <summary>
    ''' Grid row that was current when editing began. Cancel reselects it only when it is above 0;
    ''' otherwise Cancel clears the inputs. After an insert, Save overwrites it with the index of
    ''' the appended row.
    ''' </summary>
    Private SelectRowNo As Integer = 0 '選択明細行番号

    Private ComDB As New ClassComDB 'データアクセスクラス
    Private ComEvent As New ClassComEvent 'イベント制御クラス
    ''' <summary>
    ''' Upper bound 1 gives two elements: index 0 pairs the surname kanji and kana boxes, and index
    ''' 1 pairs the given-name boxes.
    ''' </summary>
    Private ComKanaEvent(1) As ClassComKanaEvent 'カナ入力制御クラス配列

    Private Sub FormMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ComProc As ClassComProc

        Me.Text = "ゆう！ケア／支援費・請求　ヘルパーマスタ"

        LabelMode.Text = ""

        'データベース接続
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")

        '漢字カナイベント制御クラスインスタンス作成
        For i As Integer = 0 To ComKanaEvent.Length - 1
            ' The array elements stay Nothing until this loop fills them, so it must run before
            ' the BindControl calls below.
            ComKanaEvent(i) = New ClassComKanaEvent
        Next

        'バインドコントロール設定
        ComEvent.BindControl(Me.GcNumberHelperNo, Color.SandyBrown)
        '漢字・カナ設定（セットはKana側のコントロール名）
        ComKanaEvent(0).BindControl(GcIme1, Me.GcTextSei, Me.GcTextSeiKana, Color.SandyBrown)
        ComKanaEvent(1).BindControl(GcIme1, Me.GcTextMei, Me.GcTextMeiKana, Color.SandyBrown)

        'データ一覧表示
        If Me.ItiranShow() = False Then
            ' The form closes when the list cannot be loaded; EditMode is still OFF, so
            ' FormClosing shows no prompt.
            Me.Close()
            Exit Sub
        End If

        'コントロール制御（初期）
        Me.ControlEnabled(False)
        ' Rows.Count includes header row 0, so more than 1 means at least one helper is listed.
        If Me.FGridMain.Rows.Count > 1 Then
            ' Setting Row to -1 first forces a real row change, so BeforeRowColChange fills the
            ' inputs for row 1 even if row 1 was already current.
            Me.FGridMain.Row = -1
            Me.FGridMain.Row = 1
            ToolButtonEnabled(1)
        Else
            Me.ControlClear()
            Me.ToolButtonEnabled(2)
        End If

        ComProc = New ClassComProc '共通処理クラス
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing

    End Sub

    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Prompts only while adding or correcting; choosing Cancel sets e.Cancel and keeps the
        ' form open.
        If Me.EditMode <> EditType.OFF Then
            Dim msgAns As MsgBoxResult
            msgAns = MsgBox("現在編集中の内容は保存されません。" & vbCrLf _
                            & "終了してもよろしいですか？", _
                            MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア")
            If msgAns = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End If

    End Sub

    Private Sub FormMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ComDB = Nothing
        ComEvent = Nothing
        'カナイベント制御クラスインスタンス破棄
        For i As Integer = 0 To ComKanaEvent.Length - 1
            ComKanaEvent(i) = Nothing
        Next

    End Sub

    ''' <summary>
    ''' Fills the inputs from the newly selected row. It skips column-only moves, runs while
    ''' EventFlg is False and new rows below 1, which covers both the header and the -1 used to
    ''' deselect.
    ''' </summary>
    Private Sub FGridMain_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridMain.BeforeRowColChange

        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub '行移動なし
        If Me.EventFlg = False Then Exit Sub '制御フラグＯＦＦ
        If e.NewRange.r1 < 1 Then Exit Sub '見出し行

        ' Column 0 holds the helper number as stored text, so it is converted back to Decimal for
        ' the numeric control.
        GcNumberHelperNo.Value = CDec(Me.FGridMain(e.NewRange.r1, 0).ToString)
        GcTextSei.Text = Me.FGridMain(e.NewRange.r1, 5).ToString
        GcTextMei.Text = Me.FGridMain(e.NewRange.r1, 6).ToString
        GcTextSeiKana.Text = Me.FGridMain(e.NewRange.r1, 7).ToString
        GcTextMeiKana.Text = Me.FGridMain(e.NewRange.r1, 8).ToString

    End Sub

    ''' <summary>
    ''' Remembers the current row for Cancel, then deselects the grid. The -1 row change is ignored
    ''' by BeforeRowColChange, so ControlClear alone empties the inputs.
    ''' </summary>
    Private Sub TButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAdd.Click

        LabelMode.Text = "新規登録"
        Me.EditMode = EditType.ADD
        Me.FGridMain.Enabled = False
        Me.SelectRowNo = Me.FGridMain.Row
        Me.FGridMain.Row = -1
        Me.ControlClear()
        Me.ControlEnabled(True)
        Me.ToolButtonEnabled(3)

        GcNumberHelperNo.Focus()

    End Sub

    ''' <summary>
    ''' The inputs already show the selected row from BeforeRowColChange, so they are only unlocked,
    ''' not reloaded.
    ''' </summary>
    Private Sub TButtonCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCorrect.Click

        LabelMode.Text = "変更"
        Me.EditMode = EditType.CORRECT
        ' A grid holding only its header row has nothing to correct.
        If Me.FGridMain.Rows.Count < 2 Then Exit Sub '対象データなし
        If Me.FGridMain.Row < 1 Then Exit Sub '見出し行

        Me.FGridMain.Enabled = False
        Me.SelectRowNo = Me.FGridMain.Row
        Me.ControlEnabled(True)
        Me.ToolButtonEnabled(3)

        GcNumberHelperNo.Focus()

    End Sub

    Private Sub TButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click

        Dim WK_HelperID As Integer
        Dim WK_SQL As String
        Dim WK_Row As Integer
        Dim msgAns As MsgBoxResult

        ' Rows.Count below 2 means only the header remains, and Row below 1 means no data row is
        ' selected.
        If Me.FGridMain.Rows.Count < 2 Then Exit Sub '対象データなし
        If Me.FGridMain.Row < 1 Then Exit Sub '見出し行

        '削除確認
        msgAns = MsgBox("このヘルパーを削除します。" & vbCrLf _
                        & "よろしいですか？", _
                        MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア")
        If msgAns = MsgBoxResult.Cancel Then Exit Sub

        '選択行ヘルパーID取得
        WK_HelperID = CInt(Me.FGridMain(Me.FGridMain.Row, 4).ToString)

        'SQL（ヘルパー削除）
        WK_SQL = "DELETE FROM T006_Helper" _
               & " WHERE HelperID = " & WK_HelperID
        ' If the DELETE fails, the grid and inputs are left unchanged.
        If ComDB.ExecuteSQL(WK_SQL, True) = False Then
            Exit Sub
        End If

        '削除行番号取得
        WK_Row = Me.FGridMain.Row

        '一覧行削除
        Me.EventFlg = False
        Me.FGridMain.RemoveItem(WK_Row)
        Me.EventFlg = True

        'データが残っている場合
        If Me.FGridMain.Rows.Count > 1 Then
            ' Resetting to -1 and then selecting forces the inputs to reload. Example: with a
            ' header and four helpers, deleting row 2 leaves Count 4, which is greater than 2, so
            ' row 2 (formerly row 3) is selected; deleting row 4 leaves Count 4, which is not
            ' greater than 4, so the last row, 3, is selected.
            Me.FGridMain.Row = -1
            If Me.FGridMain.Rows.Count > WK_Row Then
                Me.FGridMain.Row = WK_Row
            Else
                Me.FGridMain.Row = Me.FGridMain.Rows.Count - 1
            End If
        Else
            ' Only the header is left, so the inputs are emptied and only Add stays available.
            ControlClear()
            Me.ToolButtonEnabled(2)
        End If

        MsgBox("ヘルパー情報を削除しました。", _
               MsgBoxStyle.Information, "ゆう！ケア")

    End Sub

    Private Sub TButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click
        Dim msgAns As MsgBoxResult

        msgAns = MsgBox("現在編集中の内容を取り消します。" & vbCrLf _
                        & "よろしいですか？", _
                        MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア")
        If msgAns = MsgBoxResult.Cancel Then Exit Sub

        LabelMode.Text = ""
        Me.EditMode = EditType.OFF
        ' Deselecting and then reselecting SelectRowNo makes BeforeRowColChange reload the stored
        ' values, which discards the typed edits. After Add with nothing selected, SelectRowNo is
        ' -1 or 0, and the else branch clears the inputs instead.
        Me.FGridMain.Row = -1
        'コントロール制御
        If Me.SelectRowNo > 0 Then
            Me.FGridMain.Row = Me.SelectRowNo
            Me.ToolButtonEnabled(1)
        Else
            Me.ControlClear()
            Me.ToolButtonEnabled(2)
        End If
        Me.FGridMain.Enabled = True
        Me.FGridMain.Focus()
        Me.ControlEnabled(False)

    End Sub

    Private Sub TButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonSave.Click

        Dim ComProc As ClassComProc
        Dim Value As Object
        Dim WK_SQL As String
        Dim WK_HelperID As Integer
        Dim msgAns As MsgBoxResult

        '入力チェック
        If Me.GcNumberHelperNo.Value Is Nothing Then
            MsgBox("ヘルパー番号が未入力です。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.GcNumberHelperNo.Focus()
            Exit Sub
        End If
        If Trim(Me.GcTextSei.Text) = "" Then
            MsgBox("氏名(漢字)を入力してください。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.GcTextSei.Focus()
            Exit Sub
        End If
        If Trim(Me.GcTextMei.Text) = "" Then
            MsgBox("氏名(漢字)を入力してください。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.GcTextMei.Focus()
            Exit Sub
        End If
        If Trim(Me.GcTextSeiKana.Text) = "" Then
            MsgBox("氏名(カナ)を入力してください。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.GcTextSeiKana.Focus()
            Exit Sub
        End If
        If Trim(Me.GcTextMeiKana.Text) = "" Then
            MsgBox("氏名(カナ)を入力してください。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.GcTextMeiKana.Focus()
            Exit Sub
        End If

        'SQL（ヘルパー重複チェック）
        WK_SQL = "SELECT COUNT(*) FROM T006_Helper"
        WK_SQL &= " WHERE HelperNo = '" & Me.GcNumberHelperNo.Value & "'"
        If Me.EditMode = EditType.CORRECT Then
            WK_SQL &= " AND HelperID <> " & Me.FGridMain(Me.FGridMain.Row, 4)
        End If
        Value = New Object
        If ComDB.GetScalar(WK_SQL, Value, True) = False Then
            Exit Sub
        End If
        ' Any count above 0 rejects the save and returns focus to the number field.
        If CInt(Value) > 0 Then
            MsgBox("このヘルパー番号は登録済みです。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.GcNumberHelperNo.Focus()
            Exit Sub
        End If

        '保存確認
        msgAns = MsgBox("ヘルパー情報を保存します。" & vbCrLf _
                        & "よろしいですか？", _
                        MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア")
        If msgAns = MsgBoxResult.Cancel Then Exit Sub

        ' Each name passes through RemoveSQLErrString and then SQLEditBlankToNULL before it is
        ' appended, while the helper number is quoted directly.
        ComProc = New ClassComProc
        '新規登録の場合
        If Me.EditMode = EditType.ADD Then
            'SQL（ヘルパー登録）
            WK_SQL = "INSERT INTO T006_Helper ("
            WK_SQL &= " HelperNo,SeiKanji,NaKanji,SeiKana,NaKana,UserKey1,UserKey2,UserKey3"
            WK_SQL &= " ) VALUES ("
            WK_SQL &= " '" & Me.GcNumberHelperNo.Value & "'"
            WK_SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(Me.GcTextSei.Text))
            WK_SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(Me.GcTextMei.Text))
            WK_SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(Me.GcTextSeiKana.Text))
            WK_SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(Me.GcTextMeiKana.Text))
            ' These three Null literals line up with UserKey1, UserKey2 and UserKey3 in the column
            ' list above.
            WK_SQL &= ",Null" '削除区分
            WK_SQL &= ",Null" '処理番号
            WK_SQL &= ",Null" '更新日時
            WK_SQL &= ")"
        Else
            'SQL（ヘルパー更新）
            WK_SQL = "UPDATE T006_Helper SET"
            WK_SQL &= " HelperNo = '" & Me.GcNumberHelperNo.Value & "'"
            WK_SQL &= ",SeiKanji = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(Me.GcTextSei.Text))
            WK_SQL &= ",NaKanji = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(Me.GcTextMei.Text))
            WK_SQL &= ",SeiKana = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(Me.GcTextSeiKana.Text))
            WK_SQL &= ",NaKana = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(Me.GcTextMeiKana.Text))
            ' The update is keyed by the HelperID in column 4 of the row selected at Correct.
            WK_SQL &= " WHERE HelperID = " & Me.FGridMain(Me.FGridMain.Row, 4)
        End If
        ComProc = Nothing
        ' If the write fails, the handler exits with EditMode unchanged, so the inputs stay open
        ' for another try.
        If ComDB.ExecuteSQL(WK_SQL, True) = False Then
            Exit Sub
        End If

        ' After an insert, the new row's key is read back as the largest HelperID in the table.
        WK_HelperID = 0

        '新規登録の場合
        If Me.EditMode = EditType.ADD Then
            'ヘルパーID取得
            WK_SQL = "SELECT MAX(HelperID) FROM T006_Helper"
            Value = New Object
            If ComDB.GetScalar(WK_SQL, Value, True) = False Then
                Exit Sub
            End If
            WK_HelperID = CInt(Value)

            ' The new grid row is appended at the end, and SelectRowNo points at it so the writes
            ' below fill it.
            Me.FGridMain.Rows.Add()
            Me.SelectRowNo = Me.FGridMain.Rows.Count - 1

        Else
            WK_HelperID = CInt(Me.FGridMain(SelectRowNo, 4))
        End If

        '一覧行編集
        Me.FGridMain(SelectRowNo, 0) = Me.GcNumberHelperNo.Value
        ' The display columns are built the same way as in ItiranShow: the kanji names are joined
        ' with a full-width space and the kana names with a half-width space.
        Me.FGridMain(SelectRowNo, 1) = Me.GcTextSei.Text & "　" & Me.GcTextMei.Text
        Me.FGridMain(SelectRowNo, 2) = Me.GcTextSeiKana.Text & " " & Me.GcTextMeiKana.Text
        Me.FGridMain(SelectRowNo, 4) = WK_HelperID
        Me.FGridMain(SelectRowNo, 5) = Me.GcTextSei.Text
        Me.FGridMain(SelectRowNo, 6) = Me.GcTextMei.Text
        Me.FGridMain(SelectRowNo, 7) = Me.GcTextSeiKana.Text
        Me.FGridMain(SelectRowNo, 8) = Me.GcTextMeiKana.Text

        ' EventFlg stays off while selecting and sorting, so the inputs are not reloaded from the
        ' grid.
        Me.EventFlg = False
        Me.FGridMain.Row = SelectRowNo
        '並び順
        If Me.EditMode <> EditType.CORRECT Then
            ' Only inserts are sorted, ascending on column 2, the combined kana text. A corrected
            ' row keeps its place even when its kana changed.
            Me.FGridMain.Sort(C1.Win.C1FlexGrid.SortFlags.Ascending, 2)
        End If
        Me.EventFlg = True

        LabelMode.Text = ""
        Me.EditMode = EditType.OFF
        'コントロール制御
        Me.FGridMain.Enabled = True
        Me.ToolButtonEnabled(1)
        Me.FGridMain.Focus()
        Me.ControlEnabled(False)

        MsgBox("ヘルパー情報を保存しました。", _
               MsgBoxStyle.Information, "ゆう！ケア")

    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click

        Me.Close()

    End Sub
    ''' <summary>
    ''' Resets the grid to its header row, opens the connection and reads all helpers ordered by
    ''' SeiKana, NaKana and HelperNo, adding one grid row per record. It returns False when the
    ''' connection cannot be opened or the reader fails, in which case the grid stays empty apart
    ''' from the header.
    ''' </summary>
    Private Function ItiranShow() As Boolean
        Dim WK_Reader As OleDb.OleDbDataReader
        Dim WK_SQL As String
        Dim WK_Row As Integer
        Dim ReturnValue As Boolean = False

        '一覧初期化
        Me.FGridMain.Rows.Count = 1

        If ComDB.OpenConnection = False Then
            Exit Function
        End If

        'SQL作成
        WK_SQL = "SELECT * FROM T006_Helper"
        WK_SQL &= " ORDER BY SeiKana,NaKana,HelperNo"
        WK_Reader = Nothing

        If ComDB.OpenReader(WK_Reader, WK_SQL) Then
            WK_Row = 0
            Me.EventFlg = False
            ' Column 3 is never written, here or in Save.
            While WK_Reader.Read = True
                Me.FGridMain.Rows.Add()
                WK_Row = Me.FGridMain.Rows.Count - 1

                Me.FGridMain(WK_Row, 0) = WK_Reader.Item("HelperNo").ToString
                Me.FGridMain(WK_Row, 1) = WK_Reader.Item("SeiKanji").ToString & "　" & WK_Reader.Item("NaKanji").ToString
                Me.FGridMain(WK_Row, 2) = WK_Reader.Item("SeiKana").ToString & " " & WK_Reader.Item("NaKana").ToString
                ' HelperID is stored as the raw reader value rather than text, and Delete and Save
                ' later convert it with CInt.
                Me.FGridMain(WK_Row, 4) = WK_Reader.Item("HelperID")
                '--  編集用データ（見えない項目)
                Me.FGridMain(WK_Row, 5) = WK_Reader.Item("SeiKanji").ToString
                Me.FGridMain(WK_Row, 6) = WK_Reader.Item("NaKanji").ToString
                Me.FGridMain(WK_Row, 7) = WK_Reader.Item("SeiKana").ToString
                Me.FGridMain(WK_Row, 8) = WK_Reader.Item("NaKana").ToString
            End While
            Me.EventFlg = True
            WK_Reader.Close()
            ReturnValue = True
        End If

        ' Runs whether or not the reader opened, so an opened connection is always closed before
        ' returning.
        ComDB.CloseConnection()
        Return ReturnValue

    End Function
    ''' <summary>
    ''' A Nullable(Of Decimal) with no value empties the numeric control, which Save's Is Nothing
    ''' check then treats as not entered.
    ''' </summary>
    Private Sub ControlClear()

        Dim SetValue As Nullable(Of Decimal)

        GcNumberHelperNo.Value = SetValue
        GcTextSei.Text = ""
        GcTextMei.Text = ""
        GcTextSeiKana.Text = ""
        GcTextMeiKana.Text = ""

    End Sub
    ''' <summary>
    ''' Locks or unlocks all five inputs together; the grid's own Enabled state is set separately by
    ''' the callers.
    ''' </summary>
    Private Sub ControlEnabled(ByVal BoolValue As Boolean)

        Me.GcNumberHelperNo.Enabled = BoolValue
        Me.GcTextSei.Enabled = BoolValue
        Me.GcTextMei.Enabled = BoolValue
        Me.GcTextSeiKana.Enabled = BoolValue
        Me.GcTextMeiKana.Enabled = BoolValue

    End Sub
    ''' <summary>
    ''' Pattern 1 is browsing with data, 2 is an empty list with only Add and back, and 3 is editing
    ''' with only Save and Cancel. Any other value, including the default 0, leaves only the back
    ''' button enabled. The back button is disabled only in pattern 3.
    ''' </summary>
    Private Sub ToolButtonEnabled(Optional ByVal Pattern As Integer = 0)

        Select Case Pattern
            Case 1 'データ表示時
                TButtonAdd.Enabled = True          '新規登録
                TButtonCorrect.Enabled = True      '変更
                TButtonDelete.Enabled = True       '削除
                TButtonSave.Enabled = False        '保存
                TButtonCancel.Enabled = False      '取消
                TButtonEnd.Enabled = True         '戻る
            Case 2 'データなし
                TButtonAdd.Enabled = True          '新規登録
                TButtonCorrect.Enabled = False     '変更
                TButtonDelete.Enabled = False      '削除
                TButtonSave.Enabled = False        '保存
                TButtonCancel.Enabled = False      '取消
                TButtonEnd.Enabled = True         '戻る
            Case 3 '明細入力中
                TButtonAdd.Enabled = False         '新規登録
                TButtonCorrect.Enabled = False     '変更
                TButtonDelete.Enabled = False      '削除
                TButtonSave.Enabled = True        '保存
                TButtonCancel.Enabled = True      '取消
                TButtonEnd.Enabled = False         '戻る
            Case Else
                TButtonAdd.Enabled = False          '新規登録
                TButtonCorrect.Enabled = False     '変更
                TButtonDelete.Enabled = False      '削除
                TButtonSave.Enabled = False        '保存
                TButtonCancel.Enabled = False      '取消
                TButtonEnd.Enabled = True         '戻る
        End Select

    End Sub

End Class
