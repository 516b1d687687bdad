Imports C1.Win.C1FlexGrid

''' <summary>
''' Edits the dated history records of one business operator. The grid lists each history's date
''' range, the inputs below it show the selected history, and everything is held in dsJigyo until
''' ButtonSave_Click writes the changes to T001_JgyBase in one transaction.
''' </summary>
Public Class FormJigyosya

    ' フラグ定義
    Private EventFlg As Boolean = True
    ''' <summary>
    ''' Set only after a successful save. FormClosing refuses a close with an OK result until it is
    ''' True.
    ''' </summary>
    Private SaveFlg As Boolean = False

    ' 変数定義
    Private ComPostCDEvent As New JaldeTro.ClassComPostCDEvent
    ''' <summary>
    ''' Holds twelve helpers, indices 0 through 11. Load binds each one to one input control and a
    ''' color, so the array size must match the number of those BindControl calls.
    ''' </summary>
    Private ComEvent(11) As JaldeTro.ClassComEvent
    ''' <summary>
    ''' Holds two helpers, both using GcIme1. One pairs the operator name with its kana field, the
    ''' other pairs the manager name with its kana field.
    ''' </summary>
    Private ComKanaEvent(1) As JaldeTro.ClassComKanaEvent

    ''' <summary>
    ''' Holds the histories of the operator being edited. Grid column 3 stores indices into table 0,
    ''' so the table itself is never reordered; only the grid is sorted.
    ''' </summary>
    Private dsJigyo As New DataSet


    ' *************************************************************************************
    '	機能：フォームロード処理
    '	引数：なし
    '	戻値：なし
    '	機能：
    '
    '	備考：
    '
    ' *************************************************************************************
    Private Sub FormJigyosya_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim i As Integer
        Dim j As Integer

        Dim ComProc As DordaVo.ClassComProc = Nothing


        ' フォームのタイトルバーに表示
        Me.Text = "ゆう！ケア／支援費・請求　事業者情報"

        ' イベントクラスの設定
        For i = 0 To ComEvent.Length - 1
            ' Every slot must be filled before the BindControl calls below, or those calls would
            ' run on Nothing.
            ComEvent(i) = New JaldeTro.ClassComEvent
        Next i
        For j = 0 To ComKanaEvent.Length - 1
            ComKanaEvent(j) = New JaldeTro.ClassComKanaEvent
        Next j

        ComEvent(0).BindControl(GcDateFrom, Color.SandyBrown)
        ComEvent(1).BindControl(CheckTo, Color.LightCoral)
        ComEvent(2).BindControl(GcDateTo, Color.SandyBrown)

        ComEvent(3).BindControl(GcTextJigyosyaNo, Color.SandyBrown)
        ComEvent(4).BindControl(ComboKyuuchi, Color.SandyBrown)
        ComEvent(5).BindControl(ComboAGenmen, Color.SandyBrown)
        ComEvent(6).BindControl(GcTextKenCD, Color.SandyBrown)
        ComEvent(7).BindControl(GcTextKenName, Color.SandyBrown)

        ComKanaEvent(0).BindControl(GcIme1, GcTextJigyosyaName, GcTextJigyosyaKana, Color.SandyBrown)
        ComPostCDEvent.BindControl(GcMaskPostCD, GcTextAddress, Color.SandyBrown)

        ComEvent(8).BindControl(GcMaskTel, Color.SandyBrown)
        ComEvent(9).BindControl(GcMaskFax, Color.SandyBrown)


        ComKanaEvent(1).BindControl(GcIme1, GcTextKanriName, GcTextKanriKana, Color.SandyBrown)
        ComEvent(10).BindControl(GcTextKanriPost, Color.SandyBrown)
        ComEvent(11).BindControl(GcTextBikou, Color.SandyBrown)


        ' 級地の設定
        With ComboKyuuchi.Items
            ' This pre-2012 list only lasts until the first row is shown. From then on
            ' KyuuchiComboSet rebuilds the list to match each history's start date.
            .Clear()
            .Add("特別区")
            .Add("特甲地")
            .Add("甲地")
            .Add("乙地")
            .Add("丙地")
        End With

		' A型減免の設定
		With ComboAGenmen.Items
			' Index 0 corresponds to AtpGen 1 and index 1 to AtpGen 2. Rows are loaded with AtpGen
			' - 1 and stored with SelectedIndex + 1, so this order must stay.
			.Clear()
			.Add("なし")
			.Add("あり")
        End With

        ' 登録モードのセット
        Select Case EditMode
            ' ADD and REFERENCE both create a new operator with a single history: the number is
            ' typed in and history add/delete stay off. CORRECT edits an existing operator, so its
            ' number is locked and histories can be added or removed.
            Case EditType.ADD
                ' 追加
                LabelMode.Text = "新規作成"
                ' グリッド部
                FGridMain.Enabled = False
                ButtonAdd.Enabled = False
                ButtonDelete.Enabled = False
                ' 項目部
                GcTextJigyosyaNo.Enabled = True
            Case EditType.REFERENCE
                ' 参照
                LabelMode.Text = "参照作成"
                ' グリッド部
                FGridMain.Enabled = False
                ButtonAdd.Enabled = False
                ButtonDelete.Enabled = False
                ' 項目部
                GcTextJigyosyaNo.Enabled = True
            Case EditType.CORRECT
                ' 変更
                LabelMode.Text = "変更"
                ' グリッド部
                FGridMain.Enabled = True
                ButtonAdd.Enabled = True
                ButtonDelete.Enabled = True
                ' 項目部
                GcTextJigyosyaNo.Enabled = False
        End Select

        ' 一覧表示
        If Me.ItiranShow() = False Then
            ' If loading fails, the form stays without a loaded row and size initialization is
            ' skipped.
            Exit Sub
        End If

        ' 初期行の設定
        FGridMain.Row = -1
        ' Setting -1 first makes the move to row 1 a real row change, so BeforeRowColChange loads
        ' row 1 into the inputs. Because the old row is -1, nothing is written back.
        FGridMain.Row = 1


        ' 保存ボタンを使用可にする
        ButtonSave.Enabled = True

        ' フォームサイズ制御クラス
        ComProc = New DordaVo.ClassComProc
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing

    End Sub

    ' *************************************************************************************
    '	機能：フォームイベント処理(FormClosing)
    '	引数：なし
    '	戻値：なし
    '	機能：
    '
    '	備考：
    '
    ' *************************************************************************************
    Private Sub FormJigyosya_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '確認メッセージ
        If Me.DialogResult = DialogResult.OK Then
			' 保存していない場合は、閉じない
			If SaveFlg = False Then
				' Only a close with an OK result after a successful save goes through. Any other
				' close asks for confirmation; DefaultButton2 makes Cancel the default answer.
				e.Cancel = True
            End If
        Else
            Dim ret As MsgBoxResult = MsgBox("編集内容を保存せずにこの画面を閉じます。" & vbCrLf _
                 & "よろしいですか？", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア")
            If ret = MsgBoxResult.Cancel Then
                e.Cancel = True
            End If
        End If

    End Sub

    ' *************************************************************************************
    '	機能：画面フォームクローズ時のイベント処理
    '	引数：なし
    '	戻値：なし
    '	機能：
    '
    '	備考：なし
    '
    ' *************************************************************************************
    Private Sub FormJigyosya_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim i As Integer
        Dim j As Integer


        ' Releases the binding helpers and disposes the dataset once the form is gone.
        ComPostCDEvent = Nothing
        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = Nothing
        Next i

        For j = 0 To ComKanaEvent.Length - 1
            ComKanaEvent(j) = Nothing
        Next j

        If dsJigyo Is Nothing = False Then
            dsJigyo.Dispose()
        End If

    End Sub

#Region "一覧イベント"
    ' *************************************************************************************
    '	機能：一覧の行変更イベント
    '	引数：なし
    '	戻値：なし
    '	機能：
    '
    '	備考：なし
    '
    ' *************************************************************************************
    Private Sub FGridMain_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridMain.BeforeRowColChange

        ' Will hold the dataset row index for the newly selected grid row.
        Dim i As Integer


        ' 行変更でない場合は、処理を行わない
        If e.NewRange.r1 = e.OldRange.r1 Then
            ' A move between columns within the same row needs no save or load.
            Exit Sub
        End If

        If EventFlg = False Then
            ' Sorts and removals done with EventFlg False pass through here without saving or
            ' loading.
            Exit Sub
        End If

        ' ヘッダーの場合は処理を行わない
        If e.NewRange.r1 < 1 Then
            ' Stops on the header row and on the -1 reset used to force a reselection.
            Exit Sub
        End If

        ' 前の行がある場合は、入力内容をデータセットに反映
        If e.OldRange.r1 > 0 Then
            ' Writes the inputs into the row being left. If InputCheck rejects them, cancelling
            ' the move keeps the user on that row with the input intact.
            If Me.FormToDataSet(e.OldRange.r1) = False Then
                ' 更新がエラーの場合
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' グリッドからデータセットに変換する行
        i = FGridMain(e.NewRange.r1, 3)

        ' 級地コンボの設定
        Call KyuuchiComboSet(dsJigyo.Tables(0).Rows(i).Item("FromDay"))

        ' Grid column 3 maps the grid row to its dataset row, so the grid's sorted order does not
        ' matter. The grade list has just been rebuilt for this row's start date, so the name from
        ' KyuuchiNameGet can match an item in it.
        With dsJigyo.Tables(0).Rows(i)

            ' Events are off while the dates are set, so the date and check handlers do not
            ' rewrite the grid row being loaded.
            EventFlg = False

            ' The "####/##/##" pattern turns 20230401 into "2023/04/01". A ToDay of 99999999 means
            ' no end date: the check is cleared and the end date is emptied and disabled.
            GcDateFrom.Value = Format(.Item("FromDay"), "####/##/##")
            If .Item("ToDay") = 99999999 Then
                CheckTo.Checked = False
                GcDateTo.Value = Nothing
                GcDateTo.Enabled = False
            Else
                CheckTo.Checked = True
                GcDateTo.Value = Format(.Item("ToDay"), "####/##/##")
                GcDateTo.Enabled = True
            End If

            EventFlg = True

            GcTextJigyosyaNo.Text = .Item("JgyNo").ToString
            ComboKyuuchi.Text = KyuuchiNameGet(.Item("KyuuchiKbn").ToString)
            ' AtpGen 1 selects index 0 ("なし"), and AtpGen 2 selects index 1 ("あり").
            ComboAGenmen.SelectedIndex = CInt(.Item("AtpGen")) - 1
            GcTextKenCD.Text = .Item("SeikyuKenCD").ToString
            GcTextKenName.Text = .Item("SeikyuKenMei").ToString
            GcTextJigyosyaName.Text = .Item("JgyMei").ToString
            GcTextJigyosyaKana.Text = .Item("JgyMeiKana").ToString
            GcMaskPostCD.Value = .Item("PostCD").ToString
            GcTextAddress.Text = .Item("Address").ToString
            GcMaskTel.Text = .Item("Telephone").ToString
            GcMaskFax.Text = .Item("Fax").ToString
            GcTextKanriName.Text = .Item("KanriMei").ToString
            GcTextKanriKana.Text = .Item("KanriMeiKana").ToString
            GcTextKanriPost.Text = .Item("KanriPost").ToString
            GcTextBikou.Text = .Item("Bikou").ToString

        End With

    End Sub

#End Region

#Region "変更ボタンイベント"
    ' *************************************************************************************
    '	機能：追加ボタン押下時処理
    '	引数：なし
    '	戻値：なし
    '	機能：
    '
    '	備考：なし
    '
    ' *************************************************************************************
    Private Sub ButtonAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click

        Dim MaxNo As Integer


        ' 選択中の行がない場合は処理を行わない
        If FGridMain.Row < 1 Then
            ' Nothing is selected, for example when the grid has only its header.
            Exit Sub
        End If

        ' 入力内容をデータセットに反映
        If FormToDataSet(FGridMain.Row) = False Then
            ' 更新がエラーの場合
            Exit Sub
        End If

        ' The current row was just saved. Sorting on the column 0 start-date text in descending
        ' order, then reselecting row 1, puts the top history into the inputs.
        EventFlg = False
        ' 一旦、ソートする
        FGridMain.Sort(SortFlags.Descending, 0)
        EventFlg = True

        ' After the -1/1 reselection the inputs hold row 1's values. The open-end check below and
        ' the date arithmetic both rely on this.
        FGridMain.Row = -1
        FGridMain.Row = 1

        ' 最新の終了日を取得
        If dsJigyo.Tables(0).Rows(FGridMain(1, 3)).Item("ToDay") = 99999999 Then
            ' Reached when the top history still has the 99999999 open end. A new history can only
            ' follow one that has been closed.
            MsgBox("最新の履歴の終了日が設定されていません。" & vbNewLine _
                & "終了日を設定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            CheckTo.Focus()
            Exit Sub
        End If

        ' 終了日＋１日を開始日に設定
        EventFlg = False
        ' The new start is the shown end date plus one day; for example, an end of 2023/03/31
        ' gives 2023/04/01. Events are off, so the grid row still showing the previous history is
        ' not overwritten.
        GcDateFrom.Value = DateAdd(DateInterval.Day, 1, GcDateTo.Value.Value)
		GcDateTo.Value = Nothing
        EventFlg = True

        ' データセットに追加
        Call KyuuchiComboSet(Format(GcDateFrom.Value, "yyyyMMdd"))
        ' Appends an empty DataRow that gets its values the next time FormToDataSet runs on it.
        ' The other inputs still hold the previous history's values, so those values carry over
        ' into the new history.
        dsJigyo.Tables(0).Rows.Add()

        ' グリッドに追加
        FGridMain.Rows.Add()

        ' The new grid row is last before sorting. Column 3 points to the new last dataset row,
        ' and column 4 is left empty, which marks the row as added for ButtonDelete_Click.
        MaxNo = FGridMain.Rows.Count - 1
        FGridMain(MaxNo, 0) = Replace(GcDateFrom.Text, " ", "")
        FGridMain(MaxNo, 1) = "～"
        FGridMain(MaxNo, 2) = "無期限"
        FGridMain(MaxNo, 3) = dsJigyo.Tables(0).Rows.Count - 1

        ' Sorting and selecting row 1 with events off avoids a row-change load that would replace
        ' the prepared start date. After this, the inputs belong to the new history.
        EventFlg = False
        ' 一旦、ソートする
        FGridMain.Sort(SortFlags.Descending, 0)
		FGridMain.Row = 1
        EventFlg = True

        ' With events on, unchecking clears and disables the end date. GcDateTo_ValueChanged then
        ' writes "無期限" into the new row's column 2.
        CheckTo.Checked = False

	End Sub

	' *************************************************************************************
	'	機能：削除ボタン押下時処理
	'	引数：なし
	'	戻値：なし
	'	機能：
	'
	'	備考：なし
	'
	' *************************************************************************************
	Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click

		Dim DSNo As Integer
		Dim i As Integer


		' 選択中の行がない場合は処理を行わない
		If FGridMain.Row < 1 Then
			' Nothing is selected, so there is nothing to delete.
			Exit Sub
		End If

		' 全削除はできない
		If FGridMain.Rows.Count = 2 Then
			' The grid count includes the header, so a count of 2 means only one history remains.
			MsgBox("すべて削除することはできません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
			Exit Sub
		End If

		' 確認メッセージ
		Dim ret As MsgBoxResult = MsgBox("選択されている履歴を削除します。" & vbCrLf _
			 & "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア")
		If ret = MsgBoxResult.Cancel Then
			Exit Sub
		End If

		' DataRow.Delete only marks a row loaded from the database as Deleted, and the save later
		' issues a DELETE for it. A row added in this form is removed from the table instead,
		' which shifts the indices of later rows down by one.
		i = FGridMain.Row

		' データセットのインデックス
		DSNo = FGridMain(i, 3)

		' データセットの行を削除に設定
		dsJigyo.Tables(0).Rows(DSNo).Delete()

		' 追加した行の場合
		If FGridMain(i, 4) = "" Then
			' Only added rows can sit after another added row in the table, so only they are
			' renumbered. For example, if added rows hold indices 3 and 4 and index 3 is deleted,
			' the row that pointed to 4 now points to 3.
			For j As Integer = 1 To FGridMain.Rows.Count - 1
                If FGridMain(j, 4) = "" Then
                    If FGridMain(j, 3) > DSNo Then
                        ' 　グリッドのデータセットインデックスを現在の行より
                        ' 　削除した行のインデックス以降は１づつ減らす
                        FGridMain(j, 3) -= 1

                    End If
                End If
            Next
        End If
        ' Removing and sorting with events off stops a row-change save from writing the deleted
        ' history's inputs into another row.
        EventFlg = False
        '           グリッドの選択行を削除
        FGridMain.RemoveItem(i)
        ' 一旦、ソートする
        FGridMain.Sort(SortFlags.Descending, 0)
        EventFlg = True

		' Moving to -1 and then 1 loads the top row. Because the old row is -1, the deleted
		' history's on-screen values are dropped rather than written back.
		FGridMain.Row = -1
		FGridMain.Row = 1

	End Sub

    ''' <summary>
    ''' Keeps the grid text and the grade list in step with a start date typed by the user.
    ''' </summary>
    Private Sub GcDateFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateFrom.ValueChanged
        ' 開始日が変わったときの処理

        If EventFlg = False Then
            ' Skipped while code is setting the date itself.
            Exit Sub
        End If

        ' A cleared start date leaves the grid text and the grade list as they were.
        If GcDateFrom.Value Is Nothing = True Then
            Exit Sub
        End If


        ' Copies the start date, with spaces removed, into column 0 of the current grid row, so
        ' later sorts by column 0 see it. The grade list is then rebuilt for the new date.
        FGridMain(FGridMain.Row, 0) = Replace(GcDateFrom.Text, " ", "")

        ' 級地コンボの設定
        Call KyuuchiComboSet(Format(GcDateFrom.Value, "yyyyMMdd"))

    End Sub

    ''' <summary>
    ''' Shows the end date, or "無期限" when it is empty, in column 2 of the current grid row.
    ''' </summary>
    Private Sub GcDateTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateTo.ValueChanged

        If EventFlg = False Then
            Exit Sub
        End If
        ' An empty end date is shown as "無期限", and FormToDataSet stores it as 99999999.
        FGridMain(FGridMain.Row, 2) = IIf(GcDateTo.Value Is Nothing, "無期限", Replace(GcDateTo.Text, " ", ""))

    End Sub

    ''' <summary>
    ''' Turns the end date on or off to follow the check box.
    ''' </summary>
    Private Sub CheckTo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckTo.CheckedChanged

        If EventFlg = False Then
            Exit Sub
        End If

        ' Checking copies the start date into the end date, so start <= end holds from the outset.
        ' Unchecking clears the end date, and FormToDataSet then stores it as 99999999.
        If CheckTo.Checked = True Then
            GcDateTo.Enabled = True
            GcDateTo.Value = GcDateFrom.Value
        Else
            GcDateTo.Enabled = False
            GcDateTo.Value = Nothing
        End If


    End Sub

