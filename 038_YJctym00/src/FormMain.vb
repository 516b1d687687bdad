''' <summary>
''' 市町村マスタ（T011_Shicyouson）の一覧・登録・変更・削除画面。一覧の行を下の明細部に写して編集する。
''' 一覧の列：0 市町村コード、1 市町村名、2 郵便番号、3 住所、4 助成加算請求、5 端数処理（ユーザーデータに区分コード）
''' </summary>
Public Class FormMain
    ''' <summary>
    ''' Any EditMode other than OFF makes closing ask first; Save runs INSERT for ADD and UPDATE
    ''' otherwise.
    ''' </summary>
    Private Enum EditType
        ADD                     '追加
        CORRECT                 '変更
        OFF                     '操作なし
    End Enum

    Private EditMode As EditType = EditType.OFF     '編集モード
    ''' <summary>
    ''' While False, BeforeRowColChange leaves the detail controls alone; it is cleared around the
    ''' list load, row removal and the sort after an add, so those row moves do not overwrite the
    ''' details.
    ''' </summary>
    Private EventFlg As Boolean = True              'イベント実行判断フラグ
    ''' <summary>
    ''' Grid row that was current when Add or Correct began; Cancel returns to it, Save after a
    ''' change writes into it, and after an add it holds the new row's index.
    ''' </summary>
    Private SelectRowNo As Integer = 0              '選択行番号

    '副市町村コード（他の画面・帳票は FukushiCD = '0' の行だけを読む）
    Private Const FUKUSHI_CD As String = "0"

    ''' <summary>
    ''' Only configured at load; ItiranShow, GetParamScalar and ExecuteParamSQL each open and close
    ''' the connection, so none stays open between actions.
    ''' </summary>
    Private ComDB As New IxtaTix.ClassComDB()     'コンポーネント用DB操作クラス
    ''' <summary>
    ''' Upper bound 5 gives six elements, indexes 0 to 5, one for each detail control bound at load.
    ''' </summary>
    Private ComEvent(5) As JaldeTro.ClassComEvent 'コンポーネント用イベントクラス

