' Handles edits and button clicks for the five grids and the page and action buttons of the edit
' form. The grid handlers set editor length limits at StartEdit, clean or recompute values in
' ChangeEdit, CellChanged and LeaveEdit, and steer the cursor away from some cells in
' BeforeRowColChange. Every grid's ChangeEdit sets the shared EditOn flag. The CellChanged
' handlers for FGridTokutei and FGridMeisai do nothing while EventOff is set, so cells can be
' filled in bulk without recalculation. The previous, next and add page buttons call PageSave
' before changing CurPage or AllPage and then call ShowPage. Totalling, summing and saving are
' blocked while OverFlow is set.
Partial Public Class FormEdit
    Inherits System.Windows.Forms.Form

    '明細復活

    Private Sub FGridTokutei_CellChanged(ByVal sender As System.Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridTokutei.CellChanged
        ' While EventOff is set, nothing is recalculated or cleared, so rows can be loaded in bulk
        ' without firing these rules.
        If EventOff Then Exit Sub
        Select Case e.Col

            ' When column 0 is blank after trimming, the rest of the row is wiped. Column 1 is
            ' also cleared, but only for rows after row 1.
            Case 0  '行削除
                If Trim(CStr(FGridTokutei(e.Row, 0))) = "" Then
                    ' Setting Data on one range clears every cell from column 2 to the last column
                    ' in a single call.
                    Dim cr As C1.Win.C1FlexGrid.CellRange = FGridTokutei.GetCellRange(e.Row, 2, e.Row, FGridTokutei.Cols.Count - 1)
                    cr.Data = Nothing
                    If e.Row > 1 Then FGridTokutei(e.Row, 1) = Nothing
                End If

            ' A change to either factor (column 1 or 2) or to column 4 recomputes column 3. For
            ' example, 3 and 10 give 30, and that value is then passed through MinValue together
            ' with column 4 when column 4 has a value.
            Case 1, 2, 4

                ' Both factors must be present. If either is missing, column 3 keeps its old
                ' value.
                If FGridTokutei(e.Row, 1) Is Nothing Then Exit Sub
                If FGridTokutei(e.Row, 2) Is Nothing Then Exit Sub
                Dim Tanisu As Integer = FGridTokutei(e.Row, 1) * FGridTokutei(e.Row, 2)

                If FGridTokutei(e.Row, 4) IsNot Nothing Then
                    Dim cComProc As New DordaVo.ClassComProc
                    Tanisu = cComProc.MinValue(Tanisu, FGridTokutei(e.Row, 4))
                    cComProc = Nothing
                End If

                ' Column 3 is not one of the handled columns, so writing it here does not start
                ' the calculation again.
                FGridTokutei(e.Row, 3) = Tanisu

        End Select
    End Sub

    Private Sub FGridTokutei_ChangeEdit(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridTokutei.ChangeEdit
        EditOn = True
    End Sub

    Private Sub FGridTokutei_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridTokutei.StartEdit
        ' The grid reuses one text editor for all columns, so its MaxLength has to be reset each
        ' time editing starts.
        Select Case e.Col
            Case 1
                Dim Editor As TextBox = FGridTokutei.Editor
                Editor.MaxLength = 5
            Case 2
                Dim Editor As TextBox = FGridTokutei.Editor
                Editor.MaxLength = 2
            Case 3  '単位数
                Dim Editor As TextBox = FGridTokutei.Editor
                Editor.MaxLength = 6
            Case 4  '上限単位数
                Dim Editor As TextBox = FGridTokutei.Editor
                Editor.MaxLength = 7
        End Select
    End Sub

    Private Sub FGridNissu_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridNissu.BeforeRowColChange
        ' Odd columns cannot be selected. A move to column 3, for example, is cancelled and lands
        ' on column 4.
        If e.NewRange.c1 Mod 2 = 1 Then
            e.Cancel = True
            FGridNissu.Select(e.NewRange.r1, e.NewRange.c1 + 1)
        End If
    End Sub

    Private Sub FGridNissu_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridNissu.CellChanged
        Select Case e.Col
            Case 4, 6   '年月日
                ' A cell that holds only the blank date pattern of spaces and markers, with no
                ' digits, is stored as Nothing rather than as text.
                If FGridNissu(e.Row, e.Col) = "    年  月  日" Then
                    FGridNissu(e.Row, e.Col) = Nothing
                End If
        End Select


    End Sub

    Private Sub FGridNissu_ChangeEdit(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridNissu.ChangeEdit
        EditOn = True
    End Sub


    Private Sub FGridNissu_LeaveEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridNissu.LeaveEdit
        Select Case e.Col
            Case 2  '表示
                ' When the combo in column 2 has no selection or its first item (index 0 or less),
                ' every even column of the row is cleared, starting with column 2 itself.
                If FGridNissu.ComboBoxEditor.SelectedIndex <= 0 Then
                    For i As Integer = 2 To FGridNissu.Cols.Count - 1 Step 2
                        FGridNissu(e.Row, i) = Nothing
                    Next

                End If
            Case 4, 6   '年月日
                ' An empty date value also clears the date editor's text, so no leftover text is
                ' shown.
                If GcDateEdit.Value.ToString = "" Then
                    GcDateEdit.Text = ""
                End If
        End Select
    End Sub

    Private Sub FGridNissu_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridNissu.StartEdit
        ' Columns 7 and beyond all share the same two-character limit.
        If e.Col >= 7 Then
            Dim Editor As TextBox = FGridNissu.Editor
            Editor.MaxLength = 2
        End If
    End Sub

    Private Sub FGridMeisai_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridMeisai.BeforeRowColChange
        ' Column 2 cannot be entered. The cursor moves on to column 3, where the code is typed and
        ' looked up when editing ends.
        If e.NewRange.c1 = 2 Then
            e.Cancel = True
            FGridMeisai.Select(e.NewRange.r1, e.NewRange.c1 + 1)
        End If
    End Sub

    Private Sub FGridMeisai_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridMeisai.CellChanged
        If EventOff Then Exit Sub
        Select Case e.Col
            ' Column 6 is the product of columns 4 and 5. For example, 5 and 4 give 20. It is only
            ' computed when both are filled.
            Case 4, 5  '数量・回数
                If FGridMeisai(e.Row, 4) Is Nothing Then Exit Sub
                If FGridMeisai(e.Row, 5) Is Nothing Then Exit Sub
                FGridMeisai(e.Row, 6) = FGridMeisai(e.Row, 4) * FGridMeisai(e.Row, 5)
        End Select
    End Sub

    Private Sub FGridMeisai_ChangeEdit(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridMeisai.ChangeEdit
        EditOn = True
        ' Limits here are counted in bytes of the system's default encoding, not in characters. In
        ' a double-byte code page, a wide character therefore uses two bytes of the limit.
        Dim strEnc As System.Text.Encoding = System.Text.Encoding.Default
        Dim Editor As TextBox = FGridMeisai.Editor
        Dim WkText As String
        Dim StrText As String

        WkText = Editor.Text
        Select Case FGridMeisai.Col
            Case 3
                If strEnc.GetByteCount(WkText) > 6 Then
                    ' The text is cut to 6 bytes before non-digits are removed, so the cap applies
                    ' to the raw text as typed.
                    WkText = strEnc.GetString(strEnc.GetBytes(WkText), 0, 6)
                End If

                StrText = ""
                ' Only the characters 0 to 9 are kept. For example, "12a3" becomes "123".
                For i As Integer = 1 To WkText.Length
                    If Mid(WkText, i, 1) >= "0" And Mid(WkText, i, 1) <= "9" Then
                        StrText = StrText & Mid(WkText, i, 1)
                    End If
                Next
                WkText = StrText
            Case 7  '備考
                ' Column 7 is cut to 34 bytes and then passed through RemoveSQLErrString before it
                ' is written back.
                If strEnc.GetByteCount(WkText) > 34 Then WkText = strEnc.GetString(strEnc.GetBytes(WkText), 0, 34)

                Dim cComProc As New DordaVo.ClassComProc
                WkText = cComProc.RemoveSQLErrString(WkText)
                cComProc = Nothing
            Case Else
                Exit Sub
        End Select

        ' Replacing Text moves the caret, so it is put back at the end to let typing continue.
        Editor.Text = WkText
        Editor.SelectionStart = Editor.TextLength
    End Sub

    Private Sub FGridMeisai_LeaveEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridMeisai.LeaveEdit
        Select Case e.Col
            Case 3
                If IsNothing(FGridMeisai.Editor) Then Exit Sub

                ' Clearing the code empties the rest of the row, from column 2 onward.
                If FGridMeisai.Editor.Text = "" Then
                    Dim cr As C1.Win.C1FlexGrid.CellRange = FGridMeisai.GetCellRange(e.Row, 2, e.Row, FGridMeisai.Cols.Count - 1)
                    cr.Data = Nothing
                Else
                    Dim cComProc As New DordaVo.ClassComProc
                    ' The lookup runs only when the typed code differs from the stored cell.
                    ' Leaving the cell unchanged keeps any values the user has edited by hand.
                    If cComProc.NothingToBlank(FGridMeisai(e.Row, e.Col)) <> FGridMeisai.Editor.Text Then
                        Dim ServiceCDInfo As New ServiceCDInfo

                        GetServiceCDInfo(FGridMeisai.Editor.Text, ServiceCDInfo)

                        FGridMeisai(e.Row, 2) = ServiceCDInfo.ServiceMei
                        ' When Geikihen is not empty, column 4 keeps its current value instead of
                        ' taking Tanisu. RiyoFutan is always stored as user data on column 4.
                        If ServiceCDInfo.Geikihen = "" Then FGridMeisai(e.Row, 4) = ServiceCDInfo.Tanisu
                        FGridMeisai.SetUserData(e.Row, 4, ServiceCDInfo.RiyoFutan)
                        FGridMeisai(e.Row, 8) = ServiceCDInfo.TankaKubun
                        FGridMeisai(e.Row, 9) = ServiceCDInfo.Geikihen
                    End If
                    cComProc = Nothing
                End If
        End Select
    End Sub

    Private Sub FGridMeisai_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridMeisai.StartEdit
        Select Case e.Col
            Case 4  '数量
                Dim Editor As TextBox = FGridMeisai.Editor
                Editor.MaxLength = 6
            Case 5  '回数
                Dim Editor As TextBox = FGridMeisai.Editor
                Editor.MaxLength = 3
            Case 6  '単位数
                Dim Editor As TextBox = FGridMeisai.Editor
                Editor.MaxLength = 7
        End Select
    End Sub

    Private Sub FGridSyuukei_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridSyuukei.BeforeRowColChange
        ' Even columns cannot be selected. A move to column 4, for example, lands on column 3.
        If e.NewRange.c1 Mod 2 = 0 Then
            e.Cancel = True
            FGridSyuukei.Select(e.NewRange.r1, e.NewRange.c1 - 1)
        End If
    End Sub

    Private Sub FGridSyuukei_ChangeEdit(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridSyuukei.ChangeEdit
        With FGridSyuukei
            EditOn = True
            ' Row 6 is capped at 100 when its text is numeric. Rows 3, 5 and 6 have one leading
            ' minus sign removed. So "150" becomes "100", and "-5" becomes "5".
            If .Row = 6 Then
                If IsNumeric(.Editor.Text) AndAlso CInt(.Editor.Text) > 100 Then .Editor.Text = 100
            End If
            If .Row = 3 Or .Row = 5 Or .Row = 6 Then
                If Mid(.Editor.Text, 1, 1) = "-" Then .Editor.Text = Mid(.Editor.Text, 2)
            End If
        End With
    End Sub

    Private Sub FGridSyuukei_LeaveEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridSyuukei.LeaveEdit
        ' Row 1 uses a combo. Index 0 or less counts as no selection.
        If e.Row = 1 Then
            Dim idx As Integer = FGridSyuukei.ComboBoxEditor.SelectedIndex
            If idx <= 0 Then
                ' When there is no selection, the whole column from row 1 to the last row is
                ' cleared, and the cell to its right is blanked.
                Dim cr As C1.Win.C1FlexGrid.CellRange = FGridSyuukei.GetCellRange(1, e.Col, FGridSyuukei.Rows.Count - 1, e.Col)
                cr.Data = Nothing
                FGridSyuukei(e.Row, e.Col + 1) = ""
            Else
                ' Combo index 1 maps to table row 0, because index 0 is the no-selection case.
                FGridSyuukei(e.Row, e.Col + 1) = dsSvcSyurui.Tables(0).Rows(idx - 1).Item("SvcSyuruiMei")
            End If
        End If
    End Sub

    Private Sub FGridSyuukei_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridSyuukei.StartEdit
        Dim Editor As TextBox
        Select Case e.Row
            Case 1
            ' Row 1 uses the combo, so no text length is set for it.
            Case 3
                Editor = FGridSyuukei.Editor
                Editor.MaxLength = 2
            Case 5
                Editor = FGridSyuukei.Editor
                Editor.MaxLength = 6
            Case 6
                Editor = FGridSyuukei.Editor
                Editor.MaxLength = 3
            Case Else
                Editor = FGridSyuukei.Editor
                Editor.MaxLength = 7
        End Select
    End Sub

    Private Sub FGridGoukei_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridGoukei.BeforeRowColChange
        Dim r As Integer = e.NewRange.r1
        Dim c As Integer = e.NewRange.c1
        ' Column 1 is moved to column 0, rows 5 and 6 go to row 7, and rows 8 and 9 go to row 10.
        ' For example, a move to (6,1) lands on (7,0).
        If e.NewRange.c1 = 1 Then
            e.Cancel = True
            c = 0
        End If
        Select Case e.NewRange.r1
            Case 5, 6
                e.Cancel = True
                r = 7
            Case 8, 9
                e.Cancel = True
                r = 10
        End Select
        ' The selection is reset only when at least one redirect above applied, and then it uses
        ' both adjusted coordinates.
        If e.Cancel = True Then FGridGoukei.Select(r, c)
    End Sub

    Private Sub FGridGoukei_StartEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridGoukei.StartEdit
        Dim Editor As TextBox = FGridGoukei.Editor
        Editor.MaxLength = 7
    End Sub

    Private Sub FGridGoukei_ChangeEdit(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridGoukei.ChangeEdit
        EditOn = True
    End Sub

    Private Sub ButtonPrevPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevPage.Click
        ' The page shown is saved before CurPage changes, so edits are kept before ShowPage loads
        ' another page.
        PageSave()
        CurPage -= 1
        ShowPage()
    End Sub

    Private Sub ButtonNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNextPage.Click
        PageSave()
        CurPage += 1
        ShowPage()
    End Sub

    Private Sub ButtonPageAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPageAdd.Click
        If MsgBox("請求明細書を１ページ追加します。" & vbCrLf & vbCrLf & _
                    "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア") _
            = vbCancel Then Exit Sub

        ' AllPage grows before the save, and the view then jumps to the new last page.
        AllPage += 1
        PageSave()
        CurPage = AllPage
        ShowPage()
    End Sub

    Private Sub ButtonPageDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPageDelete.Click
        If MsgBox("現在表示されているページを削除します。" & vbCrLf & vbCrLf & _
  "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア") _
= vbCancel Then Exit Sub

        Dim li As Integer

        ' Every row shown through the three views is deleted.
        While dvNissu.Count > 0
            dvNissu.Delete(0)
        End While

        While dvMeisai.Count > 0
            dvMeisai.Delete(0)
        End While

        While dvSyukei.Count > 0
            dvSyukei.Delete(0)
        End While
        ' AcceptChanges removes the deleted rows from their tables, so the renumbering loops below
        ' only touch rows that still exist.
        dsSeikyu.AcceptChanges()

        ' Pages after the deleted one move down by one. Deleting page 2 of 4, for example, turns
        ' pages 3 and 4 into pages 2 and 3.
        For li = 0 To dsSeikyu.Tables("Nissu").Rows.Count - 1
            With dsSeikyu.Tables("Nissu").Rows(li)
                If .Item("PageNo") > CurPage Then .Item("PageNo") = .Item("PageNo") - 1
            End With
        Next

        For li = 0 To dsSeikyu.Tables("Meisai").Rows.Count - 1
            With dsSeikyu.Tables("Meisai").Rows(li)
                If .Item("PageNo") > CurPage Then .Item("PageNo") = .Item("PageNo") - 1
            End With
        Next

        For li = 0 To dsSeikyu.Tables("Syukei").Rows.Count - 1
            With dsSeikyu.Tables("Syukei").Rows(li)
                If .Item("PageNo") > CurPage Then .Item("PageNo") = .Item("PageNo") - 1
            End With
        Next

        ' AllPage never drops below 1, so deleting the only page leaves an empty page 1. Deleting
        ' the last page moves CurPage back onto the new last page.
        If AllPage > 1 Then AllPage -= 1
        If CurPage > AllPage Then CurPage = AllPage

        ShowPage()
        GridSum()
    End Sub

    Private Sub ButtonInpNissuKanri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInpNissuKanri.Click
        ' The current page is saved before the dialog opens. Only an OK result marks the form as
        ' edited and updates the label.
        PageSave()
        Dim xfrm As New FormNissuKanri
        If xfrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            EditOn = True
            LabelNissuKanriState.Text = "入力済"
            LabelNissuKanriState.ForeColor = Color.Red
        End If
        xfrm.Dispose()
        xfrm = Nothing
    End Sub

    Private Sub ButtonGetSvcData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetSvcData.Click
        PageSave()
        ' If the import fails, the page is not changed. On success the view returns to page 1.
        If GetInputService() = False Then Exit Sub
        CurPage = 1

        ShowPage()
        MsgBox("入力済データの取り込みが完了しました。", MsgBoxStyle.Information, "ゆう！ケア")
    End Sub

    Private Sub ButtonGetJogenKekka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGetJogenKekka.Click
        If GetJogenKekka() Then
            MsgBox("上限額管理結果の取り込みが完了しました。", MsgBoxStyle.Information, "ゆう！ケア")
        End If
    End Sub

    Private Sub ButtonTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTotal.Click, ButtonReTotal.Click
        PageSave()
        ' OverFlow is reset first, so only the result of this run decides whether the page is
        ' shown and summed.
        OverFlow = False
        ' When Yoshiki is "99", CalcTotalChiiki is used, and it receives True only when the click
        ' came from ButtonReTotal.
        If Yoshiki <> "99" Then
            CalcTotal()
        Else
            If sender Is ButtonReTotal Then
                CalcTotalChiiki(True)
            Else
                CalcTotalChiiki(False)
            End If
        End If

        If OverFlow Then Exit Sub
        ShowPage()
        GridSum()
    End Sub

    Private Sub ButtonSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSum.Click
        ' An overflow left over from the last total blocks summing until a new total runs without
        ' one.
        If OverFlow Then
            MsgBox("オーバーフローが発生しました。" & vbCrLf & vbCrLf & _
             "単位数・回数を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If


        PageSave()
        GridSum()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        If OverFlow Then
            MsgBox("オーバーフローが発生しているため保存できません。" & vbCrLf & vbCrLf & _
             "単位数・回数を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            ' Every abandoned path leaves the screen open; only a successful save closes it (Yes).
            Exit Sub
        End If

        If MsgBox("編集中の請求データを保存します。" & vbCrLf & vbCrLf & _
        "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア") _
        = vbCancel Then
            Exit Sub
        End If

        If Not SaveData() Then
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.Yes

    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If MsgBox("編集中の請求データを削除します。" & vbCrLf & vbCrLf & _
                    "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical Or MsgBoxStyle.Question, "ゆう！ケア") _
            = vbCancel Then
            Exit Sub
        End If

        ' DeleteData is called with False. If it fails, the form stays open.
        If DeleteData(False) = False Then
            Exit Sub
        End If

        MsgBox("削除しました。", MsgBoxStyle.Information, "ゆう！ケア")
        ' EditOn is cleared before DialogResult is set to No.
        EditOn = False
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        Me.Close()
    End Sub
End Class
