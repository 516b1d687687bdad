''' <summary>
''' 医療費控除証明書の作成対象となる受給者を選ぶ画面。
''' 呼び出し元が事業所・市町村・サービス利用期間（yyyyMM）を設定し、選ばれた受給者ＩＤを SelectJkyID で返す。
''' 一覧には、期間内にその事業所で請求（T041_RM_Header）がある受給者を表示する。
''' 一覧の列：0 市町村コード、1 受給者番号、2 受給者名、3 カナ、4 児童名、5 受給者ＩＤ（隠し）
''' </summary>
Public Class FormJkySelect

    '選択条件（呼び出し元が設定）
    Private strJigyoCD As String = ""
    ''' <summary>
    ''' An empty city code leaves the city condition and its parameter out of the query, so
    ''' recipients of every city are listed.
    ''' </summary>
    Private strCityCD As String = ""
    Private strSvcFrom As String = ""
    Private strSvcTo As String = ""
    '選択された受給者ＩＤ
    Private intJkyID As Integer = 0

    ''' <summary>事業所番号</summary>
    Public Property SelectJigyoCD() As String
        Get
            Return strJigyoCD
        End Get
        Set(ByVal value As String)
            strJigyoCD = value
        End Set
    End Property

    ''' <summary>市町村コード（空ならすべての市町村）</summary>
    Public Property SelectCityCD() As String
        Get
            Return strCityCD
        End Get
        Set(ByVal value As String)
            strCityCD = value
        End Set
    End Property

    ''' <summary>サービス利用期間の開始年月（yyyyMM）</summary>
    Public Property SelectSvcFrom() As String
        Get
            Return strSvcFrom
        End Get
        Set(ByVal value As String)
            strSvcFrom = value
        End Set
    End Property

    ''' <summary>サービス利用期間の終了年月（yyyyMM）</summary>
    Public Property SelectSvcTo() As String
        Get
            Return strSvcTo
        End Get
        Set(ByVal value As String)
            strSvcTo = value
        End Set
    End Property

    ''' <summary>選択された受給者ＩＤ（OK で閉じたときに有効）</summary>
    Public Property SelectJkyID() As Integer
        Get
            Return intJkyID
        End Get
        Set(ByVal value As Integer)
            intJkyID = value
        End Set
    End Property

    ''' <summary>
    ''' The caller's properties must be set before the form loads, because Load reads them once and
    ''' fills the list straight away.
    ''' </summary>
    Private Sub FormJkySelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        '選択条件の表示
        Dim ComProc As New DordaVo.ClassComProc
        LabelJigyoCD.Text = strJigyoCD
        If strCityCD = "" Then
            LabelCityCD.Text = "（すべて）"
        Else
            LabelCityCD.Text = strCityCD
        End If
        ' Both yyyyMM strings go through Val before conversion, so non-numeric text becomes 0
        ' rather than raising an error.
        LabelSvcKikan.Text = ComProc.LongDateToString(CInt(Val(strSvcFrom)), DordaVo.ClassComProc.DateFormat.SeiReki, True, False) & _
                             " ～ " & ComProc.LongDateToString(CInt(Val(strSvcTo)), DordaVo.ClassComProc.DateFormat.SeiReki, True, False)
        ComProc = Nothing

        '強調表示スタイルの設定
        Dim styM As C1.Win.C1FlexGrid.CellStyle = Me.FGridList.Styles.Add("M")
        ' The styles are registered under the names "M" and "W". ShowList looks them up by name,
        ' so they must exist before it runs.
        styM.ForeColor = Color.Black
        Dim styW As C1.Win.C1FlexGrid.CellStyle = Me.FGridList.Styles.Add("W")
        styW.ForeColor = Color.Red

        '一覧表示
        ShowList()
    End Sub

    '***************************************************************
    '処理概要　：　期間内に請求のある受給者の一覧表示
    '***************************************************************
    Private Sub ShowList()
        ' Keeping one row leaves only the header row 0, so data rows start at index 1.
        Me.FGridList.Rows.Count = 1
        ' The Select button stays disabled until at least one row has loaded, and double-click
        ' depends on that state.
        ButtonSelect.Enabled = False

        Dim SelSQL As New IxtaTix.ClassComSQL
        Dim SqlText As String
        '期間内にこの事業所の請求がある受給者（支給決定の市町村・受給者番号ごと）
        SqlText = "SELECT T022.JkyID,T022.JkySei,T022.JkyNa,T022.JkySeiKana,T022.JkyNaKana"
        SqlText &= ",T022.JkySex,T022.JidouFlg,T022.JidouSei,T022.JidouNa,T022.JidouSex"
        SqlText &= ",Jky.ShicyousonCD,Jky.JkyNo"
        ' DISTINCT collapses several claim months into one row per recipient, city and recipient
        ' number. A recipient with two city/number pairs appears twice, ordered by city.
        SqlText &= " FROM ((SELECT DISTINCT T024.JkyID,T024.ShicyousonCD,T024.JkyNo"
        SqlText &= " FROM T024_Shikyuu AS T024 INNER JOIN T041_RM_Header AS T041"
        SqlText &= " ON T024.ShikyuuKanriID = T041.ShikyuuKanriID"
        ' The positional ? markers are filled in order from Values: provider number, from month,
        ' to month, then city when present.
        SqlText &= " WHERE T041.JgyNo = ? AND T041.[Month] >= ? AND T041.[Month] <= ?"
        If strCityCD <> "" Then
            SqlText &= " AND T024.ShicyousonCD = ?"
        End If
        SqlText &= ") AS Jky"
        ' The join below keeps only the T022 row whose FromDay equals this subquery's FromDayMax
        ' for the same JkyID.
        SqlText &= " INNER JOIN (" & SelSQL.T022NewSQL("") & ") AS T022NewID"
        SqlText &= " ON Jky.JkyID = T022NewID.JkyID)"
        SqlText &= " INNER JOIN T022_JkyBase AS T022"
        SqlText &= " ON (T022NewID.JkyID = T022.JkyID AND T022NewID.FromDayMax = T022.FromDay)"
        SqlText &= " ORDER BY T022.JkySeiKana,T022.JkyNaKana,Jky.ShicyousonCD"
        SelSQL = Nothing

        Dim Values As New List(Of Object)
        Values.Add(strJigyoCD)
        ' The month range is inclusive integer comparison: "201204" to "201303" matches months
        ' 201204 through 201303.
        Values.Add(CInt(Val(strSvcFrom)))
        Values.Add(CInt(Val(strSvcTo)))
        If strCityCD <> "" Then
            Values.Add(strCityCD)
        End If

        Dim i As Integer = 0
        Dim SexStyle As String
        Dim ComDB As New IxtaTix.ClassComDB
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")
        ' When the connection or reader fails, the method returns without a message, leaving the
        ' list empty and Select disabled.
        If ComDB.OpenConnection() = False Then Exit Sub
        Dim DRead As OleDb.OleDbDataReader = Nothing
        If ComDB.OpenReader(DRead, SqlText, Values.ToArray()) = False Then
            ComDB.CloseConnection()
            Exit Sub
        End If
        While DRead.Read
            Me.FGridList.Rows.Add()
            ' i is both the index of the row just added (1 for the first record) and the count of
            ' records read.
            i += 1
            Me.FGridList.Item(i, 0) = DRead("ShicyousonCD").ToString
            Me.FGridList.Item(i, 1) = DRead("JkyNo").ToString
            Me.FGridList.Item(i, 2) = DRead("JkySei") & "　" & DRead("JkyNa")
            Me.FGridList.Item(i, 3) = DRead("JkySeiKana") & " " & DRead("JkyNaKana")
            ' Row colour follows sex: 0 uses "M" (black) and anything else uses "W" (red). When
            ' JidouFlg is 1, the child's sex replaces the recipient's.
            SexStyle = CStr(IIf(Val(DRead("JkySex").ToString) = 0, "M", "W"))
            If Val(DRead("JidouFlg").ToString) = 1 Then
                Me.FGridList.Item(i, 4) = DRead("JidouSei") & "　" & DRead("JidouNa")
                SexStyle = CStr(IIf(Val(DRead("JidouSex").ToString) = 0, "M", "W"))
            End If
            '隠し部分
            Me.FGridList.Item(i, 5) = DRead("JkyID")
            Me.FGridList.Rows(i).Style = Me.FGridList.Styles(SexStyle)
        End While
        DRead.Close()
        ComDB.CloseConnection()

        ' i = 0 means the reader returned no rows.
        If i = 0 Then
            MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
        Else
            ' The first data row is preselected so the user can press Select without clicking a
            ' row.
            Me.FGridList.Row = 1
            ButtonSelect.Enabled = True
        End If
    End Sub

    Private Sub FGridList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridList.DoubleClick
        ' Double-click goes through the same button path, so it does nothing when the list is
        ' empty.
        If ButtonSelect.Enabled Then
            ButtonSelect.PerformClick()
        End If
    End Sub

    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        '選択行の受給者ＩＤを返す
        If FGridList.Row < 1 Then
            MsgBox("受給者を選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Exit Sub
        End If
        ' Column 5 is the hidden column holding the recipient ID for each row.
        intJkyID = CInt(FGridList.Item(FGridList.Row, 5))
        ' OK tells the caller that SelectJkyID holds the chosen ID. Cancel leaves intJkyID as it
        ' was.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
