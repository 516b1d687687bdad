' Windows Form that saves one supply entry and shows it in the supply grid. SikyuSave reads the
' date, radio-button, combo and number inputs and builds a six-character code from them. Inside
' one transaction it inserts or updates a row in T025_JkySkyNx and rewrites the optional
' travel-time row in T052_AddSkyNx. It then copies the saved values into FGridSikyu and re-sorts
' it. EditMode and SikyuRowNo must be set before the save; EventFlg is cleared while the grid is
' changed so grid handlers that check it stay quiet.
Partial Public Class FormSikyuNaiyou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the statement SikyuSave runs: TYPE_NEW gives an INSERT with a new ID, TYPE_CORRECT
    ''' gives an UPDATE. A successful save resets it to TYPE_OFF.
    ''' </summary>
    Private EditMode As EditType
    ''' <summary>
    ''' SikyuSave sets this False around Rows.Add and around the Row change and Sort, then sets it
    ''' True again.
    ''' </summary>
    Private EventFlg As Boolean             'イベント処理フラグ（True:可,False:不可）
    ''' <summary>
    ''' In correct mode this must point at the edited row, whose column 8 holds the ID and whose
    ''' user data holds the old key values. In new mode SikyuSave points it at the appended last
    ''' row.
    ''' </summary>
    Private SikyuRowNo As Integer           '選択されている支給行番号

    ''' <summary>
    ''' Hour and minute editors are combined as hours plus minutes/60, so 2 h 15 min gives 2.25.
    ''' </summary>
    Friend WithEvents GcNumberSikyuuM As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcNumberSikyuuH As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PanelSikyuuDay As System.Windows.Forms.Panel
    Friend WithEvents GcNumberSikyuuD As GrapeCity.Win.Editors.GcNumber
    ''' <summary>
    ''' When this panel is visible and its time is above zero, the save also writes a T052_AddSkyNx
    ''' row.
    ''' </summary>
    Friend WithEvents PanelIdou As System.Windows.Forms.Panel
    Friend WithEvents GcNumberIdouM As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcNumberIdouH As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents PanelSikyuuCount As System.Windows.Forms.Panel
    Friend WithEvents GcNumberSikyuuC As GrapeCity.Win.Editors.GcNumber

    '----------------------------------------------------------------------
    ' 支給情報保存
    '----------------------------------------------------------------------
    Private Function SikyuSave() As Boolean
        ' Holds 99999999 when no end date is entered; the same value goes into the grid's user
        ' data for column 5.
        Dim WK_Hiduke_To As Integer         '支給期間（終了日付）
        Dim WK_HiyouSyuruiCD As String      '費用種類コード
        Dim WK_ShikyuRyou As Double         '支給量
        Dim WK_SyougaiKbnA As String        '障害区分
        Dim WK_ShikyuCD As String           '支給コード
        Dim MaxID As Integer                '最大ID
        Dim OwnSQL As String
        Dim OwnReader As OleDb.OleDbDataReader
        Dim ComProc As DordaVo.ClassComProc

        Dim WK_Dbl As Double
        Dim WK_Rtn0 As Boolean

        '入力チェック
        If InputCheck() = False Then
            ' Exit Function leaves the Boolean result at its default False, and nothing is
            ' written.
            Exit Function
        End If

        '入力項目取得
        WK_Hiduke_To = CInt(IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd")))
        ' Stays empty when no fee-type radio button is checked, and then no quantity format is
        ' chosen below.
        WK_HiyouSyuruiCD = ""
        If RadioKaigo.Checked = True Then
            WK_HiyouSyuruiCD = "1"
        ElseIf RadioKunren.Checked = True Then
            WK_HiyouSyuruiCD = "2"
        ElseIf RadioRiyou.Checked = True Then
            WK_HiyouSyuruiCD = "3"
        ElseIf RadioKyuuhou.Checked = True Then
            WK_HiyouSyuruiCD = "4"
        End If
        ' The panel checks run in order, so a later visible panel wins: day over count over time.
        ' For example, 1 h 30 min gives 1 + 30/60 = 1.5.
        WK_ShikyuRyou = 0
        If PanelSikyuuTime.Visible = True Then
            WK_ShikyuRyou = CDbl(GcNumberSikyuuH.Value + GcNumberSikyuuM.Value / 60)
        End If
        If PanelSikyuuCount.Visible = True Then
            WK_ShikyuRyou = CDbl(GcNumberSikyuuC.Value)
        End If
        If PanelSikyuuDay.Visible = True Then
            WK_ShikyuRyou = CDbl(GcNumberSikyuuD.Value)
        End If
        ' Indexes 0, 1 and 2 map to A, B and C. A hidden panel or any other index leaves the value
        ' blank, and the blank is passed through SQLEditBlankToNULL.
        WK_SyougaiKbnA = ""
        If PanelSyougai.Visible = True Then
            Select Case ComboSyougai.SelectedIndex
                Case 0
                    WK_SyougaiKbnA = "A"
                Case 1
                    WK_SyougaiKbnA = "B"
                Case 2
                    WK_SyougaiKbnA = "C"
            End Select
        End If
        ' Joins the first two characters of each combo text, such as "33" and "08" into "3308".
        ' That exact code gets the suffix "02", giving "330802"; any other code gets "00", so
        ' "1101" becomes "110100".
        WK_ShikyuCD = Mid(ComboSvcSyurui.Text, 1, 2) & Mid(ComboSvcNaiyou.Text, 1, 2)
        WK_ShikyuCD = WK_ShikyuCD & IIf(WK_ShikyuCD = "3308", "02", "00")

        'DB接続
        If ComDB.OpenConnection() = False Then
            ' Returns False before any transaction starts if the connection cannot be opened.
            Exit Function
        End If

        'SQL文取得
        OwnSQL = ""
        MaxID = 0
        ' A new row takes MAX(JkySkyNxID)+1, or 1 when the table is empty. A corrected row reuses
        ' the ID kept in grid column 8, which is written back at the end.
        If EditMode = EditType.TYPE_NEW Then
            '追加時
            'T025_JkySkyNxの未使用IDを取得（最大値取得）
            OwnSQL = "SELECT MAX(JkySkyNxID) AS JkySkyNxIDMax"
            OwnSQL = OwnSQL & " FROM T025_JkySkyNx"
            'SQL実行
            OwnReader = Nothing
            If ComDB.OpenReader(OwnReader, OwnSQL) = True Then
                If OwnReader.Read = True Then
                    If OwnReader.Item("JkySkyNxIDMax") Is DBNull.Value = True Then
                        MaxID = 1
                    Else
                        'IDカウントアップ
                        MaxID = CInt(OwnReader.Item("JkySkyNxIDMax") + 1)
                    End If
                End If
                OwnReader.Close()
            End If
        Else
            '修正時
            MaxID = CInt(FGridSikyu.Item(SikyuRowNo, 8))
        End If

        'トランザクション開始
        ComDB.BeginTransaction()

        ' Used only to turn a blank disability class into the SQL value for the UPDATE or INSERT.
        ' It is released once that statement has run.
        ComProc = New DordaVo.ClassComProc

        ' The UPDATE finds the old row through the history grid's column 7 and the pre-edit key
        ' kept in FGridSikyu: the FromDay user data of column 4, the code in column 0, and the
        ' user data of column 2. So the grid must still hold the values from before this edit.
        If EditMode = EditType.TYPE_CORRECT Then
            '修正更新
            OwnSQL = "UPDATE T025_JkySkyNx SET"
            OwnSQL = OwnSQL & " FromDay = " & CStr(CInt(Format(GcDateFrom.Value, "yyyyMMdd")))
            OwnSQL = OwnSQL & ",ToDay = " & CStr(WK_Hiduke_To)
            OwnSQL = OwnSQL & ",HiyouSyuruiCD = '" & WK_HiyouSyuruiCD & "'"
            OwnSQL = OwnSQL & ",SvcSyuruiCD = '" & Mid(ComboSvcSyurui.Text, 1, 2) & "'"
            OwnSQL = OwnSQL & ",SvcNx1CD = '" & Mid(ComboSvcNaiyou.Text, 1, 2) & "'"
            ' Characters 5–6 of the built code are its "02" or "00" suffix.
            OwnSQL = OwnSQL & ",SvcNx2CD = '" & Mid(WK_ShikyuCD, 5, 2) & "'"
            OwnSQL = OwnSQL & ",ShikyuuRyou = " & CStr(WK_ShikyuRyou)
            OwnSQL = OwnSQL & ",SyougaiKbnA = " & ComProc.SQLEditBlankToNULL(WK_SyougaiKbnA)
            OwnSQL = OwnSQL & ",ShikyuCD = '" & WK_ShikyuCD & "'"
            OwnSQL = OwnSQL & " WHERE ShikyuuKanriID = " & CStr(CInt(FGridRireki.Item(FGridRireki.Row, 7)))
            OwnSQL = OwnSQL & " AND FromDay = " & CStr(CInt(FGridSikyu.GetUserData(SikyuRowNo, 4)))
            OwnSQL = OwnSQL & " AND SvcSyuruiCD = '" & FGridSikyu.Item(SikyuRowNo, 0) & "'"
            OwnSQL = OwnSQL & " AND SvcNx1CD = '" & FGridSikyu.GetUserData(SikyuRowNo, 2) & "'"
            ' Rebuilds the old SvcNx2CD with the same 33/08 rule used on the new code.
            If FGridSikyu.Item(SikyuRowNo, 0) = "33" _
                And FGridSikyu.GetUserData(SikyuRowNo, 2) = "08" Then
                OwnSQL = OwnSQL & " AND SvcNx2CD = '02'"
            Else
                OwnSQL = OwnSQL & " AND SvcNx2CD = '00'"
            End If
        Else
            '追加登録
            OwnSQL = "INSERT INTO T025_JkySkyNx ("
            ' JkyID comes from column 7 of the row SelectJukyuRowNo in FGridJukyu.
            OwnSQL = OwnSQL & " JkySkyNxID,ShikyuuKanriID,JkyID,FromDay,ToDay,HiyouSyuruiCD,SvcSyuruiCD,SvcNx1CD"
            OwnSQL = OwnSQL & ",SvcNx2CD,ShikyuuRyou,SyougaiKbnA,ShikyuCD"
            OwnSQL = OwnSQL & ") VALUES ("
            OwnSQL = OwnSQL & " " & CStr(MaxID)
            OwnSQL = OwnSQL & "," & CStr(CInt(FGridRireki.Item(FGridRireki.Row, 7)))
            OwnSQL = OwnSQL & "," & CStr(CInt(FGridJukyu.Item(SelectJukyuRowNo, 7)))
            OwnSQL = OwnSQL & "," & CStr(CInt(Format(GcDateFrom.Value, "yyyyMMdd")))
            OwnSQL = OwnSQL & "," & CStr(WK_Hiduke_To)
            OwnSQL = OwnSQL & ",'" & WK_HiyouSyuruiCD & "'"
            OwnSQL = OwnSQL & ",'" & Mid(ComboSvcSyurui.Text, 1, 2) & "'"
            OwnSQL = OwnSQL & ",'" & Mid(ComboSvcNaiyou.Text, 1, 2) & "'"
            OwnSQL = OwnSQL & ",'" & Mid(WK_ShikyuCD, 5, 2) & "'"
            OwnSQL = OwnSQL & "," & CStr(WK_ShikyuRyou)
            OwnSQL = OwnSQL & "," & ComProc.SQLEditBlankToNULL(WK_SyougaiKbnA)
            OwnSQL = OwnSQL & ",'" & WK_ShikyuCD & "'"
            OwnSQL = OwnSQL & ")"
        End If
        'SQL実行
        WK_Rtn0 = ComDB.ExecuteSQL(OwnSQL, False)
        ComProc = Nothing
        ' Stays 0 unless travel time is saved; it is shown in grid column 7.
        WK_Dbl = 0

        '修正時はT052_AddSkyNxを削除する
        If WK_Rtn0 = True Then
            ' Deletes the existing travel row for this ID before any re-insert, so a changed or
            ' zeroed travel time leaves neither an old row nor a duplicate.
            If EditMode = EditType.TYPE_CORRECT Then
                '修正時
                OwnSQL = "DELETE FROM T052_AddSkyNx"
                OwnSQL = OwnSQL & " WHERE JkySkyNxID = " & CStr(MaxID)
                WK_Rtn0 = ComDB.ExecuteSQL(OwnSQL, False)
            End If
        End If

        '移動所要時間がある場合（T052_AddSkyNxデータ追加）
        If WK_Rtn0 = True Then
            If PanelIdou.Visible = True Then
                WK_Dbl = CDbl(GcNumberIdouH.Value + GcNumberIdouM.Value / 60)
                ' For example, 0 h 45 min gives 0.75, which is saved. A total of zero writes
                ' nothing, and after the delete above no travel row remains.
                If WK_Dbl > 0 Then
                    OwnSQL = "INSERT INTO T052_AddSkyNx ("
                    OwnSQL = OwnSQL & "JkySkyNxID,ShikyuuKanriID,JkyID,FromDay,ToDay,HiyouSyuruiCD,SvcSyuruiCD"
                    OwnSQL = OwnSQL & ",SvcNx1CD,SvcNx2CD,ShikyuuRyou,SyougaiKbnA,ShikyuCD"
                    OwnSQL = OwnSQL & ") VALUES ("
                    OwnSQL = OwnSQL & " " & CStr(MaxID)
                    OwnSQL = OwnSQL & "," & CStr(CInt(FGridRireki.Item(FGridRireki.Row, 7)))
                    OwnSQL = OwnSQL & "," & CStr(CInt(FGridJukyu.Item(SelectJukyuRowNo, 7)))
                    OwnSQL = OwnSQL & "," & CStr(CInt(Format(GcDateFrom.Value, "yyyyMMdd")))
                    OwnSQL = OwnSQL & "," & CStr(WK_Hiduke_To)
                    OwnSQL = OwnSQL & ",'" & WK_HiyouSyuruiCD & "'"            '費用種類
                    OwnSQL = OwnSQL & ",'" & Mid(ComboSvcSyurui.Text, 1, 2) & "'"   'サービス種類コード
                    ' The travel row always uses the content codes 09/01, and its supply code is
                    ' the service type plus "0901", such as "11" giving "110901".
                    OwnSQL = OwnSQL & ",'09'"  'サービス内容1コード
                    OwnSQL = OwnSQL & ",'01'"  'サービス内容2コード
                    OwnSQL = OwnSQL & "," & CStr(WK_Dbl)                            '移動所要時間数
                    ' The null is written inline here because ComProc has already been released.
                    OwnSQL = OwnSQL & "," & IIf(WK_SyougaiKbnA = "", "Null", "'" & WK_SyougaiKbnA & "'")    '障害区分
                    OwnSQL = OwnSQL & ",'" & Mid(ComboSvcSyurui.Text, 1, 2) & "0901'"     '支給コード
                    OwnSQL = OwnSQL & ")"
                    WK_Rtn0 = ComDB.ExecuteSQL(OwnSQL, False)
                End If
            End If
        End If

        '確定・取消
        If WK_Rtn0 = True Then
            ' Any failed statement rolls back all statements of this save, including the
            ' T025_JkySkyNx write.
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        'トランザクション終了
        ComDB.EndTransaction()

        '接続を閉じる
        ComDB.CloseConnection()

        ' The connection has already been closed on both paths before this return of False.
        If WK_Rtn0 = False Then
            Exit Function
        End If

        ' A new entry is appended with events off, and SikyuRowNo becomes the last index.
        If EditMode = EditType.TYPE_NEW Then
            EventFlg = False
            FGridSikyu.Rows.Add()
            EventFlg = True
            SikyuRowNo = FGridSikyu.Rows.Count - 1
        End If
        FGridSikyu.Item(SikyuRowNo, 0) = Mid(ComboSvcSyurui.Text, 1, 2)
        FGridSikyu.SetUserData(SikyuRowNo, 0, WK_HiyouSyuruiCD)
        ' Mid from position 4 skips the two-character code and the one character after it, leaving
        ' the name part of the combo text.
        FGridSikyu.Item(SikyuRowNo, 1) = Mid(ComboSvcSyurui.Text, 4)
        FGridSikyu.Item(SikyuRowNo, 2) = Mid(ComboSvcNaiyou.Text, 4)
        FGridSikyu.SetUserData(SikyuRowNo, 2, Mid(ComboSvcNaiyou.Text, 1, 2))

        ' Column 3 text depends on fee type and codes. With type "1", service "11" and content
        ' "50", a value of 3 shows "3回". Other type-1 rows for 11, 12, 13 or 15 use "##0.0時間", so
        ' 1.5 shows "1.5時間". Type "3" stays blank and the remaining cases show days.
        Select Case WK_HiyouSyuruiCD
            Case "1"
                If FGridSikyu.Item(SikyuRowNo, 0) = "11" Then
                    '数量
                    If FGridSikyu.GetUserData(SikyuRowNo, 2) = "50" Then
                        FGridSikyu.Item(SikyuRowNo, 3) = CStr(WK_ShikyuRyou) & "回"
                    Else
                        FGridSikyu.Item(SikyuRowNo, 3) = Format(WK_ShikyuRyou, "##0.0時間")
                    End If
                ElseIf FGridSikyu.Item(SikyuRowNo, 0) = "12" Or FGridSikyu.Item(SikyuRowNo, 0) = "13" _
                    Or FGridSikyu.Item(SikyuRowNo, 0) = "15" Then
                    '数量
                    FGridSikyu.Item(SikyuRowNo, 3) = Format(WK_ShikyuRyou, "##0.0時間")
                Else
                    '日数
                    FGridSikyu.Item(SikyuRowNo, 3) = CStr(WK_ShikyuRyou) & "日"
                End If
            Case "2"
                If FGridSikyu.Item(SikyuRowNo, 0) = "33" And _
                    FGridSikyu.GetUserData(SikyuRowNo, 2) = "08" Then
                    '数量
                    FGridSikyu.Item(SikyuRowNo, 3) = Format(WK_ShikyuRyou, "##0.0時間")
                Else
                    '日数
                    FGridSikyu.Item(SikyuRowNo, 3) = CStr(WK_ShikyuRyou) & "日"
                End If
            Case "3"
                FGridSikyu.Item(SikyuRowNo, 3) = ""
            Case "4"
                '日数
                FGridSikyu.Item(SikyuRowNo, 3) = CStr(WK_ShikyuRyou) & "日"
            Case Else
        End Select
        ' Keeps the raw numeric quantity beside the formatted text.
        FGridSikyu.SetUserData(SikyuRowNo, 3, WK_ShikyuRyou)
        FGridSikyu.Item(SikyuRowNo, 4) = GcDateFrom.Text
        FGridSikyu.SetUserData(SikyuRowNo, 4, Format(GcDateFrom.Value, "yyyyMMdd"))
        FGridSikyu.Item(SikyuRowNo, 5) = IIf(GcDateTo.Value Is Nothing, "無期限", GcDateTo.Text)
        FGridSikyu.SetUserData(SikyuRowNo, 5, IIf(GcDateTo.Value Is Nothing, 99999999, Format(GcDateTo.Value, "yyyyMMdd")))
        FGridSikyu.Item(SikyuRowNo, 6) = WK_SyougaiKbnA
        FGridSikyu.Item(SikyuRowNo, 7) = WK_Dbl
        ' Stores the ID that a later correction reads back as MaxID.
        FGridSikyu.Item(SikyuRowNo, 8) = MaxID
        FGridSikyu.Item(SikyuRowNo, 9) = Mid(ComboSvcSyurui.Text, 1, 2) & Mid(ComboSvcNaiyou.Text, 1, 2)
        EventFlg = False
        ' Events stay off so that moving the current row and the sort by columns 4 to 9, below, do
        ' not fire the grid handlers.
        FGridSikyu.Row = SikyuRowNo
        '支給情報を表示順にソート
        FGridSikyu.Sort(C1.Win.C1FlexGrid.SortFlags.UseColSort, 4, 9)
        EventFlg = True

        ' Column widths are refitted to the new text.
        FGridSikyu.AutoSizeCols()

        '編集状態を初期化
        EditMode = EditType.TYPE_OFF

        ' Scrolls so that the grid's current row is visible.
        FGridSikyu.ShowCell(FGridSikyu.Row, 0)
        '画面項目操作可・不可設定
        ControlEnabled(False)
        'ボタンイベント操作可・不可設定
        TButtonSEnabled(1)


        MsgBox("支給情報を保存しました。", MsgBoxStyle.Information, "ゆう！ケア")

        ' Returns True only after every statement has committed and the grid has been updated.
        Return True

    End Function

End Class
