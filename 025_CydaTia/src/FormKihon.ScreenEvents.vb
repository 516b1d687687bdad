' Drives the recipient basic-information screen: on load it binds input-check helpers to the entry
' controls, fills the relationship combo from T901_Zokugara, and either restores the recipient
' grid from the temp file CydaTia.grd or rebuilds it. Selecting a row in the upper recipient grid
' loads that recipient's history into the lower grid, and selecting a history row copies its
' DataRow fields into the entry controls. EventFlg is the shared switch: code sets it False around
' row changes it makes itself so the BeforeRowColChange handlers skip them, and sets it True
' before any assignment that should load data. SelectJukyuRowNo and SelKRirekiRowNo remember the
' chosen rows so the selection can be restored. EditMode, set by the New, Add and Correct buttons,
' gates editing and triggers the save prompt on close.
Partial Public Class FormKihon
    Inherits System.Windows.Forms.Form

    '--------------------------------------------------------------------------------------------------------------------
    '   クラス変数宣言
    '--------------------------------------------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '　画面が最初に開かれた時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormKihon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '画面のタイトルを表示する
        Me.Text = "ゆう！ケア／支援費・請求　受給者基本情報"

        'データ編集状態解除
        EditMode = EditType.TYPE_OFF

        '入力チェック関連クラスの生成
        Dim i As Integer
        ' Every slot of the helper arrays must be filled here before the BindControl calls below
        ' index into them, and before FormClosed releases them.
        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = New JaldeTro.ClassComEvent
        Next

        'カナ入力用サブクラスの生成
        For i = 0 To ComKanaEvent.Length - 1
            ComKanaEvent(i) = New JaldeTro.ClassComKanaEvent
        Next

        '入力チェックを行うコントロールの初期化
        ComEvent(0).BindControl(GcDateFrom, Color.SandyBrown)
        ComEvent(1).BindControl(CheckTo, Color.LightCoral)
        ComEvent(2).BindControl(GcDateTo, Color.SandyBrown)
        ' The kana helpers take the shared IME control plus a kanji box and its matching kana box,
        ' so each name pair is bound as a unit.
        ComKanaEvent(0).BindControl(GcIme1, GcTextSei, GcTextSeiKana, Color.SandyBrown)
        ComKanaEvent(1).BindControl(GcIme1, GcTextMei, GcTextMeiKana, Color.SandyBrown)
        ComEvent(3).BindControl(RadioMan, Color.LightCoral)
        ComEvent(4).BindControl(RadioWoman, Color.LightCoral)
        ComEvent(5).BindControl(GcDateBirth, Color.SandyBrown)
        ' The postal-code helper is bound to both the postcode mask and the address box, unlike
        ' the single-control helpers.
        ComPostCDEvent.BindControl(GcMaskPostCD, GcTextAddress, Color.SandyBrown)
        ComEvent(6).BindControl(GcMaskTel, Color.SandyBrown)
        ComEvent(7).BindControl(GcMaskFax, Color.SandyBrown)
        ComEvent(8).BindControl(CheckJidou, Color.LightCoral)
        ComKanaEvent(2).BindControl(GcIme1, GcTextJidouSei, GcTextJidouSeiKana, Color.SandyBrown)
        ComKanaEvent(3).BindControl(GcIme1, GcTextJidouMei, GcTextJidouMeiKana, Color.SandyBrown)
        ComEvent(9).BindControl(RadioJidouMan, Color.LightCoral)
        ComEvent(10).BindControl(RadioJidouWoman, Color.LightCoral)
        ComEvent(11).BindControl(GcDateJidouBirth, Color.SandyBrown)
        ComEvent(12).BindControl(ComboZokuGara, Color.SandyBrown)

        '続柄マスタを読み込む
        Dim strSQL As String
        strSQL = "SELECT * FROM T901_Zokugara"
        ' The row with DispNo 61 gets sort key 1 and every other row gets DispNo+1, so a row with
        ' DispNo 5 sorts under key 6; this places 61 ahead of every row whose DispNo is 1 or more.
        strSQL += " ORDER BY IIf(DispNo=61,1,DispNo+1)"
        ' If the master cannot be read, the form closes at once and the rest of the setup is
        ' skipped.
        If ComDB.DataFill(dsZokugara, strSQL, "T901", False) = False Then
            Me.Close()
            Exit Sub
        End If
        'コンボボックスに続柄名称を設定
        ComboZokuGara.Items.Clear()
        ' Combo item i is added from dataset row i, so indexes stay aligned; the history-row
        ' handler relies on this when it matches ZokugaraID and selects the same index.
        For i = 0 To dsZokugara.Tables(0).Rows.Count - 1
            ComboZokuGara.Items.Add(dsZokugara.Tables(0).Rows(i)("ZokugaraMei").ToString())
        Next

        '受給者データ一覧フレックスのスタイルを設定
        Dim cs, csWh As C1.Win.C1FlexGrid.CellStyle
        ' Two named styles are registered on the recipient grid: "M" with black text and "W" with
        ' red text.
        cs = Me.FGridJukyu.Styles.Add("M")
        cs.ForeColor = Color.Black
        csWh = Me.FGridJukyu.Styles.Add("W")
        csWh.ForeColor = Color.Red

        '一時ファイル(CydaTia.grd)の存在をチェックし再表示を行う
        If CBool(My.Computer.FileSystem.FileExists(TempPath & "CydaTia.grd")) And SelectJukyuRowNo > 0 Then
            '一時保存ファイルの読み込み
            EventFlg = False
            ' The grid is restored only when the temp file exists and a recipient row was
            ' remembered. EventFlg is False while reading and while moving to row -1, so the
            ' handler neither reloads history nor overwrites the saved row numbers.
            Me.FGridJukyu.ReadXml(TempPath & "CydaTia.grd")
            Me.FGridJukyu.Row = -1
            EventFlg = True

            ' Because the row was just parked at -1, this assignment is always a real move. With
            ' EventFlg True the handler runs, sees the same row as SelectJukyuRowNo, keeps
            ' SelKRirekiRowNo and reselects that history row.
            Me.FGridJukyu.Row = SelectJukyuRowNo
        Else
            '受給者データ一覧フレックスに初期値をセット
            If JukyuItiranShow() = False Then
                Me.Close()
                Exit Sub
            End If
            EventFlg = False
            ' The silent move to -1 ensures the next assignment to row 1 counts as a change and
            ' fires the handler.
            Me.FGridJukyu.Row = -1
            EventFlg = True
            ' Row 0 is the header, so more than one row means at least one recipient; selecting
            ' row 1 loads that recipient's history.
            If Me.FGridJukyu.Rows.Count > 1 Then
                Me.FGridJukyu.Row = 1
            Else
                EventFlg = False
                ' With no recipients, the history grid is cut back to its header row and the entry
                ' controls are emptied.
                Me.FGridRireki.Rows.Count = 1
                EventFlg = True
                ControlClear()
            End If
        End If

        'コントロール項目を入力不可にする
        ControlEnabled(False)
        ' The button layout passed to TButtonEnabled depends only on whether the recipient grid
        ' has data rows.
        If Me.FGridJukyu.Rows.Count > 1 Then
            TButtonEnabled(1)
        Else
            TButtonEnabled(2)
        End If

        '画面サイズの初期化
        Dim frmProc As New DordaVo.ClassComProc
        frmProc.FormSizeInitialize(Me)
        frmProc = Nothing

    End Sub

    '-------------------------------------------------------------------------------
    '　画面が閉じられる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormKihon_FormClosing(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        '呼び出し元の画面に制御を戻す
        Dim result As MsgBoxResult

        '編集中状態なら保存確認
        If EditMode <> EditType.TYPE_OFF Then
            ' The two style flags add up to the Yes/No/Cancel button set, which is why the cases
            ' test Yes and No.
            result = MsgBox("現在編集中のデータがあります。" & vbCrLf & "保存しますか？", MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.OkCancel, "ゆう！ケア")
            Select Case result
                Case MsgBoxResult.Yes
                    ' If the save fails, the close is cancelled so the edits stay on screen.
                    If KihonSave() = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Case MsgBoxResult.No
                ' Any other answer cancels the close and leaves the data in edit mode.
                Case Else
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        '通常終了でなければ一覧画面表示
        If ScreenFlg = False Then
            ' When ScreenFlg is False, ScreenMode is set to TYPE_END and nothing is written to the
            ' temp file.
            ScreenMode = ScreenType.TYPE_END
        Else
            '一時ファイルの存在をチェックし受給者データ一覧フレックスを一時保存
            If CBool(My.Computer.FileSystem.FileExists(TempPath & "CydaTia.grd")) Then
                ' Any old copy is deleted first, and the current grid is written, so the next Load
                ' can restore it together with SelectJukyuRowNo.
                My.Computer.FileSystem.DeleteFile(TempPath & "CydaTia.grd")
            End If
            Me.FGridJukyu.WriteXml(TempPath & "CydaTia.grd")
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　画面が閉じられた時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormKihon_FormClosed(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'クラスのDispose
        Dim i As Integer

        ' The helper references are dropped here, after closing can no longer be cancelled.
        ComPostCDEvent = Nothing
        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = Nothing
        Next
        For i = 0 To ComKanaEvent.Length - 1
            ComKanaEvent(i) = Nothing
        Next

        'データセットのDispose
        If dsJukyu IsNot Nothing Then
            dsJukyu.Dispose()
        End If
        If dsZokugara IsNot Nothing Then
            dsZokugara.Dispose()
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　上部フレックスの行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridJukyu_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridJukyu.BeforeRowColChange

        '行の移動が無ければ処理しない
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub

        ' Moves made while EventFlg is False are ignored, so the saved row numbers keep their
        ' values.
        If EventFlg = True Then
            '[重要]受給者リストで違う行が選択される場合は、検索条件退避の履歴リストもクリア
            If SelectJukyuRowNo <> e.NewRange.r1 Then
                ' A different recipient resets the remembered history row to 0, so its history
                ' opens at row 1. Reselecting the same recipient keeps the value, which is how a
                ' restored grid returns to the earlier history row.
                SelKRirekiRowNo = 0
            End If
            '受給者リストで選択されている行番号を退避
            SelectJukyuRowNo = e.NewRange.r1

            ' A row below 1 means no recipient is selected, so the history grid keeps only its
            ' header and the entry controls are cleared.
            If e.NewRange.r1 < 1 Then
                '下部フレックスのクリア
                EventFlg = False
                Me.FGridRireki.Rows.Count = 1
                EventFlg = True
                'コントロールクリア
                ControlClear()
            Else
                '選択された受給者の履歴を一覧に設定
                If RirekiItiranShow() = False Then Exit Sub

                EventFlg = False
                ' Parking the history grid at row -1 with events off makes the next assignment a
                ' real move. That move fires FGridRireki_BeforeRowColChange, which fills the entry
                ' controls.
                Me.FGridRireki.Row = -1
                EventFlg = True

                If SelKRirekiRowNo > 0 Then
                    Me.FGridRireki.Row = SelKRirekiRowNo
                Else
                    Me.FGridRireki.Row = 1
                End If
            End If
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　下部フレックスの行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridRireki_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridRireki.BeforeRowColChange

        '行の移動が無ければ処理しない
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub

        ' SelKRirekiRowNo is updated only for moves made while EventFlg is True.
        If EventFlg = True Then
            '履歴リストで選択されている行番号を退避
            SelKRirekiRowNo = e.NewRange.r1

            If e.NewRange.r1 < 1 Then
                Exit Sub
            End If

            Dim dr As DataRow
            ' Column 5 of the history grid holds the index of the matching row in
            ' dsJukyu.Tables(0), so the grid row and the DataRow are linked by that value, not by
            ' position.
            dr = dsJukyu.Tables(0).Rows(CInt(Me.FGridRireki.Item(e.NewRange.r1, 5)))

            '有効期間開始年月日
            GcDateFrom.Value = CDate(Format(dr("FromDay"), "####/##/##"))
            'フロムからの現在まで適用チェック＆有効期間終了年月日
            If dr("ToDay") = 99999999 Then
                CheckTo.Checked = False
                GcDateTo.Value = Nothing
            Else
                ' Checking the box fires CheckTo_CheckedChanged, which puts today into GcDateTo.
                ' The stored end date must therefore be assigned after the checkbox, or today
                ' would stay in the field.
                CheckTo.Checked = True
                GcDateTo.Value = CDate(Format(dr("ToDay"), "####/##/##"))
            End If
            '氏名（漢字）
            GcTextSei.Text = dr("JkySei").ToString()
            GcTextMei.Text = dr("JkyNa").ToString()
            '氏名（カナ）
            GcTextSeiKana.Text = dr("JkySeiKana").ToString()
            GcTextMeiKana.Text = dr("JkyNaKana").ToString()
            '性別
            If dr("JkySex") = 1 Then
                RadioWoman.Checked = True
            Else
                RadioMan.Checked = True
            End If
            '生年月日
            If dr("JkyBirthday").ToString() = "" Then
                GcDateBirth.Value = Nothing
            Else
                GcDateBirth.Value = CDate(Format(dr("JkyBirthday"), "####/##/##"))
            End If
            '郵便番号＆住所
            GcMaskPostCD.Value = dr("JkyPostCD").ToString()
            GcTextAddress.Text = dr("JkyAddress").ToString()
            'TEL
            GcMaskTel.Text = dr("JkyTelephone").ToString()
            'FAX
            GcMaskFax.Text = dr("JkyFax").ToString()
            '児童デイ適用フラグ
            CheckJidou.CheckState = CType(dr("JidouFlg"), CheckState)
            '児童氏名（漢字）
            GcTextJidouSei.Text = dr("JidouSei").ToString()
            GcTextJidouMei.Text = dr("JidouNa").ToString()
            '児童氏名（カナ）
            GcTextJidouSeiKana.Text = dr("JidouSeiKana").ToString()
            GcTextJidouMeiKana.Text = dr("JidouNaKana").ToString()
            '児童性別
            If dr("JidouSex") = 1 Then
                RadioJidouWoman.Checked = True
            Else
                RadioJidouMan.Checked = True
            End If
            '児童生年月日
            If dr("JidouBirthday").ToString() = "" Then
                GcDateJidouBirth.Value = Nothing
            Else
                GcDateJidouBirth.Value = CDate(Format(dr("JidouBirthday"), "####/##/##"))
            End If
            '児童続柄
            '（まず先頭にセットした後、一致したものをセットするため先頭を設定）
            ComboZokuGara.SelectedIndex = 0
            Dim i As Integer
            For i = 0 To dsZokugara.Tables(0).Rows.Count - 1
                If dr("JidouZokugaraID").ToString = _
                        dsZokugara.Tables(0).Rows(i)("ZokugaraID").ToString Then
                    ComboZokuGara.SelectedIndex = i
                    Exit For
                End If
            Next

            dr = Nothing

        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　履歴リスト有効期間終チェックボックスチェック時の処理
    '-------------------------------------------------------------------------------
    Private Sub CheckTo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles CheckTo.CheckedChanged

        ' Assignments made while EventFlg is False leave GcDateTo as it is.
        If EventFlg = False Then Exit Sub

        If CheckTo.Checked Then
            ' Checking the box fills in today's date, but the field stays locked unless the form
            ' is in an edit mode.
            GcDateTo.Enabled = (EditMode <> EditType.TYPE_OFF)
            GcDateTo.Value = CDate(Now.ToString("yyyy/MM/dd"))
        Else
            GcDateTo.Enabled = False
            GcDateTo.Value = Nothing
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　生年月日が離れる時の処理
    '-------------------------------------------------------------------------------
    Private Sub GcDateBirth_Validating(ByVal sender As Object, ByVal e As _
                System.ComponentModel.CancelEventArgs) Handles GcDateBirth.Validating

        ' On leaving the birth date with no value, the control is set back to Nothing so the field
        ' stays empty.
        If Me.GcDateBirth.Value.HasValue = False Then
            Me.GcDateBirth.Value = Nothing
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　生年月日が変わった時の処理
    '-------------------------------------------------------------------------------
    Private Sub GcDateBirth_ValueChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles GcDateBirth.ValueChanged

        Dim cmProc As DordaVo.ClassComProc

        '基準日現在の統合年齢を求めテキストにセット
        If Me.GcDateBirth.Value.HasValue = False Then
            ' With no birth date, the age label is blanked instead of calling CalcuAge.
            LabelAge.Text = ""
        Else
            cmProc = New DordaVo.ClassComProc
            ' The age is computed against the current clock, so it can change from one session to
            ' the next for the same birth date.
            LabelAge.Text = cmProc.CalcuAge(CDate(Me.GcDateBirth.Value), Now).ToString
            cmProc = Nothing
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　児童のデータ適用チェックボックスチェック時の処理
    '-------------------------------------------------------------------------------
    Private Sub CheckJidou_CheckedChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles CheckJidou.CheckedChanged

        ' The child-related controls follow the checkbox, whether the user clicks it or a history
        ' row sets it.
        JidouControlEnabled(CheckJidou.Checked)

    End Sub

    '-------------------------------------------------------------------------------
    '　生年月日が離れる時の処理
    '-------------------------------------------------------------------------------
    Private Sub GcDateJidouBirth_Validating(ByVal sender As Object, _
            ByVal e As System.ComponentModel.CancelEventArgs) Handles GcDateJidouBirth.Validating

        ' Same rule as the recipient birth date: an empty child birth date is reset to Nothing on
        ' leaving.
        If Me.GcDateJidouBirth.Value.HasValue = False Then
            Me.GcDateJidouBirth.Value = Nothing
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　生年月日が変わった時の処理
    '-------------------------------------------------------------------------------
    Private Sub GcDateJidouBirth_ValueChanged(ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles GcDateJidouBirth.ValueChanged

        Dim cmProc As DordaVo.ClassComProc

        '基準日現在の統合年齢を求めテキストにセット
        If Me.GcDateJidouBirth.Value.HasValue = False Then
            LabelJidouAge.Text = ""
        Else
            cmProc = New DordaVo.ClassComProc
            ' The child's age is computed against the current date, in the same way as the
            ' recipient's age.
            LabelJidouAge.Text = cmProc.CalcuAge(CDate(Me.GcDateJidouBirth.Value), Now).ToString
            cmProc = Nothing
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　新規ボタンクリック時の処理
    '-------------------------------------------------------------------------------
    Private Sub TButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles TButtonNew.Click

        EditMode = EditType.TYPE_NEW

        '下部フレックスのクリア
        EventFlg = False
        ' Events are off, so deselecting the recipient and clearing the history grid does not run
        ' the row handlers.
        Me.FGridJukyu.Row = -1
        Me.FGridRireki.Rows.Count = 1
        EventFlg = True
        'コントロールクリア
        ControlClear()
        ControlEnabled(True)
        '有効期間開始年月日に今月の１日を設定
        GcDateFrom.Value = CDate(Now.ToString("yyyy/MM/01"))

        TButtonEnabled(3)
        GcDateFrom.Focus()

    End Sub

    '-------------------------------------------------------------------------------
    '　追加ボタンクリック時の処理
    '-------------------------------------------------------------------------------
    Private Sub TButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles TButtonAdd.Click

        ' Moving to row 1 runs the history handler, which loads that row into the controls, so the
        ' end-date check below tests the row it names.
        Me.FGridRireki.Row = 1
        If GcDateTo.Value.HasValue = False Then
            ' Without an end date, no start date for a new period can be derived, so the add is
            ' refused and EditMode is unchanged.
            MsgBox("最新の履歴で有効期間の終了日が設定されていません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
        Else
            EditMode = EditType.TYPE_ADD
            '検索条件で選択されている履歴行番号を退避
            SelKRirekiRowNo = Me.FGridRireki.Row
            '下記コントロールを設定
            GcDateFrom.Value = DateAdd("d", 1, GcDateTo.Value)
            ' Unchecking the box clears and locks GcDateTo through CheckTo_CheckedChanged, so the
            ' new period starts open-ended.
            CheckTo.Checked = False
            GcDateTo.Value = Nothing
            ControlEnabled(True)

            TButtonEnabled(3)
            GcDateFrom.Focus()
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　修正ボタンクリック時の処理
    '-------------------------------------------------------------------------------
    Private Sub TButtonCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles TButtonCorrect.Click

        ' Correct edits the values already loaded from the selected history row in place, without
        ' clearing or prefilling anything.
        EditMode = EditType.TYPE_CORRECT
        ControlEnabled(True)
        TButtonEnabled(3)
        GcDateFrom.Focus()

    End Sub

End Class
