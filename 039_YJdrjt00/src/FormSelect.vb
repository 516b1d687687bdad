''' <summary>
''' 代理受領通知書の作成：事業所とサービス提供年月を選び、請求（T041）が保存された受給者を一覧して、
''' チェックした受給者ごとに一枚の通知書をプレビューまたは印刷する。
''' </summary>
Public Class FormSelect

    ''' <summary>国保連データベースクラス</summary>
    Private ComDB As New IxtaTix.ClassComDB
    ''' <summary>事業所マスター（コンボの並びと同じ）</summary>
    Private dsJigyo As DataSet

    Private Sub FormSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = DordaVo.ClassComProc.FORM_TITLE & Me.Text

        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain)

        '事業所マスター
        dsJigyo = New DataSet
        Dim ClassData As New IxtaTix.ClassComData
        ' Closing here when the office master can't be read or is empty lets later code index
        ' dsJigyo by the combo's SelectedIndex without a check.
        If ClassData.JigyoMasterRead(dsJigyo) = False Then
            Me.Close()
            Exit Sub
        End If
        If dsJigyo.Tables(0).Rows.Count = 0 Then
            MsgBox("事業者が登録されていません。" & vbCrLf & "先に事業者を登録してください。", MsgBoxStyle.Exclamation, DordaVo.ClassComProc.YC_TITLE)
            Me.Close()
            Exit Sub
        End If
        ' Items go in table row order. JigyoNo and the print handler rely on that order to map
        ' SelectedIndex back to a dsJigyo row.
        For Each Row As DataRow In dsJigyo.Tables(0).Rows
            ComboJigyoMei.Items.Add(Row("JgyMei"))
        Next
        ' Setting the index raises Condition_Changed, which only clears the grid and disables the
        ' buttons.
        ComboJigyoMei.SelectedIndex = 0

        '前月・本日
        GcDateSvcMonth.Value = DateAdd(DateInterval.Month, -1, Now)
        GcDateNoticeDay.Value = Now

        ' Row 0 is the header, so a count of 1 means an empty list.
        FGridList.Rows.Count = 1

        Dim ClassProc As New DordaVo.ClassComProc
        ClassProc.FormSizeInitialize(Me)
    End Sub

    ''' <summary>条件が変わったら一覧を作り直すまで出力させない</summary>
    Private Sub Condition_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboJigyoMei.SelectedIndexChanged, GcDateSvcMonth.ValueChanged
        ' Any change of office or month empties the list and disables output, so a notice can't
        ' pair rows from one query with another month or office.
        FGridList.Rows.Count = 1
        ToolButtonEnabled(False)
    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        If GcDateSvcMonth.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", MsgBoxStyle.Exclamation, DordaVo.ClassComProc.YC_TITLE)
            Exit Sub
        End If
        If ShowList() = False Then
            MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation, DordaVo.ClassComProc.YC_TITLE)
        End If
    End Sub

    ''' <summary>
    ''' 選択月の請求（T041）がある受給者を、その月に有効な受給者証（T024）と基本情報（T022）から一覧する。
    ''' 列：0 選択、1 受給者番号、2 受給者名、3 総費用額、4 代理受領額、5 利用者負担額、6 支給管理ID
    ''' </summary>
    Private Function ShowList() As Boolean
        ' The day parameters are Month*100+31 and Month*100+1, so a T024 or T022 period matches
        ' when it overlaps any part of the month. 31 also works for shorter months because it is
        ' only an upper bound.
        Dim Month As Integer = CInt(Format(GcDateSvcMonth.Value, "yyyyMM"))
        Dim SQL As String
        SQL = "SELECT T041.ShikyuuKanriID, T024.JkyNo, T022.JkySei, T022.JkyNa"
        SQL &= ", SUM(T041.Sm_HiyouSum) AS HiyouSum, SUM(T041.Sm_SCSeikyuuGaku) AS SeikyuGaku"
        SQL &= ", SUM(T041.Sm_DecRyoFtn) AS FtnGaku"
        SQL &= " FROM (T041_RM_Header AS T041"
        SQL &= " INNER JOIN T024_Shikyuu AS T024 ON T041.ShikyuuKanriID = T024.ShikyuuKanriID)"
        SQL &= " INNER JOIN T022_JkyBase AS T022 ON T024.JkyID = T022.JkyID"
        SQL &= " WHERE T041.JgyNo = ? AND T041.[Month] = ?"
        SQL &= " AND T024.FromDay <= ? AND T024.ToDay >= ?"
        SQL &= " AND T022.FromDay <= ? AND T022.ToDay >= ?"
        ' Sums are taken per ShikyuuKanriID. The kana columns are grouped as well so the ORDER BY
        ' may use them.
        SQL &= " GROUP BY T041.ShikyuuKanriID, T024.JkyNo, T022.JkySei, T022.JkyNa, T022.JkySeiKana, T022.JkyNaKana"
        SQL &= " ORDER BY T022.JkySeiKana, T022.JkyNaKana"

        FGridList.Rows.Count = 1
        ToolButtonEnabled(False)
        If ComDB.OpenConnection() = False Then Return False
        Dim dr As OleDb.OleDbDataReader = Nothing
        ' Parameters fill the ? marks in order: office number, month, then the upper and lower day
        ' bounds for T024, and the same pair again for T022.
        If ComDB.OpenReader(dr, SQL, New Object() {JigyoNo(), Month, Month * 100 + 31, Month * 100 + 1, Month * 100 + 31, Month * 100 + 1}) = False Then
            ComDB.CloseConnection()
            Return False
        End If
        Dim ClassProc As New DordaVo.ClassComProc
        Do While dr.Read()
            Dim r As Integer = FGridList.Rows.Add().Index
            FGridList(r, 0) = False
            FGridList(r, 1) = dr("JkyNo")
            FGridList(r, 2) = dr("JkySei") & "　" & dr("JkyNa")
            ' NULL sums become 0 here, so the report formats numbers in columns 3 to 5.
            FGridList(r, 3) = ClassProc.DBNullToZero(dr("HiyouSum"))
            FGridList(r, 4) = ClassProc.DBNullToZero(dr("SeikyuGaku"))
            FGridList(r, 5) = ClassProc.DBNullToZero(dr("FtnGaku"))
            FGridList(r, 6) = dr("ShikyuuKanriID")
        Loop
        dr.Close()
        ComDB.CloseConnection()

        ' Output is enabled, and True returned, only when at least one recipient row was added.
        ToolButtonEnabled(FGridList.Rows.Count > 1)
        Return FGridList.Rows.Count > 1
    End Function

    Private Function JigyoNo() As String
        ' Depends on the combo items being in dsJigyo row order.
        Return dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)("JgyNo").ToString
    End Function

    ''' <summary>チェックした受給者の通知書を一枚ずつ作り、プレビューまたは印刷する</summary>
    Private Sub TButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click
        If GcDateNoticeDay.Value.ToString = "" Then
            MsgBox("通知日を指定してください。", MsgBoxStyle.Exclamation, DordaVo.ClassComProc.YC_TITLE)
            Exit Sub
        End If

        Dim Rpt As New AReportDairiJuryou
        ' Rows are taken in grid order, so pages come out in the order the list shows.
        For i As Integer = 1 To FGridList.Rows.Count - 1
            If FGridList(i, 0) = True Then
                ' The element order must match the indexes FetchData reads: name, number, total
                ' cost, proxy amount, burden.
                Rpt.Notices.Add(New Object() {FGridList(i, 2), FGridList(i, 1), FGridList(i, 3), FGridList(i, 4), FGridList(i, 5)})
            End If
        Next
        If Rpt.Notices.Count = 0 Then
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation, DordaVo.ClassComProc.YC_TITLE)
            Exit Sub
        End If

        Dim Jigyo As DataRow = dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)
        Dim ClassProc As New DordaVo.ClassComProc
        Rpt.JigyoMei = Jigyo("JgyMei").ToString
        Rpt.JigyoAddress = ClassProc.NothingToBlank(ClassProc.DBNullToChange(Jigyo("Address"), ""))
        ' Both dates go to the report as finished strings. FetchData appends 分 to SvcMonth itself.
        Rpt.SvcMonth = ClassProc.LongDateToString(CInt(Format(GcDateSvcMonth.Value, "yyyyMM")), DordaVo.ClassComProc.DateFormat.WaReki, False)
        Rpt.NoticeDay = ClassProc.LongDateToString(CInt(Format(GcDateNoticeDay.Value, "yyyyMMdd")), DordaVo.ClassComProc.DateFormat.WaReki, False)
        Rpt.Document.Name = "代理受領通知書"
        ' Run fills Rpt.Document, which both the preview branch and the print branch then use.
        Rpt.Run()

        ' One handler serves both buttons, and sender picks a modal preview or direct printing.
        If sender Is TButtonPreview Then
            Using Viewer As New YJComPreview.FormPreview
                Viewer.ViewReport = Rpt
                Viewer.ShowDialog()
            End Using
        Else
            Rpt.Document.Print(True, True, False)
        End If
    End Sub

    Private Sub TButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        For i As Integer = 1 To FGridList.Rows.Count - 1
            ' Every row's check cell becomes True for select-all and False for cancel.
            FGridList(i, 0) = (sender Is TButtonAllSelect)
        Next
    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub

    Private Sub ToolButtonEnabled(ByVal Status As Boolean)
        TButtonPreview.Enabled = Status
        TButtonPrint.Enabled = Status
        TButtonAllSelect.Enabled = Status
        TButtonAllCancel.Enabled = Status
    End Sub

End Class
