''' <summary>
''' 上限額管理: 選択した事業所が上限額管理事業所 (T024.JK_JgyNo) である受給者について、自事業所の
''' 請求 (T041) と他事業所分 (T092, YJtrfn00 で入力) の利用者負担額を負担上限月額 (T039/T024) に
''' あてはめ、管理結果 (JgkKekka) と事業所ごとの管理結果額 (JgkRslGaku) を T091/T092 に登録する。
'''   1: 自事業所の負担額だけで上限に達する (他事業所の負担は 0)
'''   2: 合計が上限以下 (調整なし)
'''   3: 合計が上限を超える (項番順に上限額を割り当てる。自事業所が項番 1)
''' 結果は YJgkrd00 (結果票・J41)、TorroTec (上限額管理結果の取込) が読む。
''' </summary>
Public Class FormSelect

    '全イベント起動可否フラグ
    Private EventOff As Boolean = True

    '表示中のサービス年月 (yyyyMM)
    Private ShowMonth As Integer = 0

    '抽出条件バインドクラス
    Private ComEvent(0) As JaldeTro.ClassComEvent

    'データベースアクセスクラス
    Private ComDB As New IxtaTix.ClassComDB

    '上限額管理の明細（事業所ごと、項番順）
    Private Class JogenMeisai
        ''' <summary>
        ''' Holds one office's amounts for one recipient and month. JgkRslGaku is set only by
        ''' JogenKanriCalc and holds the share of the cap given to that office.
        ''' </summary>
        Public SvcJgyNo As String
        Public AllHyoGaku As Integer
        Public RyoFtnGaku As Integer
        Public JgkRslGaku As Integer
    End Class

    '画面クローズ時の処理
    Private Sub FormSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComDB = Nothing
        ComEvent(0) = Nothing
    End Sub

    '画面ロード時の処理
    Private Sub FormSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        ' The month control is bound to a ClassComEvent held in a field for the form's lifetime;
        ' FormClosed releases it.
        ComEvent(0) = New JaldeTro.ClassComEvent
        ComEvent(0).BindControl(Me.GcDateSvcMonth, Drawing.Color.SandyBrown)

        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        '事業所選択 (上限額管理事業所)
        Dim SelJg As New DordaVo.ClassComSelJgInfo
        ' LabelJigyoCD.Text, the office chosen here, is the JgyNo in every query and write below.
        ' A False return from InputJgInfo closes the form.
        If SelJg.InputJgInfo() = False Then
            Me.Close()
            SelJg = Nothing
            Exit Sub
        End If
        LabelJigyoCD.Text = SelJg.JgyNo
        LabelJigyoMei.Text = SelJg.JgyMei
        SelJg = Nothing

        'サービス年月　初期表示は処理時の前月
        GcDateSvcMonth.Value = DateAdd(DateInterval.Month, -1, Now)
        FGridList.Rows.Count = 1
        ToolButtonEnabled(False)

        Dim ComProc As New DordaVo.ClassComProc
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing

        ' EventOff stays True through Load, so the ValueChanged raised by setting the initial
        ' month skips its handler.
        EventOff = False
    End Sub

    'サービス年月の変更
    Private Sub GcDateSvcMonth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateSvcMonth.ValueChanged
        If EventOff = True Then Exit Sub
        ' A month change discards the list and disables Exec, so saves only run on rows built by
        ' ShowList.
        FGridList.Rows.Count = 1
        ToolButtonEnabled(False)
    End Sub

    '一覧表示
    Private Sub ButtonShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ShowList()
    End Sub

    'すべて選択／すべて解除
    Private Sub TButtonAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        If FGridList.Rows.Count <= 1 Then Exit Sub
        Dim Rng As C1.Win.C1FlexGrid.CellRange = FGridList.GetCellRange(1, 0, FGridList.Rows.Count - 1, 0)
        ' Assigning Data on the range sets every check cell in column 0 at once: True for
        ' select-all, False for cancel.
        Rng.Data = (sender Is TButtonAllSelect)
    End Sub

    '戻る
    Private Sub TButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub

    'ツールバー・ボタンの使用可・不可切り替え
    Private Sub ToolButtonEnabled(ByVal Status As Boolean)
        TButtonExec.Enabled = Status
        TButtonAllSelect.Enabled = Status
        TButtonAllCancel.Enabled = Status
    End Sub

    '一覧作成
    Private Function ShowList() As Boolean
        If GcDateSvcMonth.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Exit Function
        End If

        Dim SvcMonth As Integer = CInt(Format(GcDateSvcMonth.Value, "yyyyMM"))
        FGridList.Rows.Count = 1
        ToolButtonEnabled(False)

        '対象月に有効な最新の受給者証・受給者で、上限額管理事業所がこの事業所の受給者
        Dim ClsSQL As New IxtaTix.ClassComSQL
        ' Each history subquery gets DateWhere and is joined back on FromDayMax = FromDay. This
        ' picks the history row whose FromDay equals the subquery's value.
        Dim DateWhere As String = " WHERE FromDay <= ? AND ToDay >= ?"
        Dim SqlStr As String
        SqlStr = "SELECT T024.ShikyuuKanriID, T024.ShicyousonCD, T024.JkyNo"
        SqlStr &= ", T022.JkySei, T022.JkyNa"
        SqlStr &= ", T091.JgkKekka, T091.Sm_JgkRslGaku, T091.InpTime"
        SqlStr &= " FROM (((" & ClsSQL.T024NewSQL(DateWhere) & ") AS T024New"
        SqlStr &= " INNER JOIN T024_Shikyuu AS T024"
        SqlStr &= " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID"
        SqlStr &= " AND T024New.FromDayMax = T024.FromDay)"
        SqlStr &= " INNER JOIN ((" & ClsSQL.T022NewSQL(DateWhere) & ") AS T022New"
        SqlStr &= " INNER JOIN T022_JkyBase AS T022"
        SqlStr &= " ON T022New.JkyID = T022.JkyID"
        SqlStr &= " AND T022New.FromDayMax = T022.FromDay)"
        SqlStr &= " ON T024.JkyID = T022.JkyID)"
        ' The LEFT JOIN keeps recipients who have no T091 row for this month and office yet; their
        ' result columns stay blank.
        SqlStr &= " LEFT JOIN (SELECT SKanriID, JgkKekka, Sm_JgkRslGaku, InpTime FROM T091_JGK_Header"
        SqlStr &= " WHERE [Month] = ? AND JgyNo = ?) AS T091"
        SqlStr &= " ON T024.ShikyuuKanriID = T091.SKanriID"
        ' Only recipients whose T024.JK_JgyNo is the selected office are listed.
        SqlStr &= " WHERE T024.JK_JgyNo = ?"
        SqlStr &= " ORDER BY T024.ShicyousonCD, T024.JkyNo"
        ClsSQL = Nothing

        ' Values follow the ? marks in SqlStr. First come the upper bound yyyyMM*100+31 and lower
        ' bound yyyyMM*100+1 for T024New, then the same pair for T022New. Month and office follow
        ' for the T091 subquery, then office for JK_JgyNo.
        Dim Values() As Object = {SvcMonth * 100 + 31, SvcMonth * 100 + 1, SvcMonth * 100 + 31, SvcMonth * 100 + 1, _
                                  SvcMonth, LabelJigyoCD.Text, LabelJigyoCD.Text}

        Dim ComProc As New DordaVo.ClassComProc
        Dim Reader As OleDb.OleDbDataReader = Nothing
        If ComDB.OpenConnection() = False Then Exit Function
        Try
            If ComDB.OpenReader(Reader, SqlStr, Values) = False Then Exit Function
            Dim Row As Integer
            While Reader.Read
                ' Columns: 0 check, 1 ShikyuuKanriID, 2 ShicyousonCD, 3 JkyNo, 4 name, 5 cap, 6
                ' and 7 own cost and burden, 8 and 9 other offices' totals, 10 to 12 stored
                ' result, result amount and input time.
                FGridList.Rows.Count += 1
                Row = FGridList.Rows.Count - 1
                FGridList(Row, 0) = False
                FGridList(Row, 1) = Reader("ShikyuuKanriID")
                FGridList(Row, 2) = ComProc.NothingToBlank(Reader("ShicyousonCD"))
                FGridList(Row, 3) = ComProc.NothingToBlank(Reader("JkyNo"))
                FGridList(Row, 4) = ComProc.NothingToBlank(Reader("JkySei")) & "　" & ComProc.NothingToBlank(Reader("JkyNa"))
                ' A NULL from the LEFT JOIN, or a stored result of 0, leaves columns 10 to 12
                ' empty.
                If CInt(ComProc.DBNullToZero(Reader("JgkKekka"))) > 0 Then
                    FGridList(Row, 10) = CStr(Reader("JgkKekka"))
                    FGridList(Row, 11) = Reader("Sm_JgkRslGaku")
                    If Not IsDBNull(Reader("InpTime")) Then
                        FGridList(Row, 12) = Format(Reader("InpTime"), "yyyy/MM/dd HH:mm")
                    End If
                End If
            End While
            Reader.Close()

            '負担上限月額・自事業所分・他事業所分
            Dim Meisai As List(Of JogenMeisai)
            ' This pass runs after the list reader is closed, since ReadJogenData opens its own
            ' readers on the same connection.
            For Row = 1 To FGridList.Rows.Count - 1
                Meisai = Nothing
                Dim Jougen As Integer = 0
                ' After a True return, Meisai(0) is always the own office even with no T041 rows,
                ' so index 0 below exists. A False return exits with the buttons still disabled.
                If ReadJogenData(CInt(FGridList(Row, 1)), SvcMonth, Jougen, Meisai) = False Then Exit Function
                FGridList(Row, 5) = Jougen
                FGridList(Row, 6) = Meisai(0).AllHyoGaku
                FGridList(Row, 7) = Meisai(0).RyoFtnGaku
                Dim OtherHiyou As Integer = 0
                Dim OtherFutan As Integer = 0
                For i As Integer = 1 To Meisai.Count - 1
                    OtherHiyou += Meisai(i).AllHyoGaku
                    OtherFutan += Meisai(i).RyoFtnGaku
                Next
                FGridList(Row, 8) = OtherHiyou
                FGridList(Row, 9) = OtherFutan
            Next
        Finally
            ComDB.CloseConnection()
        End Try

        If FGridList.Rows.Count = 1 Then
            MsgBox("該当する受給者がいません。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Information, MsgBoxStyle), "ゆう！ケア")
            Exit Function
        End If

        ' ShowMonth records the month the list was built for, and saves use it rather than the
        ' picker.
        ShowMonth = SvcMonth
        ToolButtonEnabled(True)
        ShowList = True
    End Function

    ''' <summary>
    ''' 受給者１人の負担上限月額と明細を読む。明細の先頭は自事業所 (T041 の請求)、続いて他事業所
    ''' (T092, 項番順)。接続は開いていること。
    ''' </summary>
    Private Function ReadJogenData(ByVal SKanriID As Integer, ByVal SvcMonth As Integer, _
                                   ByRef Jougen As Integer, ByRef Meisai As List(Of JogenMeisai)) As Boolean
        Dim ComProc As New DordaVo.ClassComProc
        Dim JgyNo As String = LabelJigyoCD.Text
        Dim Reader As OleDb.OleDbDataReader = Nothing
        Dim Value As Object = Nothing

        '負担上限月額：利用者負担 (T039) の対象月の履歴、なければ受給者証 (T024)
        Jougen = -1
        ' The overlapping T039 period with the latest FromDay wins. With no row, Jougen stays -1
        ' and T024 is tried next. A row with NULL JougenGaku gives 0 and does not fall back.
        If ComDB.OpenReader(Reader, "SELECT JougenGaku FROM T039_RyoFtn" & _
                            " WHERE ShikyuuKanriID = ? AND FromDay <= ? AND ToDay >= ? ORDER BY FromDay DESC", _
                            New Object() {SKanriID, SvcMonth * 100 + 31, SvcMonth * 100 + 1}) = False Then Return False
        If Reader.Read Then Jougen = CInt(ComProc.DBNullToZero(Reader("JougenGaku")))
        Reader.Close()
        If Jougen < 0 Then
            If ComDB.OpenReader(Reader, "SELECT JougenGaku FROM T024_Shikyuu" & _
                                " WHERE ShikyuuKanriID = ? AND FromDay <= ? AND ToDay >= ? ORDER BY FromDay DESC", _
                                New Object() {SKanriID, SvcMonth * 100 + 31, SvcMonth * 100 + 1}) = False Then Return False
            ' With no T024 row either, the cap is 0. When the own burden is not negative, that
            ' puts JogenKanriCalc into result 1 with every office at 0.
            Jougen = 0
            If Reader.Read Then Jougen = CInt(ComProc.DBNullToZero(Reader("JougenGaku")))
            Reader.Close()
        End If

        Meisai = New List(Of JogenMeisai)

        '自事業所：当月の請求 (計画外一連を除く)。負担額は YJrftd00 の一覧と同じ取り方
        Dim Own As New JogenMeisai
        ' The own-office entry is added even when T041 has no rows for the month. SUM then returns
        ' NULL, which becomes 0.
        Own.SvcJgyNo = JgyNo
        ' Per T041 row, the burden is Sm_CyoRiyouFtnCom if positive, else Sm_AtpRyoFtn if
        ' positive, else Sm_JougenGaku: for 0, 1500 and 9300 it is 1500. Rows with RMType 99 are
        ' left out.
        If ComDB.OpenReader(Reader, "SELECT SUM(Sm_HiyouSum) AS HiyouSum" & _
                            ", SUM(IIf(Sm_CyoRiyouFtnCom > 0, Sm_CyoRiyouFtnCom, IIf(Sm_AtpRyoFtn > 0, Sm_AtpRyoFtn, Sm_JougenGaku))) AS RyoFtnSum" & _
                            " FROM T041_RM_Header WHERE ShikyuuKanriID = ? AND JgyNo = ? AND [Month] = ? AND RMType <> 99", _
                            New Object() {SKanriID, JgyNo, SvcMonth}) = False Then Return False
        If Reader.Read Then
            Own.AllHyoGaku = CInt(ComProc.DBNullToZero(Reader("HiyouSum")))
            Own.RyoFtnGaku = CInt(ComProc.DBNullToZero(Reader("RyoFtnSum")))
        End If
        Reader.Close()
        Meisai.Add(Own)

        '他事業所：他社分利用者負担額入力の明細
        If ComDB.OpenReader(Reader, "SELECT SvcJgyNo, AllHyoGaku, RyoFtnGaku FROM T092_JGK_Meisai" & _
                            " WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ? AND SvcJgyNo <> ? ORDER BY Kouban", _
                            New Object() {SvcMonth, SKanriID, JgyNo, JgyNo}) = False Then Return False
        ' Rows come in Kouban order. SvcJgyNo <> JgyNo drops the own-office row that
        ' SaveJogenKanri writes as Kouban 1, so a reread after saving doesn't count the own office
        ' twice.
        While Reader.Read
            Dim Other As New JogenMeisai
            Other.SvcJgyNo = CStr(Reader("SvcJgyNo"))
            Other.AllHyoGaku = CInt(ComProc.DBNullToZero(Reader("AllHyoGaku")))
            Other.RyoFtnGaku = CInt(ComProc.DBNullToZero(Reader("RyoFtnGaku")))
            Meisai.Add(Other)
        End While
        Reader.Close()

        Return True
    End Function

    ''' <summary>
    ''' 上限額管理の計算。Meisai(0) は自事業所。各明細の JgkRslGaku を設定し、管理結果を返す。
    ''' </summary>
    Private Shared Function JogenKanriCalc(ByVal Jougen As Integer, ByVal Meisai As List(Of JogenMeisai)) As Integer
        Dim FutanSum As Integer = 0
        For Each m As JogenMeisai In Meisai
            FutanSum += m.RyoFtnGaku
        Next

        ' This case is checked first. With cap 9300 and own burden 12000, the own office gets 9300
        ' and every other office gets 0, whatever their burdens.
        If Meisai(0).RyoFtnGaku >= Jougen Then
            '1: 自事業所で上限額まで負担、他事業所は 0
            Meisai(0).JgkRslGaku = Jougen
            For i As Integer = 1 To Meisai.Count - 1
                Meisai(i).JgkRslGaku = 0
            Next
            Return 1
        ElseIf FutanSum <= Jougen Then
            '2: 合計が上限額以下、調整なし
            For Each m As JogenMeisai In Meisai
                ' Case 2, e.g. cap 9300 with burdens 3000 and 4000 totalling 7000: each office
                ' keeps its own burden.
                m.JgkRslGaku = m.RyoFtnGaku
            Next
            Return 2
        Else
            '3: 上限額を項番順に割り当てる
            Dim Zan As Integer = Jougen
            ' Case 3, e.g. cap 9300 with burdens 3000, 5000 and 4000. Zan goes 9300, 6300, 1300,
            ' giving shares of 3000, 5000 and 1300, so the last office in Kouban order absorbs the
            ' cut.
            For Each m As JogenMeisai In Meisai
                m.JgkRslGaku = Math.Min(m.RyoFtnGaku, Zan)
                ' Each share is at most Zan. So with a cap that is not negative, Zan never drops
                ' below 0 and the shares add up to the cap.
                Zan -= m.JgkRslGaku
            Next
            Return 3
        End If
    End Function

    '上限額管理の実行
    Private Sub TButtonExec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonExec.Click
        Dim Targets As New List(Of Integer)
        For Row As Integer = 1 To FGridList.Rows.Count - 1
            If CBool(FGridList(Row, 0)) = True Then Targets.Add(CInt(FGridList(Row, 1)))
        Next
        If Targets.Count = 0 Then
            MsgBox("上限額管理を行う受給者を選択してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Exit Sub
        End If

        Me.Enabled = False
        Dim Result As Boolean = True
        If ComDB.OpenConnection() = False Then
            Me.Enabled = True
            Exit Sub
        End If
        ' All selected recipients share one transaction. The first failed save stops the loop and
        ' rolls back every earlier recipient's writes too.
        ComDB.BeginTransaction()
        Try
            ' One timestamp is taken for the batch, so every T091 row saved in this run gets the
            ' same InpTime.
            Dim InpTime As DateTime = Now
            For Each SKanriID As Integer In Targets
                If SaveJogenKanri(SKanriID, InpTime) = False Then
                    Result = False
                    Exit For
                End If
            Next
            If Result Then
                ComDB.Commit()
            Else
                ComDB.RollBack()
            End If
        Catch ex As Exception
            ' An exception also rolls back, then shows and logs the error. Result False then skips
            ' the completion message and the reload.
            ComDB.RollBack()
            Call New DordaVo.ClassComProc().SystemErrMsgShow("データ更新エラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Result = False
        Finally
            ComDB.EndTransaction()
            ComDB.CloseConnection()
        End Try
        Me.Enabled = True

        If Result Then
            MsgBox("上限額管理が完了しました。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Information, MsgBoxStyle), "ゆう！ケア")
            ShowList()
        End If
    End Sub

    '受給者１人の上限額管理を計算し、T091 と T092 (自事業所を項番 1、他事業所を 2 から) を書き直す
    Private Function SaveJogenKanri(ByVal SKanriID As Integer, ByVal InpTime As DateTime) As Boolean
        Dim JgyNo As String = LabelJigyoCD.Text
        Dim Jougen As Integer = 0
        Dim Meisai As List(Of JogenMeisai) = Nothing
        ' Amounts are reread from the database at save time rather than taken from the grid.
        If ReadJogenData(SKanriID, ShowMonth, Jougen, Meisai) = False Then Return False

        Dim Kekka As Integer = JogenKanriCalc(Jougen, Meisai)
        ' Header totals: SumRsl equals Jougen in results 1 and 3, and equals SumFutan in result 2.
        Dim SumHiyou As Integer = 0, SumFutan As Integer = 0, SumRsl As Integer = 0
        For Each m As JogenMeisai In Meisai
            SumHiyou += m.AllHyoGaku
            SumFutan += m.RyoFtnGaku
            SumRsl += m.JgkRslGaku
        Next

        Dim Key() As Object = {ShowMonth, SKanriID, JgyNo}
        Dim Count As Object = Nothing
        If ComDB.GetScalar("SELECT COUNT(*) FROM T091_JGK_Header WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ?", Count, Key) = False Then Return False
        ' Insert-then-update: a missing header is created with only its key, and the UPDATE below
        ' sets every value column either way.
        If CInt(Count) = 0 Then
            If ComDB.ExecuteSQL("INSERT INTO T091_JGK_Header (SKanriID, JgyNo, [Month]) VALUES (?, ?, ?)", _
                                New Object() {SKanriID, JgyNo, ShowMonth}) = False Then Return False
        End If
        If ComDB.ExecuteSQL("UPDATE T091_JGK_Header SET JougenGaku = ?, JgkKekka = ?, Sm_AllHyoGaku = ?, Sm_RyoFtnGaku = ?, Sm_JgkRslGaku = ?, InpTime = ?" & _
                            " WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ?", _
                            New Object() {Jougen, Kekka, SumHiyou, SumFutan, SumRsl, InpTime, ShowMonth, SKanriID, JgyNo}) = False Then Return False

        ' T092 for this key is rewritten from Meisai, including the other-office rows that were
        ' just read from it.
        If ComDB.ExecuteSQL("DELETE FROM T092_JGK_Meisai WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ?", Key) = False Then Return False
        ' Kouban is i + 1: the own office gets 1, and other offices get 2 onward in their previous
        ' Kouban order.
        For i As Integer = 0 To Meisai.Count - 1
            If ComDB.ExecuteSQL("INSERT INTO T092_JGK_Meisai ([Month], SKanriID, JgyNo, SvcJgyNo, Kouban, AllHyoGaku, RyoFtnGaku, JgkRslGaku)" & _
                                " VALUES (?, ?, ?, ?, ?, ?, ?, ?)", _
                                New Object() {ShowMonth, SKanriID, JgyNo, Meisai(i).SvcJgyNo, i + 1, _
                                              Meisai(i).AllHyoGaku, Meisai(i).RyoFtnGaku, Meisai(i).JgkRslGaku}) = False Then Return False
        Next
        Return True
    End Function

End Class