#End Region

#Region "フッダー部イベント"
    ' *************************************************************************************
    '	機能：保存ボタン押下処理
    '	引数：なし
    '	戻値：なし
    '	機能：
    '
    '	備考：なし
    '
    ' *************************************************************************************
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        ' The indices i and ii walk grid rows for the pairwise overlap check. The From/To
        ' variables hold yyyyMMdd integers.
        Dim i As Integer
        Dim ii As Integer
        Dim FromDay As Integer = 0
        Dim ToDay As Integer = 0
        Dim FromDayT As Integer = 0
        Dim ToDayT As Integer = 0


        ' 入力内容をデータセットに反映
        If FormToDataSet(FGridMain.Row) = False Then
            ' 更新がエラーの場合
            Exit Sub
        End If

        ' 有効期間の重複チェック
        ' すべての履歴に対してチェックを行う（総当り）
        For i = 1 To FGridMain.Rows.Count - 1
            ' Only grid rows are compared, so deleted histories are left out. Each pair is
            ' compared once, because ii starts after i.
            FromDay = dsJigyo.Tables(0).Rows(FGridMain(i, 3)).Item("FromDay")
            ToDay = dsJigyo.Tables(0).Rows(FGridMain(i, 3)).Item("ToDay")
            For ii = i + 1 To FGridMain.Rows.Count - 1
                ' Inclusive ranges overlap when each one starts on or before the other's end. For
                ' example, 20200401-20210331 against 20210401-99999999 gives 20210331 >= 20210401,
                ' which is false, so the pair passes; an end of 20210401 would clash.
                FromDayT = dsJigyo.Tables(0).Rows(FGridMain(ii, 3)).Item("FromDay")
                ToDayT = dsJigyo.Tables(0).Rows(FGridMain(ii, 3)).Item("ToDay")
                ' 対象データの開始日と終了日が状態のデータに含まれている場合はエラー
                If FromDay <= ToDayT And ToDay >= FromDayT Then
                    MsgBox("有効期間が重複する箇所が存在します。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    GcDateFrom.Focus()
                    Exit Sub
                End If
            Next
        Next

        Dim SQL As String = ""
        ' Only a new operator's number is checked against the table; in CORRECT mode the number is
        ' locked.
        If EditMode = EditType.ADD Or EditMode = EditType.REFERENCE Then
            ' 追加モードの場合、キーの重複チェックを行う
            SQL = "SELECT COUNT(*) FROM T001_JgyBase"
            SQL &= " WHERE JgyNo = '" & GcTextJigyosyaNo.Text & "'"

            Dim obj As Object = New System.Object
            ' A failed count query ends the save without changing anything.
            If ComDB.GetScalar(SQL, obj, True) = False Then
                Exit Sub
            End If
            ' 取得件数が１件以上の場合
            If CInt(obj) > 0 Then
                ' キーの事業者はすでに登録済みです。
                MsgBox("この事業者番号はすでに登録されています。" & vbNewLine _
                       & "事業者番号を変更してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcTextJigyosyaNo.Focus()
                Exit Sub
            End If
        End If

        Dim ret As MsgBoxResult = MsgBox("事業者情報を保存します。" & vbCrLf _
             & "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア")
        If ret = MsgBoxResult.Cancel Then
            ' The user cancelled, so nothing is written and no connection is opened.
            Exit Sub
        End If

        If ComDB.OpenConnection = False Then
            Exit Sub
        End If

        ' Every statement from here runs in one transaction. bolRtn records success; the first
        ' failure leaves the loop and leads to a rollback.
        ComDB.BeginTransaction()

        Dim bolRtn As Boolean = True

        Dim ComProc As New DordaVo.ClassComProc

        ' すべてのレコードに対して
        For i = 0 To dsJigyo.Tables(0).Rows.Count - 1
            With dsJigyo.Tables(0).Rows(i)
                ' A deleted row can only be read through its Original version, so the DELETE key
                ' uses JgyNo and FromDay as they were loaded.
                If .RowState = DataRowState.Deleted Then
                    ' ＤＢの削除
                    SQL = "DELETE FROM T001_JgyBase"
                    SQL &= " WHERE JgyNo = '" & .Item("JgyNo", DataRowVersion.Original).ToString & "'"
                    SQL &= " AND FromDay = " & .Item("FromDay", DataRowVersion.Original)
                    bolRtn = ComDB.ExecuteSQL(SQL, False)
                    If bolRtn = False Then
                        Exit For
                    End If
                End If
                ' Added rows are inserted. These are the new histories, or the single row in
                ' ADD/REFERENCE mode. Columns this form does not edit get fixed literals, and the
                ' history's number comes from the row.
                If .RowState = DataRowState.Added Then
                    ' ＤＢの追加
                    SQL = "INSERT INTO T001_JgyBase ("
                    SQL &= "JgyNo,FromDay,ToDay,KyuuchiKbn,Syafuku,JgyMei,JgyMeiKana,PostCD,Address"
                    SQL &= ",Telephone,Fax,KanriMei,KanriMeiKana,KanriPost,Bikou,BankName,BranchName"
                    SQL &= ",Kind,NumberOfAccount,Name,KanaName,AtpGen,SyoguKaizen,SeikyuKenCD,SeikyuKenMei"
                    SQL &= ") VALUES ("
                    SQL &= " '" & .Item("JgyNo").ToString & "'"
                    SQL &= "," & .Item("FromDay")
                    SQL &= "," & .Item("ToDay")
                    SQL &= "," & ComProc.SQLEditBlankToNULL(.Item("KyuuchiKbn").ToString)
                    SQL &= "," & "1"
                    SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("JgyMei").ToString))
                    SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("JgyMeiKana").ToString))
                    SQL &= "," & ComProc.SQLEditBlankToNULL(.Item("PostCD").ToString)
                    SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("Address").ToString))
                    SQL &= "," & ComProc.SQLEditBlankToNULL(.Item("Telephone").ToString)
                    SQL &= "," & ComProc.SQLEditBlankToNULL(.Item("Fax").ToString)
                    SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("KanriMei").ToString))
                    SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("KanriMeiKana").ToString))
                    SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("KanriPost").ToString))
                    SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("Bikou").ToString))
                    SQL &= "," & "NULL"
                    SQL &= "," & "NULL"
                    SQL &= "," & "0"
                    SQL &= "," & "NULL"
                    SQL &= "," & "NULL"
                    SQL &= "," & "NULL"
                    SQL &= "," & .Item("AtpGen")
                    SQL &= "," & "1"
                    SQL &= "," & ComProc.SQLEditBlankToNULL(.Item("SeikyuKenCD").ToString)
                    SQL &= "," & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("SeikyuKenMei").ToString))
                    SQL &= ")"
                    bolRtn = ComDB.ExecuteSQL(SQL, False)
                    If bolRtn = False Then
                        Exit For
                    End If
                End If
                ' Modified rows are found by their original JgyNo and FromDay, so a changed start
                ' date still finds its record. JgyNo is set to '0' here and replaced by the
                ' statement after the loop.
                If .RowState = DataRowState.Modified Then
                    ' ＤＢの更新
                    SQL = "UPDATE T001_JgyBase SET"
                    SQL &= " JgyNo = '0'"
                    SQL &= ",FromDay = " & .Item("FromDay")
                    SQL &= ",ToDay = " & .Item("ToDay")
                    SQL &= ",KyuuchiKbn = " & ComProc.SQLEditBlankToNULL(.Item("KyuuchiKbn").ToString)
                    SQL &= ",JgyMei = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("JgyMei").ToString))
                    SQL &= ",JgyMeiKana = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("JgyMeiKana").ToString))
                    SQL &= ",PostCD = " & ComProc.SQLEditBlankToNULL(.Item("PostCD").ToString)
                    SQL &= ",Address = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("Address").ToString))
                    SQL &= ",Telephone = " & ComProc.SQLEditBlankToNULL(.Item("Telephone").ToString)
                    SQL &= ",Fax = " & ComProc.SQLEditBlankToNULL(.Item("Fax").ToString)
                    SQL &= ",KanriMei = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("KanriMei").ToString))
                    SQL &= ",KanriMeiKana = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("KanriMeiKana").ToString))
                    SQL &= ",KanriPost = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("KanriPost").ToString))
                    SQL &= ",Bikou = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("Bikou").ToString))
                    SQL &= ",AtpGen = " & .Item("AtpGen")
                    SQL &= ",SeikyuKenCD = " & ComProc.SQLEditBlankToNULL(.Item("SeikyuKenCD").ToString)
                    SQL &= ",SeikyuKenMei = " & ComProc.SQLEditBlankToNULL(ComProc.RemoveSQLErrString(.Item("SeikyuKenMei").ToString))
                    SQL &= " WHERE JgyNo = '" & .Item("JgyNo", DataRowVersion.Original).ToString & "'"
                    SQL &= " AND FromDay = " & .Item("FromDay", DataRowVersion.Original)
                    bolRtn = ComDB.ExecuteSQL(SQL, False)
                    If bolRtn = False Then
                        Exit For
                    End If
                End If
            End With
        Next i

        ' 事業所番号の更新
        SQL = "UPDATE T001_JgyBase SET"
        ' Gives every row stored under '0' the number in the text box. It runs only if the loop
        ' succeeded.
        SQL &= " JgyNo = '" & GcTextJigyosyaNo.Text & "'"
        SQL &= " WHERE JgyNo = '0'"
        If bolRtn = True Then
            bolRtn = ComDB.ExecuteSQL(SQL, False)
        End If

        ComProc = Nothing

        ' Commits or rolls back, then ends the transaction and closes the connection in either
        ' case.
        If bolRtn = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        ComDB.EndTransaction()
        ComDB.CloseConnection()

        If bolRtn = False Then
            Exit Sub
        End If

        ' Sorting with events off puts the newest start date in row 1 without a row-change save.
        EventFlg = False

        FGridMain.Sort(SortFlags.Descending, 0)

        EventFlg = True

        ' 既定値のセット
        EditJigyoNo = dsJigyo.Tables(0).Rows(FGridMain(1, 3)).Item("JgyNo").ToString
        ' Together with the line above, copies the newest history's number, name, address, phone
        ' and kana into the Edit values.
        EditJigyoName = dsJigyo.Tables(0).Rows(FGridMain(1, 3)).Item("JgyMei").ToString
        EditAddress = dsJigyo.Tables(0).Rows(FGridMain(1, 3)).Item("Address").ToString
        EditTel = dsJigyo.Tables(0).Rows(FGridMain(1, 3)).Item("Telephone").ToString
        EditJigyoKana = dsJigyo.Tables(0).Rows(FGridMain(1, 3)).Item("JgyMeiKana").ToString


        ' メッセージ表示
        MsgBox("事業者を保存しました。", MsgBoxStyle.Information, "ゆう！ケア")

        ' 保存フラグの設定
        SaveFlg = True
        ' 保存ボタンの DialogResult(OK) は保存前に閉じようとして取り消されるため、保存後に改めて閉じる
        Me.DialogResult = DialogResult.OK

    End Sub

    ' *************************************************************************************
    '	機能：一覧を表示する
    '	引数：なし
    '	戻値：なし
    '	機能：
    '
    '	備考：なし
    '
    ' *************************************************************************************
    Private Function ItiranShow() As Boolean

        '一覧の初期化
        FGridMain.Rows.Count = 1

        ' REFERENCE copies only the newest history, because TOP 1 is paired with FromDay in
        ' descending order.
        Dim strSql As String = ""
        If EditMode = EditType.REFERENCE Then
            strSql = "SELECT TOP 1 * FROM T001_JgyBase"
        Else
            strSql = "SELECT * FROM T001_JgyBase"
        End If
        strSql &= " WHERE JgyNo = '" & EditJigyoNo & "'"
        strSql &= " ORDER BY FromDay DESC"

        ' Fills dsJigyo; on failure, returning False stops Load.
        If ComDB.DataFill(dsJigyo, strSql, "T001", True) = False Then
            Return False
        End If

        Dim i As Integer

        If EditMode = EditType.ADD Then
            ' In ADD mode a blank row is added with start set to the first of the current month (a
            ' run on 2024/05/17 gives 20240501), an open end and AtpGen 1. Its grade is "20" from
            ' 2012/04/01 on and "XH" before that, which matches the list KyuuchiComboSet shows for
            ' that date.
            dsJigyo.Tables(0).Rows.Add()
            With (dsJigyo.Tables(0).Rows(0))
                .Item("JgyNo") = ""
                .Item("FromDay") = Now.ToString("yyyyMM01")
                .Item("ToDay") = 99999999
                If Now.ToString("yyyyMMdd") >= 20120401 Then
                    .Item("KyuuchiKbn") = "20"
                Else
                    .Item("KyuuchiKbn") = "XH"
                End If
                .Item("JgyMei") = ""
                .Item("JgyMeiKana") = ""
                .Item("PostCD") = ""
                .Item("Address") = ""
                .Item("Telephone") = ""
                .Item("Fax") = ""
                .Item("KanriMei") = ""
                .Item("KanriMeiKana") = ""
                .Item("KanriPost") = ""
                .Item("Bikou") = ""
                .Item("AtpGen") = 1
                .Item("SeikyuKenCD") = ""
                .Item("SeikyuKenMei") = ""
            End With
        ElseIf EditMode = EditType.REFERENCE Then
            ' データセットの行に追加の印をする
            dsJigyo.Tables(0).Rows(0).SetAdded()
            ' SetAdded above turns the copied row into an insert when saving. Clearing the number
            ' forces a new one to be entered.
            dsJigyo.Tables(0).Rows(0).Item("JgyNo") = ""
        End If

        ' Resizes the grid with events off, so no row-change handling runs while it is rebuilt.
        ' Grid row i+1 holds dataset row i.
        EventFlg = False
        FGridMain.Rows.Count = dsJigyo.Tables(0).Rows.Count + 1
        EventFlg = True

        Dim ComProc As New DordaVo.ClassComProc

        For i = 0 To dsJigyo.Tables(0).Rows.Count - 1

            With dsJigyo.Tables(0).Rows(i)
                FGridMain(i + 1, 0) = ComProc.LongDateToString(.Item("FromDay"), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                FGridMain(i + 1, 1) = "～"
                FGridMain(i + 1, 2) = ComProc.LongDateToString(.Item("ToDay"), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
                ' Column 3 holds the dataset index. Column 4 holds "○" for rows loaded here, which
                ' ButtonDelete_Click tells apart from added rows.
                FGridMain(i + 1, 3) = i
                FGridMain(i + 1, 4) = "○"
            End With
        Next i

        ComProc = Nothing

        Return True

    End Function

    ' *************************************************************************************
    '   機能：フォームの内容をデータセットに設定する
    '   引数：RowNo --- グリッドの行番号
    '   戻値：True --- 正常、False --- 入力エラー
    '   機能：
    '   
    '   備考：
    '
    ' *************************************************************************************
    Private Function FormToDataSet(ByVal RowNo As Integer) As Boolean

        ' Validation runs first, so nothing is written when the input is rejected.
        If InputCheck() = False Then
            Return False
        End If

        ' RowNo is a grid row; its column 3 gives the dataset row to fill.
        Dim DsNo As Integer = FGridMain(RowNo, 3)

        With dsJigyo.Tables(0).Rows(DsNo)

            .Item("JgyNo") = GcTextJigyosyaNo.Text

            ' Dates are stored as yyyyMMdd; for example, 2023/04/01 becomes 20230401. An empty end
            ' date becomes 99999999.
            .Item("FromDay") = Format(GcDateFrom.Value, "yyyyMMdd")
            .Item("ToDay") = IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))

            ' Converts the displayed grade name back to its code. A name that is not in the
            ' mapping is stored as "".
            .Item("KyuuchiKbn") = KyuuchiCDGet(ComboKyuuchi.Text)
            ' Converts the list index back to AtpGen: index 0 gives 1 and index 1 gives 2.
            .Item("AtpGen") = ComboAGenmen.SelectedIndex + 1
            .Item("JgyMei") = GcTextJigyosyaName.Text
            .Item("JgyMeiKana") = GcTextJigyosyaKana.Text
            .Item("PostCD") = GcMaskPostCD.Value
            .Item("Address") = GcTextAddress.Text

            .Item("Telephone") = GcMaskTel.Text
            .Item("Fax") = GcMaskFax.Text

            .Item("KanriMei") = GcTextKanriName.Text
            .Item("KanriMeiKana") = GcTextKanriKana.Text
            .Item("KanriPost") = GcTextKanriPost.Text

            .Item("Bikou") = GcTextBikou.Text

            .Item("SeikyuKenCD") = GcTextKenCD.Text
            .Item("SeikyuKenMei") = GcTextKenName.Text

        End With

        Return True

    End Function

    ' *************************************************************************************
    '   機能：データの項目の整合性チェックを行う
    '   引数：無し
    '   戻値：True --- 正常、False --- 入力エラー
    '   機能：
    '   
    '   備考：
    '
    ' *************************************************************************************
    Private Function InputCheck() As Boolean

        ' 開始日のチェック
        If GcDateFrom.Value Is Nothing Then
            ' Each check stops at the first problem, shows a message, focuses the control and
            ' returns False.
            MsgBox("開始日が未入力です。" & vbNewLine _
                   & "開始日を入力してください。" _
                   , MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateFrom.Focus()
            Return False
        End If

        ' 開始日と終了日の大小比較、チェック対象の開始と終了を設定
        Dim ChkTargetFrom As Integer = Format(GcDateFrom.Value, "yyyyMMdd")
        Dim ChkTargetTo As Integer = IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))

        ' An end date is required only when CheckTo is checked.
        If CheckTo.Checked = True Then
            ' 終了日を設定する場合
            If GcDateTo.Value Is Nothing Then
                MsgBox("終了日が未入力です。" & vbNewLine _
                       & "終了日を入力してください。" _
                       , MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateTo.Focus()
                Return False
            End If

            If ChkTargetFrom > ChkTargetTo Then
                MsgBox("開始日と終了日が逆転しています。" _
                    , MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateTo.Focus()
                Return False
            End If

        End If

        '事業者番号のチェック
        If (EditMode = EditType.ADD Or EditMode = EditType.REFERENCE) AndAlso Len(GcTextJigyosyaNo.Text) <> 10 Then
            ' An exactly 10-character number is enforced only while creating an operator.
            MsgBox("事業者番号が不正です。" _
                , MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJigyosyaNo.Focus()
            Return False
        End If

        ' 事業所名のチェック
        If Trim(GcTextJigyosyaName.Text) = "" Then
            ' Trim makes a name made only of spaces count as empty.
            MsgBox("事業者名が未入力です。" & vbNewLine _
                   & "事業者名を入力してください。" _
                   , MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJigyosyaName.Focus()
            Return False
        End If

        ' 事業者カナ名のチェック
        If Trim(GcTextJigyosyaKana.Text) = "" Then
            ' The kana name is required the same way, so a value of only spaces is also rejected.
            MsgBox("事業者カナ名が未入力です。" & vbNewLine _
                   & "事業者カナ名を入力してください。" _
                   , MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextJigyosyaKana.Focus()
            Return False
        End If

        ' 請求都道府県番号のチェック
        If Len(GcTextKenCD.Text) > 0 And Len(GcTextKenCD.Text) <> 6 Then
            ' Because And evaluates both sides, an empty value or one of exactly 6 characters is
            ' accepted.
            MsgBox("請求都道府県番号が不正です。" _
                , MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextKenCD.Focus()
            Return False
        End If

        ' 2012年4月1日より前で、請求都道府県番号が未入力の場合
        If ChkTargetFrom < 20120401 AndAlso GcTextKenCD.Text = "" Then

            '処遇改善助成スイッチ
            '処遇改善助成がありの場合
            '指定期間中に処遇改善助成を有りで登録している場合は、請求都道府県番号を必須にする。

            Dim strSql As String = "SELECT COUNT(*) FROM T003_JgySvc"
            ' Counts this operator's service rows whose range overlaps the checked range, using
            ' the same rule as the save, and which have SyoguKaizen = 2. Any match is an error; a
            ' failed query also returns False, without a message.
            strSql &= " WHERE JgyNo = '" & GcTextJigyosyaNo.Text & "'"
            strSql &= " AND FromDay <= " & ChkTargetTo
            strSql &= " AND ToDay >= " & ChkTargetFrom
            strSql &= " AND SyoguKaizen = 2"

            Dim obj As Object = New System.Object
            If ComDB.GetScalar(strSql, obj, True) = False Then
                Return False
            ElseIf CInt(obj) > 0 Then
                'サービスが１つでも設定されている場合はエラー
                MsgBox("処遇改善助成ありのサービスが登録されています。" & vbNewLine _
                       & "請求都道府県番号を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcTextKenCD.Focus()
                Return False
            End If

        End If

        Return True

    End Function

    ' *************************************************************************************
    '   機能：級地コードより級地名称を取得する
    '   引数：KyuuchiCD --- 級地コード
    '   戻値：級地名称
    '   機能：
    '   
    '   備考：なし
    '
    ' *************************************************************************************
    Private Function KyuuchiNameGet(ByVal KyuuchiCD As String) As String

        ' Maps the pre-2012 letter codes and the later two-digit codes to display names, and any
        ' other code to "". It is the inverse of KyuuchiCDGet.
        Select Case KyuuchiCD
            Case "TB"
                Return "特別区"
            Case "TK"
                Return "特甲地"
            Case "XK"
                Return "甲地"
            Case "XO"
                Return "乙地"
            Case "XH"
                Return "丙地"
            Case "01"
                Return "一級地"
            Case "02"
                Return "二級地"
            Case "03"
                Return "三級地"
            Case "04"
                Return "四級地"
            Case "05"
                Return "五級地"
            Case "06"
                Return "六級地"
            Case "07"
                Return "七級地"
            Case "08"
                Return "八級地"
            Case "09"
                Return "九級地"
            Case "10"
                Return "十級地"
            Case "11"
                Return "十一級地"
            Case "12"
                Return "十二級地"
            Case "13"
                Return "十三級地"
            Case "14"
                Return "十四級地"
            Case "15"
                Return "十五級地"
            Case "16"
                Return "十六級地"
            Case "17"
                Return "十七級地"
            Case "18"
                Return "十八級地"
            Case "19"
                Return "十九級地"
            Case "20"
                Return "その他"
            Case Else
                Return ""
        End Select

    End Function

    ' *************************************************************************************
    '   機能：級地名称より級地コードを取得する
    '   引数：KyuuchiName --- 級地名称
    '   戻値：KyuuchiCD --- 級地コード
    '   機能：
    '   
    '   備考：なし
    '
    ' *************************************************************************************
    Private Function KyuuchiCDGet(ByVal KyuuchiName As String) As String

        ' Inverse of KyuuchiNameGet: unknown names give "", which FormToDataSet then stores.
        Select Case KyuuchiName
            Case "特別区"
                Return "TB"
            Case "特甲地"
                Return "TK"
            Case "甲地"
                Return "XK"
            Case "乙地"
                Return "XO"
            Case "丙地"
                Return "XH"
            Case "一級地"
                Return "01"
            Case "二級地"
                Return "02"
            Case "三級地"
                Return "03"
            Case "四級地"
                Return "04"
            Case "五級地"
                Return "05"
            Case "六級地"
                Return "06"
            Case "七級地"
                Return "07"
            Case "八級地"
                Return "08"
            Case "九級地"
                Return "09"
            Case "十級地"
                Return "10"
            Case "十一級地"
                Return "11"
            Case "十二級地"
                Return "12"
            Case "十三級地"
                Return "13"
            Case "十四級地"
                Return "14"
            Case "十五級地"
                Return "15"
            Case "十六級地"
                Return "16"
            Case "十七級地"
                Return "17"
            Case "十八級地"
                Return "18"
            Case "十九級地"
                Return "19"
            Case "その他"
                Return "20"
            Case Else
                Return ""
        End Select

    End Function

    ' *************************************************************************************
    '   機能：級地コンボの設定
    '   引数：DateValue --- 基準となる日付
    '   戻値：なし
    '   機能：
    '   
    '   備考：なし
    '
    ' *************************************************************************************
    Private Sub KyuuchiComboSet(ByVal DateValue As Integer)

        ' 項目の表示切替
        If DateValue >= 20120401 Then
            ' From 2012/04/01 on, the prefecture-number section is hidden and its text cleared, so
            ' FormToDataSet stores empty values for it. Earlier dates show it again with whatever
            ' text it then holds.
            RectangleShapeSyogu.Visible = False
            LabelSyogu.Visible = False
            LabelKenCD.Visible = False
            LabelKenName.Visible = False
            GcTextKenCD.Visible = False
            GcTextKenCD.Text = ""
            GcTextKenName.Visible = False
            GcTextKenName.Text = ""
        Else
            RectangleShapeSyogu.Visible = True
            LabelSyogu.Visible = True
            LabelKenCD.Visible = True
            LabelKenName.Visible = True
            GcTextKenCD.Visible = True
            GcTextKenName.Visible = True
        End If


        ' The list has 20 grades from 2012/04/01 on and 5 before that date.
        Dim ComboMax As Integer = 0
        If DateValue >= 20120401 Then
            ComboMax = 20
        Else
            ComboMax = 5
        End If

        ' A matching count means the list already fits the era, so the list and its selection are
        ' kept. The two sizes, 5 and 20, never coincide.
        If ComboKyuuchi.Items.Count = ComboMax Then
            ' すでに同じ数が設定されている場合
            Exit Sub
        End If

        With ComboKyuuchi.Items
            ' Rebuilding loses the selection, so the last item is selected. For example, moving a
            ' start date from 2011/03/01 to 2012/04/01 leaves "その他" selected.
            .Clear()
            If DateValue >= 20120401 Then
                .Add("一級地")
                .Add("二級地")
                .Add("三級地")
                .Add("四級地")
                .Add("五級地")
                .Add("六級地")
                .Add("七級地")
                .Add("八級地")
                .Add("九級地")
                .Add("十級地")
                .Add("十一級地")
                .Add("十二級地")
                .Add("十三級地")
                .Add("十四級地")
                .Add("十五級地")
                .Add("十六級地")
                .Add("十七級地")
                .Add("十八級地")
                .Add("十九級地")
                .Add("その他")
            Else
                .Add("特別区")
                .Add("特甲地")
                .Add("甲地")
                .Add("乙地")
                .Add("丙地")
            End If

            ' 先頭にセットすると、インデックスが元に戻る不具合があるため、最後にセットする
            ComboKyuuchi.SelectedIndex = .Count - 1
        End With

    End Sub


#End Region

End Class