#Region " フォームロードイベント処理 "

    '***************************************************************
    '処理概要　：　フォームロード時処理
    '***************************************************************
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "ゆう！ケア／支援費・請求　市町村マスタ"

        '==============================
        '初期設定 

        Dim ComProc As DordaVo.ClassComProc       'コンポーネント用処理クラス

        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        'コントロール用イベントクラスをバインド
        For i As Integer = 0 To ComEvent.Length - 1
            ComEvent(i) = New JaldeTro.ClassComEvent()
        Next
        ComEvent(0).BindControl(GcTextCityCD, Color.SandyBrown)
        ComEvent(1).BindControl(GcTextCityName, Color.SandyBrown)
        ComEvent(2).BindControl(GcTextPostCD, Color.SandyBrown)
        ComEvent(3).BindControl(GcTextAddress, Color.SandyBrown)
        ComEvent(4).BindControl(CheckJoseiAdd, Color.LightCoral)
        ComEvent(5).BindControl(ComboRoundType, Color.SandyBrown)

        '端数処理コンボ（区分コード順：0 切り捨て、1 切り上げ、2 四捨五入）
        ComboRoundType.Items.Clear()
        ' SelectedIndex is stored as RoundType and ItiranShow reads items back by that number, so
        ' adding or reordering items here changes the meaning of stored codes.
        ComboRoundType.Items.Add("切り捨て")
        ComboRoundType.Items.Add("切り上げ")
        ComboRoundType.Items.Add("四捨五入")

        '一覧表示
        If ItiranShow() = False Then
            ' A failed list load closes the form during Load.
            Me.Close()
            Exit Sub
        End If
        '明細部コントロール使用不可設定
        ControlEnabled(False)
        '最上行をアクティブにする
        If FGridMain.Rows.Count > 1 Then
            ' Setting -1 first turns the move to row 1 into a real row change, so
            ' BeforeRowColChange fires and fills the detail area.
            FGridMain.Row = -1
            FGridMain.Row = 1
            ToolButtonEnabled(1)
        Else
            ControlClear()
            ' With only the header row, the details are emptied and only Add and End stay enabled.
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
            RES = MsgBox("現在編集中の内容は保存されません。" & vbCrLf & "終了してもよろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
            If RES = MsgBoxResult.Cancel Then
                ' Cancelling keeps the form open along with the unsaved edits.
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
        GcTextCityCD.Text = FGridMain.Item(e.NewRange.r1, 0).ToString
        GcTextCityName.Text = FGridMain.Item(e.NewRange.r1, 1).ToString
        GcTextPostCD.Text = FGridMain.Item(e.NewRange.r1, 2).ToString
        GcTextAddress.Text = FGridMain.Item(e.NewRange.r1, 3).ToString
        ' Column 4 holds a Boolean, written by ItiranShow and by Save.
        CheckJoseiAdd.Checked = CBool(FGridMain.Item(e.NewRange.r1, 4))
        ' Selects the combo item from the code kept as user data, not from the displayed text.
        ComboRoundType.SelectedIndex = CInt(FGridMain.GetUserData(e.NewRange.r1, 5))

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

        ' Kept so Cancel can return here; it may be 0 or -1 when no data row is current.
        SelectRowNo = FGridMain.Row

        '選択行をなしにして、イベントにより明細がクリアされないように、明細部コントロール使用可能にする
        FGridMain.Row = -1

        ControlClear()
        ' EditMode is already ADD at this point, so the city code box becomes editable too.
        ControlEnabled(True)

        ' Only Save and Cancel are usable while editing.
        ToolButtonEnabled(3)

        '市町村コードにフォーカスセット
        GcTextCityCD.Focus()

    End Sub

    '***************************************************************
    '処理概要　：　変更ボタン押下時処理
    '***************************************************************
    Private Sub TButtonCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCorrect.Click

        'ヘッダーのみならば、何もしない。
        If FGridMain.Rows.Count < 2 Then Exit Sub

        '選択行0ならば、何もしない。
        If FGridMain.Row < 1 Then Exit Sub

        '更新モード
        EditMode = EditType.CORRECT

        '一覧使用不可設定
        FGridMain.Enabled = False

        ' Save writes the edited values back into this row.
        SelectRowNo = FGridMain.Row

        ' The city code stays disabled because it is the key of the UPDATE.
        ControlEnabled(True)

        ToolButtonEnabled(3)

        '市町村名にフォーカスセット
        GcTextCityName.Focus()

    End Sub

    '***************************************************************
    '処理概要　：　削除ボタン押下時処理
    '***************************************************************
    Private Sub TButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click

        Dim CityCD As String
        Dim RowNo As Integer
        Dim RES As MsgBoxResult

        'ヘッダーのみならば、何もしない。
        If FGridMain.Rows.Count < 2 Then Exit Sub

        '選択行0ならば、何もしない。
        If FGridMain.Row < 1 Then Exit Sub

        '削除確認
        RES = MsgBox("この市町村を削除します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
        If RES = MsgBoxResult.Cancel Then Exit Sub
        '市町村コード取得
        CityCD = FGridMain.Item(FGridMain.Row, 0).ToString
        'データ削除
        If ExecuteParamSQL("DELETE FROM T011_Shicyouson WHERE ShicyousonCD = ? AND FukushiCD = ?", CityCD, FUKUSHI_CD) = False Then Exit Sub
        '画面から行削除
        RowNo = FGridMain.Row
        ' Suppresses the detail copy while RemoveItem moves the current row.
        EventFlg = False
        FGridMain.RemoveItem(RowNo)
        EventFlg = True
        If FGridMain.Rows.Count > 1 Then
            ' Setting -1 first makes the next assignment a real row change, so the details
            ' refresh.
            FGridMain.Row = -1
            ' The removed index now holds the following row, e.g. removing row 3 of 5 data rows
            ' selects the new row 3; removing the last row selects the new last row.
            If FGridMain.Rows.Count > RowNo Then
                FGridMain.Row = RowNo
            Else
                FGridMain.Row = FGridMain.Rows.Count - 1
            End If
        Else
            ControlClear()
            ToolButtonEnabled(2)
        End If

        MsgBox("市町村情報を削除しました。", MsgBoxStyle.Information, "ゆう！ケア")

    End Sub

    '***************************************************************
    '処理概要　：　取消ボタン押下時処理
    '***************************************************************
    Private Sub TButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click

        Dim RES As MsgBoxResult

        '取り消し確認
        RES = MsgBox("現在編集中の内容を取り消します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
        If RES = MsgBoxResult.Cancel Then Exit Sub
        EditMode = EditType.OFF

        '選択行を0にしてから戻し、保存済みの内容を明細部に再表示する
        FGridMain.Row = -1

        ' A value below 1 means no data row was current when editing began, so the details are
        ' cleared instead.
        If SelectRowNo > 0 Then
            FGridMain.Row = SelectRowNo
            ToolButtonEnabled(1)
        Else
            ControlClear()
            ToolButtonEnabled(2)
        End If

        '一覧使用可能設定
        FGridMain.Enabled = True
        FGridMain.Focus()

        '明細部コントロール使用不可設定
        ControlEnabled(False)

    End Sub

    '***************************************************************
    '処理概要　：　保存ボタン押下時処理
    '***************************************************************
    Private Sub TButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonSave.Click

        Dim SQLStr As String
        Dim RES As MsgBoxResult
        Dim RetBool As Boolean

        'チェック
        '市町村コード必須/長さチェック
        If Len(GcTextCityCD.Text) <> 6 Then
            ' Len counts characters, so any six characters pass; "12345" or "1234567" fails.
            MsgBox("市町村コードが不正です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextCityCD.Focus()
            Exit Sub
        End If
        '市町村名入力チェック
        If Trim(GcTextCityName.Text) = "" Then
            MsgBox("市町村名を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextCityName.Focus()
            Exit Sub
        End If

        '追加時のみ重複チェック（変更時は市町村コードを変更できない）
        If EditMode = EditType.ADD Then
            ' Checked only when adding; the count covers FukushiCD '0' rows only, matching the
            ' list.
            Dim rtn As Object = New Object
            'レコード件数判定
            If GetParamScalar("SELECT COUNT(*) FROM T011_Shicyouson WHERE ShicyousonCD = ? AND FukushiCD = ?", rtn, GcTextCityCD.Text, FUKUSHI_CD) = False Then Exit Sub
            If CInt(rtn) > 0 Then
                MsgBox("この市町村コードは登録済みです。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcTextCityCD.Focus()
                Exit Sub
            End If
        End If

        '保存確認
        RES = MsgBox("市町村情報を保存します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")
        If RES = MsgBoxResult.Cancel Then Exit Sub

        ' Both statements take the five values first and the two key columns last, so one
        ' parameter list in this order serves INSERT and UPDATE.
        If EditMode = EditType.ADD Then
            'insert文
            SQLStr = "INSERT INTO T011_Shicyouson (SMeiKanji,PostCD,Address,JosAddRcpFlg,RoundType,ShicyousonCD,FukushiCD)"
            SQLStr = SQLStr & " VALUES (?,?,?,?,?,?,?)"
        Else
            'update文
            SQLStr = "UPDATE T011_Shicyouson SET SMeiKanji = ?,PostCD = ?,Address = ?,JosAddRcpFlg = ?,RoundType = ?"
            SQLStr = SQLStr & " WHERE ShicyousonCD = ? AND FukushiCD = ?"
        End If
        '空欄はNULLで保存する
        RetBool = ExecuteParamSQL(SQLStr, _
                                  Trim(GcTextCityName.Text), _
                                  IIf(GcTextPostCD.Text = "", DBNull.Value, GcTextPostCD.Text), _
                                  IIf(Trim(GcTextAddress.Text) = "", DBNull.Value, GcTextAddress.Text), _
                                  CInt(CheckJoseiAdd.CheckState), _
                                  ComboRoundType.SelectedIndex, _
                                  GcTextCityCD.Text, _
                                  FUKUSHI_CD)
        ' A failed write leaves edit mode on so the user can retry or cancel.
        If RetBool = False Then Exit Sub

        '一覧に更新データ設定（一覧表示は行わない）
        If EditMode = EditType.ADD Then
            ' The new row is appended and its index becomes SelectRowNo, so the lines below fill
            ' it.
            FGridMain.Rows.Add()
            SelectRowNo = FGridMain.Rows.Count - 1
        End If
        FGridMain.Item(SelectRowNo, 0) = GcTextCityCD.Text
        FGridMain.Item(SelectRowNo, 1) = Trim(GcTextCityName.Text)
        FGridMain.Item(SelectRowNo, 2) = GcTextPostCD.Text
        FGridMain.Item(SelectRowNo, 3) = GcTextAddress.Text
        ' The database receives CInt(CheckState), which is 1 when checked; ItiranShow reads 1 back
        ' as checked.
        FGridMain.Item(SelectRowNo, 4) = CheckJoseiAdd.Checked
        FGridMain.Item(SelectRowNo, 5) = ComboRoundType.Text
        ' The code goes into user data; the cell text is for display only.
        FGridMain.SetUserData(SelectRowNo, 5, ComboRoundType.SelectedIndex)
        If EditMode = EditType.ADD Then
            '追加行を選択して市町村コード順に並べ直す（明細部は保存値のまま）
            EventFlg = False
            FGridMain.Row = SelectRowNo
            ' After sorting, SelectRowNo may no longer be the new row's index; the next Add or
            ' Correct sets it again.
            FGridMain.Sort(C1.Win.C1FlexGrid.SortFlags.Ascending, 0)
            EventFlg = True
        End If

        EditMode = EditType.OFF
        '一覧使用可能設定
        FGridMain.Enabled = True
        ToolButtonEnabled(1)
        FGridMain.Focus()

        '明細部コントロール使用不可設定
        ControlEnabled(False)

        MsgBox("市町村情報を保存しました。", MsgBoxStyle.Information, "ゆう！ケア")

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
        Dim RoundType As Integer

        ' Returns False when the connection or reader cannot be opened; Load then closes the form.
        ItiranShow = False

        ' A count of 1 keeps only the fixed header row and drops any earlier list rows.
        FGridMain.Rows.Count = 1

        'オープン
        If ComDB.OpenConnection() = False Then Exit Function

        ' The literal '0' is the same value as FUKUSHI_CD.
        SQLStr = "SELECT * FROM T011_Shicyouson WHERE FukushiCD = '0' ORDER BY ShicyousonCD"
        'データリーダーオープン
        Sdr = Nothing
        If ComDB.OpenReader(Sdr, SQLStr) Then
            RowNo = 0
            ' Stops each added row from being copied into the details.
            EventFlg = False
            'リードループ
            While Sdr.Read()

                '一覧行追加
                FGridMain.Rows.Add()
                RowNo = FGridMain.Rows.Count - 1
                FGridMain.Item(RowNo, 0) = Sdr("ShicyousonCD").ToString
                FGridMain.Item(RowNo, 1) = Sdr("SMeiKanji").ToString
                FGridMain.Item(RowNo, 2) = Sdr("PostCD").ToString
                FGridMain.Item(RowNo, 3) = Sdr("Address").ToString
                ' Only a stored 1 shows as checked; NULL becomes "" and Val gives 0.
                FGridMain.Item(RowNo, 4) = (Val(Sdr("JosAddRcpFlg").ToString) = 1)
                '区分外・未設定は切り捨て扱い
                RoundType = CInt(Val(Sdr("RoundType").ToString))
                ' For example, a stored 5 or -1 is shown as index 0; NULL already gives 0 through
                ' Val.
                If RoundType < 0 Or RoundType > 2 Then RoundType = 0
                FGridMain.Item(RowNo, 5) = ComboRoundType.Items(RoundType).ToString
                ' The code kept here is what BeforeRowColChange uses to set the combo.
                FGridMain.SetUserData(RowNo, 5, RoundType)

            End While
            EventFlg = True
            ' The reader is closed before returning True; the connection is closed below on both
            ' paths.
            Sdr.Close()

            ItiranShow = True
        End If

        'クローズ
        ComDB.CloseConnection()
    End Function

    '***************************************************************
    '処理概要　：　パラメータ付きSQL実行（件数・値の取得）
    '***************************************************************
    Private Function GetParamScalar(ByVal SQLStr As String, ByRef Result As Object, ByVal ParamArray Values() As Object) As Boolean

        ' Opens, runs one scalar query with Values given in the order of the ? marks, and closes;
        ' returns False without querying if opening fails.
        If ComDB.OpenConnection() = False Then Return False
        GetParamScalar = ComDB.GetScalar(SQLStr, Result, Values)
        ComDB.CloseConnection()

    End Function

    '***************************************************************
    '処理概要　：　パラメータ付きSQL実行（追加・更新・削除）
    '***************************************************************
    Private Function ExecuteParamSQL(ByVal SQLStr As String, ByVal ParamArray Values() As Object) As Boolean

        ' Same pattern for INSERT, UPDATE and DELETE; the result is ExecuteSQL's success flag.
        If ComDB.OpenConnection() = False Then Return False
        ExecuteParamSQL = ComDB.ExecuteSQL(SQLStr, Values)
        ComDB.CloseConnection()

    End Function

    '***************************************************************
    '処理概要　：　明細部入力エリアクリア
    '***************************************************************
    Private Sub ControlClear()

        GcTextCityCD.Text = ""
        GcTextCityName.Text = ""
        GcTextPostCD.Text = ""
        GcTextAddress.Text = ""
        CheckJoseiAdd.Checked = False
        ' Index 0 is the same default that ItiranShow uses for unknown codes.
        ComboRoundType.SelectedIndex = 0

    End Sub

    '***************************************************************
    '処理概要　：　明細部入力エリア使用可不可設定
    '***************************************************************
    Private Sub ControlEnabled(ByVal BoolValue As Boolean)
        '市町村コードは追加時のみ入力可（変更時は更新のキー）
        GcTextCityCD.Enabled = BoolValue And (EditMode = EditType.ADD)
        GcTextCityName.Enabled = BoolValue
        GcTextPostCD.Enabled = BoolValue
        GcTextAddress.Enabled = BoolValue
        CheckJoseiAdd.Enabled = BoolValue
        ComboRoundType.Enabled = BoolValue
    End Sub

    '***************************************************************
    '処理概要　：　ツールボタン使用可不可設定
    '***************************************************************
    Private Sub ToolButtonEnabled(Optional ByVal Pattern As Integer = 0)

        ' Any value besides 1, 2 and 3, including the default 0, leaves only End enabled; End is
        ' disabled only in pattern 3, while editing.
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
