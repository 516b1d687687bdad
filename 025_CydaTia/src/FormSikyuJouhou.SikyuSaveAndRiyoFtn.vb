' Saves one benefit period of the form and keeps the usage-burden grid in step with it. SikyuSave
' validates input and commits pending edits from the usage-burden and supplementary-payment grids.
' It then writes the period into the dsSikyu row linked to the history grid and rewrites
' T024_Shikyuu and its child tables T037_JgkSvcJgy, T039_RyoFtn and T040_HskKyfGaku in one
' transaction. After that it refreshes the history grid. EditMode chooses between insert and
' update and decides which child rows are deleted first. FGridRiyoFtnRowAdd appends a burden
' period that starts after the latest one, and calls RiyoFtnComboSet to rebuild the cap and
' income-class lists for the rules in force on that start date.
Partial Public Class FormSikyuJouhou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checked against TYPE_NEW, TYPE_ADD and TYPE_CORRECT to choose insert or update and which
    ''' child rows to delete; SikyuSave sets it to TYPE_OFF after a successful save.
    ''' </summary>
    Private EditMode As EditType
    ''' <summary>
    ''' Hidden column 7 of this history row holds the index of the matching row in
    ''' dsSikyu.Tables(0); after a NEW or ADD save it points at the newly added grid row.
    ''' </summary>
    Private RirekiRowNo As Integer '表示中の履歴行番号

    ''' <summary>
    ''' Returns False when validation fails, when no new ID can be allocated, when the connection
    ''' cannot be opened or when any SQL statement fails; in every failure after the dataset edit,
    ''' dsSikyu.RejectChanges undoes the in-memory change.
    ''' </summary>
    Private Function SikyuSave() As Boolean
        Dim ZenID As Integer
        Dim ZenFromDay As Integer
        Dim SyougaiKbn As Integer
        Dim KanriHyouFlg As Integer
        Dim RirekiRow As Integer
        Dim SQLTxt As String
        Dim ComClass As DordaVo.ClassComProc
        Dim ComDBa As IxtaTix.ClassComData
        Dim Ret As Boolean
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer

        '入力チェック
        If InputCheck() = False Then Return False

        '利用負担リストが空ではないか
        If FGridRiyoFtn.Rows.Count > 1 Then
            '直前の行
            If RiyoFtnItiranSet(FGridRiyoFtn.Row) = False Then Return False
        End If

        '補足給付リストが空ではないか
        If FGridHosoku.Rows.Count > 1 Then
            '補足給付リスト
            If HosokuItiranSet(FGridHosoku.Row) = False Then Return False
        End If

        ' Only TYPE_NEW allocates a new ID; TYPE_ADD and TYPE_CORRECT reuse the ID of the selected
        ' history row, so ADD creates another period under the same ID.
        If EditMode = EditType.TYPE_NEW Then 'If 追加時かどうか
            '追加時のみ新規支給IDを採番する。
            ComDBa = New IxtaTix.ClassComData
            ZenID = ComDBa.GetNewID(IxtaTix.ClassComData.IDType.ShikyuID)
            ComDBa = Nothing
            ' A result of -1 means allocation failed; returning here leaves the dataset untouched.
            If ZenID = -1 Then Return False
        Else
            ' Hidden column 7 maps the history row to its dsSikyu row index.
            ZenID = dsSikyu.Tables(0).Rows(CInt(FGridRireki(RirekiRowNo, 7)))("ShikyuuKanriID")
        End If

        '障害区分
        SyougaiKbn = 0
        ' Indexes 0 to 5 are stored as 1 to 6 (index 2 gives 3); no selection (-1) or any other
        ' index stores 0.
        If (ComboSyougai.SelectedIndex >= 0 And ComboSyougai.SelectedIndex < 6) = True Then
            SyougaiKbn = ComboSyougai.SelectedIndex + 1
        End If

        '管理表
        KanriHyouFlg = 0
        ' 1 means the cap is managed by another company and 2 by the own company; 0 means neither
        ' radio is checked. The same codes are turned back into display text further down.
        If RadioJougenOther.Checked = True Then
            KanriHyouFlg = 1
        ElseIf RadioJougenOwn.Checked = True Then
            KanriHyouFlg = 2
        End If

        ZenFromDay = 0
        RirekiRow = 0
        ' FromDay is part of the key and the correction may change it, so the old value is kept in
        ' ZenFromDay for the WHERE clauses.
        If EditMode = EditType.TYPE_CORRECT Then
            RirekiRow = FGridRireki(RirekiRowNo, 7)
            ZenFromDay = dsSikyu.Tables(0).Rows(RirekiRow)("FromDay")
        Else
            ' NEW and ADD append a fresh dataset row, and RirekiRow becomes its index.
            dsSikyu.Tables(0).Rows.Add()
            RirekiRow = dsSikyu.Tables(0).Rows.Count - 1
        End If

        '支給データ
        With dsSikyu.Tables(0).Rows(RirekiRow)
            .BeginEdit()
            .Item("ShikyuuKanriID") = ZenID
            .Item("FromDay") = Format(GcDateFrom.Value, "yyyyMMdd")
            ' An open end is stored as 99999999, the same marker the burden grids use for "無期限".
            .Item("ToDay") = IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd"))
            ' JkyID comes from hidden column 7 of the selected row of the recipient grid.
            .Item("JkyID") = CInt(FGridJukyu(SelectJukyuRowNo, 7))
            .Item("ShicyousonCD") = LabelCityCD.Text
            .Item("JkyNo") = GcTextJukyuNo.Text
            .Item("SyougaiKbnN") = SyougaiKbn
            .Item("ShiharaiHouhou") = ComboSiharai.SelectedIndex
            .Item("KanriHyouFlg") = KanriHyouFlg
            .Item("JK_JgyNo") = LabelJougenJigyoNo.Text
            .Item("SMeiKanji") = ComboCityName.Text
            .EndEdit()
        End With

        Ret = False
        ' If the connection cannot be opened, Ret stays False and the dataset change is rejected
        ' below.
        If ComDB.OpenConnection() = True Then 'DBオープン

            ComDB.BeginTransaction() 'トランザクション開始

            ComClass = New DordaVo.ClassComProc

            SQLTxt = ""
            With dsSikyu.Tables(0).Rows(RirekiRow)
                ' Both branches copy FromDay into KoufuDay as well.
                If EditMode = EditType.TYPE_CORRECT Then
                    SQLTxt = "UPDATE T024_Shikyuu SET"
                    SQLTxt = SQLTxt & " FromDay = " & .Item("FromDay")
                    SQLTxt = SQLTxt & ",ToDay = " & .Item("ToDay")
                    SQLTxt = SQLTxt & ",JkyID = " & .Item("JkyID")
                    SQLTxt = SQLTxt & ",ShicyousonCD = " & ComClass.SQLEditBlankToNULL(.Item("ShicyousonCD").ToString)
                    SQLTxt = SQLTxt & ",JkyNo = " & ComClass.SQLEditBlankToNULL(.Item("JkyNo").ToString)
                    SQLTxt = SQLTxt & ",KoufuDay = " & .Item("FromDay")
                    SQLTxt = SQLTxt & ",SyougaiKbnN = " & ComClass.SQLEditBlankToNULL(.Item("SyougaiKbnN").ToString)
                    SQLTxt = SQLTxt & ",ShiharaiHouhou = " & .Item("ShiharaiHouhou")
                    SQLTxt = SQLTxt & ",KanriHyouFlg = " & .Item("KanriHyouFlg")
                    SQLTxt = SQLTxt & ",JK_JgyNo = " & ComClass.SQLEditBlankToNULL(.Item("JK_JgyNo").ToString)
                    SQLTxt = SQLTxt & " WHERE ShikyuuKanriID = " & ZenID
                    SQLTxt = SQLTxt & " AND FromDay = " & ZenFromDay
                Else
                    ' Columns this form does not edit are inserted as 0, or '0' for FukushiCD.
                    SQLTxt = "INSERT INTO T024_Shikyuu ("
                    SQLTxt = SQLTxt & "ShikyuuKanriID,FromDay,ToDay,JkyID,ShicyousonCD,FukushiCD,JkyNo,KoufuDay,Shintai,Chiteki"
                    SQLTxt = SQLTxt & ",Seishin,SyougaiKbnN,ShiharaiHouhou,SyotokuKbn,JougenGaku,KanriHyouFlg,JK_JgyNo,Syafuku"
                    SQLTxt = SQLTxt & ",AtpGen,HskKyfGaku,Jidou"
                    SQLTxt = SQLTxt & ") VALUES ("
                    SQLTxt = SQLTxt & " " & .Item("ShikyuuKanriID")
                    SQLTxt = SQLTxt & "," & .Item("FromDay")
                    SQLTxt = SQLTxt & "," & .Item("ToDay")
                    SQLTxt = SQLTxt & "," & .Item("JkyID")
                    SQLTxt = SQLTxt & "," & ComClass.SQLEditBlankToNULL(.Item("ShicyousonCD").ToString)
                    SQLTxt = SQLTxt & ",'0'" 'FukushiCD
                    SQLTxt = SQLTxt & "," & ComClass.SQLEditBlankToNULL(.Item("JkyNo").ToString)
                    SQLTxt = SQLTxt & "," & .Item("FromDay")
                    SQLTxt = SQLTxt & ",0" 'Shintai
                    SQLTxt = SQLTxt & ",0" & "" 'Chiteki
                    SQLTxt = SQLTxt & ",0" & "" 'Seishin
                    SQLTxt = SQLTxt & "," & ComClass.SQLEditBlankToNULL(.Item("SyougaiKbnN").ToString)
                    SQLTxt = SQLTxt & "," & .Item("ShiharaiHouhou")
                    SQLTxt = SQLTxt & ",0" 'SyotokuKbn
                    SQLTxt = SQLTxt & ",0" 'JougenGaku
                    SQLTxt = SQLTxt & "," & .Item("KanriHyouFlg")
                    SQLTxt = SQLTxt & "," & ComClass.SQLEditBlankToNULL(.Item("JK_JgyNo").ToString)
                    SQLTxt = SQLTxt & ",0" 'Syafuku
                    SQLTxt = SQLTxt & ",0" 'AtpGen
                    SQLTxt = SQLTxt & ",0" 'HskKyfGaku
                    SQLTxt = SQLTxt & ",0" 'Jidou
                    SQLTxt = SQLTxt & ")"
                End If
            End With
            ' The result of this statement gates every later step; each following block runs only
            ' while Ret is still True.
            Ret = ComDB.ExecuteSQL(SQLTxt, False)

            ComClass = Nothing

            '事業所リスト
            If Ret = True Then
                ' Only a correction deletes office rows, and it uses the old start date, because
                ' those rows are keyed by ID and FromDay.
                If EditMode = EditType.TYPE_CORRECT Then
                    SQLTxt = "DELETE FROM T037_JgkSvcJgy"
                    SQLTxt = SQLTxt & " WHERE ShikyuuKanriID = " & ZenID
                    SQLTxt = SQLTxt & " AND FromDay = " & ZenFromDay
                    Ret = ComDB.ExecuteSQL(SQLTxt, False)
                End If
            End If

            If Ret = True Then

                ' Row 0 is the header, so data rows start at 1; each office number is read from
                ' column 0 with single quotes doubled.
                For j = 1 To FGridJigyo.Rows.Count - 1

                    SQLTxt = "INSERT INTO T037_JgkSvcJgy ("
                    SQLTxt = SQLTxt & "ShikyuuKanriID,FromDay,JgyNo"
                    SQLTxt = SQLTxt & ") VALUES ("
                    '前のみる君ではShikyuuKanriID,FromDayごと
                    SQLTxt = SQLTxt & " " & dsSikyu.Tables(0).Rows(RirekiRow)("ShikyuuKanriID")
                    ' The new FromDay from the dataset row is used here, so a corrected start date
                    ' moves the office rows to the new key.
                    SQLTxt = SQLTxt & "," & dsSikyu.Tables(0).Rows(RirekiRow)("FromDay")
                    SQLTxt = SQLTxt & ",'" & Replace(CStr(FGridJigyo(j, 0)), "'", "''") & "'"
                    SQLTxt = SQLTxt & ")"

                    Ret = ComDB.ExecuteSQL(SQLTxt, False)
                    If Ret = False Then Exit For
                Next j
            End If

            '利用負担額
            If Ret = True Then
                ' ADD and CORRECT delete every burden row of the ID, whatever its period, and the
                ' loop below re-inserts the whole grid. The grid must therefore hold the complete
                ' list for the ID.
                If EditMode = EditType.TYPE_ADD Or EditMode = EditType.TYPE_CORRECT Then
                    SQLTxt = "DELETE FROM T039_RyoFtn"
                    SQLTxt = SQLTxt & " WHERE ShikyuuKanriID = " & ZenID
                    Ret = ComDB.ExecuteSQL(SQLTxt, False)
                End If
            End If

            If Ret = True Then
                For k = 1 To FGridRiyoFtn.Rows.Count - 1

                    SQLTxt = "INSERT INTO T039_RyoFtn ("
                    SQLTxt += " ShikyuuKanriID,FromDay,ToDay,SyotokuKbn,JougenGaku,Syafuku,AtpGen,JoseiFlg,JoseiRitsu"
                    SQLTxt += " ) VALUES ("
                    SQLTxt += " " & dsSikyu.Tables(0).Rows(RirekiRow)("ShikyuuKanriID")
                    ' The dates come from user data in columns 0 and 2 as yyyyMMdd integers, with
                    ' 99999999 for an open end; the visible cells hold formatted text.
                    SQLTxt += "," & CInt(FGridRiyoFtn.GetUserData(k, 0))
                    SQLTxt += "," & CInt(FGridRiyoFtn.GetUserData(k, 2))
                    ' Columns 3 to 7 are the income class, cap amount, AtpGen, JoseiFlg and
                    ' JoseiRitsu; Syafuku is written as 1 in every row.
                    SQLTxt += "," & FGridRiyoFtn(k, 3)
                    SQLTxt += "," & FGridRiyoFtn(k, 4)
                    SQLTxt += ",1" 'Syafuku
                    SQLTxt += "," & FGridRiyoFtn(k, 5)
                    SQLTxt += "," & FGridRiyoFtn(k, 6)
                    SQLTxt += "," & FGridRiyoFtn(k, 7)
                    SQLTxt += ")"
                    Ret = ComDB.ExecuteSQL(SQLTxt, False)

                    If Ret = False Then Exit For
                Next k
            End If

            '補足給付金額
            If Ret = True Then
                If EditMode = EditType.TYPE_ADD Or EditMode = EditType.TYPE_CORRECT Then
                    ' The supplementary table follows the same delete-all-then-reinsert pattern
                    ' for ADD and CORRECT.
                    SQLTxt = "DELETE FROM T040_HskKyfGaku"
                    SQLTxt = SQLTxt & " WHERE ShikyuuKanriID = " & ZenID
                    Ret = ComDB.ExecuteSQL(SQLTxt, False)
                End If
            End If

            If Ret = True Then
                For l = 1 To FGridHosoku.Rows.Count - 1

                    SQLTxt = "INSERT INTO T040_HskKyfGaku ("
                    SQLTxt += " ShikyuuKanriID,FromDay,ToDay,HskKyfGak"
                    SQLTxt += " ) VALUES ("
                    SQLTxt += " " & dsSikyu.Tables(0).Rows(RirekiRow)("ShikyuuKanriID")
                    SQLTxt += "," & CInt(FGridHosoku.GetUserData(l, 0))
                    SQLTxt += "," & CInt(FGridHosoku.GetUserData(l, 2))
                    ' Column 3 holds the supplementary amount; the dates come from user data as in
                    ' the burden grid.
                    SQLTxt += "," & FGridHosoku(l, 3)
                    SQLTxt += ")"
                    Ret = ComDB.ExecuteSQL(SQLTxt, False)

                    If Ret = False Then Exit For
                Next l
            End If

            ' Commit only when every statement succeeded; otherwise the rollback also undoes the
            ' T024_Shikyuu write.
            If Ret = True Then
                ComDB.Commit()
            Else
                ComDB.RollBack()
            End If
            ComDB.EndTransaction()
            ComDB.CloseConnection() 'DBクローズ
        End If

        ' RejectChanges drops the appended row or restores the edited values, so the dataset
        ' matches the database again.
        If Ret = False Then
            dsSikyu.RejectChanges()
            Return False
        End If
        ' AcceptChanges marks the saved values as the dataset's current state.
        dsSikyu.AcceptChanges()

        '画面反映
        If EditMode = EditType.TYPE_NEW Or EditMode = EditType.TYPE_ADD Then
            '隠しカラム
            EventFlg = False
            ' EventFlg is set False around adding the grid row and restored afterwards.
            FGridRireki.Rows.Add()
            EventFlg = True
            RirekiRowNo = FGridRireki.Rows.Count - 1
        End If

        '履歴情報
        FGridRireki(RirekiRowNo, 0) = ComboCityName.Text
        FGridRireki(RirekiRowNo, 1) = GcTextJukyuNo.Text
        FGridRireki(RirekiRowNo, 2) = GcDateFrom.Text

        ' An empty end date is shown as "無期限", in line with the 99999999 stored value.
        FGridRireki(RirekiRowNo, 3) = IIf(GcDateTo.Value Is Nothing, "無期限", GcDateTo.Text)

        FGridRireki(RirekiRowNo, 4) = ComboSyougai.Text
        FGridRireki(RirekiRowNo, 5) = ComboSiharai.Text
        ' Turns the stored code back into text: 1 gives "他社", 2 gives "自社" and anything else gives
        ' "なし".
        Select Case dsSikyu.Tables(0).Rows(RirekiRow).Item("KanriHyouFlg")
            Case 1
                FGridRireki(RirekiRowNo, 6) = "他社"
            Case 2
                FGridRireki(RirekiRowNo, 6) = "自社"
            Case Else
                FGridRireki(RirekiRowNo, 6) = "なし"
        End Select

        '隠しカラム
        FGridRireki(RirekiRowNo, 7) = RirekiRow

        EventFlg = False
        ' The row is selected before the descending sort on the start-date column, and ShowCell
        ' below scrolls to whatever Row the grid reports after sorting.
        FGridRireki.Row = RirekiRowNo
        FGridRireki.Sort(C1.Win.C1FlexGrid.SortFlags.Descending, 2) '開始期間で降順ソート
        EventFlg = True
        FGridRireki.AutoSizeCols()

        '更新後の処理
        EditMode = EditType.TYPE_OFF
        FGridRireki.ShowCell(FGridRireki.Row, 0)
        ' After the save, the input controls are disabled and toolbar state 1 is applied.
        ControlEnabled(False)
        TButtonEnabled(1)
        MsgBox("支給情報を保存しました。", MsgBoxStyle.Information, "ゆう！ケア")

        Return True
    End Function

    ''' <summary>
    ''' Adds a burden period that starts the day after the latest period ends; the grid is sorted
    ''' descending on column 0, so row 1 is treated as the latest.
    ''' </summary>
    Private Sub FGridRiyoFtnRowAdd()
        Dim WORKDATEFROM As Integer
        Dim RowNo As Integer
        Dim ComClass As DordaVo.ClassComProc

        WORKDATEFROM = 0
        If FGridRiyoFtn.Rows.Count > 1 Then
            ' The current row's edits are committed first, and an invalid row stops the add.
            If RiyoFtnItiranSet(FGridRiyoFtn.Row) = False Then Return

            ' The latest period is open-ended, so there is no next start date until the user
            ' enters its end.
            If FGridRiyoFtn.GetUserData(1, 2) = 99999999 Then
                MsgBox("最新の履歴の終了日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateRiyoFtnTo.Focus()
                Exit Sub
            End If

            ' Worked example: an end date of 20100331 is formatted as 2010/03/31, one day is
            ' added, and the result is 20100401.
            WORKDATEFROM = Format(DateAdd(DateInterval.Day, 1, CDate(Format(CInt(FGridRiyoFtn.GetUserData(1, 2)), "####/##/##"))), "yyyyMMdd")
        Else

            ' With an empty grid, the start is the entered From date, or the first day of the
            ' current month if none is entered.
            If GcDateRiyoFtnFrom.Value Is Nothing Then
                WORKDATEFROM = Format(Now, "yyyyMM01")
            Else
                WORKDATEFROM = Format(GcDateRiyoFtnFrom.Value, "yyyyMMdd")
            End If

        End If

        RowNo = 0
        ComClass = New DordaVo.ClassComProc

        '隠しカラム
        EventFlg = False

        FGridRiyoFtn.Rows.Add()
        RowNo = FGridRiyoFtn.Rows.Count - 1

        ' Column 0 shows the date in Japanese era form, while the user data keeps the yyyyMMdd
        ' integer that SikyuSave writes.
        FGridRiyoFtn(RowNo, 0) = ComClass.LongDateToString(WORKDATEFROM, DordaVo.ClassComProc.DateFormat.WaReki, True, False)
        FGridRiyoFtn.SetUserData(RowNo, 0, WORKDATEFROM)

        FGridRiyoFtn(RowNo, 1) = "～"

        FGridRiyoFtn(RowNo, 2) = "無期限"
        ' Each new row is open-ended until an end date is entered.
        FGridRiyoFtn.SetUserData(RowNo, 2, 99999999) '管理用の日付

        '隠しカラム
        EventFlg = True

        ' The combo lists are rebuilt for the new start date before ComboSyotoku's index is read
        ' below.
        RiyoFtnComboSet(WORKDATEFROM)

        EventFlg = False

        '所得区分 2010/04/01(所得区分再編対応)
        If WORKDATEFROM >= 20100401 Then

            '所得区分 2010/04/01(所得区分再編対応)
            Select Case ComboSyotoku.SelectedIndex
                ' From 20100401 the list has four entries. Indexes 0 and 1 are kept, and 2 and 3
                ' become 3 and 4, so 一般１ is stored as 3 and 一般２ as 4, as in the five-entry list
                ' used before that date.
                Case 0, 1
                    'そのまま
                    FGridRiyoFtn(RowNo, 3) = ComboSyotoku.SelectedIndex
                Case Else
                    '施行後は一般区分が２つから１つに減るため、再編対応後の一般の項目位置を補正
                    '日付が１ヶ月前の時の対応 2010/02/17
                    FGridRiyoFtn(RowNo, 3) = ComboSyotoku.SelectedIndex + 1
            End Select
        Else
            ' Before 20100401 the list index is stored unchanged.
            FGridRiyoFtn(RowNo, 3) = ComboSyotoku.SelectedIndex
        End If

        FGridRiyoFtn(RowNo, 4) = GcNumberJougenGaku.Value
        ' An unchecked box is stored as 1 and a checked box as 2.
        FGridRiyoFtn(RowNo, 5) = CheckAGenmen.CheckState + 1
        FGridRiyoFtn(RowNo, 6) = CheckJosei.CheckState
        FGridRiyoFtn(RowNo, 7) = NumUDJoseiRitu.Value

        ' Row is reset to -1 and then set to 1, so the newest row ends up selected after the sort.
        FGridRiyoFtn.Sort(C1.Win.C1FlexGrid.SortFlags.Descending, 0)

        FGridRiyoFtn.Row = -1

        EventFlg = True

        ComClass = Nothing

        FGridRiyoFtn.AutoSizeCols()

        FGridRiyoFtn.Row = 1

        RiyoFtnControlEnabled(True)
    End Sub

    ''' <summary>
    ''' Picks one of three rule sets by the start date, split at 20070401 and 20100401. In each set
    ''' the cap list has as many entries as the income-class list: 4, 5 and 4.
    ''' </summary>
    Private Sub RiyoFtnComboSet(ByVal DateFrom As Integer)
        Dim ZenRyoText As String
        Dim CmbCol As ComboBox.ObjectCollection
        With ComboJougenGaku
            CmbCol = .Items
            CmbCol.Clear()
            If DateFrom < 20070401 Then
                CmbCol.Add("     0")
                CmbCol.Add("15,000")
                CmbCol.Add("24,600")
                CmbCol.Add("37,200")
            ElseIf DateFrom < 20100401 Then
                CmbCol.Add("     0")
                CmbCol.Add(" 3,750")
                CmbCol.Add(" 6,150")
                CmbCol.Add(" 9,300")
                CmbCol.Add("37,200")
            Else

                '所得区分 2010/04/01(所得区分再編対応)
                CmbCol.Add("     0")
                ' After 20100401 the cap list has 0 twice, so there is one entry for 生活保護 and one
                ' for 低所得 in the four-entry income list.
                CmbCol.Add("     0")
                CmbCol.Add(" 9,300")
                CmbCol.Add("37,200")
            End If
            CmbCol = Nothing
        End With

        '所得区分
        With ComboSyotoku
            ' The previous text is kept before the list is cleared so it can be carried into the
            ' new list. For example, 低所得２ becomes 低所得 after 20100401, and an empty text takes the
            ' period's default.
            ZenRyoText = .Text
            .Items.Clear()
            If DateFrom < 20070401 Then

                .Items.Add("生活保護")
                .Items.Add("低所得１")
                .Items.Add("低所得２")
                .Items.Add("一般")
                If ZenRyoText = "" Then
                    .Text = "一般"
                ElseIf ZenRyoText = "低所得" Then
                    .Text = "低所得１"
                ElseIf ZenRyoText = "一般１" Or ZenRyoText = "一般２" Then
                    .Text = "一般"
                Else
                    ' Any other earlier text is assigned unchanged.
                    .Text = ZenRyoText
                End If
            ElseIf DateFrom < 20100401 Then

                .Items.Add("生活保護")
                .Items.Add("低所得１")
                .Items.Add("低所得２")
                .Items.Add("一般１")
                .Items.Add("一般２")

                If ZenRyoText = "" Then
                    .Text = "一般１"
                ElseIf ZenRyoText = "低所得" Then
                    .Text = "低所得１"
                ElseIf ZenRyoText = "一般" Then
                    .Text = "一般１"
                Else
                    .Text = ZenRyoText
                End If
            Else

                '所得区分 2010/04/01(所得区分再編対応)
                .Items.Add("生活保護")
                .Items.Add("低所得")
                .Items.Add("一般１")
                .Items.Add("一般２")

                If ZenRyoText = "" Then
                    .Text = "一般１"
                ElseIf ZenRyoText = "低所得１" Or ZenRyoText = "低所得２" Then
                    .Text = "低所得"
                ElseIf ZenRyoText = "一般" Then
                    .Text = "一般１"
                Else
                    .Text = ZenRyoText
                End If

            End If
        End With
    End Sub

End Class
