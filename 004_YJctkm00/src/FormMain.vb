' Maintains one master table of service codes and shows it in a grid with an edit panel. The table
' holds service-type rows, whose item code is '*', and detail rows with a 4-character item code.
' RadioSvcSyurui and RadioSvcSyousai choose which kind the grid lists. ItiranShow loads the grid,
' and selecting a row copies its cells and user data into the input controls. Add, Correct, Save
' and Cancel move the form through EditMode, Delete removes rows, and each database step opens and
' closes its own connection. Dates are stored as yyyyMMdd integers, and 99999999 marks a period
' with no end.
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Editors
Imports System.ComponentModel
Public Class FormMain

  Private Enum EditType
    ADD
    CORRECT
    OFF
  End Enum

  ''' <summary>
  ''' OFF means browsing. The Add and Correct buttons set ADD or CORRECT, and Save or Cancel return
  ''' it to OFF. FormClosing asks for confirmation unless the mode is OFF. ControlEnabled,
  ''' RiyoFutanSet and RadioRiyoFtnKbn_CheckedChanged read it to decide which inputs may be edited.
  ''' </summary>
  Dim EditMode As EditType = EditType.OFF           '編集モード
  ''' <summary>
  ''' Cleared around code that changes the combo, dates, radios or grid row, so their change
  ''' handlers do not query the database or reload the panel partway through. Each place that clears
  ''' it sets it back to True afterwards.
  ''' </summary>
  Dim EventFlg As Boolean = True                    'イベント処理制御フラグ（True：イベントが発生する）を定義
  ''' <summary>
  ''' The grid row that was selected when editing began. Cancel returns to it, and Save writes the
  ''' panel back into it; for ADD, Save replaces it with the index of the new last row. Only a value
  ''' above 0 is treated as a data row.
  ''' </summary>
  Dim SelectRowNo As Integer = 0
  ''' <summary>
  ''' Shared by every query in the form, but never held open between operations. Each method calls
  ''' OpenConnection and CloseConnection around its own SQL.
  ''' </summary>
  Private ComDB As New IxtaTix.ClassComDB()       'データベース操作クラスを参照

  ''' <summary>
  ''' Declaring ComEvent(9) gives ten elements, indexes 0 to 9, one for each input control bound in
  ''' Load.
  ''' </summary>
  Private ComEvent(9) As JaldeTro.ClassComEvent   'データ入力規制制御クラス
  '-------------------------------------------------------------------------------
  '   フォームロード時処理
  '-------------------------------------------------------------------------------
  Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    '-----------------------------------------------------------------------------
    Me.Text = "ゆう！ケア／支援費・請求　地域支援サービスマスタ"
    '-----------------------------------------------------------------------------
    LabelMode.Text = ""   '登録モードを初期化
    '-----------------------------------------------------------------------------
    ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")
    '-----------------------------------------------------------------------------
    For i As Integer = 0 To ComEvent.Length - 1
      ' Every element must exist before the BindControl calls below, so the loop covers all ten
      ' indexes first.
      ComEvent(i) = New JaldeTro.ClassComEvent
    Next
    ' Each input gets its own handler and colour. The two burden-kind radios use LightCoral, the
    ' colour a checked list-mode radio also gets, and all other inputs use SandyBrown.
    ComEvent(0).BindControl(ComboSvcSyurui, Color.SandyBrown)
    ComEvent(1).BindControl(GcTextSvcKoumoku, Color.SandyBrown)
    ComEvent(2).BindControl(GcDateFrom, Color.SandyBrown)
    ComEvent(3).BindControl(GcDateTo, Color.SandyBrown)
    ComEvent(4).BindControl(GcTextSvcName, Color.SandyBrown)
    ComEvent(5).BindControl(RadioTeiritu, Color.LightCoral)
    ComEvent(6).BindControl(RadioTeigaku, Color.LightCoral)
    ComEvent(7).BindControl(GcNumberKyufuRitu, Color.SandyBrown)
    ComEvent(8).BindControl(GcNumberSvcTani, Color.SandyBrown)
    ComEvent(9).BindControl(GcNumberRiyoFutan, Color.SandyBrown)
    '-----------------------------------------------------------------------------
    FGridMain.Rows(0).Height = 32
    ' The header row height of 32 leaves room for these captions, which are split over two lines
    ' with vbCrLf.
    FGridMain.Cols(6).Caption = "利用者" & vbCrLf & "負担区分"
    FGridMain.Cols(8).Caption = "利用者" & vbCrLf & "負担額"
    ' Columns 0, 1 and 3 are marked ascending, and Save later sorts columns 0 to 3 with
    ' UseColSort. Column 2 gets no sort flag here.
    FGridMain.Cols(0).Sort = SortFlags.Ascending
    FGridMain.Cols(1).Sort = SortFlags.Ascending
    FGridMain.Cols(3).Sort = SortFlags.Ascending
    '-----------------------------------------------------------------------------
    If Not Me.ItiranShow() Then   'Callサービス一覧表示
      Me.Close()
      Exit Sub
    End If
    '-----------------------------------------------------------------------------
    SvcSyuruiComboSet()      'Callサービス種類コンボセット処理
    ' Inputs stay read-only until Add or Correct enables them.
    Call ControlEnabled(False)  'Callコントロール操作処理
    '-----------------------------------------------------------------------------
    If FGridMain.Rows.Count > 1 Then
      ' Setting Row to -1 first makes the move to row 1 a real change. Without it,
      ' FGridMainBeforeRowColChange would exit because old and new rows match, and row 1's values
      ' would not reach the panel.
      FGridMain.Row = -1
      FGridMain.Row = 1
      ToolButtonEnabled(1)    'ボタン制御（変更、削除を押せる　他は押せない）
    Else
      ' With no data rows, the panel shows the defaults from ControlClear, and only Add is
      ' offered.
      Call ControlClear()     'Callコントロールクリア処理
      ToolButtonEnabled(2)    'ボタン制御（新規のみ押せる　他は押せない）
    End If
    '-----------------------------------------------------------------------------
    'メニューからのフォームサイズ
    '-----------------------------------------------------------------------------
    Dim cp As New DordaVo.ClassComProc
    ' The helper is used only for sizing and released straight away.
    cp.FormSizeInitialize(Me)
    cp = Nothing
    '-----------------------------------------------------------------------------
  End Sub
  '-------------------------------------------------------------------------------
  '   フォームクロージング時処理
  '-------------------------------------------------------------------------------
  Private Sub FormMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    '-----------------------------------------------------------------------------
    'フォームが閉じられる時に呼ばれるイベントプロシージャ
    '-----------------------------------------------------------------------------
    If EditMode <> EditType.OFF Then
      ' Only an active edit triggers the question. Answering Cancel sets e.Cancel, so the form
      ' stays open with the edit intact.
      Dim Ans As MsgBoxResult = MsgBox("現在編集中の内容は保存されません。" & vbCrLf & "終了してもよろしいですか？", _
                                       MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, _
                                       "ゆう！ケア")
      If Ans = MsgBoxResult.Cancel Then e.Cancel = True
    End If
  End Sub
  '-------------------------------------------------------------------------------
  '   フォームクローズ時処理
  '-------------------------------------------------------------------------------
  Private Sub FormMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    '-----------------------------------------------------------------------------
    'フォームがクローズされる時に呼ばれるイベントプロシージャ
    '-----------------------------------------------------------------------------
    ComDB = Nothing
    '-----------------------------------------------------------------------------
    For i As Integer = 0 To ComEvent.Length - 1
      ' Drops the references to the ten bound handlers when the form closes.
      ComEvent(i) = Nothing
    Next
  End Sub
  '-------------------------------------------------------------------------------
  '   対象ラジオチェック時処理（サービス種類・サ－ビス詳細）
  '-------------------------------------------------------------------------------
  Private Sub RadioService_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioSvcSyurui.CheckedChanged, RadioSvcSyousai.CheckedChanged
    '-----------------------------------------------------------------------------
    Dim radio As RadioButton = sender
    '-----------------------------------------------------------------------------
    If EventFlg = False Then Exit Sub
    ' Both radios raise this event on every switch. The one being unchecked only resets its colour
    ' to the grid's fixed-row colour, so the reload below runs once, for the newly checked radio.
    If radio.Checked = False Then
      radio.BackColor = FGridMain.Styles.Fixed.BackColor
      Exit Sub
    End If
    '-----------------------------------------------------------------------------
    radio.BackColor = Color.LightCoral
    ' Colour 192,255,255 marks disabled fields that still hold meaningful values in this list
    ' mode, and white marks unused ones. For type rows, the item code, units and amount are
    ' unused, and the rate counts only under fixed rate.
    If sender Is RadioSvcSyurui Then
      GcTextSvcKoumoku.DisabledBackColor = Color.White
      If RadioTeiritu.Checked Then
        GcNumberKyufuRitu.DisabledBackColor = Color.FromArgb(192, 255, 255)
      Else
        GcNumberKyufuRitu.DisabledBackColor = Color.White
      End If
      GcNumberSvcTani.DisabledBackColor = Color.White
      GcNumberRiyoFutan.DisabledBackColor = Color.White
    Else
      GcTextSvcKoumoku.DisabledBackColor = Color.FromArgb(192, 255, 255)
      GcNumberKyufuRitu.DisabledBackColor = Color.White
      GcNumberSvcTani.DisabledBackColor = Color.FromArgb(192, 255, 255)
      GcNumberRiyoFutan.DisabledBackColor = Color.FromArgb(192, 255, 255)
    End If
    '-----------------------------------------------------------------------------
    If Not Me.ItiranShow() Then Exit Sub    'Callサービス一覧表示
    ' The combo choices depend on the list mode: a fixed list for types, and the codes present in
    ' the table for details.
    SvcSyuruiComboSet()                     'Callサービス種類コンボセット処理
    ' Same selection logic as Load. The -1 then 1 sequence forces the first row into the panel.
    If FGridMain.Rows.Count > 1 Then
      FGridMain.Row = -1
      FGridMain.Row = 1
      ToolButtonEnabled(1)    'ボタン制御（変更、削除を押せる　他は押せない）
    Else
      Call ControlClear()     'Callコントロールクリア処理
      ToolButtonEnabled(2)    'ボタン制御（新規のみ押せる　他は押せない）
    End If
  End Sub
  '-------------------------------------------------------------------------------
  '   グリッド操作処理
  '-------------------------------------------------------------------------------
  Private Sub FGridMainBeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridMain.BeforeRowColChange
    '-----------------------------------------------------------------------------
    '行が異動する時に呼ばれるイベントプロシージャー。
    '-----------------------------------------------------------------------------
    If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
    '-----------------------------------------------------------------------------
    If EventFlg = False Then Exit Sub         'イベント処理制御フラグ判断
    ' A row below 1 is either the header or the -1 used to deselect before reselecting, so neither
    ' loads the panel.
    If e.NewRange.r1 < 1 Then Exit Sub        '見出しのみは対象外
    ' With the flag off, the combo and date assignments do not each trigger SvcSyuruiNameShow and
    ' RiyoFutanSet. Those run once below, after the flag is restored.
    EventFlg = False
    '-----------------------------------------------------------------------------
    ComboSvcSyurui.SelectedIndex = -1
    ComboSvcSyurui.Text = FGridMain(e.NewRange.r1, 0).ToString()        'サービス種類コード
    ' User data in column 3 is the yyyyMMdd integer, and the format mask turns it into a date
    ' string. Example: 20240401 becomes "2024/04/01".
    GcDateFrom.Value = Format(CInt(FGridMain.GetUserData(e.NewRange.r1, 3)), "####/##/##")
    ' 99999999 is the open-end marker, so the end date control is left empty rather than given an
    ' impossible date.
    If FGridMain.GetUserData(e.NewRange.r1, 4) = 99999999 Then  '無期限のとき
      GcDateTo.Value = Nothing
    Else
      GcDateTo.Value = Format(CInt(FGridMain.GetUserData(e.NewRange.r1, 4)), "####/##/##")
    End If
    EventFlg = True
    '-----------------------------------------------------------------------------
    Call SvcSyuruiNameShow()
    GcTextSvcKoumoku.Text = FGridMain(e.NewRange.r1, 1).ToString()      'サービス項目コード
    GcTextSvcName.Text = FGridMain(e.NewRange.r1, 2).ToString()         'サービス名称
    ' User data in column 6 holds the stored FutanKbn: 1 for fixed rate, 2 for fixed amount.
    ' Detail rows are saved with 0, so for them RiyoFutanSet takes the burden kind from the
    ' covering type row. Checking a radio here raises RadioRiyoFtnKbn_CheckedChanged, because
    ' events are enabled.
    Select Case FGridMain.GetUserData(e.NewRange.r1, 6)
      Case 1
        RadioTeiritu.Checked = True       '1：定率
      Case 2
        RadioTeigaku.Checked = True       '2：定額
      Case Else
        Call RiyoFutanSet()
    End Select
    ' For detail rows, column 7 holds the rate ItiranShow or Save took from the covering type row,
    ' not a stored detail value.
    GcNumberKyufuRitu.Value = CInt(FGridMain(e.NewRange.r1, 7))           '給付率
    GcNumberSvcTani.Value = CInt(FGridMain(e.NewRange.r1, 5))             'サービス単位数
    GcNumberRiyoFutan.Value = CInt(FGridMain(e.NewRange.r1, 8))           '利用者負担額
  End Sub
  '-------------------------------------------------------------------------------
  ' サービス種類コンボ変更時処理
  '-------------------------------------------------------------------------------
  Private Sub ComboSvcSyurui_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboSvcSyurui.SelectedIndexChanged
    '-----------------------------------------------------------------------------
    If EventFlg = False Then Exit Sub
    ' A negative index means nothing is selected, for example while the combo is being cleared and
    ' refilled, so no lookup is made.
    If ComboSvcSyurui.SelectedIndex < 0 Then Exit Sub
    '-----------------------------------------------------------------------------
    SvcSyuruiNameShow()     'Callサービス種類名称表示処理
    If RadioSvcSyousai.Checked Then
      Call RiyoFutanSet()   'Call利用者負担額情報の設定処理
    End If
  End Sub
  '-------------------------------------------------------------------------------
  '   日付処理：有効開始日
  '-------------------------------------------------------------------------------
  Private Sub GcDateFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateFrom.ValueChanged
    '-----------------------------------------------------------------------------
    If EventFlg = False Then Exit Sub
    ' A new start date can change which type row overlaps the period, so the same lookups are
    ' repeated.
    If ComboSvcSyurui.SelectedIndex < 0 Then Exit Sub
    '-----------------------------------------------------------------------------
    SvcSyuruiNameShow()     'Callサービス種類名称表示処理
    If RadioSvcSyousai.Checked Then
      Call RiyoFutanSet()   'Call利用者負担額情報の設定処理
    End If
  End Sub
  '-------------------------------------------------------------------------------
  '   日付処理：有効終了日
  '-------------------------------------------------------------------------------
  Private Sub GcDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GcDateTo.Validating
    '-----------------------------------------------------------------------------
    'ヌル発生（DEL）されて正しい日付範囲外になった場合、ヌル値で設定する
    '-----------------------------------------------------------------------------
    If Not GcDateTo.Value.HasValue Then
      GcDateTo.Value = Nothing
    End If
  End Sub
  Private Sub GcDateTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateTo.ValueChanged
    '-----------------------------------------------------------------------------
    If EventFlg = False Then Exit Sub
    ' Same as for the start date. A changed or cleared end date shifts the overlap window used by
    ' the lookups.
    If ComboSvcSyurui.SelectedIndex < 0 Then Exit Sub
    '-----------------------------------------------------------------------------
    SvcSyuruiNameShow()     'Callサービス種類名称表示処理
    If RadioSvcSyousai.Checked Then
      Call RiyoFutanSet()   'Call利用者負担額情報の設定処理
    End If
  End Sub
  '-------------------------------------------------------------------------------
  '   対象ラジオチェック時処理（給付率・定額）
  '-------------------------------------------------------------------------------
  Private Sub RadioRiyoFtnKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioTeiritu.CheckedChanged, RadioTeigaku.CheckedChanged
    '-----------------------------------------------------------------------------
    If EventFlg = False Then Exit Sub
    '-----------------------------------------------------------------------------
    If sender Is RadioTeiritu Then
      ' Only the newly checked radio acts; the event from the radio being unchecked exits here.
      If Not RadioTeiritu.Checked Then Exit Sub
      GcNumberKyufuRitu.DisabledBackColor = Color.FromArgb(192, 255, 255)
      ' The rate is editable only during an edit. While browsing it stays disabled but keeps the
      ' colour showing it holds a value.
      GcNumberKyufuRitu.Enabled = (EditMode <> EditType.OFF)
    Else
      If Not RadioTeigaku.Checked Then Exit Sub
      GcNumberKyufuRitu.DisabledBackColor = Color.White
      ' Under fixed amount the rate is not used. The field is disabled even while editing, and
      ' Save stores 0 for the rate.
      GcNumberKyufuRitu.Enabled = False
    End If
  End Sub
  '-------------------------------------------------------------------------------
  ' 給付率変更時処理（100超え制御）
  '-------------------------------------------------------------------------------
  Private Sub GcNumberKyufuRitu_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcNumberKyufuRitu.ValueChanged
    '-----------------------------------------------------------------------------
    If GcNumberKyufuRitu.Value > 100 Then GcNumberKyufuRitu.Value = 100
  End Sub
  '-------------------------------------------------------------------------------
  '   作成ボタンクリック
  '-------------------------------------------------------------------------------
  Private Sub TButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAdd.Click
    '-----------------------------------------------------------------------------
    LabelMode.Text = "新規"
    ' EditMode must be ADD before ControlEnabled runs, because the type code combo and item code
    ' box are enabled only when adding.
    EditMode = EditType.ADD

    ' Locking the list radios and the grid stops a list switch or row change from overwriting the
    ' panel during the edit.
    RadioSvcSyurui.Enabled = False
    RadioSvcSyousai.Enabled = False
    FGridMain.Enabled = False
    ' Kept so Cancel can return to this row.
    SelectRowNo = FGridMain.Row  '（何行目が選択されているか記憶させる）
    ' Deselects the grid so the cleared panel belongs to no row. FGridMainBeforeRowColChange
    ' ignores rows below 1, so this does not reload the panel.
    FGridMain.Row = -1
    ' ControlClear sets default dates first. In detail mode, the RiyoFutanSet call inside
    ' ControlEnabled then looks up the burden kind for those dates.
    Call ControlClear()         'Callコントロールクリア処理
    Call ControlEnabled(True)   'Callコントロール操作処理
    Call ToolButtonEnabled(3)   'ボタン制御（保存、取消のみ押せる　他は押せない）
    ComboSvcSyurui.Focus()
  End Sub
  '-------------------------------------------------------------------------------
  '   変更ボタンクリック
  '-------------------------------------------------------------------------------
  Private Sub TButtonCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCorrect.Click
    '-----------------------------------------------------------------------------
    LabelMode.Text = "変更"
    EditMode = EditType.CORRECT
    '-----------------------------------------------------------------------------
    If FGridMain.Rows.Count < 2 Then Exit Sub
    If FGridMain.Row < 1 Then Exit Sub
    '-----------------------------------------------------------------------------
    RadioSvcSyurui.Enabled = False
    RadioSvcSyousai.Enabled = False
    FGridMain.Enabled = False
    ' Save writes back into this row. InputCheck and Save's UPDATE read the original key from
    ' FGridMain.Row, which stays fixed because the grid is disabled.
    SelectRowNo = FGridMain.Row  '（何行目が選択されているか記憶させる）
    Call ControlEnabled(True)    'Callコントロール操作処理
    Call ToolButtonEnabled(3)    'ボタン制御（保存、取消のみ押せる　他は押せない）
    ' Focus starts at the start date, because the type code and item code are key fields that
    ' ControlEnabled keeps locked in CORRECT.
    GcDateFrom.Focus()
  End Sub
  '-------------------------------------------------------------------------------
  '   削除ボタンクリック
  '-------------------------------------------------------------------------------
  Private Sub TButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click
    '-----------------------------------------------------------------------------
    Dim SvcSyuruiCD As String
    Dim SvcSyousaiCD As String
    Dim FromDay As Integer
    Dim ToDay As Integer
    Dim Msg As String
    '-----------------------------------------------------------------------------
    If FGridMain.Rows.Count < 2 Then Exit Sub
    If FGridMain.Row < 1 Then Exit Sub
    '-----------------------------------------------------------------------------
    If RadioSvcSyurui.Checked Then
      Msg = "選択されたサービス種類と、その期間内の詳細コードをすべて削除します。" & vbCrLf & _
            "よろしいですか？"
    Else
      Msg = "選択されたサービス詳細を削除します。" & vbCrLf & _
            "よろしいですか？"
    End If
    Dim Ans As MsgBoxResult = MsgBox(Msg, _
                                     MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, _
                                     "ゆう！ケア")
    If Ans = MsgBoxResult.Cancel Then Exit Sub
    '-----------------------------------------------------------------------------
    SvcSyuruiCD = FGridMain(FGridMain.Row, 0).ToString              'サービス種類コード
    SvcSyousaiCD = FGridMain(FGridMain.Row, 1).ToString              'サービス項目コード
    FromDay = CInt(FGridMain.GetUserData(FGridMain.Row, 3))         '有効期間(開始)
    ToDay = CInt(FGridMain.GetUserData(FGridMain.Row, 4))           '有効期間(終了)
    '-----------------------------------------------------------------------------
    If Not ComDB.OpenConnection Then Exit Sub
    ComDB.BeginTransaction()
    '-----------------------------------------------------------------------------
    Dim RetValB As Boolean = True
    Dim SQLStr As String = ""
    '-----------------------------------------------------------------------------
    If RadioSvcSyurui.Checked Then
      ' The first delete removes detail rows of this type whose whole period lies inside the type
      ' row's period. Example: for a type row 20240401–99999999, a detail 20240501–20250331 is
      ' removed, but a detail from 20240301 is kept because its FromDay is earlier.
      SQLStr = "DELETE FROM T062_ChiikiSvcCD"
      SQLStr &= " WHERE ShicyousonCD = '000000'"
      SQLStr &= " AND SvcSyuruiCD = '" & SvcSyuruiCD & "'"
      SQLStr &= " AND SvcNxCD <> '*'"
      SQLStr &= " AND FromDay >= " & FromDay
      SQLStr &= " AND ToDay <= " & ToDay
      RetValB = ComDB.ExecuteSQL(SQLStr, False)
      ' The statement for the type row itself is prepared only if the detail delete succeeded. It
      ' is matched by type code, '*' and start date, and executed at the shared call below.
      If RetValB Then
        SQLStr = "DELETE FROM T062_ChiikiSvcCD"
        SQLStr &= " WHERE ShicyousonCD = '000000'"
        SQLStr &= " AND SvcSyuruiCD = '" & SvcSyuruiCD & "'"
        SQLStr &= " AND SvcNxCD = '*'"
        SQLStr &= " AND FromDay = " & FromDay
      End If
    Else
      ' In detail mode, exactly one row is targeted, by type code, item code and start date.
      SQLStr = "DELETE FROM T062_ChiikiSvcCD"
      SQLStr &= " WHERE ShicyousonCD = '000000'"
      SQLStr &= " AND SvcSyuruiCD = '" & SvcSyuruiCD & "'"
      SQLStr &= " AND SvcNxCD = '" & SvcSyousaiCD & "'"
      SQLStr &= " AND FromDay = " & FromDay
    End If
    ' Executes the last prepared statement. In detail mode, RetValB still holds its initial True.
    If RetValB Then RetValB = ComDB.ExecuteSQL(SQLStr, False)
    '-----------------------------------------------------------------------------
    If RetValB Then
      ComDB.Commit()
    Else
      ComDB.RollBack()
    End If
    '-----------------------------------------------------------------------------
    ComDB.EndTransaction()
    ComDB.CloseConnection()
    '-----------------------------------------------------------------------------
    If RetValB = False Then Exit Sub
    '-----------------------------------------------------------------------------
    Dim SelectIndex As Integer = FGridMain.Row
    ' With events off, the row change caused by RemoveItem does not load the panel. The -1 and
    ' reselect below then load it once.
    EventFlg = False
    FGridMain.RemoveItem(SelectIndex)

    EventFlg = True
    ' Reselecting the same index shows the row that followed the deleted one. If the last row was
    ' deleted, the new last row is chosen instead. Example: with Count 5 and row 4 deleted, Count
    ' becomes 4, which is not above 4, so row 3 is selected.
    If FGridMain.Rows.Count > 1 Then
      FGridMain.Row = -1
      If FGridMain.Rows.Count > SelectIndex Then
        FGridMain.Row = SelectIndex
      Else
        FGridMain.Row = FGridMain.Rows.Count - 1
      End If
    Else
      Call ControlClear()     'Callコントロールクリア処理
      ToolButtonEnabled(2)    'ボタン制御（新規のみ押せる　他は押せない）
    End If
    MsgBox("サービス情報を削除しました。", MsgBoxStyle.Information, "ゆう！ケア")
    '-----------------------------------------------------------------------------
  End Sub
  '-------------------------------------------------------------------------------
  '   取消ボタンクリック
  '-------------------------------------------------------------------------------
  Private Sub TButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click
    '-----------------------------------------------------------------------------
    Dim Ans As MsgBoxResult = MsgBox("現在編集中の内容を取り消します。" & vbCrLf & _
                                     "よろしいですか？", _
                                     MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, _
                                     "ゆう！ケア")
    ' Answering Cancel keeps the edit.
    If Ans = MsgBoxResult.Cancel Then Exit Sub
    '-----------------------------------------------------------------------------
    LabelMode.Text = ""             '登録モードを初期化
    EditMode = EditType.OFF
    ' Deselecting and then reselecting the remembered row reloads its stored values, which
    ' discards whatever was typed into the panel.
    FGridMain.Row = -1
    ' SelectRowNo is not above 0 when Add began with no data row selected. In that case the panel
    ' returns to defaults and only Add is offered.
    If SelectRowNo > 0 Then
      FGridMain.Row = SelectRowNo
      ToolButtonEnabled(1)          'ボタン制御（変更、削除を押せる　他は押せない）
    Else
      Call ControlClear()           'Callコントロールクリア処理
      ToolButtonEnabled(2)          'ボタン制御（新規のみ押せる　他は押せない）
    End If
    RadioSvcSyurui.Enabled = True
    RadioSvcSyousai.Enabled = True
    FGridMain.Enabled = True
    ' Runs after EditMode is OFF, so the key fields are disabled. In detail mode, the RiyoFutanSet
    ' call inside it also disables the amount field.
    Call ControlEnabled(False)      'Callコントロール操作処理
  End Sub
  '-------------------------------------------------------------------------------
  '   保存ボタンクリック
  '-------------------------------------------------------------------------------
  Private Sub TButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonSave.Click
    '-----------------------------------------------------------------------------
    Dim SQLStr As String
    Dim SvcSyousaiCD As String
    Dim FutanKbn As Integer
    Dim KyufuRitu As Integer
    Dim RiyoFutanGaku As Integer
    '-----------------------------------------------------------------------------
    '1.入力チェック
    '-----------------------------------------------------------------------------
    If Not InputCheck() Then Exit Sub

    Dim Msg As String
    If RadioSvcSyurui.Checked Then
      Msg = "サービス種類情報を保存します。" & vbCrLf & _
            "よろしいですか？"
    Else
      Msg = "サービス詳細情報を保存します。" & vbCrLf & _
            "よろしいですか？"
    End If
    Dim Ans As MsgBoxResult = MsgBox(Msg, _
                                     MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, _
                                     "ゆう！ケア")
    If Ans = MsgBoxResult.Cancel Then Exit Sub
    '-----------------------------------------------------------------------------
    SvcSyousaiCD = IIf(RadioSvcSyurui.Checked, "*", GcTextSvcKoumoku.Text)
    '-----------------------------------------------------------------------------
    FutanKbn = 0
    KyufuRitu = 0
    RiyoFutanGaku = 0
    If RadioSvcSyurui.Checked Then
      If RadioTeiritu.Checked Then
        FutanKbn = 1
        KyufuRitu = GcNumberKyufuRitu.Value
      Else
        FutanKbn = 2
      End If
    Else
      If RadioTeiritu.Checked Then
        ' Under fixed rate, a detail amount is stored as 0, and the field is reset to show the
        ' same value.
        GcNumberRiyoFutan.Value = 0
      Else
        RiyoFutanGaku = GcNumberRiyoFutan.Value
      End If
    End If
    '-----------------------------------------------------------------------------
    If Not ComDB.OpenConnection Then Exit Sub
    '-----------------------------------------------------------------------------
    '整合性を取るためトランザクションを使用する
    '-----------------------------------------------------------------------------
    ComDB.BeginTransaction()
    '-----------------------------------------------------------------------------
    Dim RetValB As Boolean = True
    SQLStr = ""
    Dim cp As New DordaVo.ClassComProc()
    '-----------------------------------------------------------------------------
    If EditMode = EditType.ADD Then                     '新規
      '-----------------------------------------------------------------------------
      SQLStr = "INSERT INTO T062_ChiikiSvcCD ("
      SQLStr &= " ShicyousonCD,SvcSyuruiCD,SvcNxCD,FromDay,ToDay,SvcMei,Tanisuu,FutanKbn,KyufuRitu,FutanGaku"
      SQLStr = SQLStr & " ) VALUES ("
      SQLStr = SQLStr & " '000000'"                                                                '市町村コード（固定値）
      SQLStr = SQLStr & ",'" & ComboSvcSyurui.Text & "'"                                           'サービス種類コード（コンボ）
      SQLStr = SQLStr & ",'" & SvcSyousaiCD & "'"                                                  'サービス項目コード（項目タブ:入力チェック）
      ' Dates are written as yyyyMMdd integers, with 99999999 for an open end. ItiranShow and the
      ' overlap queries compare these values as numbers.
      SQLStr = SQLStr & "," & Format(GcDateFrom.Value, "yyyyMMdd")                                 '有効期間(開始)
      SQLStr = SQLStr & "," & IIf(Not GcDateTo.Value.HasValue, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))  '有効期間(終了)(無期限のとき99999999)
      ' The name goes through both cp helpers before it is placed in the SQL text.
      SQLStr = SQLStr & "," & cp.SQLEditBlankToNULL(cp.RemoveSQLErrString(GcTextSvcName.Text))     'サービス名称
      SQLStr = SQLStr & "," & GcNumberSvcTani.Value                                                'サービス単位数
      SQLStr = SQLStr & "," & FutanKbn                                                             '利用者負担区分(定率-1,定額-2 )
      SQLStr = SQLStr & "," & KyufuRitu                                                            '給付率
      SQLStr = SQLStr & "," & RiyoFutanGaku                                                        '利用者負担額
      SQLStr = SQLStr & ")"
      RetValB = ComDB.ExecuteSQL(SQLStr, False)
    Else                                               '既存
      '-----------------------------------------------------------------------------
      SQLStr = "UPDATE T062_ChiikiSvcCD SET"
      SQLStr = SQLStr & " FromDay = " & Format(GcDateFrom.Value, "yyyyMMdd")                                   '有効期間(開始)
      SQLStr = SQLStr & ",ToDay = " & IIf(Not GcDateTo.Value.HasValue, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))    '有効期間(終了)(無期限のとき99999999)
      SQLStr = SQLStr & ",SvcMei = " & cp.SQLEditBlankToNULL(cp.RemoveSQLErrString(GcTextSvcName.Text))       'サービス名称
      SQLStr = SQLStr & ",Tanisuu = " & GcNumberSvcTani.Value                                                  'サービス単位数
      SQLStr = SQLStr & ",FutanKbn = " & FutanKbn                                                              '利用者負担区分
      SQLStr = SQLStr & ",KyufuRitu = " & KyufuRitu                                                            '給付率
      SQLStr = SQLStr & ",FutanGaku = " & RiyoFutanGaku                                                        '利用者負担額
      SQLStr = SQLStr & " WHERE ShicyousonCD = '000000'"                                                       '市町村コード（固定値）
      SQLStr = SQLStr & " AND SvcSyuruiCD = '" & ComboSvcSyurui.Text & "'"                                     'サービス種類コード（コンボ）
      SQLStr = SQLStr & " AND SvcNxCD = '" & SvcSyousaiCD & "'"                                                'サービス項目コード（項目タブ:入力チェック）
      SQLStr = SQLStr & " AND FromDay = " & FGridMain.GetUserData(FGridMain.Row, 3)                            '選択中のキー（グリッド内開始日）
      RetValB = ComDB.ExecuteSQL(SQLStr, False)
      '-----------------------------------------------------------------------------
      '定率の場合
      If RetValB AndAlso RadioTeiritu.Checked Then
        SQLStr = "UPDATE T062_ChiikiSvcCD SET"
        SQLStr = SQLStr & " FutanGaku = 0"                                                                       '利用者負担額
        SQLStr = SQLStr & " WHERE ShicyousonCD = '000000'"                                                       '市町村コード（固定値）
        SQLStr = SQLStr & " AND SvcSyuruiCD = '" & ComboSvcSyurui.Text & "'"                                     'サービス種類コード（コンボ）
        SQLStr = SQLStr & " AND SvcNxCD <> '*'"
        SQLStr = SQLStr & " AND FromDay >= " & FGridMain.GetUserData(FGridMain.Row, 3)                           '選択中のキー（グリッド内開始日）
        SQLStr = SQLStr & " AND ToDay <= " & FGridMain.GetUserData(FGridMain.Row, 4)                             '選択中のキー（グリッド内終了日）
        RetValB = ComDB.ExecuteSQL(SQLStr, False)
      End If
    End If
    cp = Nothing
    '-----------------------------------------------------------------------------
    If RetValB Then
      ComDB.Commit()
    Else
      ComDB.RollBack()
    End If
    ComDB.EndTransaction()
    ComDB.CloseConnection()
    ' On failure the form stays in edit mode, so the user can correct the input and save again.
    If RetValB = False Then Exit Sub 'エラーの場合
    '-----------------------------------------------------------------------------
    '3.画面表示
    '-----------------------------------------------------------------------------
    If EditMode = EditType.ADD Then               '新規
      ' A new row is appended at the end, filled in below, and sorted into place afterwards.
      FGridMain.Rows.Add()
      SelectRowNo = FGridMain.Rows.Count - 1
    End If
    FGridMain(SelectRowNo, 0) = ComboSvcSyurui.Text
    FGridMain(SelectRowNo, 1) = GcTextSvcKoumoku.Text
    FGridMain(SelectRowNo, 2) = GcTextSvcName.Text
    FGridMain(SelectRowNo, 3) = GcDateFrom.Text
    ' The user data must be updated along with the displayed text, because later updates, deletes
    ' and InputCheck read the stored key from it.
    FGridMain.SetUserData(SelectRowNo, 3, Format(GcDateFrom.Value, "yyyyMMdd"))
    ' The display shows "無期限" for an open end, while the user data keeps the 99999999 marker that
    ' the queries compare.
    FGridMain(SelectRowNo, 4) = IIf(Not GcDateTo.Value.HasValue, "無期限", GcDateTo.Text)
    If Not GcDateTo.Value.HasValue Then
      FGridMain.SetUserData(SelectRowNo, 4, 99999999)
    Else
      FGridMain.SetUserData(SelectRowNo, 4, Format(GcDateTo.Value, "yyyyMMdd"))
    End If
    ' In type mode, units and amount are blank, as ItiranShow shows them.
    FGridMain(SelectRowNo, 5) = IIf(RadioSvcSyurui.Checked, "", GcNumberSvcTani.Value)
    ' Detail rows have FutanKbn 0. Their label comes from the radio that RiyoFutanSet set from the
    ' covering type row.
    Select Case FutanKbn
      Case 1
        FGridMain(SelectRowNo, 6) = "定率"          '1：定率
      Case 2
        FGridMain(SelectRowNo, 6) = "定額"          '2：定額
      Case Else
        If RadioTeiritu.Checked Then
          FGridMain(SelectRowNo, 6) = "定率"          '1：定率
        Else
          FGridMain(SelectRowNo, 6) = "定額"          '2：定額
        End If
    End Select
    ' Storing 0 for details makes later row selections call RiyoFutanSet rather than set a radio
    ' directly.
    FGridMain.SetUserData(SelectRowNo, 6, FutanKbn)
    ' Type rows show the rate just stored, which is 0 for fixed amount. Detail rows show the rate
    ' looked up from their covering type.
    If (FutanKbn = 1) Or (FutanKbn = 2) Then
      FGridMain(SelectRowNo, 7) = KyufuRitu
    Else
      FGridMain(SelectRowNo, 7) = GcNumberKyufuRitu.Value
    End If
    FGridMain(SelectRowNo, 8) = IIf(RadioSvcSyurui.Checked, "", RiyoFutanGaku)

    ' With events off, selecting and sorting the new row does not reload the panel. The sort uses
    ' the flags set on the columns in Load.
    If EditMode = EditType.ADD Then
      EventFlg = False
      FGridMain.Row = SelectRowNo
      FGridMain.Sort(SortFlags.UseColSort, 0, 3)
      EventFlg = True
    End If
    '-----------------------------------------------------------------------------
    LabelMode.Text = ""                       '登録モードを初期化
    EditMode = EditType.OFF
    RadioSvcSyurui.Enabled = True
    RadioSvcSyousai.Enabled = True
    FGridMain.Enabled = True
    '-----------------------------------------------------------------------------
    ToolButtonEnabled(1)      'ボタン制御（変更、削除を押せる　他は押せない）
    Call ControlEnabled(False)            'Callコントロール操作処理
    If RadioSvcSyurui.Checked Then
      Msg = "サービス種類情報を保存しました。"
    Else
      Msg = "サービス詳細情報を保存しました。"
    End If
    MsgBox(Msg, MsgBoxStyle.Information, "ゆう！ケア")
  End Sub
  '-------------------------------------------------------------------------------
  '   終了ボタンクリック
  '-------------------------------------------------------------------------------
  Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
    '-----------------------------------------------------------------------------
    Me.Close()
  End Sub
  '-------------------------------------------------------------------------------
  '   サービス一覧表示処理
  '-------------------------------------------------------------------------------
  Private Function ItiranShow() As Boolean
    '-----------------------------------------------------------------------------
    Dim RetBool As Boolean = False
    Dim Reader As OleDb.OleDbDataReader
    Dim SQLStr As String
    ' Keeps only the header row. This happens before connecting, so a failed load leaves an empty
    ' list.
    FGridMain.Rows.Count = 1
    '-----------------------------------------------------------------------------
    If Not ComDB.OpenConnection() Then Return False
    '-----------------------------------------------------------------------------
    SQLStr = "SELECT * FROM T062_ChiikiSvcCD"
    SQLStr &= " WHERE ShicyousonCD = '000000'"
    If RadioSvcSyurui.Checked = True Then
      SQLStr &= " AND SvcNxCD = '*'"
    Else
      SQLStr &= " AND SvcNxCD <> '*'"
    End If
    SQLStr &= " ORDER BY SvcSyuruiCD,SvcNxCD,FromDay"
    Reader = Nothing
    If ComDB.OpenReader(Reader, SQLStr) Then
      '-----------------------------------------------------------------------------
      Dim RowNo As Integer = 0
      ' With events off, adding rows does not trigger panel loads while the grid is being filled.
      EventFlg = False
      '-----------------------------------------------------------------------------
      Dim cp As New DordaVo.ClassComProc()
      '-----------------------------------------------------------------------------
      While Reader.Read()
        FGridMain.Rows.Add()
        RowNo = FGridMain.Rows.Count - 1
        '-----------------------------------------------------------------------------
        Dim FutanKbnName As String = ""
        Dim FutanKbnCode As Integer = 0
        Dim KyufuRitu As Integer = 0
        Dim RiyoFutanGaku As Integer = 0
        ' Type rows store 1 or 2 and carry their own rate and amount. Any other value marks a
        ' detail row, whose kind and rate come from a type row.
        Select Case Reader("FutanKbn")
          Case 1
            FutanKbnName = "定率"
            FutanKbnCode = Reader("FutanKbn")
            KyufuRitu = Reader("KyufuRitu")
            RiyoFutanGaku = Reader("FutanGaku")
          Case 2
            FutanKbnName = "定額"
            FutanKbnCode = Reader("FutanKbn")
            KyufuRitu = Reader("KyufuRitu")
            RiyoFutanGaku = Reader("FutanGaku")
          Case Else
            '-----------------------------------------------------------------------------
            FutanKbnCode = Reader("FutanKbn")
            RiyoFutanGaku = Reader("FutanGaku")
            '-----------------------------------------------------------------------------
            SQLStr = "SELECT FutanKbn,KyufuRitu FROM T062_ChiikiSvcCD"
            SQLStr &= " WHERE ShicyousonCD = '000000'"
            SQLStr &= " AND SvcSyuruiCD = '" & Reader("SvcSyuruiCD").ToString & "'"
            SQLStr &= " AND SvcNxCD = '*'"
            SQLStr &= " AND FromDay <= " & Reader("ToDay")
            SQLStr &= " AND ToDay >= " & Reader("FromDay")
            SQLStr &= " ORDER BY FromDay DESC"
            '-----------------------------------------------------------------------------
            Dim Reader1 As OleDb.OleDbDataReader = Nothing
            If ComDB.OpenReader(Reader1, SQLStr) Then
              If Reader1.Read Then
                ' If no type row overlaps, the name stays blank and the rate stays 0.
                FutanKbnName = IIf(Reader1("FutanKbn") = 1, "定率", "定額")
                ' A fixed-amount type shows a rate of 0.
                KyufuRitu = IIf(Reader1("FutanKbn") = 1, Reader1("KyufuRitu"), 0)
              End If
              Reader1.Close()
            End If
            '-----------------------------------------------------------------------------
        End Select
        '-----------------------------------------------------------------------------
        FGridMain(RowNo, 0) = Reader("SvcSyuruiCD").ToString
        ' Type rows show a blank item code instead of '*'.
        FGridMain(RowNo, 1) = IIf(RadioSvcSyurui.Checked, "", Reader("SvcNxCD").ToString)
        FGridMain(RowNo, 2) = Reader("SvcMei").ToString
        ' Column 3 shows the date formatted by cp. The raw integer goes into user data for use as
        ' a key.
        FGridMain(RowNo, 3) = cp.LongDateToString(Reader("FromDay"), DordaVo.ClassComProc.DateFormat.Slash, True, False)
        FGridMain.SetUserData(RowNo, 3, Reader("FromDay"))
        FGridMain(RowNo, 4) = cp.LongDateToString(Reader("ToDay"), DordaVo.ClassComProc.DateFormat.Slash, True, False)
        FGridMain.SetUserData(RowNo, 4, Reader("ToDay"))
        ' In type mode, units and amount are blank, because they are unused there.
        FGridMain(RowNo, 5) = IIf(RadioSvcSyurui.Checked, "", Reader("Tanisuu"))
        FGridMain(RowNo, 6) = FutanKbnName
        FGridMain.SetUserData(RowNo, 6, FutanKbnCode)
        FGridMain(RowNo, 7) = KyufuRitu
        FGridMain(RowNo, 8) = IIf(RadioSvcSyurui.Checked, "", RiyoFutanGaku)
        '-----------------------------------------------------------------------------
      End While
      cp = Nothing
      ' The flag is restored inside the success branch, the only place it was cleared.
      EventFlg = True
      Reader.Close()
      '-----------------------------------------------------------------------------
      RetBool = True
    End If
    ' The connection is closed on both paths. The result is False when the reader could not be
    ' opened.
    ComDB.CloseConnection()
    Return RetBool
  End Function
  '-------------------------------------------------------------------------------
  '   コントロールクリア処理
  '-------------------------------------------------------------------------------
  Private Sub ControlClear()
    '-----------------------------------------------------------------------------
    SvcSyuruiComboSet()       'サービス種類コンボセット処理
    Call SvcSyuruiNameShow()  'サービス種類名称表示処理
    GcTextSvcKoumoku.Text = ""              'サービス項目コード
    ' The start date defaults to the first day of the current month, and the end is left open.
    GcDateFrom.Value = Now.ToString("yyyy/MM/01")
    GcDateTo.Value = Nothing
    GcTextSvcName.Text = ""
    ' A new type row defaults to fixed rate at 90. In detail mode, the burden kind comes from the
    ' type row covering the default dates.
    If RadioSvcSyurui.Checked Then
      RadioTeiritu.Checked = True           '1：定率
      GcNumberKyufuRitu.Value = 90          '給付率
    Else
      Call RiyoFutanSet()  '利用者負担額情報の設定処理
    End If
    ' Units and amount reset to 0 in both modes.
    GcNumberSvcTani.Value = 0               'サービス単位数
    GcNumberRiyoFutan.Value = 0             '利用者負担額
  End Sub
  '-------------------------------------------------------------------------------
  '   コントロール操作処理
  '-------------------------------------------------------------------------------
  Private Sub ControlEnabled(ByVal BoolValue As Boolean)
    '-----------------------------------------------------------------------------
    If RadioSvcSyurui.Checked Then
      ' The type code is editable only when adding, because in CORRECT it is part of the key used
      ' by the UPDATE.
      ComboSvcSyurui.Enabled = BoolValue And EditMode = EditType.ADD      'サービス種類コンボ
      GcTextSvcKoumoku.Enabled = False
      GcDateFrom.Enabled = BoolValue                                      '有効開始日
      GcDateTo.Enabled = BoolValue                                        '有効終了日
      GcTextSvcName.Enabled = BoolValue                                   'サービス名称
      RadioTeiritu.Enabled = BoolValue                                    'ラジオボタン定率
      RadioTeigaku.Enabled = BoolValue                                    'ラジオボタン定額
      ' The rate is editable only under fixed rate.
      GcNumberKyufuRitu.Enabled = BoolValue And RadioTeiritu.Checked      '給付率
      ' Units and amount are unused on type rows, so they stay disabled.
      GcNumberSvcTani.Enabled = False                                     'サービス単位数
      GcNumberRiyoFutan.Enabled = False                                   '利用者負担額
    Else
      ComboSvcSyurui.Enabled = BoolValue And EditMode = EditType.ADD                    'サービス種類コンボ
      ' The item code is also part of the key, so it too is editable only when adding.
      GcTextSvcKoumoku.Enabled = BoolValue And EditMode = EditType.ADD                  'サービスコード
      GcDateFrom.Enabled = BoolValue                                                    '有効開始日
      GcDateTo.Enabled = BoolValue                                                      '有効終了日
      GcTextSvcName.Enabled = BoolValue                                                 'サービス名称
      GcNumberSvcTani.Enabled = BoolValue                                               'サービス単位数
      ' In detail mode the burden radios are never enabled. RiyoFutanSet sets them from the
      ' covering type row and decides whether the amount may be edited.
      Call RiyoFutanSet()  '利用者負担額情報の設定処理
    End If
  End Sub
  '-------------------------------------------------------------------------------
  ' ボタン制御処理
  ' 0：未定義で全て押せない
  ' 1: 変更、削除を押せる　他は押せない
  ' 2:  新規のみ押せる　他は押せない
  ' 3: 保存、取消のみ押せる　他は押せない
  '-------------------------------------------------------------------------------
  Private Sub ToolButtonEnabled(Optional ByVal Pattern As Integer = 0)
    '-----------------------------------------------------------------------------
    Select Case Pattern
      Case 1
        TButtonAdd.Enabled = True
        TButtonCorrect.Enabled = True
        TButtonDelete.Enabled = True
        TButtonSave.Enabled = False
        TButtonCancel.Enabled = False
        TButtonEnd.Enabled = True
      Case 2
        TButtonAdd.Enabled = True
        TButtonCorrect.Enabled = False
        TButtonDelete.Enabled = False
        TButtonSave.Enabled = False
        TButtonCancel.Enabled = False
        TButtonEnd.Enabled = True
      Case 3
        TButtonAdd.Enabled = False
        TButtonCorrect.Enabled = False
        TButtonDelete.Enabled = False
        TButtonSave.Enabled = True
        TButtonCancel.Enabled = True
        TButtonEnd.Enabled = False
      Case Else
        TButtonAdd.Enabled = False
        TButtonCorrect.Enabled = False
        TButtonDelete.Enabled = False
        TButtonSave.Enabled = False
        TButtonCancel.Enabled = False
        TButtonEnd.Enabled = True
    End Select
  End Sub
  '-------------------------------------------------------------------------------
  ' サービス種類コンボセット処理
  '-------------------------------------------------------------------------------
  Private Sub SvcSyuruiComboSet()
    '-----------------------------------------------------------------------------
    ComboSvcSyurui.Items.Clear()
    If RadioSvcSyurui.Checked Then
      '-----------------------------------------------------------------------------
      With ComboSvcSyurui.Items
        .Add("01")
        .Add("02")
        .Add("03")
        .Add("04")
        .Add("05")
      End With
    Else
      ' If the connection cannot be opened, the method returns before a selection is made, leaving
      ' the combo empty.
      If Not ComDB.OpenConnection() Then Exit Sub
      Dim SQLStr As String = "SELECT DISTINCT SvcSyuruiCD FROM T062_ChiikiSvcCD"
      SQLStr &= " WHERE ShicyousonCD = '000000'"
      SQLStr &= " AND SvcNxCD = '*'"
      SQLStr &= " ORDER BY SvcSyuruiCD"
      Dim Reader As OleDb.OleDbDataReader = Nothing
      If ComDB.OpenReader(Reader, SQLStr) Then
        While Reader.Read
          ComboSvcSyurui.Items.Add(Reader("SvcSyuruiCD").ToString)
        End While
        Reader.Close()
      End If
      ComDB.CloseConnection()
    End If
    ' With events off, selecting the first item does not run the name and burden lookups. Callers
    ' run them themselves when needed.
    EventFlg = False
    If ComboSvcSyurui.Items.Count = 0 Then
      ComboSvcSyurui.SelectedIndex = -1
    Else
      ComboSvcSyurui.SelectedIndex = 0
    End If
    EventFlg = True
  End Sub
  '-------------------------------------------------------------------------------
  ' サービス種類名称表示処理
  '-------------------------------------------------------------------------------
  Private Sub SvcSyuruiNameShow()
    '-----------------------------------------------------------------------------
    LabelSvcSyurui.Text = ""
    If RadioSvcSyousai.Checked Then
      '-----------------------------------------------------------------------------
      If Not ComDB.OpenConnection() Then Exit Sub
      ' A missing start counts as 0 and a missing end as 99999999, so the overlap test below still
      ' works.
      Dim FromDay As Integer = IIf(Not GcDateFrom.Value.HasValue, 0, Format(GcDateFrom.Value, "yyyyMMdd"))
      Dim ToDay As Integer = IIf(Not GcDateTo.Value.HasValue, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
      Dim SQLStr As String = "SELECT SvcMei FROM T062_ChiikiSvcCD"
      SQLStr &= " WHERE ShicyousonCD = '000000'"
      SQLStr &= " AND SvcSyuruiCD = '" & ComboSvcSyurui.Text & "'"
      SQLStr &= " AND SvcNxCD = '*'"
      ' A row overlaps the entered period when its FromDay is not after the entered end and its
      ' ToDay is not before the entered start. Example: entry 20240601–open matches type row
      ' 20240401–20250331.
      SQLStr &= " AND FromDay <= " & ToDay
      SQLStr &= " AND ToDay >= " & FromDay
      SQLStr &= " ORDER BY FromDay DESC"
      Dim Reader As OleDb.OleDbDataReader = Nothing
      If ComDB.OpenReader(Reader, SQLStr) Then
        ' With the newest start first, the type row that began most recently among the overlapping
        ' ones supplies the name.
        If Reader.Read Then LabelSvcSyurui.Text = Reader("SvcMei").ToString
        Reader.Close()
      End If
      ComDB.CloseConnection()
    End If
  End Sub
  '-------------------------------------------------------------------------------
  '   利用者負担額情報の設定処理
  '-------------------------------------------------------------------------------
  Private Sub RiyoFutanSet()
    '-----------------------------------------------------------------------------
    Dim FromDay As Integer = IIf(Not GcDateFrom.Value.HasValue, 0, Format(GcDateFrom.Value, "yyyyMMdd"))
    Dim ToDay As Integer = IIf(Not GcDateTo.Value.HasValue, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
    '-----------------------------------------------------------------------------
    Dim FutanKbn As Integer = 0
    Dim KyufuRitu As Integer = 0
    '-----------------------------------------------------------------------------
    If Not ComDB.OpenConnection() Then Exit Sub
    '-----------------------------------------------------------------------------
    Dim SQLStr As String = "SELECT FutanKbn,KyufuRitu FROM T062_ChiikiSvcCD"
    SQLStr &= " WHERE ShicyousonCD = '000000'"
    SQLStr &= " AND SvcSyuruiCD = '" & ComboSvcSyurui.Text & "'"
    SQLStr &= " AND SvcNxCD = '*'"
    SQLStr &= " AND FromDay <= " & ToDay
    SQLStr &= " AND ToDay >= " & FromDay
    SQLStr &= " ORDER BY FromDay DESC"
    '-----------------------------------------------------------------------------
    Dim Reader As OleDb.OleDbDataReader = Nothing
    If ComDB.OpenReader(Reader, SQLStr) Then
      '-----------------------------------------------------------------------------
      If Reader.Read Then
        FutanKbn = Reader("FutanKbn")
        KyufuRitu = Reader("KyufuRitu")
      End If
      Reader.Close()
    End If
    ComDB.CloseConnection()
    '-----------------------------------------------------------------------------
    EventFlg = False
    Select Case FutanKbn
      Case 1
        RadioTeiritu.Checked = True
        GcNumberKyufuRitu.Value = KyufuRitu
      Case 2
        RadioTeigaku.Checked = True
        GcNumberKyufuRitu.Value = 0
      Case Else
        ' With no covering type row, neither radio is checked and the rate shows 0.
        RadioTeiritu.Checked = False
        RadioTeigaku.Checked = False
        GcNumberKyufuRitu.Value = 0
    End Select
    EventFlg = True
    'コントロールの表示制御
    If FutanKbn = 2 Then
      GcNumberRiyoFutan.DisabledBackColor = Color.FromArgb(192, 255, 255)
      GcNumberRiyoFutan.Enabled = (EditMode <> EditType.OFF)
    Else
      GcNumberRiyoFutan.DisabledBackColor = Color.White
      GcNumberRiyoFutan.Enabled = False
    End If
  End Sub
  '-------------------------------------------------------------------------------
  '   入力チェック処理
  '-------------------------------------------------------------------------------
  Private Function InputCheck() As Boolean
    '-----------------------------------------------------------------------------
    If ComboSvcSyurui.SelectedIndex < 0 Then
      MsgBox("サービス種類を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
      ComboSvcSyurui.Focus()
      Return False
    End If

    If RadioSvcSyousai.Checked Then
      ' A detail item code must be exactly 4 characters after trimming.
      If Len(Trim(GcTextSvcKoumoku.Text)) <> 4 Then
        MsgBox("サービス項目コードが不正です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        GcTextSvcKoumoku.Focus()
        Return False
      End If
    End If

    If Not GcDateFrom.Value.HasValue Then
      MsgBox("有効開始日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
      GcDateFrom.Focus()
      Return False
    End If
    '-----------------------------------------------------------------------------
    Dim FromDay As Integer = Format(GcDateFrom.Value, "yyyyMMdd")
    Dim ToDay As Integer = IIf(Not GcDateTo.Value.HasValue, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
    ' Example: start 20240601 with end 20240531 is rejected.
    If FromDay > ToDay Then
      MsgBox("有効開始日と終了日が逆転しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
      GcDateTo.Focus()
      Return False
    End If

    If Trim(GcTextSvcName.Text) = "" Then
      MsgBox("サービス名称を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
      GcTextSvcName.Focus()
      Return False
    End If

    Dim SQLStr As String
    '-----------------------------------------------------------------------------
    SQLStr = "SELECT COUNT(*) FROM T062_ChiikiSvcCD"
    SQLStr &= " WHERE ShicyousonCD = '000000'"
    SQLStr &= " AND SvcSyuruiCD = '" & ComboSvcSyurui.Text & "'"
    If RadioSvcSyurui.Checked Then
      SQLStr &= " AND SvcNxCD = '*'"
    Else
      SQLStr &= " AND SvcNxCD = '" & GcTextSvcKoumoku.Text & "'"
    End If
    SQLStr &= " AND FromDay <= " & ToDay
    SQLStr &= " AND ToDay >= " & FromDay
    ' In CORRECT, the row being edited is excluded by its original start date. In ADD, every
    ' overlap counts.
    If EditMode = EditType.CORRECT Then
      SQLStr &= " AND FromDay <> " & FGridMain.GetUserData(FGridMain.Row, 3)
    End If
    Dim RecCnt As Object = New Object
    ' If the count query fails, the save stops here without this method showing a message.
    If Not ComDB.GetScalar(SQLStr, RecCnt, True) Then Return False
    If CInt(RecCnt) > 0 Then
      MsgBox("このサービスはすでに登録されています。" & vbCrLf & "有効期間を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
      GcDateFrom.Focus()
      Return False
    End If

    ' A detail needs a type row of the same code whose period overlaps its own. Full containment
    ' is not required.
    If RadioSvcSyousai.Checked Then
      SQLStr = "SELECT COUNT(*) FROM T062_ChiikiSvcCD"
      SQLStr &= " WHERE ShicyousonCD = '000000'"
      SQLStr &= " AND SvcSyuruiCD = '" & ComboSvcSyurui.Text & "'"
      SQLStr &= " AND SvcNxCD = '*'"
      SQLStr &= " AND FromDay <= " & ToDay
      SQLStr &= " AND ToDay >= " & FromDay
      Dim RecCnt1 As Object = New Object
      If Not ComDB.GetScalar(SQLStr, RecCnt1, True) Then Return False
      If CInt(RecCnt1) = 0 Then
        MsgBox("サービス種類が有効期間内に登録されていません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        GcDateFrom.Focus()
        Return False
      End If
    End If

    Return True
  End Function

End Class
