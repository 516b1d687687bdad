' Edits the dated history of add-on (加算) settings for one provider, service type and office
' service, held as T038_JkyAdd rows in dsKasan. Load fills the history grid FGridRireki. Selecting
' a row copies its dates into GcDateFrom/GcDateTo, lists the add-ons valid in the start month from
' M903_AddCD into FGridKasan, and ticks them from the row's A001–A049 values. Leaving a row,
' adding a period or saving first writes the controls back through FormToDataSet. Save checks that
' no two periods overlap and writes the added, modified and deleted rows in one transaction.
' EventFlg is cleared around the code's own grid and date changes so the change handlers skip
' them.
Imports System.ComponentModel
Imports IxtaTix
Imports DordaVo

Public Class FormKasan
	'呼び出し元から受け取る識別情報
	Private SelectSikyuID As Integer = 0
	Private SelectService As String = ""
	Private SelectJigyoSvcID As Integer = 0
	'イベントフラグ
	Private EventFlg As Boolean = True
	'自立訓練(生活訓練)
	Private JikatuKunren As String = ""
	'保存フラグ
	Private SaveFlg As Boolean = False

	'接続クラス
	Private ComDBSvc As New ClassComDB()
	'コントロールイベント
	Private ComEvent(1) As JaldeTro.ClassComEvent
	'データセット
	Private dsKasan As New DataSet()

    ''' <summary>
    ''' 画面のロード時の動作を定義します。
    ''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>
    ''' </remarks>
	Private Sub FormKasan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim i As Integer

		Me.Text = "加算項目設定"

		' データベース接続設定
		Call ComDBSvc.DBInitSet(ClassComDB.YJDBName.dbSvcCD, "", "", "")

		'コントロールイベント初期化
		For i = 0 To ComEvent.Length - 1
            ComEvent(i) = New JaldeTro.ClassComEvent()
		Next
		'コントロールイベント設定
		ComEvent(0).BindControl(GcDateFrom, Color.SandyBrown)
		ComEvent(1).BindControl(GcDateTo, Color.SandyBrown)

		If RirekiItiranShow() = False Then
			Exit Sub
		End If

		'先頭行を選択状態にし、イベントを発生させる
		FGridRireki.Row = -1
		' Going through -1 first makes the move to row 1 a real row change, since
		' BeforeRowColChange ignores moves within the same row. From -1 it loads row 1 without
		' writing any previous row.
		FGridRireki.Row = 1

	End Sub

    ''' <summary>
    ''' 画面を閉じる時に実行する処理を定義します。
    ''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>
    ''' 閉じようとし登録ボタンが押されていない場合は確認メッセージを表示します。
    ''' </remarks>
	Private Sub FormKasan_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
		' An OK close is cancelled until ButtonSave_Click sets SaveFlg. Any other close asks
		' first, with Cancel as the default button.
		If Me.DialogResult = DialogResult.OK = True Then
			If SaveFlg = False Then
				e.Cancel = True
				Exit Sub
			End If
		Else
			If MsgBox("現在の編集内容は保存されません。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "ゆう！ケア") = MsgBoxResult.Cancel Then
				e.Cancel = True
				Exit Sub
			End If
		End If
	End Sub

    ''' <summary>
    ''' 画面を閉じた後に実行する処理を定義します。
    ''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>
    ''' 画面内で使用したメモリのクリア処理を行います。
    ''' </remarks>
	Private Sub FormKasan_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
		Dim i As Integer

		'接続クラス
		ComDBSvc = Nothing
		'コントロールイベント
		For i = 0 To ComEvent.Length - 1
			ComEvent(i) = Nothing
		Next

		If dsKasan IsNot Nothing = True Then
			dsKasan.Dispose()
		End If
	End Sub

	''' <summary>
	''' 履歴一覧グリッドで現在行からセルフォーカスを移動しようとした場合に発生するイベントの処理を定義します。
	''' </summary>
	''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub FGridRireki_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridRireki.BeforeRowColChange
		Dim ds As System.Data.DataRow
		Dim kasan As Integer
		Dim colName As String
		Dim i As Integer

		' Only a change of row matters; moving between columns of the same row ends here.
		If e.NewRange.r1 = e.OldRange.r1 Then
			Exit Sub
		End If

		If EventFlg = False Then
			Exit Sub
		End If

		' Row 0 is the header and -1 means no selection, so nothing is loaded.
		If e.NewRange.r1 < 1 Then
			Exit Sub
		End If

		' The row being left is written back first. If it fails InputCheck, the move is cancelled
		' and the user stays on that row.
		If e.OldRange.r1 > 0 Then
			' フォームからデータセットへの設定
			If FormToDataSet(e.OldRange.r1) = False Then
				e.Cancel = True
				Exit Sub
			End If
		End If

		' グリッドの行と対応するデータセットの行番号を求める
		kasan = FGridRireki(e.NewRange.r1, 3)

		' 対象行をデータロウに設定する
		ds = dsKasan.Tables(0).Rows(kasan)

		' The flag stops the date handlers from rewriting grid text while stored dates load.
		' FromDay and ToDay are yyyyMMdd numbers: 20240401 formats as 2024/04/01 and parses back
		' to a date. ToDay 99999999 means no end, so the control is left empty.
		EventFlg = False
		GcDateFrom.Value = CDate(Format(ds("FromDay"), "####/##/##"))
		If ds("ToDay") = 99999999 Then
			GcDateTo.Value = Nothing
		Else
			GcDateTo.Value = CDate(Format(ds("ToDay"), "####/##/##"))
		End If
		EventFlg = True

		' 対象事業所のサービスが行っている加算の一覧表示
		If KasanItiranShow(Format(GcDateFrom.Value, "yyyyMM")) = False Then
			Exit Sub
		End If

		' 加算の設定状況をグリッドに反映
		For i = 1 To FGridKasan.Rows.Count - 1
			' AddNo in column 2 doubles as the T038_JkyAdd column name, so each listed add-on
			' needs a matching A-column. Other add-ons are ticked when non-zero. For A007 a stored
			' n selects label n-1, so 2 shows the second label.
			colName = FGridKasan(i, 2)
			If ds(colName) = 0 Then
				FGridKasan(i, 0) = False
				If colName = "A007" Then
					'1つ目の要素を設定する
					FGridKasan(i, 1) = JikatuKunren.Split("|")(0)
				End If
			Else
				FGridKasan(i, 0) = True
				If colName = "A007" Then
					'選択された要素を設定する
					FGridKasan(i, 1) = JikatuKunren.Split("|")(ds(colName) - 1)
				End If
			End If
		Next
		ds = Nothing
	End Sub

	''' <summary>
	''' 加算項目グリッドでセルの編集を開始しようとした場合に発生するイベントの処理を定義します。
	''' </summary>
	''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub FGridKasan_BeforeEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridKasan.BeforeEdit
		If e.Row < 1 Then
			Exit Sub
		End If
		' Column 1 holds the add-on name. Only the A007 row, which carries the two-entry combo,
		' may be edited, judged by the grid's current row.
		If e.Col = 1 Then
			If FGridKasan(FGridKasan.Row, 2) = "A007" Then
				e.Cancel = False
			Else
				e.Cancel = True
			End If
		End If
	End Sub

	''' <summary>
	''' 「適用開始日」コントロールの値が変更になった場合の動作を定義します。
	''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub GcDateFrom_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GcDateFrom.ValueChanged
		If EventFlg = False Then
			Exit Sub
		End If
		If FGridRireki.Row < 1 Then
			Exit Sub
		End If

		' Column 0 of the history list mirrors the start date text, or 未設定 when the date is
		' cleared.
		FGridRireki(FGridRireki.Row, 0) = IIf(GcDateFrom.Value.HasValue = False, "未設定", GcDateFrom.Text)

		' Rebuilding the list keeps the ticks shown on screen for add-ons that are still listed,
		' and the table row keeps its flags until FormToDataSet runs.
		If GcDateFrom.Value.HasValue = False Then
			Exit Sub
		End If

		' Ticks are remembered by AddNo, and A007's choice by label position, before the list is
		' rebuilt for the new month. Add-ons missing from the new list drop off the screen, and
		' newly listed ones start unticked.
		Dim checks As New System.Collections.Generic.Dictionary(Of String, Boolean)
		Dim a007Idx As Integer = -1
		Dim i As Integer
		For i = 1 To FGridKasan.Rows.Count - 1
			checks(FGridKasan(i, 2)) = (FGridKasan(i, 0) = True)
			If FGridKasan(i, 2) = "A007" Then
				a007Idx = Array.IndexOf(JikatuKunren.Split("|"), FGridKasan(i, 1))
			End If
		Next

		' 対象事業所のサービスが行っている加算の一覧表示
		If KasanItiranShow(Format(GcDateFrom.Value, "yyyyMM")) = False Then
			Exit Sub
		End If

		For i = 1 To FGridKasan.Rows.Count - 1
			If checks.ContainsKey(FGridKasan(i, 2)) Then
				FGridKasan(i, 0) = checks(FGridKasan(i, 2))
				' a007Idx is -1 when the shown label was not found; the freshly built first label
				' then stays.
				If FGridKasan(i, 2) = "A007" And a007Idx >= 0 Then
					FGridKasan(i, 1) = JikatuKunren.Split("|")(a007Idx)
				End If
			End If
		Next
	End Sub

	''' <summary>
	''' 「適用終了日」コントロールの値が変更になった場合の動作を定義します。
	''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub GcDateTo_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles GcDateTo.ValueChanged
		If EventFlg = False Then
			Exit Sub
		End If
		If FGridRireki.Row < 1 Then
			Exit Sub
		End If

		' Column 2 shows 無期限 for no end date, matching the 99999999 stored by FormToDataSet.
		FGridRireki(FGridRireki.Row, 2) = IIf(GcDateTo.Value.HasValue = False, "無期限", GcDateTo.Text)

	End Sub

	''' <summary>
	''' 「適用終了日」コントロールの値を検証する場合の動作を定義します。
	''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub GcDateTo_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles GcDateTo.Validating
		' Storing an explicit empty value means later reads see no end date, which InputCheck and
		' FormToDataSet turn into 99999999.
		If GcDateTo.Value.HasValue = False Then
			GcDateTo.Value = Nothing
		End If
	End Sub

    ''' <summary>
    ''' 追加ボタンがクリックされた場合の動作を定義します。
    ''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>
    ''' </remarks>
	Private Sub ButtonAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAdd.Click
		Dim row As Integer
		Dim cellVal As String
		Dim addCol As Integer
		Dim ds As System.Data.DataRow

		' With history present, the current row is saved and the list is sorted newest first, so
		' row 1 is the latest period. Row -1 then 1 forces that row to load into the controls.
		If FGridRireki.Rows.Count > 1 Then
			' フォームからデータセットへの設定
			If FormToDataSet(FGridRireki.Row) = False Then
				Exit Sub
			End If
			EventFlg = False
			' 履歴一覧をソートする
			FGridRireki.Sort(C1.Win.C1FlexGrid.SortFlags.Descending, 0)
			EventFlg = True
			FGridRireki.Row = -1
			FGridRireki.Row = 1
			' A new period can only follow a latest period that has an end date. Column 3 of row 1
			' picks that period's dataset row.
			If dsKasan.Tables(0).Rows(FGridRireki(1, 3))("ToDay") = 99999999 Then
				MsgBox("最新の履歴の終了日が設定されていません。" & vbCrLf & "終了日を設定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
				' 終了日入力欄にフォーカスを移動
				GcDateTo.Focus()
				Exit Sub
			End If
			' 適用開始日は一覧の先頭行の終了日の翌日にする
			EventFlg = False
			' The new start is the day after the loaded end date: an end of 2024/09/30 gives a
			' start of 2024/10/01. The end is cleared to mean no limit.
			GcDateFrom.Value = DateAdd(DateInterval.Day, 1, CDate(GcDateTo.Value))
			GcDateTo.Value = Nothing
			EventFlg = True
		Else
			' Without history, the start defaults to the first of the current month when empty.
			EventFlg = False
			If GcDateFrom.Value Is Nothing = True Then
				GcDateFrom.Value = CDate(Now.ToString("yyyy/MM/01"))
			End If
			GcDateTo.Value = Nothing
			EventFlg = True
		End If
		' 対象事業所のサービスが行っている加算の一覧表示
		If KasanItiranShow(Format(GcDateFrom.Value, "yyyyMM")) = False Then
			Exit Sub
		End If

		' The new period takes the latest period's ticks as defaults, decoded the same way as in
		' BeforeRowColChange.
		If FGridRireki.Rows.Count > 1 Then
			' 先頭行に対応するデータロウを取得する
			ds = dsKasan.Tables(0).Rows(FGridRireki(1, 3))
			'加算の設定状況をグリッドに反映
			For row = 1 To FGridKasan.Rows.Count - 1
				cellVal = FGridKasan(row, 2)
				If ds(cellVal) = 0 Then
					FGridKasan(row, 0) = False
					If cellVal = "A007" Then
						'1つ目の要素を設定する
						FGridKasan(row, 1) = JikatuKunren.Split("|")(0)
					End If
				Else
					FGridKasan(row, 0) = True
					If cellVal = "A007" Then
						'選択された要素を設定する
						FGridKasan(row, 1) = JikatuKunren.Split("|")(ds(cellVal) - 1)
					End If
				End If
			Next
			ds = Nothing
		End If

		' The dataset row is added with no values. FormToDataSet fills it when the user leaves the
		' row or saves.
		dsKasan.Tables(0).Rows.Add()

		FGridRireki.Rows.Add()
		addCol = FGridRireki.Rows.Count - 1
		FGridRireki(addCol, 0) = GcDateFrom.Text '開始日
		FGridRireki(addCol, 1) = "～"
		FGridRireki(addCol, 2) = "無期限"
		' Column 4 stays empty, marking the row as added rather than loaded. Column 3 points at
		' the new last dataset row.
		FGridRireki(addCol, 3) = dsKasan.Tables(0).Rows.Count - 1
		' Row 1 is selected with the flag cleared, so BeforeRowColChange neither writes the
		' controls into another row nor reloads them.
		EventFlg = False
		' 履歴一覧をソートする
		FGridRireki.Sort(C1.Win.C1FlexGrid.SortFlags.Descending, 0)
		FGridRireki.Row = 1
		EventFlg = True
	End Sub

    ''' <summary>
    ''' 削除ボタンがクリックされた場合の動作を定義します。
    ''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>
    ''' </remarks>
	Private Sub ButtonDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDel.Click
		Dim i As Integer
		Dim kasan As Integer
        Dim rtn As MsgBoxResult
		Dim row As Integer

		' Nothing is deleted when only the header exists or no data row is selected.
		If FGridRireki.Rows.Count < 2 Then
			Exit Sub
		End If
		If FGridRireki.Row < 1 Then
			Exit Sub
		End If

		rtn = MsgBox("選択されている履歴を削除します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア")
		If rtn = MsgBoxResult.Cancel Then
			Exit Sub
		End If

        row = FGridRireki.Row
        kasan = FGridRireki(row, 3)

        ' For a loaded row, Delete only marks it Deleted, so it stays in the table for the DELETE
        ' statement. An added row is removed from the table at once, which shifts later indices
        ' down.
        Call dsKasan.Tables(0).Rows.Item(kasan).Delete()

		' 削除する行が追加行の場合に後続の追加行の参照Noを減算する
		If FGridRireki(row, 4) = "" Then 'データ有りフラグで判断する
			' Loaded rows hold the lowest indices, so only added rows can sit after the removed
			' one. Removing index 3 turns a reference of 4 into 3.
			For i = 1 To FGridRireki.Rows.Count - 1
				If FGridRireki(i, 4) = "" Then
					If FGridRireki(i, 3) > kasan Then
						FGridRireki(i, 3) = FGridRireki(i, 3) - 1
					End If
				End If
			Next
		End If

        ' With the flag cleared, removing and sorting rows does not run BeforeRowColChange, which
        ' would write controls into a row or load one mid-change.
        EventFlg = False
        Call FGridRireki.RemoveItem(row)
		' 履歴一覧をソートする
		FGridRireki.Sort(C1.Win.C1FlexGrid.SortFlags.Descending, 0)
        FGridRireki.Row = -1

        EventFlg = True

        ' Selecting from -1 loads a row without writing the deleted row's edits anywhere. The same
        ' position is kept, or the new last row if the deleted one was last. With no rows left,
        ' the add-on grid is emptied.
        If FGridRireki.Rows.Count = 1 Then
            FGridKasan.Rows.Count = 1
        Else
            If FGridRireki.Rows.Count > row Then
                FGridRireki.Row = row
            Else
                FGridRireki.Row = FGridRireki.Rows.Count - 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' 全選択・クリアボタンがクリックされた場合の動作を定義します。
    ''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>
    ''' </remarks>
	Private Sub ButtonSelectClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSelect.Click, ButtonClear.Click
		Dim cr As C1.Win.C1FlexGrid.CellRange

		If FGridRireki.Rows.Count < 2 Then
			Exit Sub
		End If
		If FGridKasan.Rows.Count < 2 Then
			Exit Sub
		End If

		' Ticks or unticks every add-on row at once. The dataset changes only when FormToDataSet
		' next runs.
		cr = FGridKasan.GetCellRange(1, 0, FGridKasan.Rows.Count - 1, 0)
		If sender Is ButtonSelect Then
			cr.Data = True
		Else
			cr.Data = False
		End If
    End Sub

    ''' <summary>
    ''' 保存ボタンがクリックされた場合の動作を定義します。
    ''' </summary>
    ''' <param name="sender">イベントを誘発したオブジェクト</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>
    ''' </remarks>
	Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSave.Click
		Dim i As Integer
		Dim ds As System.Data.DataRow
		Dim Sql As String
		Dim Col As String
		Dim ans As Boolean
		Dim j As Integer
		Dim tmpFrom As Integer = 0
		Dim tmpTo As Integer = 0
		Dim From As Integer = 0
		Dim [To] As Integer = 0

		' 画面からデータセットへの移送
		If FGridRireki.Rows.Count > 1 Then
			If FormToDataSet(FGridRireki.Row) = False Then
				Exit Sub
			End If
		End If

		' 有効期間の重複チェック処理
		For i = 1 To FGridRireki.Rows.Count - 1
			tmpFrom = dsKasan.Tables(0).Rows(FGridRireki(i, 3))("FromDay")
			tmpTo = dsKasan.Tables(0).Rows(FGridRireki(i, 3))("ToDay")
			' 次行から終端行までの有効期間との重複チェック
			For j = i + 1 To FGridRireki.Rows.Count - 1
				From = dsKasan.Tables(0).Rows(FGridRireki(j, 3))("FromDay")
				[To] = dsKasan.Tables(0).Rows(FGridRireki(j, 3))("ToDay")
				If tmpFrom <= [To] And tmpTo >= From Then
					MsgBox("有効期間が重複する箇所が存在します。", MsgBoxStyle.Exclamation, "ゆう！ケア")
					'開始日にフォーカスを設定
					GcDateFrom.Focus()
					Exit Sub
				End If
			Next j
		Next i

		' DBオープン
		If ComDB.OpenConnection() = False Then
			Exit Sub
		End If

		' トランザクション開始
		ComDB.BeginTransaction()

		' データセット更新
		ans = True
		Sql = ""
		Col = ""
		' Statements follow RowState, and Unchanged rows produce none. The first failed statement
		' ends the loop with ans False, which leads to RollBack.
		For i = 0 To dsKasan.Tables(0).Rows.Count - 1
			ds = dsKasan.Tables(0).Rows(i)
			' A deleted row's current values cannot be read, so its key comes from the Original
			' version.
			If ds.RowState = DataRowState.Deleted Then
				' データ削除
				Sql = "DELETE FROM T038_JkyAdd"
				Sql = Sql & " WHERE SKanriID = " & ds("SKanriID", DataRowVersion.Original)
				Sql = Sql & " AND SvcSyuruiCD = '" & Replace(ds("SvcSyuruiCD", DataRowVersion.Original).ToString, "'", "''") & "'"
				Sql = Sql & " AND JgySvcKanriID = " & ds("JgySvcKanriID", DataRowVersion.Original)
				Sql = Sql & " AND FromDay = " & ds("FromDay", DataRowVersion.Original)
				ans = ComDB.ExecuteSQL(Sql, False)
				If ans = False Then
					Exit For
				End If
			ElseIf ds.RowState = DataRowState.Added Then
				' 追加処理
				Sql = "INSERT INTO T038_JkyAdd ("
				' All 49 columns A001–A049 are written, so each added row needs them set, as
				' FormToDataSet does.
				Sql = Sql & " SKanriID,SvcSyuruiCD,JgySvcKanriID,FromDay,ToDay,A001,A002,A003,A004,A005"
				Sql = Sql & ",A006,A007,A008,A009,A010,A011,A012,A013,A014,A015,A016,A017,A018,A019,A020"
				Sql = Sql & ",A021,A022,A023,A024,A025,A026,A027,A028,A029,A030,A031,A032,A033,A034,A035"
				Sql = Sql & ",A036,A037,A038,A039,A040,A041,A042,A043,A044,A045,A046,A047,A048"
				Sql = Sql & ",A049"
				Sql = Sql & ") VALUES ("
				Sql = Sql & " " & ds("SKanriID")
				Sql = Sql & ",'" & Replace(ds("SvcSyuruiCD").ToString, "'", "''") & "'"
				Sql = Sql & "," & ds("JgySvcKanriID")
				Sql = Sql & "," & ds("FromDay")
				Sql = Sql & "," & ds("ToDay")
				For j = 1 To 49
					Col = "A" & Format(j, "000")
					Sql = Sql & "," & ds(Col)
				Next j
				Sql = Sql & ")"
				ans = ComDB.ExecuteSQL(Sql, False)
				If ans = False Then
					Exit For
				End If
			ElseIf ds.RowState = DataRowState.Modified Then
				' The row is located by its original key, including the original FromDay, because
				' the start date itself may have changed.
				Sql = "UPDATE T038_JkyAdd SET"
				Sql = Sql & " SKanriID = 0"
				Sql = Sql & "," & "FromDay = " & ds("FromDay")
				Sql = Sql & "," & "ToDay = " & ds("ToDay")
				For j = 1 To 49
					Col = "A" & Format(j, "000")
					Sql = Sql & "," & Col & " = " & ds(Col)
				Next j
				Sql = Sql & " WHERE SKanriID = " & ds("SKanriID", DataRowVersion.Original)
				Sql = Sql & " AND SvcSyuruiCD = '" & Replace(ds("SvcSyuruiCD", DataRowVersion.Original).ToString, "'", "''") & "'"
				Sql = Sql & " AND JgySvcKanriID = " & ds("JgySvcKanriID", DataRowVersion.Original)
				Sql = Sql & " AND FromDay = " & ds("FromDay", DataRowVersion.Original)
				ans = ComDB.ExecuteSQL(Sql, False)
				If ans = False Then
					Exit For
				End If
			End If
			ds = Nothing
		Next i

		' This statement gives the rows written with SKanriID 0 their real ID. It runs only when
		' the loop succeeded, so both results decide between Commit and RollBack.
		Sql = "UPDATE T038_JkyAdd SET"
		Sql = Sql & " SKanriID = " & SelectSikyuID
		Sql = Sql & " WHERE SKanriID = 0"
		If ans = True Then
			ans = ComDB.ExecuteSQL(Sql, False)
		End If

		If ans = True Then
			ComDB.Commit()
		Else
			ComDB.RollBack()
		End If
		' トランザクション終了
		ComDB.EndTransaction()
		' DBクローズ
		ComDB.CloseConnection()

		' On failure the form stays open with SaveFlg False, so the user can retry or close
		' through the prompt.
		If ans = False Then
			Exit Sub
		End If

		MsgBox("加算情報を保存しました。", MsgBoxStyle.Information, "ゆう！ケア")
		SaveFlg = True
		' Mono already ran FormClosing (and cancelled it) when ButtonSave set DialogResult, before
		' this handler; setting it again closes the form now that the save is done.
		Me.DialogResult = DialogResult.OK
	End Sub

    ''' <summary>
    ''' 加算項目の履歴一覧を表示します。
    ''' </summary>
    ''' <returns>加算項目の履歴を表示した場合：true（データ読込に失敗した場合はfalse）</returns>
    ''' <remarks>
    ''' </remarks>
	Private Function RirekiItiranShow() As Boolean
		Dim Ans As Boolean
		Dim Sql As String
		Dim cls As ClassComProc
		Dim dsPrs As System.Data.DataRow
		Dim addName As String

		Dim i As Integer

        Dim row As Integer

		Ans = False

		' Clearing to the header row with the flag off keeps BeforeRowColChange from writing into
		' rows being discarded.
		EventFlg = False
		FGridRireki.Rows.Count = 1
		EventFlg = True

		Sql = "SELECT * FROM T038_JkyAdd"
		Sql = Sql & " WHERE SKanriID = " & SelectSikyuID
		Sql = Sql & " AND SvcSyuruiCD = '" & Replace(SelectService, "'", "''") & "'"
		Sql = Sql & " AND JgySvcKanriID = " & SelectJigyoSvcID
		Sql = Sql & " ORDER BY FromDay DESC"
		' Rows arrive with the newest start first, so dataset index 0 is the latest period.
		If ComDB.DataFill(dsKasan, Sql, "T038", True) = True Then
			If dsKasan.Tables(0).Rows.Count = 0 Then

				' データがない場合、ダミーを1件作成しておく
				dsKasan.Tables(0).Rows.Add()
				' The dummy row stays in Added state, so it is listed without the ○ flag and
				' inserted on save like a row added on screen. In April 2024 its FromDay would be
				' 20240401.
				dsPrs = dsKasan.Tables(0).Rows(0)
				dsPrs("SKanriID") = SelectSikyuID
				dsPrs("SvcSyuruiCD") = SelectService
				dsPrs("JgySvcKanriID") = SelectJigyoSvcID
				dsPrs("FromDay") = DateTime.Now.ToString("yyyyMM01") '適用開始は今月の1日
				dsPrs("ToDay") = 99999999 '終了日はMax値としておく
				addName = ""
				For i = 1 To 49
					addName = "A" & Format(i, "000")
					dsPrs(addName) = 0 '加算項目にFalseを設定
				Next i
				dsPrs = Nothing
			End If

            EventFlg = False
            ' The extra row is the header row 0, so dataset row n shows on grid row n+1.
            FGridRireki.Rows.Count = dsKasan.Tables(0).Rows.Count + 1
            EventFlg = True

            cls = New ClassComProc
            ' グリッドへのデータ移送
            For row = 0 To dsKasan.Tables(0).Rows.Count - 1
                dsPrs = dsKasan.Tables(0).Rows(row)
                FGridRireki(row + 1, 0) = cls.LongDateToString(dsPrs.Item("FromDay"), ClassComProc.DateFormat.WaReki, True, False)
                FGridRireki(row + 1, 1) = "～"
                FGridRireki(row + 1, 2) = cls.LongDateToString(dsPrs.Item("ToDay"), ClassComProc.DateFormat.WaReki, True, False)
                ' 削除時に利用するため、データセットの行番号を保持しておく
                FGridRireki(row + 1, 3) = row
                '既存データの場合はデータ有りフラグを設定する
                If dsPrs.RowState = DataRowState.Unchanged Then
                    FGridRireki(row + 1, 4) = "○"
                End If
                dsPrs = Nothing
            Next row
            cls = Nothing

            ' グリッドのカラム幅をセルの幅に合わせる
            FGridRireki.AutoSizeCols()
            Ans = True
        End If

		Return Ans
	End Function

    ''' <summary>
    ''' 加算項目一覧を表示します。
    ''' </summary>
    ''' <returns>加算項目一覧を表示した場合：true（データ読込に失敗した場合はfalse）
    ''' </returns>
    ''' <param name="NenGetu">対象年月（yyyymm 形式） </param>
    ''' <remarks>
    ''' </remarks>
	Private Function KasanItiranShow(ByVal NenGetu As String) As Boolean
		Dim Ans As Boolean
		Dim Sql As String
		Dim Rs As OleDb.OleDbDataReader
		Dim Row As Integer
		Dim cellStyle As C1.Win.C1FlexGrid.CellStyle
		Dim cellRange As C1.Win.C1FlexGrid.CellRange

		Ans = False

		' The add-on grid is emptied first, so any failure leaves only the header.
		FGridKasan.Rows.Count = 1

		' サービス種類コードの形式チェック
		If SelectService Like "*[!0-9A-Za-z]*" Then
			Exit Function
		End If

		If ComDBSvc.OpenConnection() = False Then
			Exit Function
		End If

		Sql = "SELECT AddNo,AddDspName"
		Sql = Sql & " FROM M903_AddCD"
		' SelectService becomes part of a column name, SvcSyurui followed by the code, which is
		' why only letters and digits pass the check above.
		Sql = Sql & " WHERE SvcSyurui" & SelectService & " = 1"
		' Appending 31 and 01 to the yyyyMM value gives the month's bounds as yyyyMMdd numbers:
		' 202404 gives 20240431 and 20240401. Add-ons valid on any day of the month are therefore
		' listed.
		Sql = Sql & " AND FromDay <= " & NenGetu & "31"
		Sql = Sql & " AND ToDay >= " & NenGetu & "01"
		Sql = Sql & " AND AddType = 'A'"
		Sql = Sql & " ORDER BY Col"
		Rs = Nothing
		If ComDBSvc.OpenReader(Rs, Sql) = True Then
			If Rs.HasRows = True Then
				Row = 0
				Do Until Rs.Read() = False
					FGridKasan.Rows.Add()
					Row = FGridKasan.Rows.Count - 1
					' A007 gets a combo of two labels, its name with 加算Ⅰ and with 加算Ⅱ, kept in
					' JikatuKunren.
					If Rs("AddNo").ToString = "A007" Then
                        JikatuKunren = Rs("AddDspName").ToString & "加算Ⅰ" & "|" & Rs("AddDspName").ToString & "加算Ⅱ"
						cellStyle = FGridKasan.Styles.Add("Combo")
						cellStyle.ComboList = JikatuKunren
						cellRange = FGridKasan.GetCellRange(Row, 1)
						cellRange.Style = cellStyle
                        '1つ目の要素を設定する
						FGridKasan(Row, 1) = JikatuKunren.Split("|")(0)
					Else
						FGridKasan(Row, 1) = Rs("AddDspName").ToString & "加算"
					End If
					FGridKasan(Row, 2) = Rs("AddNo").ToString
				Loop
			Else
				' When no add-ons match, True is still returned after the message, with an empty
				' grid. Only a failed connection or query returns False.
				MsgBox("該当する加算項目がありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
			End If
			Rs.Close()
			Ans = True
		End If

		ComDBSvc.CloseConnection()

		Return Ans
	End Function

    ''' <summary>
    ''' 画面上の加算項目設定値をデータセットに設定します。
    ''' </summary>
    ''' <param name="RowNo">データセットに設定する加算項目有効期間設定行番号  </param>
    ''' <returns>成功：true（入力エラー時はfalse）</returns>
    ''' <remarks>
    ''' </remarks>
	Private Function FormToDataSet(ByVal RowNo As Integer) As Boolean
		Dim ds As System.Data.DataRow
		Dim i As Integer
        Dim KubunCD As Integer
		Dim rowIdx As Integer
		Dim cellVal As String

		FormToDataSet = False

		' 入力チェック
		If InputCheck() = False Then
			Exit Function
		End If

        ' Column 3 of the history row gives the dataset row to fill.
        KubunCD = FGridRireki(RowNo, 3)

		ds = dsKasan.Tables(0).Rows(KubunCD)
		' 識別コード設定
        ds("SKanriID") = SelectSikyuID
        ds("SvcSyuruiCD") = SelectService
        ds("JgySvcKanriID") = SelectJigyoSvcID
        ' Dates are stored as yyyyMMdd numbers, and a missing end as 99999999.
        ds("FromDay") = Format(GcDateFrom.Value, "yyyyMMdd")
		ds("ToDay") = IIf(GcDateTo.Value.HasValue = False, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))

        ' 加算項目のデータセット設定
        ' すべての項目に0を設定する
        cellVal = ""
        For i = 1 To 49
   			cellVal = "A" & Format(i, "000")
            ds(cellVal) = 0
        Next i

        ' 設定された項目を設定
        For rowIdx = 1 To FGridKasan.Rows.Count - 1
            cellVal = FGridKasan(rowIdx, 2)
            If FGridKasan(rowIdx, 0) = True Then
				' A007 stores the chosen label's position plus one, so the second label gives 2. A
				' label not found gives IndexOf -1 and is stored as 0. Add-ons not listed for the
				' start month stay 0 from the reset above.
				If cellVal = "A007" Then
					' 選択された要素の番号を設定する
					ds(cellVal) = Array.IndexOf(JikatuKunren.Split("|"), FGridKasan(rowIdx, 1)) + 1
				Else
					ds(cellVal) = 1
				End If
			Else
				ds(cellVal) = 0
			End If
		Next rowIdx

		ds = Nothing
		Return True
	End Function

    ''' <summary>
    ''' コントロールに設定された入力値の整合性をチェックします。
    ''' </summary>
    ''' <returns>エラーなし：true（入力エラー時はfalse）</returns>
    ''' <remarks>
    ''' </remarks>
	Private Function InputCheck() As Boolean
		Dim dtFrom As Integer
		Dim dtTo As Integer
  
		InputCheck = False
        If GcDateFrom.Value.HasValue = False Then
            MsgBox("開始日が未入力です。" & vbCrLf & "開始日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            'フォーカスを設定
            GcDateFrom.Focus()
            Exit Function
        End If
        dtFrom = Format(GcDateFrom.Value, "yyyyMMdd")
		' A start of 2024/05/01 with an end of 2024/04/30 gives 20240501 > 20240430 and fails. An
		' empty end counts as 99999999 and passes; equal dates also pass.
		dtTo = IIf(GcDateTo.Value.HasValue = False, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))

		If dtFrom > dtTo Then
			MsgBox("開始日と終了日が逆転しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
			'フォーカスを設定
			GcDateTo.Focus()
			Exit Function
		End If
		Return True
	End Function

    ''' <summary>
    ''' 呼び出し元からサービス提供者IDを受け取ります。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
	Public WriteOnly Property AddSikyuID() As Object
		Set(ByVal value As Object)
			' The value is converted implicitly to Integer. It must be set before Load, which
			' reads the history with it.
			SelectSikyuID = value
		End Set
	End Property

    ''' <summary>
    ''' 呼び出し元からサービス種類コードを受け取ります。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
	Public WriteOnly Property AddService() As Object
		Set(ByVal value As Object)
			' Converted implicitly to String. KasanItiranShow rejects values with anything but
			' letters and digits.
			SelectService = value
		End Set
	End Property

    ''' <summary>
    ''' 呼び出し元から事業所番号を受け取ります。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
	Public WriteOnly Property AddJigyoSvcID() As Object
		Set(ByVal value As Object)
			' Converted implicitly to Integer and used in every history query and saved row.
			SelectJigyoSvcID = value
		End Set
	End Property

End Class
