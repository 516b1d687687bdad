''' <summary>
''' Maintains the T005_Hiyou fee rows of one business operator at a time. A combo box loaded from
''' T001_JgyBase picks the JgyNo, the grid lists that operator's rows, and a detail panel edits one
''' row. Moving the grid selection copies that row into the detail controls, so the grid (header
''' rows 0 and 1, data from row 2, HiyouID in column 10) feeds both display and editing. EditMode
''' holds the state: Add, Reference and Change (with a data row selected) lock the list and unlock
''' the details. Save validates with InputCheck, runs an INSERT or UPDATE and writes the same values
''' back into the grid without reloading; Cancel reselects the row remembered in SelectRowNo.
''' EventFlg is switched off around programmatic grid and combo changes so their handlers do not
''' reload data mid-update.
''' </summary>
Public Class FormMain
    '----------------------------------------------------------------------------------------
    Private EditMode As EditType = EditType.OFF '編集モード
    ''' <summary>
    ''' While False, FGridMain_BeforeRowColChange does nothing and the combo handler only updates
    ''' LabelJigyosyaNo without reloading the list. Every place that clears it sets it back to True
    ''' afterwards.
    ''' </summary>
    Private EventFlg As Boolean = True          'イベントフラグ
    ''' <summary>
    ''' Grid row captured when editing starts. Save writes into it for CORRECT, or repoints it at
    ''' the newly appended row for inserts. Cancel reselects it only when it is greater than 1, that
    ''' is, a data row.
    ''' </summary>
    Private SelectRowNo As Integer = 0          '選択行No
    ''' <summary>
    ''' Opened once in FormMain_Load on dbMain; every query and update in the form goes through this
    ''' instance.
    ''' </summary>
    Private ComDB As New IxtaTix.ClassComDB     'DB操作クラス
    ''' <summary>
    ''' Bounds 0 to 13 give fourteen elements, one per input control bound in FormMain_Load; element
    ''' 12 belongs to NumUDTax and is rebuilt in RadioTax_CheckedChanged.
    ''' </summary>
    Private ComEvent(13) As JaldeTro.ClassComEvent '変更イベントクラス配列

    '事業者用データセット
    Private dsJigyo As New DataSet()

    '----------------------------------------------------------------------------------------
    '   Form_Loadイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : フォームロード時処理
    '----------------------------------------------------------------------------------------
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ObjADP As IxtaTix.ClassComData
        Dim ObjProc As DordaVo.ClassComProc
        Dim DTJgyBase As DataSet
        Dim blnRet As Boolean
        Dim i As Integer
        Dim wCR As C1.Win.C1FlexGrid.CellRange
        Me.Text = "ゆう！ケア／支援費・請求　特定費用マスタ"

        'DBオープン
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        'テーブル読込(読込条件なし)
        ObjADP = New IxtaTix.ClassComData
        DTJgyBase = New DataSet()
        ' The operator master is read into a throwaway DataSet only to learn whether the read
        ' succeeds; the data itself is disposed straight away.
        blnRet = ObjADP.JigyoMasterRead(DTJgyBase, "", "", "JgyBase")
        DTJgyBase.Dispose()
        ObjADP = Nothing

        '事業所マスタ読込エラーならクローズ
        If blnRet = False Then
            ' Closing from inside Load is allowed because EditMode is still OFF, so FormClosing
            ' shows no confirmation.
            Me.Close()
            Exit Sub
        End If

        '変更イベントのコントロールバインド
        For i = 0 To ComEvent.Length - 1
            ' Every array slot must hold an instance before BindControl is called on it below.
            ComEvent(i) = New JaldeTro.ClassComEvent
        Next
        ' Text, date and numeric inputs are bound with SandyBrown, while radio buttons and the
        ' check box are bound with LightCoral.
        ComEvent(0).BindControl(ComboJigyosyaName, Color.SandyBrown)
        ComEvent(1).BindControl(GcTextItemCD, Color.SandyBrown)
        ComEvent(2).BindControl(GcDateFrom, Color.SandyBrown)
        ComEvent(3).BindControl(GcDateTo, Color.SandyBrown)
        ComEvent(4).BindControl(RadioDay, Color.LightCoral)
        ComEvent(5).BindControl(RadioMonth, Color.LightCoral)
        ComEvent(6).BindControl(GcTextItemName, Color.SandyBrown)
        ComEvent(7).BindControl(GcNumberPrice, Color.SandyBrown)
        ComEvent(8).BindControl(GcNumberUnit, Color.SandyBrown)
        ComEvent(9).BindControl(RadioNone, Color.LightCoral)
        ComEvent(10).BindControl(RadioIn, Color.LightCoral)
        ComEvent(11).BindControl(RadioOut, Color.LightCoral)
        ComEvent(12).BindControl(NumUDTax, Color.SandyBrown)
        ComEvent(13).BindControl(CheckDefault, Color.LightCoral)

        '編集モードラベルをクリア
        LabelMode.Text = ""

        '一覧ヘッダ設定
        With FGridMain
            ' Rows 0 and 1 are the fixed header, and merging is allowed only in fixed cells.
            ' Single-column captions span both rows, while the period (columns 1–2) and tax
            ' (columns 7–9) groups put a shared caption in row 0 and sub-captions in row 1.
            ' Columns 10 and 11 get no caption.
            .AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
            .Rows(0).AllowMerging = True
            ' The range from row 0 to row 1 in column 0 merges the two header rows into one
            ' caption cell.
            wCR = .GetCellRange(0, 0, 1, 0)
            wCR.Data = "商品コード"
            wCR = .GetCellRange(0, 1, 0, 2)
            wCR.Data = "有効期間"
            .Item(1, 1) = "開始"
            .Item(1, 2) = "終了"
            wCR = .GetCellRange(0, 3, 1, 3)
            wCR.Data = "対象単位"
            wCR = .GetCellRange(0, 4, 1, 4)
            wCR.Data = "商品名"
            wCR = .GetCellRange(0, 5, 1, 5)
            wCR.Data = "単価"
            wCR = .GetCellRange(0, 6, 1, 6)
            wCR.Data = "販売単位"
            wCR = .GetCellRange(0, 7, 0, 9)
            wCR.Data = "消費税"
            .Item(1, 7) = "区分"
            .Item(1, 8) = "率"
            .Item(1, 9) = "金額"
        End With

        '事業者コンボボックス設定
        '1件もない場合は、クローズ
        blnRet = JigyosyaComboSet()
        ' JigyosyaComboSet returns False on a read failure or when no operator exists; either way
        ' the form cannot work and closes.
        If blnRet = False Then
            Me.Close()
            Exit Sub
        End If

        '一覧表示(必ず１件以上入っている)
        blnRet = ItiranShow()
        ' ItiranShow filters by LabelJigyosyaNo.Text, which the combo handler filled when
        ' JigyosyaComboSet selected index 0.
        If blnRet = False Then
            Me.Close()
            Exit Sub
        End If

        'コントロール使用不可
        ControlEnabled(False)

        'ボタンの制御
        If FGridMain.Rows.Count > 2 Then
            '２行目のデータがある場合は先頭行にフォーカス
            FGridMain.Row = -1
            ' Row is first set to -1 so that moving to row 2 is always a real row change. That
            ' makes FGridMain_BeforeRowColChange fill the detail controls even if the grid already
            ' sat on row 2.
            FGridMain.Row = 2
            Call ToolButtonEnabled(1)
        Else
            'データがない場合は新規作成
            Call ControlClear()
            ' Only the two header rows exist, so blank defaults are shown and only Add is offered.
            Call ToolButtonEnabled(2)
        End If

        'フォームサイズ制御初期設定
        ObjProc = New DordaVo.ClassComProc()
        ' Runs last, after the grid and controls are fully set up.
        ObjProc.FormSizeInitialize(Me)
        ObjProc = Nothing

    End Sub

    '----------------------------------------------------------------------------------------
    '   Form_Shownイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : フォーム表示完了時処理
    '----------------------------------------------------------------------------------------
    Private Sub FormMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        'ラベルのためアクティプコントロールにならない数値Ｕ／Ｄカーソル制御解除

        Dim bln As Boolean
        ' The current Enabled state is saved, forced to True, then restored. The final state is
        ' unchanged; the toggle itself is what the header comment relies on to release the cursor
        ' control.
        bln = NumUDTax.Enabled
        NumUDTax.Enabled = True
        NumUDTax.Enabled = bln

    End Sub

    '----------------------------------------------------------------------------------------
    '   Form_FormClosingイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : フォームを閉じる時の処理
    '----------------------------------------------------------------------------------------
    Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim ret As MsgBoxResult

        ' ADD, REFERENCE and CORRECT all count as unsaved editing; browsing closes without a
        ' prompt.
        If EditMode <> EditType.OFF Then
            'ShowDialogで表示された場合の終了メッセージ処理
            ret = MsgBox("保存せずに終了します。" & vbCrLf & _
                        "よろしいですか？", _
                        MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, _
                        "ゆう！ケア")
            ' Setting e.Cancel keeps the form open with its edit state intact.
            If (ret = MsgBoxResult.Cancel) Then e.Cancel = True
        End If

    End Sub

    '----------------------------------------------------------------------------------------
    '   Form_FormClosedイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : フォームを閉じた時の処理
    '----------------------------------------------------------------------------------------
    Private Sub FormMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'DBクラスの破棄
        ComDB = Nothing

        'イベントクラスの解除
        For i As Integer = 0 To ComEvent.Length - 1
            ' Each slot is released individually; the array itself stays allocated.
            ComEvent(i) = Nothing
        Next

        'テーブルのクリア
        If dsJigyo IsNot Nothing Then dsJigyo.Dispose()

    End Sub

    '----------------------------------------------------------------------------------------
    '   ComboJigyosyaName_SelectedIndexChangedイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 事業者名コンボボックス変更時処理
    '----------------------------------------------------------------------------------------
    Private Sub ComboJigyosyaName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboJigyosyaName.SelectedIndexChanged

        ' Combo items were added in the same order as dsJigyo.Tables(0) rows, so SelectedIndex
        ' doubles as the row index. This line runs even while EventFlg is False, so the label
        ' tracks the combo during initial setup too.
        LabelJigyosyaNo.Text = dsJigyo.Tables(0).Rows(ComboJigyosyaName.SelectedIndex).Item("JgyNo").ToString()

        ' Only a user-driven change reloads the list; the programmatic selection in
        ' JigyosyaComboSet skips this.
        If EventFlg = True Then
            '一覧表示
            If ItiranShow() = False Then
                '読込エラーならば終了
                Exit Sub
            End If

            '先頭行にフォーカス
            If FGridMain.Rows.Count > 2 Then
                '２行目のデータがある場合は先頭行にフォーカス
                FGridMain.Row = -1
                ' Same -1 then 2 sequence as in Load, forcing the row-change handler to fill the
                ' details for the new operator's first row.
                FGridMain.Row = 2
                Call ToolButtonEnabled(1)
            Else
                ' The operator has no rows, so defaults are shown and only Add stays enabled.
                Call ControlClear()
                Call ToolButtonEnabled(2)
            End If
        End If
    End Sub

    '----------------------------------------------------------------------------------------
    '   FGridMain_BeforeRowColChangeイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 一覧グリッドの行番変更時処理
    '----------------------------------------------------------------------------------------
    Private Sub FGridMain_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridMain.BeforeRowColChange

        '1行変更時以外はイベントを発生させない
        If e.NewRange.r1 = e.OldRange.r1 Then
            ' Moving only between columns keeps r1 the same, so the detail controls are not
            ' reloaded.
            Exit Sub
        End If

        'イベント停止中は何もしない
        If EventFlg = False Then
            Exit Sub
        End If

        'ヘッダ部分では何もしない
        If e.NewRange.r1 < 2 Then
            ' Covers the header rows and also Row = -1. Clearing the selection therefore leaves
            ' the detail controls as they were, which Reference and Cancel rely on.
            Exit Sub
        End If

        '選択行のデータをセット
        GcTextItemCD.Text = FGridMain(e.NewRange.r1, 0).ToString()                          '商品コード
        ' User data holds the raw yyyyMMdd integer, not the display text. The "####/##/##" mask
        ' inserts slashes into the eight digits so CDate can parse it.
        GcDateFrom.Value = CDate(Format(FGridMain.GetUserData(e.NewRange.r1, 1), "####/##/##"))    '有効期間［自］
        ' 99999999 is the open-ended end date written by Save and InputCheck; it maps back to an
        ' empty date control.
        If FGridMain.GetUserData(e.NewRange.r1, 2) = 99999999 Then
            GcDateTo.Value = Nothing                        '有効期間［至］（未入力時）
        Else
            GcDateTo.Value = CDate(Format(FGridMain.GetUserData(e.NewRange.r1, 2), "####/##/##"))  '有効期間［至］（入力時）
        End If
        ' Only "月" selects monthly; any other text, including an empty cell, falls back to daily.
        Select Case FGridMain(e.NewRange.r1, 3).ToString()                                  '対象単位
            Case "月"
                RadioMonth.Checked = True
            Case Else
                RadioDay.Checked = True
        End Select
        GcTextItemName.Text = FGridMain(e.NewRange.r1, 4).ToString()                        '商品名
        ' Column 5 holds the price and column 6 the sale unit, both converted with CInt before
        ' reaching the numeric controls.
        GcNumberPrice.Value = CInt(FGridMain(e.NewRange.r1, 5))                             '単価
        GcNumberUnit.Value = CInt(FGridMain(e.NewRange.r1, 6))                              '販売単位
        ' "内" is tax-inclusive and "外" is tax-exclusive. Checking a radio fires
        ' RadioTax_CheckedChanged, which in OFF mode only recolours the rate box.
        Select Case FGridMain(e.NewRange.r1, 7).ToString()                                  '消費税関連
            Case "内"
                RadioIn.Checked = True
            Case "外"
                RadioOut.Checked = True
            Case Else
                RadioNone.Checked = True
        End Select
        ' ItiranShow stores 0 in column 8 for untaxed rows, so untaxed rows load a rate of 0.
        NumUDTax.Value = CInt(FGridMain(e.NewRange.r1, 8))                                  '税率
        ' Column 11 holds DefaultFlg from the database or a CheckState value after Save; CBool
        ' treats any nonzero value as checked.
        CheckDefault.Checked = CBool(FGridMain(e.NewRange.r1, 11))                          'デフォルトチェック

    End Sub

    '----------------------------------------------------------------------------------------
    '   GcDateTo_Validatingイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 有効期間［至］フォーカス離脱時処理
    '----------------------------------------------------------------------------------------
    Private Sub GcDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GcDateTo.Validating

        'ブランクを未設定とする
        If Not (GcDateTo.Value.HasValue) Then
            ' A blank entry is normalised to Nothing, which Save and InputCheck turn into
            ' 99999999.
            GcDateTo.Value = Nothing
        End If

    End Sub

    '----------------------------------------------------------------------------------------
    '   RadioTax_CheckedChangedイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 消費税ラジオボタン変更時処理
    '----------------------------------------------------------------------------------------
    Private Sub RadioTax_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioNone.CheckedChanged, RadioIn.CheckedChanged, RadioOut.CheckedChanged

        'チェック入りでない場合は抜ける
        If CType(sender, RadioButton).Checked = False Then
            ' CheckedChanged fires for the button being unchecked as well as the one being
            ' checked; only the newly checked button proceeds.
            Exit Sub
        End If

        If sender Is RadioNone Then
            ' The colour changes in every mode, but value and Enabled are touched only while
            ' editing, so browsing shows the stored rate untouched.
            NumUDTax.BackColor = Color.White

            ' Choosing no tax while editing forces the rate to 0 and locks it, keeping the saved
            ' ZeiRitsu consistent with ZeiKbn 0.
            If EditMode <> EditType.OFF Then
                NumUDTax.Value = Decimal.Zero
                NumUDTax.Enabled = False
            End If

        Else
            NumUDTax.BackColor = Color.FromArgb(192, 255, 255)

            If EditMode <> EditType.OFF Then
                ' Switching to a taxed category from a zero rate seeds 5; a nonzero rate is kept
                ' as it was.
                If NumUDTax.Value = 0 Then
                    NumUDTax.Value = 5
                End If
                NumUDTax.Enabled = True
            End If

        End If

        '数値Ｕ／Ｄカーソル制御解除イベント再設定
        ComEvent(12) = Nothing
        ' The NumUDTax binding is replaced with a fresh ClassComEvent after the colour and Enabled
        ' changes above, per the header comment's cursor-control note.
        ComEvent(12) = New JaldeTro.ClassComEvent
        ComEvent(12).BindControl(NumUDTax, Color.SandyBrown)

    End Sub

    '----------------------------------------------------------------------------------------
    '   NumUDTax_GotFocusイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 数値Ｕ／Ｄフォーカス取得時処理
    '----------------------------------------------------------------------------------------
    Private Sub NumUDTax_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumUDTax.GotFocus
        ' The cast expects the second child control of the up-down to be a TextBox; selecting all
        ' lets typing replace the whole rate.
        CType(NumUDTax.Controls(1), System.Windows.Forms.TextBox).SelectAll()
    End Sub

    '----------------------------------------------------------------------------------------
    '   NumUDTax_KeyDownイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 数値Ｕ／Ｄキーダウン時処理
    '----------------------------------------------------------------------------------------
    Private Sub NumUDTax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumUDTax.KeyDown
        ' Delete is swallowed so the rate field cannot be blanked with that key.
        If (e.KeyCode = Keys.Delete) Then e.SuppressKeyPress = True
    End Sub
    '----------------------------------------------------------------------------------------
    '   TButtonAddRef_Clickイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 「新規作成」「参照作成」ボタン押下時処理
    '----------------------------------------------------------------------------------------
    Private Sub TButtonAddRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAdd.Click, TButtonReference.Click

        ' Both buttons share this handler. Add starts from defaults, while Reference keeps the
        ' currently shown row's values as a template and clears only the code.
        If sender Is TButtonAdd Then
            '新規
            Me.LabelMode.Text = "新規作成"
            EditMode = EditType.ADD
        Else
            '参照
            Me.LabelMode.Text = "参照作成"
            EditMode = EditType.REFERENCE
        End If

        '現在の選択行を記憶
        SelectRowNo = Me.FGridMain.Row

        '一覧使用不可
        ComboJigyosyaName.Enabled = False
        ' SelectRowNo is captured before the selection is cleared below. Clearing it to -1 does
        ' not reset the detail controls, because the row-change handler ignores rows below 2.
        FGridMain.Enabled = False

        '一覧選択解除
        Me.FGridMain.Row = -1

        'コントロールのクリア
        If sender Is TButtonAdd Then
            ' ControlClear checks RadioNone while EditMode is already ADD, so the rate is zeroed
            ' and disabled by RadioTax_CheckedChanged before ControlEnabled runs.
            ControlClear()
        Else
            'コードのみクリア(参照は内容を残す)
            GcTextItemCD.Text = ""
        End If

        'コントロール使用可
        ControlEnabled(True)

        'ボタンの制御
        Call ToolButtonEnabled(3)

        'フォーカス設定
        GcTextItemCD.Focus()
    End Sub

    '----------------------------------------------------------------------------------------
    '   TButtonCorrect_Clickイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 「変更」ボタン押下時処理
    '----------------------------------------------------------------------------------------
    Private Sub TButtonCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCorrect.Click

        Me.LabelMode.Text = "変更"
        ' The label and mode are set before the guards below, so a rejected press returns with
        ' them already changed and the controls still disabled.
        EditMode = EditType.CORRECT

        '選択行がない場合は、変更不可
        If Me.FGridMain.Rows.Count < 3 Then
            ' Fewer than 3 rows means only the two header rows exist.
            Exit Sub
        End If

        '先頭行まで選択可能
        If Me.FGridMain.Row < 2 Then
            ' Row below 2 means a header row or no selection.
            Exit Sub
        End If

        '一覧使用不可
        ComboJigyosyaName.Enabled = False
        ' Unlike Add and Reference, the selection is kept. The detail controls already show this
        ' row, and InputCheck reads FGridMain.Row to exclude it from the duplicate check.
        FGridMain.Enabled = False

        '現在の選択行を記憶
        SelectRowNo = Me.FGridMain.Row

        'コントロール使用可
        ControlEnabled(True)

        'ボタンの制御
        Call ToolButtonEnabled(3)

        'フォーカス設定
        GcTextItemCD.Focus()
    End Sub

    '----------------------------------------------------------------------------------------
    '   TButtonDelete_Clickイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 「削除」ボタン押下時処理
    '----------------------------------------------------------------------------------------
    Private Sub TButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click

        Dim ret As MsgBoxResult
        Dim HiyouID As Integer
        Dim SelectRow As Integer

        '選択行がない場合は、削除不可
        If Me.FGridMain.Rows.Count < 3 Then
            ' Same guards as Change: a data row must exist and be selected.
            Exit Sub
        End If

        '先頭行まで選択可能
        If Me.FGridMain.Row < 2 Then
            Exit Sub
        End If

        '削除確認メッセージ
        ret = MsgBox("選択されている費用を削除します。" & vbCrLf & _
                    "よろしいですか？", _
                    MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, _
                    "ゆう！ケア")
        ' Nothing is touched in the database or the grid when the user cancels.
        If (ret = MsgBoxResult.Cancel) Then
            Exit Sub
        End If

        '削除を行う
        HiyouID = CInt(FGridMain(FGridMain.Row, 10))

        '削除ＳＱＬ
        Dim SQL As String = _
                "DELETE FROM T005_Hiyou" & _
                " WHERE HiyouID = " & HiyouID

        'ＳＱＬ実行
        If ComDB.ExecuteSQL(SQL, True) = False Then
            Exit Sub
        End If

        '項目を削除
        SelectRow = Me.FGridMain.Row
        EventFlg = False
        ' The row is removed with EventFlg off so the selection shift during removal does not load
        ' details. The -1 and reselect below then force a proper reload.
        Me.FGridMain.RemoveItem(SelectRow)
        EventFlg = True

        If Me.FGridMain.Rows.Count > 2 Then
            Me.FGridMain.Row = -1
            ' Example: data rows 2 to 4 give Count 5. Deleting row 4 leaves Count 4, which is not
            ' greater than 4, so row 3 is selected. Deleting row 2 leaves Count 4 > 2, so row 2,
            ' the former row 3, is selected.
            If Me.FGridMain.Rows.Count > SelectRow Then
                '同じ行番にフォーカス
                Me.FGridMain.Row = SelectRow
            Else
                '下限の場合、新しい下限の行番にフォーカス
                Me.FGridMain.Row = Me.FGridMain.Rows.Count - 1
            End If

        Else
            'コントロールのクリア
            Call ControlClear()
            ' The last data row was removed, so the details are blanked and only Add stays
            ' available.
            Call ToolButtonEnabled(2)
        End If

        '削除完了メッセージ
        MsgBox("費用を削除しました。", MsgBoxStyle.Information, "ゆう！ケア")

    End Sub

    '----------------------------------------------------------------------------------------
    '   TButtonCancel_Clickイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 「取消」ボタン押下時処理
    '----------------------------------------------------------------------------------------
    Private Sub TButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click
        Dim ret As MsgBoxResult

        '取消確認メッセージ
        ret = MsgBox("現在編集中の内容を取り消します。" & vbCrLf & _
                    "よろしいですか？", _
                    MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, _
                    "ゆう！ケア")
        If (ret = MsgBoxResult.Cancel) Then
            Exit Sub
        End If


        Me.LabelMode.Text = ""
        ' Mode becomes OFF before reselecting, so radio changes during the reload do not alter the
        ' rate value or its Enabled state.
        EditMode = EditType.OFF

        'コントロールのクリア
        '一旦選択解除
        Me.FGridMain.Row = -1
        '記録しておいた行を選択
        If SelectRowNo > 1 Then
            ' Reselecting after the -1 reset is a real row change, so the detail controls are
            ' reloaded from the grid and the edits are discarded.
            Me.FGridMain.Row = SelectRowNo

            'ボタンの制御
            Call ToolButtonEnabled(1)
        Else
            ' No data row was selected when editing began, so there is nothing to restore.
            Call ControlClear()
            'ボタンの制御
            Call ToolButtonEnabled(2)
        End If

        '一覧使用可
        ComboJigyosyaName.Enabled = True
        ' The list and combo were disabled by every path that enters editing.
        FGridMain.Enabled = True

        '一覧にフォーカス
        Me.FGridMain.Focus()

        'コントロール使用不可
        ControlEnabled(False)

    End Sub

    '----------------------------------------------------------------------------------------
    '   TButtonSave_Clickイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 「保存」ボタン押下時処理
    '----------------------------------------------------------------------------------------
    Private Sub TButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonSave.Click


        Dim Sql As String   'ＳＱＬ文字列
        Dim ret As MsgBoxResult
        Dim Unit As Integer                 '対象単位
        Dim Zeikbn As Integer               '消費税区分
        Dim newID As Integer = 0            'ＩＤ
        Dim TaxFree As Integer = 0          '税抜き金額
        Dim Tax As Integer = 0              '消費税額
        Dim objDate As Object               '最大ＩＤ取得用

        '入力データチェック 
        If InputCheck() = False Then
            ' InputCheck has already shown a message and moved focus on failure.
            Exit Sub
        End If

        '保存確認メッセージ
        ret = MsgBox("費用情報を保存します。" & vbCrLf & _
                    "よろしいですか？", _
                    MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, _
                    "ゆう！ケア")
        If (ret = MsgBoxResult.Cancel) Then
            Exit Sub
        End If

        '対象単位
        Unit = 0        '1:月 0:日
        ' TaisyouTani is stored as 1 for monthly and 0 for daily, matching ItiranShow's mapping.
        If RadioMonth.Checked = True Then
            Unit = 1
        End If

        '消費税区分
        Zeikbn = 0      '0:なし 1:内税 2:外税
        ' ZeiKbn 1 is inclusive and 2 is exclusive; with neither radio checked it stays 0.
        If RadioIn.Checked Then
            Zeikbn = 1
        ElseIf RadioOut.Checked Then
            Zeikbn = 2
        End If

        '消費税額等算出
        TaxFree = 0
        Tax = 0
        ' TaxFree is the pre-tax unit price and Tax the tax portion; both are integers stored with
        ' the row.
        Select Case Zeikbn
            Case 1      '内税
                ' Adding 0.9 before Int rounds up any fraction of 0.1 or more. Price 1080 at 8:
                ' 1080*100/108 = 1000, so TaxFree is 1000 and Tax 80. Price 1000 at 8: 925.93 +
                ' 0.9 = 926.83, so TaxFree is 926 and Tax 74.
                TaxFree = CInt(Int(CDbl(GcNumberPrice.Value) * 100 / (100 + CDbl(NumUDTax.Value)) + 0.9))
                Tax = GcNumberPrice.Value - TaxFree
            Case 2      '外税
                TaxFree = GcNumberPrice.Value
                ' Tax is added on top and truncated: price 999 at 8 gives 79.92, so Tax is 79 and
                ' TaxFree stays 999.
                Tax = CInt(Int(CDbl(GcNumberPrice.Value) * CDbl(NumUDTax.Value) / 100))
            Case Else   '消費税なし
                TaxFree = GcNumberPrice.Value
                Tax = 0
        End Select

        '更新ＳＱＬ作成
        Sql = ""
        With New DordaVo.ClassComProc()
            ' CORRECT updates the existing row. ADD and REFERENCE both fall to the INSERT branch.
            If EditMode = EditType.CORRECT Then
                '変更時
                Sql = "UPDATE T005_Hiyou SET"
                Sql &= " HiyouCD = '" & .RemoveSQLErrString(GcTextItemCD.Text) & "'"
                Sql &= ",FromDay = " & Format(GcDateFrom.Value, "yyyyMMdd")
                ' A blank end date is written as 99999999, the same sentinel InputCheck and the
                ' grid user data use.
                Sql &= ",ToDay = " & IIf(Not (GcDateTo.Value.HasValue), 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
                Sql &= ",TaisyouTani = " & Unit
                Sql &= ",HiyouMei = " & .SQLEditBlankToNULL(.RemoveSQLErrString(GcTextItemName.Text))
                Sql &= ",Tanka = " & GcNumberPrice.Value
                Sql &= ",SellTani = " & GcNumberUnit.Value
                Sql &= ",ZeiRitsu = " & NumUDTax.Value
                Sql &= ",ZeiKbn = " & Zeikbn
                Sql &= ",ZeinukiTanka = " & TaxFree
                Sql &= ",ZeiGaku = " & Tax
                ' CheckState is embedded as its integer value, 0 unchecked and 1 checked.
                Sql &= ",DefaultFlg = " & CheckDefault.CheckState
                ' The key comes from the grid row selected when Change was pressed; JgyNo is not
                ' updated, so the row stays with its operator.
                Sql &= " WHERE HiyouID = " & FGridMain(SelectRowNo, 10)
            Else
                '追加時
                Sql = "INSERT INTO T005_Hiyou ("
                ' HiyouID is not in the column list, so its value is not set here; it is read back
                ' below.
                Sql &= "JgyNo,HiyouCD,FromDay,ToDay,TaisyouTani,HiyouMei,Tanka,SellTani,ZeiRitsu,ZeiKbn,ZeinukiTanka,ZeiGaku,DefaultFlg"
                Sql &= ") VALUES ("
                ' The operator number comes from LabelJigyosyaNo, set by the combo handler.
                Sql &= " '" & LabelJigyosyaNo.Text & "'"
                Sql &= ",'" & .RemoveSQLErrString(GcTextItemCD.Text) & "'"
                Sql &= "," & Format(GcDateFrom.Value, "yyyyMMdd")
                Sql &= "," & IIf(Not (GcDateTo.Value.HasValue), 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
                Sql &= "," & Unit
                Sql &= "," & .SQLEditBlankToNULL(.RemoveSQLErrString(GcTextItemName.Text))
                Sql &= "," & GcNumberPrice.Value
                Sql &= "," & GcNumberUnit.Value
                Sql &= "," & NumUDTax.Value
                Sql &= "," & Zeikbn
                Sql &= "," & TaxFree
                Sql &= "," & Tax
                Sql &= "," & CheckDefault.CheckState
                Sql &= ")"
            End If

        End With

        'ＳＱＬ実行
        If ComDB.ExecuteSQL(Sql, True) = False Then
            ' On failure the form stays in edit mode with the inputs intact.
            Exit Sub
        End If

        '最新ＩＤを取得
        newID = 0
        ' An update keeps its ID. An insert takes the largest HiyouID in the table as the new
        ' row's ID.
        If EditMode = EditType.CORRECT Then
            'ＩＤを取得
            newID = CInt(FGridMain(SelectRowNo, 10))
        Else
            Sql = "SELECT MAX(HiyouID) FROM T005_Hiyou"
            objDate = New Object
            If ComDB.GetScalar(Sql, objDate, True) = False Then
                Exit Sub
            End If
            ' The scalar from GetScalar is converted directly to Integer for column 10.
            newID = CInt(objDate)
            '新規行を追加
            Me.FGridMain.Rows.Add()
            ' The new grid row is appended, and SelectRowNo is repointed so both branches write
            ' into the same target row below.
            SelectRowNo = Me.FGridMain.Rows.Count - 1
        End If

        '表に保存
        FGridMain(SelectRowNo, 0) = GcTextItemCD.Text '商品コード
        ' The display text and the raw yyyyMMdd user data are stored as a pair, the same way
        ' ItiranShow does, because the row-change handler reads only the user data.
        FGridMain(SelectRowNo, 1) = GcDateFrom.Text
        FGridMain.SetUserData(SelectRowNo, 1, CInt(Format(GcDateFrom.Value, "yyyyMMdd")))    '有効期間［自］
        ' An open end date shows "無期限" and stores 99999999 as user data.
        FGridMain(SelectRowNo, 2) = IIf(Not (GcDateTo.Value.HasValue), "無期限", GcDateTo.Text)
        If Not (GcDateTo.Value.HasValue) Then
            FGridMain.SetUserData(SelectRowNo, 2, 99999999)                                   '有効期間［至］（未入力時）
        Else
            FGridMain.SetUserData(SelectRowNo, 2, CInt(Format(GcDateTo.Value, "yyyyMMdd")))   '有効期間［至］（入力時）
        End If
        FGridMain(SelectRowNo, 3) = IIf(Unit = 1, "月", "日")                 '対象単位
        FGridMain(SelectRowNo, 4) = GcTextItemName.Text    '商品名
        FGridMain(SelectRowNo, 5) = GcNumberPrice.Value    '単価
        FGridMain(SelectRowNo, 6) = GcNumberUnit.Value     '販売単位
        If Zeikbn = 1 Then
            FGridMain(SelectRowNo, 7) = "内"               '消費税関連
        ElseIf Zeikbn = 2 Then
            FGridMain(SelectRowNo, 7) = "外"
        Else
            FGridMain(SelectRowNo, 7) = "なし"
        End If
        FGridMain(SelectRowNo, 8) = NumUDTax.Value '税率
        ' Column 9 holds the tax amount, not the pre-tax price.
        FGridMain(SelectRowNo, 9) = Tax            '金額
        FGridMain(SelectRowNo, 10) = newID         'ＩＤ
        ' Column 11 receives the CheckState value, which the row-change handler converts back with
        ' CBool.
        FGridMain(SelectRowNo, 11) = CheckDefault.CheckState 'デフォルトチェック

        'ソート
        EventFlg = False

        ' EventFlg is off, so selecting the row does not reload the details, which already hold
        ' the saved values.
        Me.FGridMain.Row = SelectRowNo
        If EditMode <> EditType.CORRECT Then
            ' Only inserts are sorted, by column 0 ascending. An edited row stays in its position
            ' even if its code changed.
            FGridMain.Sort(C1.Win.C1FlexGrid.SortFlags.Ascending, 0)
        End If

        EventFlg = True

        'コントロールのクリア
        Me.LabelMode.Text = ""
        ' Leaving edit mode ends the FormClosing prompt and the rate resets in
        ' RadioTax_CheckedChanged.
        EditMode = EditType.OFF

        '一覧使用可
        ComboJigyosyaName.Enabled = True
        ' The list is released only after the grid has been updated and sorted.
        FGridMain.Enabled = True

        'ボタンの制御
        Call ToolButtonEnabled(1)

        '一覧にフォーカス
        Me.FGridMain.Focus()

        'コントロール使用不可
        ControlEnabled(False)

        '保存完了メッセージ
        MsgBox("費用情報を保存しました。", MsgBoxStyle.Information, "ゆう！ケア")

    End Sub

    '----------------------------------------------------------------------------------------
    '   TButtonEnd_Clickイベント 
    '   引数 : sender      : 呼び出し元オブジェクト
    '          e           : イベント引数
    '   戻値 : なし
    '   機能 : 「戻る」ボタン押下時処理
    '----------------------------------------------------------------------------------------
    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub

    '----------------------------------------------------------------------------------------
    '   JigyosyaComboSet
    '   引数 : なし
    '   戻値 : Boolean 読込結果
    '   機能 : 事業者名コンボボックス設定処理
    '----------------------------------------------------------------------------------------
    Private Function JigyosyaComboSet() As Boolean
        Dim Sql As String
        Dim ObjSql As IxtaTix.ClassComSQL
        Dim ret As Boolean = False

        '初期化
        ComboJigyosyaName.Items.Clear()                     '事業者名リストを元に戻す

        'ＳＱＬ文字列取得
        ObjSql = New IxtaTix.ClassComSQL()
        ' Builds the operator list with one row per JgyNo, ordered by JgyNo.
        Sql = "SELECT T001.JgyNo,T001.JgyMei"
        Sql &= " FROM T001_JgyBase AS T001"
        Sql &= " INNER JOIN (" & ObjSql.T001NewSQL("") & ") AS T001New"
        Sql &= " ON (T001.JgyNo = T001New.JgyNo)"
        ' The inner join keeps only T001_JgyBase rows whose FromDay equals the FromDayMax returned
        ' by T001NewSQL for that JgyNo.
        Sql &= " AND (T001.FromDay = T001New.FromDayMax)"
        Sql &= " ORDER BY T001.JgyNo"
        ObjSql = Nothing

        'ＳＱＬ実行
        If ComDB.DataFill(dsJigyo, Sql, "T001", True) Then

            ' Items are added in table order, which the combo handler relies on to index dsJigyo
            ' by SelectedIndex.
            For i As Integer = 0 To dsJigyo.Tables(0).Rows.Count - 1
                ComboJigyosyaName.Items.Add(dsJigyo.Tables(0).Rows(i).Item("JgyMei").ToString())
            Next

            '1件もない場合は読込失敗とする
            If ComboJigyosyaName.Items.Count > 0 Then
                ' With EventFlg off, selecting index 0 sets LabelJigyosyaNo but does not load the
                ' list; Load calls ItiranShow itself afterwards.
                EventFlg = False
                ComboJigyosyaName.SelectedIndex = 0
                EventFlg = True

                ret = True
            End If
        End If

        ' Stays False if DataFill fails or returns no rows.
        JigyosyaComboSet = ret

    End Function

    '----------------------------------------------------------------------------------------
    '   ItiranShow
    '   引数 : なし
    '   戻値 : 一覧表示結果
    '   機能 : 一覧再読込処理
    '----------------------------------------------------------------------------------------
    Private Function ItiranShow() As Boolean

        Dim Sql As String

        Dim dtr As OleDb.OleDbDataReader
        Dim ret As Boolean = False

        ' Truncating to 2 rows keeps the header and drops every data row before reloading.
        FGridMain.Rows.Count = 2    'グリッドをクリア

        'OPEN
        If ComDB.OpenConnection() = False Then
            ' A connection failure returns False and leaves the grid showing only the header.
            Exit Function
        End If

        'ＳＱＬ文字列作成

        Sql = "SELECT * FROM T005_Hiyou"
        ' Rows are filtered by the operator number shown in LabelJigyosyaNo.
        Sql &= " WHERE JgyNo = '" & LabelJigyosyaNo.Text & "'"
        ' The same code can appear several times with different start dates; the newest start is
        ' listed first within each code.
        Sql &= " ORDER BY HiyouCD, FromDay DESC"


        'クラス変数作成
        dtr = Nothing

        'ＳＱＬ実行
        If ComDB.OpenReader(dtr, Sql) Then

            Dim Itemrow2 As Integer = 0
            Dim ObjProc As New DordaVo.ClassComProc()

            ' Adding rows moves the grid's row, so the row-change handler is muted until the loop
            ' ends.
            EventFlg = False

            '行の設定
            While dtr.Read()
                ' Each reader row becomes one appended grid row; Itemrow2 is its index.
                FGridMain.Rows.Add()                    '1行追加
                Itemrow2 = FGridMain.Rows.Count - 1     '項目の行を選択。
                FGridMain(Itemrow2, 0) = dtr("HiyouCD").ToString               '商品コード
                ' Display text comes from LongDateToString, while the raw integer is kept as user
                ' data for the row-change handler and Save.
                FGridMain(Itemrow2, 1) = ObjProc.LongDateToString(CInt(dtr("FromDay")), 2, True, False)                '有効期間［自］
                FGridMain.SetUserData(Itemrow2, 1, dtr("FromDay"))
                FGridMain(Itemrow2, 2) = ObjProc.LongDateToString(CInt(dtr("ToDay")), 2, True, False)                  '有効期間［至］
                FGridMain.SetUserData(Itemrow2, 2, dtr("ToDay"))

                ' TaisyouTani 1 shows as monthly; any other value shows as daily.
                Select Case dtr("TaisyouTani")
                    Case 1
                        FGridMain(Itemrow2, 3) = "月"       '対象単位
                    Case Else
                        FGridMain(Itemrow2, 3) = "日"
                End Select
                FGridMain(Itemrow2, 4) = dtr("HiyouMei").ToString             '商品名
                FGridMain(Itemrow2, 5) = dtr("Tanka")                         '単価
                FGridMain(Itemrow2, 6) = dtr("SellTani")                      '販売単位

                Select Case dtr("ZeiKbn")                 '課税区分
                    Case 1
                        FGridMain(Itemrow2, 7) = "内"       '消費税関連
                    Case 2
                        FGridMain(Itemrow2, 7) = "外"
                    Case Else
                        FGridMain(Itemrow2, 7) = "なし"
                End Select
                ' The rate is shown only for taxed rows; untaxed rows show 0 whatever ZeiRitsu
                ' holds.
                If dtr("ZeiKbn") > 0 Then FGridMain(Itemrow2, 8) = dtr("ZeiRitsu") Else FGridMain(Itemrow2, 8) = 0
                FGridMain(Itemrow2, 9) = dtr("ZeiGaku")                      '金額
                ' Column 10 carries HiyouID, which Change, Delete and InputCheck use as the row
                ' key.
                FGridMain(Itemrow2, 10) = dtr("HiyouID")                     'ＩＤ

                FGridMain(Itemrow2, 11) = dtr("DefaultFlg")                  'デフォルトチェック

            End While

            EventFlg = True
            ObjProc = Nothing
            ' The reader is closed only on the success path, inside this block.
            dtr.Close()
            ret = True

        End If

        ' Runs whenever OpenConnection succeeded, whether or not the reader opened.
        ComDB.CloseConnection()
        ItiranShow = ret

    End Function

    '----------------------------------------------------------------------------------------
    '   ControlClear
    '   引数 : なし
    '   戻値 : なし
    '   機能 : コントロールクリア処理
    '----------------------------------------------------------------------------------------
    Private Sub ControlClear()
        GcTextItemCD.Text = ""                          '商品コード
        ' The start date defaults to the first day of the current month, built by formatting the
        ' day part as 01.
        GcDateFrom.Value = CDate(Now.ToString("yyyy/MM/01"))   '有効期間［自］
        GcDateTo.Value = Nothing                        '有効期間［至］
        RadioDay.Checked = True                         '対象単位
        GcTextItemName.Text = ""                        '商品名
        GcNumberPrice.Value = 0                         '単価
        ' The sale unit defaults to 1, while the price starts at 0.
        GcNumberUnit.Value = 1                          '販売単位
        ' Checking RadioNone fires RadioTax_CheckedChanged, which in edit mode also zeroes and
        ' disables the rate.
        RadioNone.Checked = True                        '消費税区分
        NumUDTax.Value = 0                              '税率
        CheckDefault.Checked = False                    'デフォルトチェック

    End Sub

    '----------------------------------------------------------------------------------------
    '   ControlEnabled
    '   引数 : BoolValue    : True  使用可
    '                       : False 使用不可
    '   戻値 : なし
    '   機能 : コントロール使用可／不可制御
    '----------------------------------------------------------------------------------------
    Private Sub ControlEnabled(ByVal BoolValue As Boolean)
        GcTextItemCD.Enabled = BoolValue                    '商品コード
        GcDateFrom.Enabled = BoolValue                      '有効期間［自］
        GcDateTo.Enabled = BoolValue                        '有効期間［至］
        RadioDay.Enabled = BoolValue                        '対象単位［日］
        RadioMonth.Enabled = BoolValue                      '対象単位［月］
        GcTextItemName.Enabled = BoolValue                  '商品名
        GcNumberPrice.Enabled = BoolValue                   '単価
        GcNumberUnit.Enabled = BoolValue                    '販売単位
        RadioNone.Enabled = BoolValue                       '消費税［なし］
        RadioIn.Enabled = BoolValue                         '消費税［内税］
        RadioOut.Enabled = BoolValue                        '消費税［外税］
        ' The rate stays disabled whenever no-tax is selected, even when everything else is
        ' enabled.
        NumUDTax.Enabled = BoolValue And Not (RadioNone.Checked)   '税率
        CheckDefault.Enabled = BoolValue                   'デフォルトチェック
    End Sub

    '----------------------------------------------------------------------------------------
    '   ToolButtonEnabled
    '   引数 : Pattern : 1 一覧画面での状態
    '                  : 2 一覧画面 (1件もない時)
    '                  : 3 詳細画面
    '                  : 省略 一覧画面以外全てdisable
    '   戻値 : なし
    '   機能 : ボタン制御
    '----------------------------------------------------------------------------------------
    Private Sub ToolButtonEnabled(Optional ByVal Pattern As Integer = 0)

        ' Pattern 1 is browsing with rows, 2 is browsing an empty list, and 3 is editing; any
        ' other value disables everything except End.
        Select Case Pattern
            Case 1
                '一覧オープン時（1件以上あり）
                TButtonAdd.Enabled = True           '新規作成[可]
                TButtonReference.Enabled = True     '参照作成[可]
                TButtonCorrect.Enabled = True      '変更[可]
                TButtonDelete.Enabled = True        '削除[可]
                TButtonSave.Enabled = False         '保存[不可]
                TButtonCancel.Enabled = False       '取消[不可]
                TButtonEnd.Enabled = True           '戻る[可]

            Case 2
                '一覧オープン時（1件もない）
                TButtonAdd.Enabled = True           '新規作成[可]
                TButtonReference.Enabled = False    '参照作成[不可]
                TButtonCorrect.Enabled = False     '変更[不可]
                TButtonDelete.Enabled = False       '削除[不可]
                TButtonSave.Enabled = False         '保存[不可]
                TButtonCancel.Enabled = False       '取消[不可]
                TButtonEnd.Enabled = True           '戻る[可]
            Case 3
                '詳細オープン時（新規作成・修正）
                TButtonAdd.Enabled = False          '新規作成[不可]
                TButtonReference.Enabled = False    '参照作成[不可]
                TButtonCorrect.Enabled = False      '変更[不可]
                TButtonDelete.Enabled = False       '削除[不可]
                ' While editing only Save and Cancel are available, so End cannot be used to leave
                ' with unsaved changes.
                TButtonSave.Enabled = True          '保存[可]
                TButtonCancel.Enabled = True        '取消[可]
                TButtonEnd.Enabled = False          '戻る[不可]
            Case Else
                '一覧オープン中以外
                TButtonAdd.Enabled = False          '新規作成[不可]
                TButtonReference.Enabled = False    '参照作成[不可]
                TButtonCorrect.Enabled = False      '変更[不可]
                TButtonDelete.Enabled = False       '削除[不可]
                TButtonSave.Enabled = False         '保存[不可]
                TButtonCancel.Enabled = False       '取消[不可]
                TButtonEnd.Enabled = True           '戻る[可]
        End Select

    End Sub

    '----------------------------------------------------------------------------------------
    '   InputCheck 
    '   引数 : なし
    '   戻値 : 入力OKならTrue
    '          NGならFalse
    '   機能 : 入力チェック
    '          カーソル位置制御変数設定
    '----------------------------------------------------------------------------------------
    Private Function InputCheck() As Boolean

        '-----------------------------------------------------------------------------------------
        '商品コード 
        If Trim(GcTextItemCD.Text) = "" Then

            '１．未入力チェック
            MsgBox("商品コードが未入力です。" & vbCrLf & _
                    "商品コードを入力してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            ' Exit Function returns the Boolean default False, which TButtonSave_Click treats as a
            ' failed check.
            GcTextItemCD.Focus()
            Exit Function
        End If

        '-----------------------------------------------------------------------------------------
        '有効期間［自］ 
        If Not (GcDateFrom.Value.HasValue) Then

            '１．未入力チェック
            MsgBox("有効期間開始日が未入力です。" & vbCrLf & _
                    "有効期間開始日を入力してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateFrom.Focus()
            Exit Function
        End If

        '２．自＞至チェック

        Dim From As Integer = Format(GcDateFrom.Value, "yyyyMMdd")
        ' A blank end date becomes 99999999, so any start date passes; equal start and end dates
        ' are accepted.
        Dim TO_ As Integer = IIf(Not (GcDateTo.Value.HasValue), 99999999, Format(GcDateTo.Value, "yyyyMMdd"))

        '開始日の方が大きい
        If From > TO_ Then

            ' Start and end are compared as yyyyMMdd integers, whose numeric order matches date
            ' order.
            MsgBox("有効期間開始日と終了日が逆転しています。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateTo.Focus()
            Exit Function
        End If

        '-----------------------------------------------------------------------------------------
        '商品名　 
        If Trim(GcTextItemName.Text) = "" Then

            '１．未入力チェック
            MsgBox("商品名が未入力です。" & vbCrLf & _
                    "商品名を入力してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextItemName.Focus()
            Exit Function
        End If

        '１．商品コード重複チェック（現在選択されている行を除き、重複が無いか）
        Dim SqlMax As String      'Max  +ＳＱＬ文字列
        Dim SObj As Object
        ' A duplicate means the same operator, code and start date. The same code with a different
        ' start date is allowed, matching the list's ordering by HiyouCD and FromDay.
        SqlMax = "SELECT COUNT(*) FROM T005_Hiyou"
        SqlMax &= " WHERE JgyNo = '" & LabelJigyosyaNo.Text & "'"
        SqlMax &= " AND HiyouCD = '" & New DordaVo.ClassComProc().RemoveSQLErrString(GcTextItemCD.Text) & "'"
        SqlMax &= " AND FromDay = " & Format(GcDateFrom.Value, "yyyyMMdd")
        If EditMode = EditType.CORRECT Then
            ' During Change the grid still selects the edited row, so that row is excluded. Add
            ' and Reference have Row = -1 and exclude nothing.
            SqlMax &= " AND HiyouID <> " & Me.FGridMain(Me.FGridMain.Row, 10)
        End If

        SObj = New Object
        If ComDB.GetScalar(SqlMax, SObj, True) = False Then
            ' A query failure rejects the save without a message from this function.
            Return False
        End If

        ' Any matching row blocks the save and returns focus to the code field.
        If CInt(SObj) > 0 Then
            MsgBox("商品コードが重複しています。", _
                   MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextItemCD.Focus()
            Exit Function
        End If

        '２．禁則種別チェック（すでに商品コードとして使用されていない項目と重複していないか

        Dim arySyu(5) As String
        ' Six reserved fragments that a product code may not contain.
        arySyu(0) = "HYCDSYHBRF"    '前月負担上限金額
        arySyu(1) = "HYCDSYHLNC"    '前月負担上限管理額
        arySyu(2) = "HYCDSYHSPR"    '特定入所者の負担上限額
        arySyu(3) = "HYCDSYHDAY"    '既利用者負担上限額[日]
        arySyu(4) = "HYCDKNSDAY"
        arySyu(5) = "HYCDKNSMON"    '居宅算定利用者負担上限額

        For i As Integer = 0 To arySyu.Length - 1
            ' InStr from position 1 finds a fragment anywhere in the code, not only at the start.
            If InStr(1, GcTextItemCD.Text, arySyu(i)) > 0 Then
                MsgBox("この商品コードは使用できません。", _
                        MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcTextItemCD.Focus()
                Exit Function
            End If
        Next

        ' Reached only after every check has passed.
        Return True

    End Function

    '編集モード
    Private Enum EditType As Integer
        ''' <summary>
        ''' ADD and REFERENCE both insert, CORRECT updates, and OFF is browsing; the numeric values
        ''' are not stored anywhere.
        ''' </summary>
        ADD = 0
        REFERENCE = 1
        CORRECT = 2
        OFF = 3
    End Enum

End Class
