' Runs the toolbar buttons and fills the two grids on the basic-information form. FGridJukyu lists
' one row per person, and FGridRireki lists the dated history rows of the selected person; both
' are read from T022_JkyBase into the shared dataset dsJukyu. JukyuItiranShow loads the newest row
' of each person. RirekiItiranShow then reloads dsJukyu with only the selected person's rows, and
' grid column 5 links each history row back to its dataset row, which the delete handler relies
' on. EventFlg is cleared around each programmatic grid change and set again afterwards.
' TButtonEnabled and ControlEnabled switch between browsing and editing states.
Imports IxtaTix
Imports DordaVo.ClassComProc

Partial Public Class FormKihon
    Inherits System.Windows.Forms.Form

    '編集モードのFlg
    '画面遷移Flg
    'イベント発生Flg
    '利用者データセット

    '******************************************************************************
    '処理概要：基本情報（履歴）の削除を行う
    '引き数　：なし
    '戻り値　：なし
    '******************************************************************************
    Private Sub TButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click
        ' strRirekiF and RirekiT hold the From and To text of the selected history row and are
        ' used only in the confirmation message.
        Dim strRirekiF As String
        Dim JukyuName As String
        Dim RirekiT As String
        'SQL文
        Dim SQLcmd As String
        '実行結果返却値
        Dim blnRtn As Boolean
        '確認メッセージ返却値
        Dim intRtn As MsgBoxResult
        '画面格納変数
        Dim IntRow1 As Integer
        Dim intRow2 As Integer

        '利用者名を変数に格納
        JukyuName = FGridJukyu(FGridJukyu.Row, 0).ToString
        ' Columns 0 and 1 of the history grid hold the formatted FromDay and ToDay written by
        ' RirekiItiranShow.
        strRirekiF = FGridRireki(FGridRireki.Row, 0).ToString
        RirekiT = FGridRireki(FGridRireki.Row, 1).ToString
        '確認メッセージ
        '履歴行が1行より多い場合、削除しようとしてる履歴
        '行しか削除しないメッセージを出し、1行しかない場合は
        '利用者すべての情報を削除するメッセージを出す
        If FGridRireki.Rows.Count > 2 Then
            ' Row 0 is the header, so a count above 2 means at least two history rows exist; for
            ' example, 3 rows is header plus 2 histories, and deleting one still leaves the
            ' person.
            intRtn = MsgBox(JukyuName + "さんの基本情報" + vbCrLf + vbCrLf +
            "有効期間：" + strRirekiF + "～" & RirekiT + "　" + vbCrLf + vbCrLf +
            "を削除します。よろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア")
        Else
            ' A count of 2 means this is the person's only history row, so deleting it removes the
            ' person entirely, hence the Critical style.
            intRtn = MsgBox(JukyuName + "さんの情報をすべて削除します。" + vbCrLf + vbCrLf +
            "削除すると、もとに戻すことはできません。" + vbCrLf + vbCrLf +
            "よろしいですか？", MsgBoxStyle.Critical + MsgBoxStyle.OkCancel, "ゆう！ケア")
        End If
        '「OK」以外が押された場合は処理を中止する
        If intRtn = MsgBoxResult.Cancel Then Exit Sub

        ' If the connection cannot be opened, nothing is deleted and the grids are left as they
        ' are.
        If ComDB.OpenConnection = False Then Exit Sub
        ' The base delete and any cascade deletes share one transaction, so a failure at any step
        ' is rolled back together.
        ComDB.BeginTransaction()

        SQLcmd = "DELETE FROM T022_JkyBase"
        ' Column 7 of the person grid holds JkyID, as written by JukyuItiranShow.
        SQLcmd += " WHERE JkyID = " & CInt(FGridJukyu(SelectJukyuRowNo, 7))
        ' FromDay is looked up through the dataset index stored in history column 5; for example,
        ' if grid row 2 has column 5 = 1, the second row of dsJukyu is used. This only matches
        ' while dsJukyu still holds the rows RirekiItiranShow loaded.
        SQLcmd += " AND FromDay = " & dsJukyu.Tables(0).Rows(FGridRireki(SelKRirekiRowNo, 5))("FromDay")
        blnRtn = ComDB.ExecuteSQL(SQLcmd, False)

        If blnRtn = True Then
            ' Rows.Count = 2 means the row just deleted was the last history, so every dependent
            ' row keyed by the person's ShikyuuKanriID values is removed too.
            If FGridRireki.Rows.Count = 2 Then
                Dim tableList() As String
                tableList = New String() {"T024_Shikyuu", "T037_JgkSvcJgy",
                                          "T039_RyoFtn", "T040_HskKyfGaku",
                                          "T025_JkySkyNx", "T052_AddSkyNx",
                                          "T026_Keiyaku", "T030_HosokuKyufu",
                                          "T051_AddKeiyaku", "T038_JkyAdd"}
                ' GROUP BY returns each ShikyuuKanriID once, so each table is cleared once per ID.
                SQLcmd = "SELECT ShikyuuKanriID FROM T024_Shikyuu"
                SQLcmd += " WHERE JkyID = " & CInt(FGridJukyu(SelectJukyuRowNo, 7))
                SQLcmd += " GROUP BY ShikyuuKanriID"
                Dim dsShikyuu As New DataSet
                If ComDB.DataFill(dsShikyuu, SQLcmd, "T024", False) = True Then
                    For intCnt As Integer = 0 To dsShikyuu.Tables(0).Rows.Count - 1
                        For IntCnt2 As Integer = 0 To tableList.Length - 1
                            SQLcmd = "DELETE FROM " & tableList(IntCnt2)
                            ' Index 9 is T038_JkyAdd, whose key column is SKanriID while the other
                            ' tables use ShikyuuKanriID; reordering tableList means changing this
                            ' index.
                            If IntCnt2 = 9 Then
                                SQLcmd += " WHERE SKanriID = " & dsShikyuu.Tables(0).Rows(intCnt)("ShikyuuKanriID")
                            Else
                                SQLcmd += " WHERE ShikyuuKanriID = " & dsShikyuu.Tables(0).Rows(intCnt)("ShikyuuKanriID")
                            End If
                            blnRtn = ComDB.ExecuteSQL(SQLcmd, False)
                            ' The first failed delete leaves blnRtn False, which ends both loops
                            ' and leads to the rollback below.
                            If blnRtn = False Then Exit For
                        Next
                        If blnRtn = False Then Exit For
                    Next
                End If
                dsShikyuu.Dispose()
            End If
        End If
        If blnRtn = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        ' The transaction is ended and the connection closed on both the commit and the rollback
        ' path.
        ComDB.EndTransaction()
        ComDB.CloseConnection()
        '削除処理が成功した場合は、画面を更新する
        If blnRtn = True Then
            'Gridのフォーカス位置を変数に格納
            IntRow1 = FGridJukyu.Row
            ' Positions are saved before RemoveItem so the selection can be restored near the
            ' removed row.
            intRow2 = FGridRireki.Row

            '履歴一覧の削除処理
            FGridRireki.RemoveItem(intRow2)
            FGridRireki.AutoSizeCols()

            '検索された履歴データが0件になった場合の処理
            If FGridRireki.Rows.Count = 1 Then
                '利用者一覧の削除処理
                FGridJukyu.RemoveItem(IntRow1)
                ' Only the header left means the person has no history, so their row is removed
                ' from the person grid as well.
                FGridJukyu.AutoSizeCols()

                'イベントフラグをOFFにする
                EventFlg = False
                '基本情報Grid初期状態にする
                FGridJukyu.Row = -1
                'イベントフラグをONにする
                EventFlg = True

                'Gridのフォーカス位置を元に戻す
                If FGridJukyu.Rows.Count > IntRow1 Then
                    ' The selection returns to the same index, or to the last row if the removed
                    ' row was last; for example, with header plus 4 rows, removing row 4 leaves 4
                    ' rows, so Row becomes 3. Row is first set to -1 so that this assignment is a
                    ' change of row.
                    FGridJukyu.Row = IntRow1
                Else
                    FGridJukyu.Row = FGridJukyu.Rows.Count - 1
                End If
            Else
                'イベントフラグをOFFにする
                EventFlg = False
                '履歴Grid初期状態にする
                FGridRireki.Row = -1
                'イベントフラグをONにする
                EventFlg = True
                'Gridのフォーカス位置を元に戻す
                If FGridRireki.Rows.Count > intRow2 Then
                    ' The same rule applies as in the person grid: keep the index, or fall back to
                    ' the new last row.
                    FGridRireki.Row = intRow2
                Else
                    FGridRireki.Row = FGridRireki.Rows.Count - 1
                End If
                ' History row 1 is the newest FromDay because of ORDER BY FromDay DESC. Refreshing
                ' the person row from it mirrors the newest-row choice in JukyuItiranShow. Its
                ' column 5 indexes dsJukyu, which still holds the rows as loaded.
                Dim dr As DataRow = dsJukyu.Tables(0).Rows(FGridRireki(1, 5))
                FGridJukyu(IntRow1, 0) = dr("JkySei").ToString() + "　" + dr("JkyNa").ToString()
                FGridJukyu(IntRow1, 1) = dr("JkySeiKana").ToString() + " " + dr("JkyNaKana").ToString()
                ' When JidouFlg is 1, columns 2 and 3 show the Jidou name; otherwise they are
                ' blanked.
                If dr("JidouFlg") = 1 Then
                    FGridJukyu(IntRow1, 2) = dr("JidouSei").ToString() + "　" + dr("JidouNa").ToString()
                    FGridJukyu(IntRow1, 3) = dr("JidouSeiKana").ToString() + " " + dr("JidouNaKana").ToString()
                Else
                    FGridJukyu(IntRow1, 2) = ""
                    FGridJukyu(IntRow1, 3) = ""
                End If
                If dr("JkyPostCD").ToString() = "" Then
                    FGridJukyu(IntRow1, 4) = ""
                Else
                    ' The postal code is split after its third character; for example, "1234567"
                    ' becomes "123-4567".
                    FGridJukyu(IntRow1, 4) = _
                        Mid(dr("JkyPostCD").ToString(), 1, 3) + "-" + _
                        Mid(dr("JkyPostCD").ToString(), 4)
                End If
                FGridJukyu(IntRow1, 5) = dr("JkyAddress").ToString()
                FGridJukyu(IntRow1, 6) = dr("JkyTelephone").ToString()
                ' Column 7 keeps JkyID, the key that the delete handler and RirekiItiranShow read
                ' back.
                FGridJukyu(IntRow1, 7) = dr("JkyID")
                dr = Nothing
            End If

            'ボタン制御処理
            If FGridJukyu.Rows.Count > 1 Then
                ' Pattern 1 applies while any person row remains, and pattern 2 applies when only
                ' the header is left.
                TButtonEnabled(1)
            Else
                TButtonEnabled(2)
            End If
        End If
    End Sub


    '******************************************************************************
    '処理概要：基本情報（履歴）の保存を行う
    '引き数　：なし
    '戻り値　：なし
    '******************************************************************************
    Private Sub TButtonSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSave.Click

        '保存処理を行う
        KihonSave()

    End Sub

    '******************************************************************************
    '処理概要：基本情報（履歴）編集時キャンセル処理
    '引き数　：なし
    '戻り値　：なし
    '******************************************************************************
    Private Sub TButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click

        Dim intRtn As MsgBoxResult

        '確認メッセージ
        intRtn = MsgBox("入力した内容は消去されます。" + vbCrLf +
        "キャンセルしてもよろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア")
        '「OK」以外が押された場合は処理を中止する
        If intRtn = MsgBoxResult.Cancel Then Exit Sub

        ' In new mode, the selection is restored in the person grid; otherwise it is restored in
        ' the history grid. Row is reset to -1 first so that the saved row differs from the
        ' current one when it is reassigned.
        If EditMode = EditType.TYPE_NEW Then
            '新規モードの場合、イベントフラグをOFFにする
            EventFlg = False
            '利用者一覧gridの選択状態を解除する
            FGridJukyu.Row = -1
            'イベントフラグをONにする
            EventFlg = True

            '利用者一覧のフォーカスをセットする
            FGridJukyu.Row = SelectJukyuRowNo
        Else
            'イベントフラグをOFFにする
            EventFlg = False
            '履歴一覧gridの選択状態を解除する
            FGridRireki.Row = -1
            'イベントフラグをONにする
            EventFlg = True

            'データグリッドのフォーカスをセットする
            FGridRireki.Row = SelKRirekiRowNo
        End If

        '編集モードキャンセル
        EditMode = EditType.TYPE_OFF

        'ボタン制御処理
        If FGridJukyu.Rows.Count > 1 Then
            ' The toolbar returns to a browsing pattern, and ControlEnabled(False) below locks the
            ' inputs and re-enables the grids.
            TButtonEnabled(1)
        Else
            TButtonEnabled(2)
        End If
        '入力項目の制御(使用不可)
        ControlEnabled(False)

    End Sub

    '******************************************************************************
    '処理概要：アプリケーションの終了処理
    '引き数　：なし
    '戻り値　：なし
    '******************************************************************************
    Private Sub TButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        ' TYPE_END is set without ScreenFlg, unlike TButtonScreen_Click.
        ScreenMode = ScreenType.TYPE_END
        '画面を閉じる
        Me.Close()
    End Sub

    '******************************************************************************
    '処理概要：画面遷移ボタン押下時処理
    '引き数　：なし
    '戻り値　：なし
    '******************************************************************************
    Private Sub TButtonScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles TButtonSikyuJou.Click, TButtonSikyuNai.Click, TButtonKeiyaku.Click

        ' One handler serves three buttons by comparing the sender's identity; ScreenFlg is set
        ' even if no branch matches.
        If sender Is TButtonSikyuJou Then               '支給情報画面へ遷移
            ScreenMode = ScreenType.TYPE_SIKYUINFO
        ElseIf sender Is TButtonSikyuNai Then           '支給内容画面へ遷移
            ScreenMode = ScreenType.TYPE_SIKYUCONT
        ElseIf sender Is TButtonKeiyaku Then            '契約情報画面へ遷移
            ScreenMode = ScreenType.TYPE_KEIYAKU
        End If

        '遷移Flgを立てる
        ScreenFlg = True

        '画面を閉じる
        Me.Close()
    End Sub

    '******************************************************************************
    '機能：利用者データを取得し、グリッドに表示する
    '引数：なし
    '戻値：True:利用者データあり　False:利用者データなし
    '******************************************************************************
    Private Function JukyuItiranShow() As Boolean
        ' The function returns False unless DataFill succeeds.
        Dim JukyuData As Boolean = False
        'イベントフラグをOFFにする
        EventFlg = False
        '一覧Gridの初期化
        FGridJukyu.Rows.Count = 1
        'イベントフラグをONにする
        EventFlg = True

        ' T022NewSQL supplies the subquery that yields JkyID and FromDayMax for the join below.
        Dim cware As New ClassComSQL

        '利用者一覧の表示
        Dim SQLcmd As String = ""
        SQLcmd = "SELECT T022.*"
        SQLcmd += " FROM T022_JkyBase AS T022"

        '最新の利用者情報のみを取得するためのJOIN処理
        SQLcmd += " INNER JOIN (" & cware.T022NewSQL("") & ") AS T022New"
        ' Joining on FromDay = FromDayMax keeps only each person's newest history row.
        SQLcmd += " ON (T022.JkyID = T022New.JkyID"
        SQLcmd += " AND T022.FromDay = T022New.FromDayMax)"
        ' People are sorted by kana surname, then kana given name, with JkyID breaking ties.
        SQLcmd += " ORDER BY T022.JkySeiKana,T022.JkyNaKana,T022.JkyID"
        cware = Nothing

        ' If DataFill returns False, the grid stays header-only and the function returns False.
        If ComDB.DataFill(dsJukyu, SQLcmd, "T022", True) = True Then
            'イベントフラグをOFFにする
            EventFlg = False
            '利用者の表示件数分行を増やす
            FGridJukyu.Rows.Count = dsJukyu.Tables(0).Rows.Count + 1
            'イベントフラグをONにする
            EventFlg = True
            'データセットの内容をグリッドに設定していく
            For i As Integer = 0 To dsJukyu.Tables(0).Rows.Count - 1
                Dim dr As DataRow = dsJukyu.Tables(0).Rows(i)
                ' Grid row i + 1 maps to dataset row i because row 0 is the header. Columns 0 to 7
                ' are name, kana, Jidou name, Jidou kana, postal code, address, telephone and
                ' JkyID.
                FGridJukyu(i + 1, 0) = dr("JkySei").ToString() + "　" + dr("JkyNa").ToString()
                FGridJukyu(i + 1, 1) = dr("JkySeiKana").ToString() + " " + dr("JkyNaKana").ToString()
                If dr("JidouFlg") = 1 Then
                    FGridJukyu(i + 1, 2) = dr("JidouSei").ToString() + "　" + dr("JidouNa").ToString()
                    FGridJukyu(i + 1, 3) = dr("JidouSeiKana").ToString() + " " + dr("JidouNaKana").ToString()
                Else
                    FGridJukyu(i + 1, 2) = ""
                    FGridJukyu(i + 1, 3) = ""
                End If
                If dr("JkyPostCD").ToString() = "" Then
                    FGridJukyu(i + 1, 4) = ""
                Else
                    FGridJukyu(i + 1, 4) = _
                        Mid(dr("JkyPostCD").ToString(), 1, 3) + "-" + _
                        Mid(dr("JkyPostCD").ToString(), 4)
                End If
                FGridJukyu(i + 1, 5) = dr("JkyAddress").ToString()
                FGridJukyu(i + 1, 6) = dr("JkyTelephone").ToString()
                FGridJukyu(i + 1, 7) = dr("JkyID")

                Dim SaveCell As String = ""

                '性別に応じてスタイルを変更する
                If dr("JidouFlg") = 1 Then
                    If dr("JidouSex") = 1 Then              '女性
                        SaveCell = "W"
                    Else                                    '男性
                        SaveCell = "M"
                    End If
                Else
                    If dr("JkySex") = 1 Then                '女性
                        SaveCell = "W"
                    Else                                    '男性
                        SaveCell = "M"
                    End If
                End If
                FGridJukyu.Rows(i + 1).Style = FGridJukyu.Styles(SaveCell)
                dr = Nothing
            Next
            FGridJukyu.AutoSizeCols()
            JukyuData = True
        End If

        Return JukyuData
    End Function

    '******************************************************************************
    '機能：履歴データを取得し、グリッドに表示する
    '引数：なし
    '戻値：True:履歴データあり　False:履歴データなし
    '******************************************************************************
    Private Function RirekiItiranShow() As Boolean

        ' The function returns False unless DataFill succeeds.
        Dim RirekiData As Boolean = False
        'イベントフラグをOFFにする
        EventFlg = False
        '一覧Gridの初期化
        FGridRireki.Rows.Count = 1
        'イベントフラグをONにする
        EventFlg = True

        '履歴一覧の表示
        Dim SQLcmd As String = ""
        SQLcmd = "SELECT * FROM T022_JkyBase"
        ' SelectJukyuRowNo must point at a person row before this is called, because its column 7
        ' supplies JkyID.
        SQLcmd += " WHERE JkyID = " & CInt(FGridJukyu(SelectJukyuRowNo, 7))
        SQLcmd += " ORDER BY FromDay DESC"
        ' This refills the shared dsJukyu, so afterwards it holds the selected person's history
        ' rows, newest first, in place of the person list.
        If ComDB.DataFill(dsJukyu, SQLcmd, "T022", True) = True Then
            'イベントフラグをOFFにする
            EventFlg = False
            '履歴の表示件数分行を増やす
            FGridRireki.Rows.Count = dsJukyu.Tables(0).Rows.Count + 1
            'イベントフラグをONにする
            EventFlg = True
            'データセットの内容をグリッドに設定していく
            Dim DordaVoSub As New DordaVo.ClassComProc
            For i As Integer = 0 To dsJukyu.Tables(0).Rows.Count - 1
                Dim dr As DataRow
                '期間から
                dr = dsJukyu.Tables(0).Rows(i)
                ' FromDay and ToDay are stored as integers and are shown through LongDateToString
                ' in DateFormat.WaReki.
                FGridRireki(i + 1, 0) = DordaVoSub.LongDateToString(CInt(dr("FromDay")), DateFormat.WaReki, True, False)
                '期間（月）まで
                FGridRireki(i + 1, 1) = DordaVoSub.LongDateToString(CInt(dr("ToDay")), DateFormat.WaReki, True, False)
                '郵便番号
                If dr("JkyPostCD").ToString() = "" Then
                    FGridRireki(i + 1, 2) = ""
                Else
                    FGridRireki(i + 1, 2) = _
                        Mid(dr("JkyPostCD").ToString(), 1, 3) + "-" + _
                        Mid(dr("JkyPostCD").ToString(), 4)
                End If
                '住所
                FGridRireki(i + 1, 3) = dr("JkyAddress").ToString()
                '電話番号
                FGridRireki(i + 1, 4) = dr("JkyTelephone").ToString()
                ' Column 5 stores the dataset index i, the link that TButtonDelete_Click uses to
                ' find FromDay for the selected row.
                FGridRireki(i + 1, 5) = i
                dr = Nothing
            Next
            DordaVoSub = Nothing
            FGridRireki.AutoSizeCols()
            RirekiData = True
        End If

        Return RirekiData

    End Function

    '******************************************************************************
    '機能：基本情報の入力項目をクリア
    '引数：なし
    '戻値：なし
    '******************************************************************************
    Private Sub ControlClear()
        ' dtmNULL is never assigned, so it has no value, and assigning it empties each date
        ' control.
        Dim dtmNULL As Nullable(Of DateTime)
        GcDateFrom.Value = dtmNULL
        CheckTo.Checked = False
        GcDateTo.Value = dtmNULL
        GcTextSei.Text = ""
        GcTextMei.Text = ""
        GcTextSeiKana.Text = ""
        GcTextMeiKana.Text = ""
        ' RadioMan and RadioJidouMan are restored as the default selections.
        RadioMan.Checked = True
        GcDateBirth.Value = dtmNULL
        GcMaskPostCD.Text = ""
        GcTextAddress.Text = ""
        GcMaskTel.Text = ""
        GcMaskFax.Text = ""
        CheckJidou.Checked = False
        GcTextJidouSei.Text = ""
        GcTextJidouMei.Text = ""
        GcTextJidouSeiKana.Text = ""
        GcTextJidouMeiKana.Text = ""
        RadioJidouMan.Checked = True
        GcDateJidouBirth.Value = dtmNULL
        ' SelectedIndex 0 needs ComboZokuGara to have at least one item.
        ComboZokuGara.SelectedIndex = 0
    End Sub

    '******************************************************************************
    '機能：基本情報の入力項目制御
    '引数：EnabledValue - False:使用不可　True:使用可能
    '戻値：なし
    '******************************************************************************
    Private Sub ControlEnabled(ByVal EnabledValue As Boolean)

        ' The grids are enabled only while the inputs are disabled, which keeps the selection
        ' fixed during editing.
        FGridJukyu.Enabled = Not (EnabledValue)
        FGridRireki.Enabled = Not (EnabledValue)
        If FGridJukyu.Enabled = True Then
            FGridJukyu.Focus()
        End If

        GcDateFrom.Enabled = EnabledValue
        CheckTo.Enabled = EnabledValue
        ' GcDateTo is editable only when editing is on and CheckTo is checked.
        GcDateTo.Enabled = EnabledValue And CheckTo.Checked
        GcTextSei.Enabled = EnabledValue
        GcTextMei.Enabled = EnabledValue
        GcTextSeiKana.Enabled = EnabledValue
        GcTextMeiKana.Enabled = EnabledValue
        RadioMan.Enabled = EnabledValue
        RadioWoman.Enabled = EnabledValue
        GcDateBirth.Enabled = EnabledValue
        LabelAge.Enabled = EnabledValue
        GcMaskPostCD.Enabled = EnabledValue
        GcTextAddress.Enabled = EnabledValue
        GcMaskTel.Enabled = EnabledValue
        GcMaskFax.Enabled = EnabledValue
        ' After these controls are set, the Jidou inputs are enabled only when CheckJidou is also
        ' checked.
        CheckJidou.Enabled = EnabledValue

        'ここがポイントです
        '基本情報の項目を操作している時に
        '同居者チェックボックスをチェックすると
        '同居者が操作可否になる
        JidouControlEnabled(EnabledValue And CheckJidou.Checked)
    End Sub

    '******************************************************************************
    '機能：基本情報の同居者入力項目制御
    '引数：EnabledValue - False:使用不可　True:使用可能
    '戻値：なし
    '******************************************************************************
    Private Sub JidouControlEnabled(ByVal EnabledValue As Boolean)

        'コントロールを使用可にする時に
        '既に"チェックに応じて使用可否にする"ようにONになっている時に
        '編集する意味は無い
        EnabledValue = EnabledValue And Not (EditMode = EditType.TYPE_OFF)

        ' By this point EnabledValue has also been forced False whenever EditMode is TYPE_OFF. For
        ' example, ControlEnabled(True) with CheckJidou checked still leaves these controls
        ' disabled outside edit mode.
        GcTextJidouSei.Enabled = EnabledValue
        GcTextJidouMei.Enabled = EnabledValue
        GcTextJidouSeiKana.Enabled = EnabledValue
        GcTextJidouMeiKana.Enabled = EnabledValue
        RadioJidouMan.Enabled = EnabledValue
        RadioJidouWoman.Enabled = EnabledValue
        GcDateJidouBirth.Enabled = EnabledValue
        LabelJidouAge.Enabled = EnabledValue
        ComboZokuGara.Enabled = EnabledValue

        '使用可否に応じて背景色を変更する
        Dim WkColor As Color = Color.White
        ' Only the four Jidou name text boxes change colour: tinted when enabled and white
        ' otherwise.
        If EnabledValue Then
            WkColor = Color.FromArgb(192, 255, 255)
        End If
        GcTextJidouSei.BackColor = WkColor
        GcTextJidouMei.BackColor = WkColor
        GcTextJidouSeiKana.BackColor = WkColor
        GcTextJidouMeiKana.BackColor = WkColor

    End Sub

    '******************************************************************************
    '機能：ツールバーの使用可否を制御
    '引数：使用可否Pattern、0:全て使用不可、1:利用者一覧行選択時、2:利用者未選択時、3:編集時
    '戻値：なし
    '******************************************************************************
    Private Sub TButtonEnabled(Optional ByVal Pattern As Integer = 0)

        ' Pattern 0, the default, and any unlisted value fall to Case Else, which disables every
        ' button.
        Select Case Pattern
            Case 1
                TButtonNew.Enabled = True            '利用者新規登録
                TButtonAdd.Enabled = True            '利用者同居者登録
                TButtonCorrect.Enabled = True        '利用者情報修正
                TButtonDelete.Enabled = True         '利用者情報削除
                TButtonSave.Enabled = False          '利用者情報保存
                TButtonCancel.Enabled = False        '利用者情報取消
            Case 2
                TButtonNew.Enabled = True            '利用者新規登録
                TButtonAdd.Enabled = False           '利用者同居者登録
                TButtonCorrect.Enabled = False       '利用者情報修正
                TButtonDelete.Enabled = False        '利用者情報削除
                TButtonSave.Enabled = False          '利用者情報保存
                TButtonCancel.Enabled = False        '利用者情報取消
            ' In editing (pattern 3), only Save and Cancel are usable.
            Case 3
                TButtonNew.Enabled = False           '利用者新規登録
                TButtonAdd.Enabled = False           '利用者同居者登録
                TButtonCorrect.Enabled = False       '利用者情報修正
                TButtonDelete.Enabled = False        '利用者情報削除
                TButtonSave.Enabled = True           '利用者情報保存
                TButtonCancel.Enabled = True         '利用者情報取消
            Case Else
                TButtonNew.Enabled = False           '利用者新規登録
                TButtonAdd.Enabled = False           '利用者同居者登録
                TButtonCorrect.Enabled = False       '利用者情報修正
                TButtonDelete.Enabled = False        '利用者情報削除
                TButtonSave.Enabled = False          '利用者情報保存
                TButtonCancel.Enabled = False        '利用者情報取消
        End Select
    End Sub

End Class
