''' <summary>
''' 医療費控除証明書（障害福祉サービス利用者負担額証明書）の作成・変更画面。
''' 証明書の基本（T301_IryBas）と、証明するサービス内容の区分（T302_IryDtl：ア～エ）を保存する。
''' SelectBaseID が 0 なら新規作成で、保存後は採番した基本ＩＤを SelectBaseID で返す。
''' </summary>
Public Class FormEdit

    '選択情報（呼び出し元が設定）
    Private intBaseID As Integer = 0
    Private intJkyID As Integer = 0
    Private strJigyoCD As String = ""

    '続柄マスタ
    Private dsZokugara As New DataSet
    ''' <summary>ゆう・ケアＤＢ（YJMain）</summary>
    Private ComDB As New IxtaTix.ClassComDB
    'サービス内容の区分（帳票の「ア」～「エ」）とサービス種類コード
    Private SvcKbnCheck(3) As CheckBox
    ''' <summary>
    ''' SvcKbnMei, SvcKbnSyurui and SvcKbnCheck are read by the same index: position k is one
    ''' service category letter, its service type code and its check box. Reordering one array
    ''' without the others would mismatch the saved categories and the summed codes.
    ''' </summary>
    Private ReadOnly SvcKbnMei() As String = {"ア", "イ", "ウ", "エ"}
    ' ア 居宅介護、イ 重度訪問介護、ウ 短期入所、エ 重度障害者等包括支援
    Private ReadOnly SvcKbnSyurui() As String = {"11", "12", "24", "14"}

    ''' <summary>医療費控除基本ＩＤ（0 は新規）</summary>
    Public Property SelectBaseID() As Integer
        Get
            Return intBaseID
        End Get
        Set(ByVal value As Integer)
            intBaseID = value
        End Set
    End Property

    ''' <summary>受給者ＩＤ</summary>
    Public Property SelectJkyID() As Integer
        Get
            Return intJkyID
        End Get
        Set(ByVal value As Integer)
            intJkyID = value
        End Set
    End Property

    ''' <summary>事業所番号</summary>
    Public Property SelectJigyoCD() As String
        Get
            Return strJigyoCD
        End Get
        Set(ByVal value As String)
            strJigyoCD = value
        End Set
    End Property

    Private Sub FormEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '続柄マスタの解放
        If dsZokugara IsNot Nothing Then
            dsZokugara.Dispose()
            dsZokugara = Nothing
        End If
    End Sub

    Private Sub FormEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        ' The check boxes are put in the array before any data is read, because SeikyuSyukei and
        ' IryDataShow tick them through SvcKbnCheck.
        SvcKbnCheck(0) = CheckSvcA
        SvcKbnCheck(1) = CheckSvcI
        SvcKbnCheck(2) = CheckSvcU
        SvcKbnCheck(3) = CheckSvcE

        '続柄マスタを読み込む（本人（DispNo 61）を先頭に）
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")
        ' The sort key turns DispNo 61 into 1 and shifts every other DispNo up by one. With DispNo
        ' values of 1 or more, the 61 row therefore comes first, and ButtonJkyCopy relies on that
        ' row being index 0. A failed read closes the form.
        If Not ComDB.DataFill(dsZokugara, "SELECT * FROM T901_Zokugara ORDER BY IIf(DispNo=61,1,DispNo+1)", "T901", False) Then
            Me.Close()
            Exit Sub
        End If
        ' Items are added in row order, so a combo index is also a row index into
        ' dsZokugara.Tables(0), which IryDataShow and ButtonSave_Click depend on.
        ComboZokugara.Items.Clear()
        Dim i As Integer
        For i = 0 To dsZokugara.Tables(0).Rows.Count - 1
            ComboZokugara.Items.Add(dsZokugara.Tables(0).Rows(i)("ZokugaraMei").ToString())
        Next

        LabelJigyoCD.Text = strJigyoCD
        '受給者情報の表示
        If Not JkyInfoShow() Then
            Me.Close()
            Exit Sub
        End If

        ' A BaseID of 0 means a new certificate: the period defaults to the whole previous
        ' calendar year and the amounts are pre-filled from billing. Otherwise the stored
        ' certificate is shown as saved, nothing is recalculated, and a failed read closes the
        ' form.
        If intBaseID = 0 Then
            '新規：前年１年間を期間とし、請求から負担額とサービス内容を集計する
            Me.GcDateFrom.Value = DateSerial(Year(Now) - 1, 1, 1)
            Me.GcDateTo.Value = DateSerial(Year(Now) - 1, 12, 31)
            ComboZokugara.SelectedIndex = -1
            SeikyuSyukei()
        Else
            '変更：保存されている証明書を表示する
            If Not IryDataShow() Then
                Me.Close()
                Exit Sub
            End If
        End If
    End Sub

    '***************************************************************
    '処理概要　：　受給者（最新の基本情報）の表示
    '***************************************************************
    Private Function JkyInfoShow() As Boolean
        Dim SelSQL As New IxtaTix.ClassComSQL
        Dim SqlText As String
        SqlText = "SELECT T022.JkySei,T022.JkyNa,T022.JkySeiKana,T022.JkyNaKana,T022.JkyBirthday,T022.JkyAddress"
        ' The join keeps the T022_JkyBase row whose FromDay equals the FromDayMax column of the
        ' T022NewSQL subquery, which picks the recipient's row for the latest FromDay.
        SqlText &= " FROM (" & SelSQL.T022NewSQL("WHERE JkyID = ?") & ") AS T022NewID"
        SqlText &= " INNER JOIN T022_JkyBase AS T022"
        SqlText &= " ON (T022NewID.JkyID = T022.JkyID AND T022NewID.FromDayMax = T022.FromDay)"
        SelSQL = Nothing

        ' intJkyID binds to the ? placeholder in the subquery's WHERE clause. Nothing means the
        ' read failed and the caller closes the form; zero rows shows a message first.
        Dim dt As DataTable = ParamTable(SqlText, intJkyID)
        If dt Is Nothing Then
            Return False
        End If
        If dt.Rows.Count = 0 Then
            MsgBox("受給者が見つかりません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Return False
        End If
        Dim ComProc As New DordaVo.ClassComProc
        With dt.Rows(0)
            LabelJkyMei.Text = .Item("JkySei") & "　" & .Item("JkyNa")
            LabelJkyKana.Text = .Item("JkySeiKana") & " " & .Item("JkyNaKana")
            ' An empty birthday stays blank rather than going through CInt, which throws on an
            ' empty string.
            If .Item("JkyBirthday").ToString <> "" Then
                LabelBirthday.Text = ComProc.LongDateToString(CInt(.Item("JkyBirthday")), DordaVo.ClassComProc.DateFormat.WaReki, True, False)
            Else
                LabelBirthday.Text = ""
            End If
            LabelJkyAddress.Text = .Item("JkyAddress").ToString
        End With
        ComProc = Nothing
        Return True
    End Function

    '***************************************************************
    '処理概要　：　保存されている証明書（T301・T302）の表示
    '***************************************************************
    Private Function IryDataShow() As Boolean
        Dim dt As DataTable = ParamTable("SELECT * FROM T301_IryBas WHERE IryBasID = ?", intBaseID)
        If dt Is Nothing Then
            Return False
        End If
        If dt.Rows.Count = 0 Then
            MsgBox("証明書が見つかりません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Return False
        End If
        Dim ComProc As New DordaVo.ClassComProc
        With dt.Rows(0)
            ' FromDay and ToDay are stored as yyyyMMdd integers, and the ####/##/## format inserts
            ' the slashes so CDate can parse them.
            Me.GcDateFrom.Value = CDate(Format(CInt(.Item("FromDay")), "####/##/##"))
            Me.GcDateTo.Value = CDate(Format(CInt(.Item("ToDay")), "####/##/##"))
            GcTextFtnMei.Text = .Item("FtnMei").ToString
            GcTextFtnAddress.Text = .Item("FtnAddress").ToString
            GcTextIryMei.Text = .Item("IryMei").ToString
            GcTextIryAddress.Text = .Item("IryAddress").ToString
            GcTextIryDrMei.Text = .Item("IryDrMei").ToString
            GcNumberRyoFtnSum.Value = CDec(ComProc.DBNullToZero(.Item("RyoFtnSum")))
            ComboZokugara.SelectedIndex = -1
            Dim i As Integer
            For i = 0 To dsZokugara.Tables(0).Rows.Count - 1
                ' Both IDs are compared through Val, so numeric and text forms of the same ID
                ' match. If none matches, the index stays -1 and InputCheck demands a choice
                ' before saving.
                If Val(dsZokugara.Tables(0).Rows(i)("ZokugaraID").ToString) = Val(.Item("FtnZokugaraID").ToString) Then
                    ComboZokugara.SelectedIndex = i
                    Exit For
                End If
            Next
        End With
        ComProc = Nothing

        ' Each stored SvcKbn letter is turned back into a check box through its position in
        ' SvcKbnMei. Values outside the four letters are ignored.
        dt = ParamTable("SELECT DISTINCT SvcKbn FROM T302_IryDtl WHERE IryBasID = ?", intBaseID)
        If dt Is Nothing Then
            Return False
        End If
        Dim r As DataRow
        For Each r In dt.Rows
            Dim k As Integer = Array.IndexOf(SvcKbnMei, r("SvcKbn").ToString)
            If k >= 0 Then
                SvcKbnCheck(k).Checked = True
            End If
        Next
        Return True
    End Function

    '***************************************************************
    '処理概要　：　期間内の請求（T044_RM_Syukei）から、証明するサービスの
    '　　　　　　　決定利用者負担額の合計とサービス内容を集計する
    '***************************************************************
    Private Sub SeikyuSyukei()
        ' An empty date control gives an empty string, so summing is skipped without a message
        ' until both dates are set.
        If Me.GcDateFrom.Value.ToString = "" Or Me.GcDateTo.Value.ToString = "" Then
            Exit Sub
        End If
        Dim SqlText As String
        SqlText = "SELECT T044.SvcSyuruiCD,SUM(T044.DecRyoFtn) AS FtnSum"
        SqlText &= " FROM T044_RM_Syukei AS T044"
        SqlText &= " WHERE T044.JgyNo = ?"
        SqlText &= " AND T044.[Month] >= ? AND T044.[Month] <= ?"
        SqlText &= " AND T044.ShikyuuKanriID IN (SELECT ShikyuuKanriID FROM T024_Shikyuu WHERE JkyID = ?)"
        ' The service type codes are written into the SQL text as the list '11','12','24','14', so
        ' only these four types are summed.
        SqlText &= " AND T044.SvcSyuruiCD IN ('" & Join(SvcKbnSyurui, "','") & "')"
        SqlText &= " GROUP BY T044.SvcSyuruiCD"
        ' Parameters follow the ? order: office number, start month, end month, recipient ID.
        ' Month is compared as a yyyyMM integer, so the day part of the period is dropped and both
        ' end months count in full.
        Dim dt As DataTable = ParamTable(SqlText, strJigyoCD, CInt(Format(Me.GcDateFrom.Value, "yyyyMM")), CInt(Format(Me.GcDateTo.Value, "yyyyMM")), intJkyID)
        If dt Is Nothing Then
            Exit Sub
        End If
        Dim Total As Decimal = 0
        Dim k As Integer
        ' The boxes are cleared only after the query succeeds, so a failed read leaves the earlier
        ' ticks and total untouched. Types with no billing rows end up unchecked.
        For k = 0 To SvcKbnCheck.Length - 1
            SvcKbnCheck(k).Checked = False
        Next
        Dim r As DataRow
        For Each r In dt.Rows
            k = Array.IndexOf(SvcKbnSyurui, r("SvcSyuruiCD").ToString)
            If k >= 0 Then
                SvcKbnCheck(k).Checked = True
                ' Val of the text form turns a null sum into 0 instead of failing. Each matched
                ' type's sum adds to one total; sums of 3000 and 1200 give 4200.
                Total += CDec(Val(r("FtnSum").ToString))
            End If
        Next
        GcNumberRyoFtnSum.Value = Total
    End Sub

    Private Sub ButtonSyukei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSyukei.Click
        '期間の確認後、請求から集計
        If Not KikanCheck() Then
            Exit Sub
        End If
        SeikyuSyukei()
    End Sub

    Private Sub ButtonJkyCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonJkyCopy.Click
        '費用負担者に利用者本人を設定
        GcTextFtnMei.Text = LabelJkyMei.Text
        GcTextFtnAddress.Text = LabelJkyAddress.Text
        ' Index 0 is the row sorted first at load, the DispNo 61 row. The guard covers an empty
        ' master.
        If ComboZokugara.Items.Count > 0 Then
            ComboZokugara.SelectedIndex = 0
        End If
    End Sub

    '***************************************************************
    '処理概要　：　サービス利用期間の確認
    '***************************************************************
    Private Function KikanCheck() As Boolean
        If Me.GcDateFrom.Value.ToString = "" Then
            MsgBox("サービス利用期間を入力してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.GcDateFrom.Focus()
            Return False
        End If
        If Me.GcDateTo.Value.ToString = "" Then
            MsgBox("サービス利用期間を入力してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.GcDateTo.Focus()
            Return False
        End If
        ' Both values are known to be set here, so this compares real dates. Equal start and end
        ' dates pass.
        If Me.GcDateFrom.Value > Me.GcDateTo.Value Then
            MsgBox("サービス利用期間の開始日が終了日より後になっています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.GcDateFrom.Focus()
            Return False
        End If
        Return True
    End Function

    '***************************************************************
    '処理概要　：　入力内容の確認（問題なければ True）
    '***************************************************************
    Private Function InputCheck() As Boolean
        If Not KikanCheck() Then
            Return False
        End If
        If Trim(GcTextFtnMei.Text) = "" Then
            MsgBox("費用負担者の氏名を入力してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            GcTextFtnMei.Focus()
            Return False
        End If
        If ComboZokugara.SelectedIndex < 0 Then
            MsgBox("費用負担者の続柄を選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            ComboZokugara.Focus()
            Return False
        End If
        ' Value is nullable: an empty field fails HasValue and a negative amount is rejected,
        ' while 0 is allowed.
        If Not GcNumberRyoFtnSum.Value.HasValue OrElse GcNumberRyoFtnSum.Value.Value < 0 Then
            MsgBox("利用者負担額を入力してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            GcNumberRyoFtnSum.Focus()
            Return False
        End If
        Dim k As Integer
        Dim Checked As Boolean = False
        For k = 0 To SvcKbnCheck.Length - 1
            ' Or accumulates over all four boxes, so a single tick is enough.
            Checked = Checked Or SvcKbnCheck(k).Checked
        Next
        If Not Checked Then
            MsgBox("サービス内容を選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            CheckSvcA.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        If Not InputCheck() Then
            Exit Sub
        End If
        Dim FromDay As Integer = CInt(Format(Me.GcDateFrom.Value, "yyyyMMdd"))
        Dim ToDay As Integer = CInt(Format(Me.GcDateTo.Value, "yyyyMMdd"))

        '期間内の最新の支給決定から市町村を決める（一覧は支給決定の市町村で証明書を結び付ける）
        Dim dt As DataTable = ParamTable("SELECT ShicyousonCD FROM T024_Shikyuu WHERE JkyID = ? AND FromDay <= ? AND ToDay >= ? ORDER BY FromDay DESC", intJkyID, ToDay, FromDay)
        ' The query keeps support decisions whose range overlaps the period (starting on or before
        ' its end and ending on or after its start), with the newest FromDay first. A failed read
        ' aborts without a message; no overlap shows one.
        If dt Is Nothing Then
            Exit Sub
        End If
        If dt.Rows.Count = 0 Then
            MsgBox("サービス利用期間内の支給決定がありません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.GcDateFrom.Focus()
            Exit Sub
        End If
        ' Only the first row is used, so when several decisions overlap, the city comes from the
        ' one with the latest FromDay.
        Dim CityCD As String = dt.Rows(0)("ShicyousonCD").ToString
        ' SelectedIndex is at least 0 here because InputCheck rejected -1, and it indexes
        ' dsZokugara rows because the combo was filled in row order.
        Dim ZokugaraID As Object = dsZokugara.Tables(0).Rows(ComboZokugara.SelectedIndex)("ZokugaraID")
        ' CInt rounds any fractional amount to a whole number before it is stored.
        Dim RyoFtnSum As Integer = CInt(GcNumberRyoFtnSum.Value.Value)

        Dim SaveID As Integer = intBaseID
        ' If opening fails, no transaction starts, nothing is written and the form stays open.
        If ComDB.OpenConnection() = False Then Exit Sub
        ComDB.BeginTransaction()
        Dim Ret As Boolean = True
        If SaveID = 0 Then
            '新規：基本ＩＤの採番
            Dim MaxID As Object = Nothing
            Ret = ComDB.GetScalar("SELECT MAX(IryBasID) FROM T301_IryBas", MaxID, New Object() {})
            ' A new ID is the current maximum plus one. An empty table yields Nothing or DBNull,
            ' treated as 0, so the first ID is 1, and a maximum of 41 gives 42. If GetScalar
            ' fails, AndAlso skips the insert.
            SaveID = CInt(Val(If(MaxID Is Nothing OrElse IsDBNull(MaxID), "0", MaxID.ToString))) + 1
            Ret = Ret AndAlso ComDB.ExecuteSQL( _
                    "INSERT INTO T301_IryBas (IryBasID,JgyNo,ShicyousonCD,JkyID,FtnMei,FtnZokugaraID,FtnAddress,IryMei,IryAddress,IryDrMei,FromDay,ToDay,RyoFtnSum,MadeTime)" & _
                    " VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?)", _
                    New Object() {SaveID, strJigyoCD, CityCD, intJkyID, GcTextFtnMei.Text, ZokugaraID, GcTextFtnAddress.Text, _
                                  GcTextIryMei.Text, GcTextIryAddress.Text, GcTextIryDrMei.Text, FromDay, ToDay, RyoFtnSum, Now})
        Else
            '変更
            Ret = ComDB.ExecuteSQL( _
                    "UPDATE T301_IryBas SET ShicyousonCD = ?,FtnMei = ?,FtnZokugaraID = ?,FtnAddress = ?,IryMei = ?,IryAddress = ?,IryDrMei = ?" & _
                    ",FromDay = ?,ToDay = ?,RyoFtnSum = ?,MadeTime = ? WHERE IryBasID = ?", _
                    New Object() {CityCD, GcTextFtnMei.Text, ZokugaraID, GcTextFtnAddress.Text, _
                                  GcTextIryMei.Text, GcTextIryAddress.Text, GcTextIryDrMei.Text, FromDay, ToDay, RyoFtnSum, Now, SaveID}) _
                  AndAlso ComDB.ExecuteSQL("DELETE FROM T302_IryDtl WHERE IryBasID = ?", New Object() {SaveID})
        End If
        'サービス内容（T302_IryDtl）
        Dim k As Integer
        ' Detail rows are rebuilt from the check boxes: the update branch already deleted the old
        ' ones, and both branches insert one row per ticked box with its letter from SvcKbnMei.
        ' Once Ret is False, no further statement runs.
        For k = 0 To SvcKbnCheck.Length - 1
            If Ret AndAlso SvcKbnCheck(k).Checked Then
                Ret = ComDB.ExecuteSQL("INSERT INTO T302_IryDtl (IryBasID,SvcKbn) VALUES (?,?)", New Object() {SaveID, SvcKbnMei(k)})
            End If
        Next
        ' Base and detail rows commit or roll back together, so a failed detail insert leaves no
        ' half-saved certificate.
        If Ret Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()
        ComDB.CloseConnection()
        ' On failure the dialog stays open and intBaseID keeps its old value, so a retry for a new
        ' certificate takes the insert branch again.
        If Ret = False Then Exit Sub

        ' The caller reads the saved or newly numbered ID through SelectBaseID once DialogResult
        ' is OK.
        intBaseID = SaveID
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    '***************************************************************
    '処理概要　：　パラメータ付きSQLで表を読む（エラー時は Nothing）
    '***************************************************************
    Private Function ParamTable(ByVal SQLStr As String, ByVal ParamArray Values() As Object) As DataTable
        Dim ds As New DataSet
        ' Values fill the ? placeholders in order. Nothing signals a failed read so callers can
        ' tell it apart from an empty table, and only the first table of the fill is returned.
        If ComDB.DataFill(ds, SQLStr, "T", Values) = False Then Return Nothing
        Return ds.Tables(0)
    End Function

End Class
