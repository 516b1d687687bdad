''' <summary>
''' Shows businesses in an upper grid and their service records in a lower grid, both loaded from
''' the database once at startup and then kept in step by hand. Moving the cursor in the upper grid
''' runs FGridJigyosya_BeforeRowColChange, which hides each service row whose business number
''' (column 1) differs from the selected one, so the lower grid is a filtered view, not a reload.
''' The add, reference and correct buttons pass data to the edit dialogs through shared Edit*
''' variables and EditMode, hide this form while the dialog runs, then patch grid rows from those
''' variables. Deletes first refuse if T026_Keiyaku holds a contract, then remove database rows and
''' the matching grid rows. EventFlg stops filtering while code adds or removes rows, and
''' JButtonEnabled/SButtonEnabled reset the buttons after each change.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' When False, FGridJigyosya_BeforeRowColChange returns at once; it is cleared around rows
    ''' added or removed in code, so that cursor moves made by code do not refilter the service
    ''' grid.
    ''' </summary>
    Private EventFlg As Boolean = True

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "ゆう！ケア／支援費・請求　事業者一覧"

        ' ComDB is shared; it is created here and released in FormMain_FormClosed, and every
        ' database call on this form goes through it, so it must exist before the lists load.
        ComDB = New IxtaTix.ClassComDB
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        '事業者ボタン初期化
        JButtonEnabled()
        'サービスボタン初期化
        SButtonEnabled()

        '全事業者さんを読込んで一覧表示
        If JItiranShow() = False Then
            ' A failed load closes the form before the grids are positioned or sized.
            Me.Close()
            Return
        End If

        '全該当サービスを読込んで一覧表示
        If SItiranShow() = False Then
            Me.Close()
            Return
        End If

        ' Rows.Count > 1 means at least one data row besides header row 0.
        If Me.FGridJigyosya.Rows.Count > 1 Then
            ' Going to -1 first guarantees a real row change, because the filter handler exits
            ' when the new row equals the old; without it the service grid would keep showing
            ' services for every business.
            Me.FGridJigyosya.Row = -1
            Me.FGridJigyosya.Row = 1
            'ボタンコントロール
            JButtonEnabled(1)
        Else
            ' Only the header remains, so only Add is offered; the service buttons stay fully
            ' disabled from the SButtonEnabled() call above.
            JButtonEnabled(2)
        End If

        'サイズ初期化
        Dim ComFnc As New DordaVo.ClassComProc
        ComFnc.FormSizeInitialize(Me)
        ComFnc = Nothing

    End Sub

    Private Sub FormMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ComDB = Nothing
    End Sub


#Region "フォームリサイズ"
    Private Sub FormMain_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Keeps RectangleShape3 as wide as RectangleShape1 after each resize.
        Me.RectangleShape3.Width = Me.RectangleShape1.Width
    End Sub
#End Region

#Region "フレックスグリッド（事業者一覧）"
    Private Sub FGridJigyosya_DoubleClick(sender As Object, e As EventArgs) Handles FGridJigyosya.DoubleClick
        ' Row rules out no selection; the MouseRow test below rules out a double-click on a fixed
        ' header row while a data row is still selected.
        If Me.FGridJigyosya.Row < Me.FGridJigyosya.Rows.Fixed Then Exit Sub
        If Me.FGridJigyosya.MouseRow < Me.FGridJigyosya.Rows.Fixed Then Exit Sub
        ' Reuses the Correct button's click path, so the edit runs exactly as if that button had
        ' been clicked.
        Me.ButtonJCorrect.PerformClick()
    End Sub

    Private Sub FGridService_DoubleClick(sender As Object, e As EventArgs) Handles FGridService.DoubleClick
        If Me.FGridService.Row < Me.FGridService.Rows.Fixed Then Exit Sub
        If Me.FGridService.MouseRow < Me.FGridService.Rows.Fixed Then Exit Sub
        Me.ButtonSCorrect.PerformClick()
    End Sub

    ''' <summary>
    ''' Exits when only the column changed, while EventFlg is off, or when the target is the header
    ''' or -1.
    ''' </summary>
    Private Sub FGridJigyosya_BeforeRowColChange(sender As Object, e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridJigyosya.BeforeRowColChange
        '事業所一覧で行カーソル移動前イベント
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If Me.EventFlg = False Then Exit Sub
        If e.NewRange.r1 < 1 Then Exit Sub

        ' The business number in column 0 is matched against column 1 of the service grid.
        Dim JgyNo As String = Me.FGridJigyosya.Item(e.NewRange.r1, 0).ToString()
        'サービス一覧表示
        Dim FirstFlg As Boolean = False
        ' Example: business "A" selected and service rows 1–3 hold "A", "B", "A" in column 1, so
        ' rows 1 and 3 are shown, row 2 is hidden and the cursor goes to row 1.
        For i As Integer = 1 To Me.FGridService.Rows.Count - 1

            If Me.FGridService.Item(i, 1).ToString() = JgyNo Then
                Me.FGridService.Rows(i).Visible = True
                If FirstFlg = False Then
                    FirstFlg = True
                    ' The first visible match becomes the current row, so Correct and Delete act
                    ' on a row the user can see.
                    Me.FGridService.Row = i
                End If
            Else
                Me.FGridService.Rows(i).Visible = False
            End If

        Next

        ' With no match, only a new service can be added for this business.
        If FirstFlg Then
            SButtonEnabled(1) 'ボタン使用可
        Else
            SButtonEnabled(2) 'ボタン新規作成のみ可
        End If


    End Sub
#End Region

#Region "ボタン（事業者）"
    ''' <summary>
    ''' One handler for three buttons; sender decides EditMode and EditJigyoNo, which the dialog
    ''' reads.
    ''' </summary>
    Private Sub ButtonJ_Click(sender As Object, e As EventArgs) Handles ButtonJAdd.Click, ButtonJReference.Click, ButtonJCorrect.Click
        If sender Is Me.ButtonJAdd Then
            '新規作成
            EditMode = EditType.ADD
            EditJigyoNo = ""
        ElseIf sender Is Me.ButtonJReference Then
            '参照作成
            EditMode = EditType.REFERENCE
            ' Reference and Correct read the current row, which needs a data row selected; these
            ' buttons are enabled only by pattern 1.
            EditJigyoNo = Me.FGridJigyosya.Item(Me.FGridJigyosya.Row, 0).ToString() 'コピー元事業所番号
        Else
            '変更
            EditMode = EditType.CORRECT
            EditJigyoNo = Me.FGridJigyosya.Item(Me.FGridJigyosya.Row, 0).ToString() '事業所番号
        End If

        ' ShowDialog blocks until FormJigyosya closes, and this form stays hidden for that time.
        Me.Hide()

        Dim Frm As New FormJigyosya
        Frm.ShowDialog()
        Dim Ret As System.Windows.Forms.DialogResult = Frm.DialogResult
        Frm = Nothing
        Me.Show()

        ' Only Cancel is skipped; any other result is taken as a saved change.
        If Ret = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim row As Integer = 0

        ' Correct rewrites columns 1–4 in place; the business number in column 0 is left as it
        ' was.
        If EditMode = EditType.CORRECT Then
            '変更
            row = Me.FGridJigyosya.Row
            '一覧更新
            Me.FGridJigyosya.Item(row, 1) = EditJigyoName '事業所名称
            Me.FGridJigyosya.Item(row, 2) = EditJigyoKana '事業所名称かな
            Me.FGridJigyosya.Item(row, 3) = EditAddress '事業所住所
            Me.FGridJigyosya.Item(row, 4) = EditTel ' 事業所のTEL（代表）

        Else
            'グリッド追加行の作成
            Me.EventFlg = False
            ' EventFlg is off while the new row exists with no number yet in column 0.
            Me.FGridJigyosya.Rows.Add()
            Me.EventFlg = True

            row = Me.FGridJigyosya.Rows.Count - 1
            '一覧追加
            Me.FGridJigyosya.Item(row, 0) = EditJigyoNo '事業所番号

            Me.FGridJigyosya.Item(row, 1) = EditJigyoName '事業所名称
            Me.FGridJigyosya.Item(row, 2) = EditJigyoKana '事業所名称かな
            Me.FGridJigyosya.Item(row, 3) = EditAddress '事業所住所
            Me.FGridJigyosya.Item(row, 4) = EditTel ' 事業所のTEL（代表）

            ' This assignment runs the filter with EventFlg back on; then the grid is sorted by
            ' number and scrolled to the current row.
            Me.FGridJigyosya.Row = row
            Me.FGridJigyosya.Sort(C1.Win.C1FlexGrid.SortFlags.Ascending, 0)
            Me.FGridJigyosya.ShowCell(Me.FGridJigyosya.Row, 0)
            'ボタンコントロール
            JButtonEnabled(1)
            ' Service buttons are set to Add only, whatever the filter just chose.
            SButtonEnabled(2)
        End If
    End Sub

    Private Sub ButtonJDelete_Click(sender As Object, e As EventArgs) Handles ButtonJDelete.Click

        ' Needs at least one data row and a selected data row.
        If Me.FGridJigyosya.Rows.Count < 2 Then Exit Sub
        If Me.FGridJigyosya.Row < 1 Then Exit Sub

        Dim JgyNo As String = CType(Me.FGridJigyosya.Item(Me.FGridJigyosya.Row, 0), String)
        ' Single quotes are doubled so the number fits in a quoted SQL literal, e.g. O'X becomes
        ' O''X.
        Dim SqlJgyNo As String = Replace(JgyNo, "'", "''")
        'サービス
        Dim SelSQL As String = "SELECT COUNT(*) FROM T026_Keiyaku"
        SelSQL &= " WHERE JgyNo = '" & SqlJgyNo & "'"
        Dim Obj As New Object

        ' If the count query fails, nothing is deleted.
        If ComDB.GetScalar(SelSQL, Obj, True) = False Then Exit Sub

        ' Any contract naming this business blocks the delete.
        If CType(Obj, Integer) > 0 Then
            MsgBox("すでに契約が結ばれています。" & vbCrLf & _
                   "先に契約情報を削除してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        Dim ret As MsgBoxResult = MsgBox("選択されている事業者を削除します。" & vbCrLf & _
                                         "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")

        If ret = MsgBoxResult.Cancel Then Exit Sub

        ' The three deletes share one transaction in the order T005_Hiyou, T003_JgySvc,
        ' T001_JgyBase; each runs only if the one before succeeded, and any failure rolls all of
        ' them back.
        If ComDB.OpenConnection() = False Then Exit Sub
        ComDB.BeginTransaction()

        '①事業所台帳
        SelSQL = "DELETE FROM T005_Hiyou WHERE JgyNo = '" & SqlJgyNo & "'"
        Dim ResultFlg As Boolean = ComDB.ExecuteSQL(SelSQL, False)

        If ResultFlg = True Then
            '②事業サービス台帳
            SelSQL = "DELETE FROM T003_JgySvc WHERE JgyNo = '" & SqlJgyNo & "'"
            ResultFlg = ComDB.ExecuteSQL(SelSQL, False)
        End If

        If ResultFlg = True Then
            '③事業所基本台帳
            SelSQL = "DELETE FROM T001_JgyBase WHERE JgyNo = '" & SqlJgyNo & "'"
            ResultFlg = ComDB.ExecuteSQL(SelSQL, False)
        End If

        If ResultFlg = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If

        ' The transaction is ended and the connection closed on both the commit and the rollback
        ' paths.
        ComDB.EndTransaction()
        ComDB.CloseConnection()

        ' On failure the grids are left unchanged.
        If ResultFlg = False Then Exit Sub

        Dim intRow As Integer = Me.FGridJigyosya.Row
        ' The filter is off while rows are removed from both grids.
        Me.EventFlg = False
        '一覧から行削除
        Me.FGridJigyosya.RemoveItem(intRow)

        ' Counting down keeps the indexes still to visit in place; if rows 2 and 3 match, row 3
        ' goes first, then row 2.
        For i As Integer = Me.FGridService.Rows.Count - 1 To 1 Step -1
            If CType(Me.FGridService.Item(i, 1), String) = JgyNo Then
                Me.FGridService.RemoveItem(i)
            End If
        Next

        Me.EventFlg = True
        'ボタンコントロール
        Me.FGridJigyosya.Row = -1
        If Me.FGridJigyosya.Rows.Count > intRow Then
            Me.FGridJigyosya.Row = intRow
        Else
            Me.FGridJigyosya.Row = Me.FGridJigyosya.Rows.Count - 1
        End If

        ' Only the header is left: setting Row = 0 above did not filter, so the buttons are set
        ' here.
        If Me.FGridJigyosya.Rows.Count = 1 Then
            '一覧の件数がないとき
            JButtonEnabled(2)
            SButtonEnabled()
        End If

        MsgBox("事業者を削除しました。", MsgBoxStyle.Information, "ゆう！ケア")

    End Sub
#End Region

#Region "ボタン（サービス）"
    ''' <summary>
    ''' One handler for Add and Correct of a service; the current business row supplies the business
    ''' fields for FormService.
    ''' </summary>
    Private Sub ButtonS_Click(sender As Object, e As EventArgs) Handles ButtonSAdd.Click, ButtonSCorrect.Click
        If sender Is Me.ButtonSAdd Then
            '新規作成
            EditMode = EditType.ADD
            EditServiceCD = "" 'サービス種類コード
            EditServiceName = "" 'サービス種類名称
            EditJgySvcID = 0
        Else
            'サービス変更
            EditMode = EditType.CORRECT
            EditServiceCD = Me.FGridService.Item(Me.FGridService.Row, 2).ToString() 'サービス種類コード
            ' Column 4 holds "code：name", and Mid from position 4 drops the first three
            ' characters, e.g. "11：X" gives "X".
            EditServiceName = Mid(Me.FGridService.Item(Me.FGridService.Row, 4).ToString(), 4) 'サービス種類名称
            EditJgySvcID = CType(Me.FGridService.Item(Me.FGridService.Row, 6), Integer)
        End If

        ' These come from the current business row; EditAddress is not set here.
        EditJigyoNo = Me.FGridJigyosya.Item(Me.FGridJigyosya.Row, 0).ToString() '事業所番号
        EditJigyoName = Me.FGridJigyosya.Item(Me.FGridJigyosya.Row, 1).ToString() '事業所名称
        EditJigyoKana = Me.FGridJigyosya.Item(Me.FGridJigyosya.Row, 2).ToString() '事業所名称かな
        EditTel = Me.FGridJigyosya.Item(Me.FGridJigyosya.Row, 4).ToString() ' 事業所のTEL（代表）

        Me.Hide()

        Dim Frm As New FormService
        Frm.ShowDialog()
        Dim Ret As System.Windows.Forms.DialogResult = Frm.DialogResult
        Frm = Nothing
        Me.Show()

        If Ret = Windows.Forms.DialogResult.Cancel Then Exit Sub

        Dim row As Integer = 0

        ' Correct rewrites the shown columns 0, 3, 4 and 5; the hidden keys in columns 1, 2 and 6
        ' stay as they were.
        If EditMode = EditType.CORRECT Then
            '変更
            row = Me.FGridService.Row
            '一覧更新
            Me.FGridService.Item(row, 0) = EditJigyoName '事業所名称
            Me.FGridService.Item(row, 3) = EditJigyoKana '事業所名称かな
            Me.FGridService.Item(row, 4) = EditServiceName 'サービス事業所名称
            Me.FGridService.Item(row, 5) = EditTel ' サービス事業所のTEL
        Else
            '一覧追加
            Me.FGridService.Rows.Add()
            ' The new row is visible because its column 1 matches the selected business; no filter
            ' runs here.
            row = Me.FGridService.Rows.Count - 1

            Me.FGridService.Item(row, 0) = EditJigyoName '事業所名称
            Me.FGridService.Item(row, 3) = EditJigyoKana '事業所名称かな
            Me.FGridService.Item(row, 4) = EditServiceName 'サービス事業所名称
            Me.FGridService.Item(row, 5) = EditTel ' サービス事業所のTEL

            ' Column 1 is used by the filter, column 2 holds the raw type code and column 6 holds
            ' the ID that delete uses.
            Me.FGridService.Item(row, 1) = EditJigyoNo '事業所番号
            Me.FGridService.Item(row, 2) = EditServiceCD 'サービス種類コード
            Me.FGridService.Item(row, 6) = EditJgySvcID 'サービス管理番号

            Me.FGridService.Row = row
            ' Sorts by business number, then kana, matching the load order closely enough to keep
            ' a business's services together.
            Me.FGridService.Sort(C1.Win.C1FlexGrid.SortFlags.Ascending, 1, 3)
            Me.FGridService.ShowCell(Me.FGridService.Row, 0)
            'ボタンコントロール
            SButtonEnabled(1)
        End If
    End Sub

    Private Sub ButtonSDelete_Click(sender As Object, e As EventArgs) Handles ButtonSDelete.Click
        ' Needs a data row and a current row.
        If Me.FGridService.Rows.Count < 2 Then Exit Sub
        If Me.FGridService.Row < 1 Then Exit Sub

        Dim ID As Integer = CType(Me.FGridService.Item(Me.FGridService.Row, 6), Integer) 'サービス管理ID
        'サービス
        Dim SelSQL As String = "SELECT COUNT(*) FROM T026_Keiyaku"
        ' ID is an Integer, so it goes into the SQL without quotes.
        SelSQL &= " WHERE JgySvcKanriID = " & CType(ID, String)
        Dim Obj As New Object

        If ComDB.GetScalar(SelSQL, Obj, True) = False Then Exit Sub

        If CType(Obj, Integer) > 0 Then
            MsgBox("すでに契約が結ばれています。" & vbCrLf & _
                   "先に契約情報を削除してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        Dim ret As MsgBoxResult = MsgBox("選択されているサービスを削除します。" & vbCrLf & _
                                         "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア")

        If ret = MsgBoxResult.Cancel Then Exit Sub

        SelSQL = "DELETE FROM T003_JgySvc"
        SelSQL &= " WHERE JgySvcKanriID = " & CType(ID, String)

        ' A single table is changed, so no explicit transaction is opened; on failure the grid is
        ' left unchanged.
        If ComDB.ExecuteSQL(SelSQL, True) = False Then Exit Sub

        ' After RemoveItem the rows below move up, so intRow now holds the next row or lies past
        ' the end.
        Dim intRow As Integer = Me.FGridService.Row
        '一覧から行削除
        Me.FGridService.RemoveItem(intRow)

        'ボタンコントロール
        If Me.FGridService.Rows.Count < 2 Then
            '一覧の件数がないとき
            Me.FGridService.Row = -1
        ElseIf Me.FGridService.Rows.Count = intRow Then
            '最終行を選択した時最終-1行が非表示行
            Dim i As Integer = 0
            ' The last row was removed, so this searches upward for the nearest visible row; with
            ' no match the loop ends with i = 0.
            For i = Me.FGridService.Rows.Count - 1 To 1 Step -1
                If Me.FGridService.Rows(i).Visible = True Then Exit For
            Next

            If i > 0 Then
                Me.FGridService.Row = i
            Else
                Me.FGridService.Row = -1
            End If
        Else
            ' The row that moved up into intRow belongs to another business, so the first visible
            ' row from the top is chosen; with no match the loop ends with i = Rows.Count, hence
            ' the test below.
            If Me.FGridService.Rows(intRow).Visible = False Then
                Dim i As Integer = 0
                For i = 1 To Me.FGridService.Rows.Count - 1
                    If Me.FGridService.Rows(i).Visible = True Then Exit For
                Next

                If i > Me.FGridService.Rows.Count - 1 Then
                    Me.FGridService.Row = -1
                Else
                    Me.FGridService.Row = i
                End If
            End If
        End If

        ' -1 means no visible service is left for the current business.
        If Me.FGridService.Row = -1 Then
            SButtonEnabled(2)
        Else
            SButtonEnabled(1)
        End If

        MsgBox("サービスを削除しました。", MsgBoxStyle.Information, "ゆう！ケア")

    End Sub
#End Region

#Region "ボタン（その他）"
    Private Sub ButtonBack_Click(sender As Object, e As EventArgs) Handles ButtonBack.Click
        ' Closing runs FormMain_FormClosed, which releases ComDB.
        Me.Close()
    End Sub
#End Region

#Region "一覧表示（事業者）"
    ''' <summary>
    ''' Clears to the header row, then fills one row per business from T001_JgyBase, joined to the
    ''' ComSQL.T001NewSQL subquery so that only the row whose FromDay equals FromDayMax for each
    ''' JgyNo is kept. Returns False if the connection or the reader fails.
    ''' </summary>
    Private Function JItiranShow() As Boolean
        Dim RtnFlg As Boolean = False
        '一覧の全部クリア
        Me.FGridJigyosya.Rows.Count = 1
        'DB接続
        If ComDB.OpenConnection() = False Then Return False
        '事業所基本台帳検索
        Dim ComSQL As New IxtaTix.ClassComSQL
        Dim SelSQL As String = "SELECT T001.JgyNo,T001.JgyMei,T001.JgyMeiKana,T001.Address,T001.Telephone"
        SelSQL &= " FROM (" & ComSQL.T001NewSQL("") & ") AS T001New"
        SelSQL &= " INNER JOIN T001_JgyBase AS T001"
        SelSQL &= " ON (T001New.JgyNo = T001.JgyNo"
        SelSQL &= " AND T001New.FromDayMax = T001.FromDay)"
        SelSQL &= " ORDER BY T001.JgyNo"

        ComSQL = Nothing

        Dim jddr As OleDb.OleDbDataReader = Nothing
        ' The connection is closed below whether or not the reader opened.
        If ComDB.OpenReader(jddr, SelSQL) = True Then
            Dim Row As Integer = 0
            ' Filling must not run the filter for each added row.
            Me.EventFlg = False
            While jddr.Read

                Me.FGridJigyosya.Rows.Add()
                Row = Me.FGridJigyosya.Rows.Count - 1

                Me.FGridJigyosya.Item(Row, 0) = jddr("JgyNo").ToString '事業所番号
                Me.FGridJigyosya.Item(Row, 1) = jddr("JgyMei").ToString ' 事業所名称
                Me.FGridJigyosya.Item(Row, 2) = jddr("JgyMeiKana").ToString '事業所名称かな
                Me.FGridJigyosya.Item(Row, 3) = jddr("Address").ToString  '事業所住所
                Me.FGridJigyosya.Item(Row, 4) = jddr("Telephone").ToString ' 事業所のTEL（代表）

            End While
            Me.EventFlg = True
            jddr.Close()
            RtnFlg = True
        End If
        ComDB.CloseConnection()

        Return RtnFlg
    End Function

#End Region

#Region "一覧表示（サービス）"
    ''' <summary>
    ''' Same pattern as JItiranShow for services: rows come from T003_JgySvc joined to
    ''' ComSQL.T003NewSQL on JgySvcKanriID with FromDay = FromDayMax, ordered by business, type code
    ''' and kana, so each business's services are grouped.
    ''' </summary>
    Private Function SItiranShow() As Boolean
        Dim RtnFlg As Boolean = False
        '一覧の全部クリア
        Me.FGridService.Rows.Count = 1
        'DB接続
        If ComDB.OpenConnection() = False Then Return False
        'サービス管理台帳　検索
        Dim ComSQL As New IxtaTix.ClassComSQL
        Dim SelSQL As String = "SELECT T003.JgySvcKanriID,T003.JgyNo,T003.SvcJgyMei"
        SelSQL &= " ,T003.SvcJgyMeiKana,T003.Telephone,T003.SvcSyuruiCD,T003.SvcSyuruiMei"
        SelSQL &= " FROM ((" & ComSQL.T003NewSQL("") & ") AS T003New"
        SelSQL &= " INNER JOIN T003_JgySvc AS T003"
        SelSQL &= " ON (T003New.JgySvcKanriID = T003.JgySvcKanriID"
        SelSQL &= " AND T003New.FromDayMax = T003.FromDay))"
        SelSQL &= " ORDER BY T003.JgyNo,T003.SvcSyuruiCD,T003.SvcJgyMeiKana"

        ComSQL = Nothing

        Dim jddr As OleDb.OleDbDataReader = Nothing
        If ComDB.OpenReader(jddr, SelSQL) = True Then
            Dim Row As Integer = 0
            Me.EventFlg = False
            While jddr.Read

                Me.FGridService.Rows.Add()
                Row = Me.FGridService.Rows.Count - 1

                Me.FGridService.Item(Row, 0) = jddr("SvcJgyMei").ToString '事業所名称
                Me.FGridService.Item(Row, 3) = jddr("SvcJgyMeiKana").ToString '事業所名かな
                ' Display shows "code：name"; the raw code is also kept in column 2 for the edit
                ' dialog.
                Me.FGridService.Item(Row, 4) = jddr("SvcSyuruiCD").ToString & "：" & jddr("SvcSyuruiMei").ToString  'サービス種類
                Me.FGridService.Item(Row, 5) = jddr("Telephone").ToString  ' 事業所のTEL（代表）

                Me.FGridService.Item(Row, 1) = jddr("JgyNo").ToString '事業所番号
                Me.FGridService.Item(Row, 2) = jddr("SvcSyuruiCD").ToString 'サービス種類コード
                ' Stored as the raw database value; delete and Correct convert it with CType to
                ' Integer.
                Me.FGridService.Item(Row, 6) = jddr("JgySvcKanriID") 'サービス管理番号

            End While
            Me.EventFlg = True
            jddr.Close()
            RtnFlg = True
        End If

        ComDB.CloseConnection()

        Return RtnFlg
    End Function


#End Region

#Region "Buttonコントロール（事業者）"
    ''' <summary>
    ''' Pattern 1 enables all four business buttons, 2 enables only Add, and any other value
    ''' (including the default 0) disables all of them.
    ''' </summary>
    Private Sub JButtonEnabled(Optional ByVal Pattern As Integer = 0)
        Select Case Pattern
            Case 1
                '全てEnable
                Me.ButtonJAdd.Enabled = True
                Me.ButtonJReference.Enabled = True
                Me.ButtonJCorrect.Enabled = True
                Me.ButtonJDelete.Enabled = True

            Case 2
                'AddのみEnable
                Me.ButtonJAdd.Enabled = True
                Me.ButtonJReference.Enabled = False
                Me.ButtonJCorrect.Enabled = False
                Me.ButtonJDelete.Enabled = False

            Case Else
                'すべてDisable
                Me.ButtonJAdd.Enabled = False
                Me.ButtonJReference.Enabled = False
                Me.ButtonJCorrect.Enabled = False
                Me.ButtonJDelete.Enabled = False
        End Select

    End Sub
#End Region

#Region "Buttonコントロール（サービス）"
    ''' <summary>
    ''' Same patterns as JButtonEnabled for the three service buttons: 1 all, 2 Add only, otherwise
    ''' none.
    ''' </summary>
    Private Sub SButtonEnabled(Optional ByVal Pattern As Integer = 0)
        Select Case Pattern
            Case 1
                '全てEnable
                Me.ButtonSAdd.Enabled = True
                Me.ButtonSCorrect.Enabled = True
                Me.ButtonSDelete.Enabled = True

            Case 2
                'AddのみEnable
                Me.ButtonSAdd.Enabled = True
                Me.ButtonSCorrect.Enabled = False
                Me.ButtonSDelete.Enabled = False

            Case Else
                'すべてDisable
                Me.ButtonSAdd.Enabled = False
                Me.ButtonSCorrect.Enabled = False
                Me.ButtonSDelete.Enabled = False
        End Select

    End Sub
#End Region

End Class
