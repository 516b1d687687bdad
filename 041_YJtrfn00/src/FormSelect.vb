''' <summary>
''' 他社分利用者負担額入力: 選択した事業所が上限額管理事業所 (T024.JK_JgyNo) である受給者について、
''' 他事業所 (T071) ごとの総費用額と利用者負担額を入力し、T091_JGK_Header の下の T092_JGK_Meisai
''' (SvcJgyNo = その他事業所) に登録する。上限額管理の計算は YJgkrn00 が行う。
''' </summary>
Public Class FormSelect

    'サービス他事業者データセット
    Private dsOtherJigyo As New DataSet
    'コンボボックスの並びに対応する他事業所番号
    Private OtherJigyoCD As New List(Of String)

    '全イベント起動可否フラグ
    Private EventOff As Boolean = True

    '表示中のサービス年月 (yyyyMM)
    Private ShowMonth As Integer = 0

    '抽出条件バインドクラス
    Private ComEvent(1) As JaldeTro.ClassComEvent

    'データベースアクセスクラス
    Private ComDB As New IxtaTix.ClassComDB

    '画面クローズ時の処理
    Private Sub FormSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Also runs when Load closes the form early, after a cancelled office selection or a
        ' failed master read, so the dataset may hold nothing yet.
        If dsOtherJigyo IsNot Nothing Then
            dsOtherJigyo.Dispose()
            dsOtherJigyo = Nothing
        End If
        ComDB = Nothing
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
    End Sub

    '画面ロード時の処理
    Private Sub FormSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        ' There is one binding object per extraction-condition control: the other-office combo and
        ' the service month picker. Both slots are filled before any early exit below, so
        ' FormClosed always finds them set.
        ComEvent(0) = New JaldeTro.ClassComEvent
        ComEvent(1) = New JaldeTro.ClassComEvent
        ComEvent(0).BindControl(Me.ComboSvcJigyoMei, Drawing.Color.SandyBrown)
        ComEvent(1).BindControl(Me.GcDateSvcMonth, Drawing.Color.SandyBrown)

        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        '事業所選択 (上限額管理事業所)
        Dim SelJg As New DordaVo.ClassComSelJgInfo
        ' A cancelled or failed selection closes the form with EventOff still True, so the month
        ' handler ignores any change made while the form goes away.
        If SelJg.InputJgInfo() = False Then
            Me.Close()
            SelJg = Nothing
            Exit Sub
        End If
        ' This label is the managing office for the whole form. It is the JgyNo in every query and
        ' write, and it is the own-office filter for the combo below.
        LabelJigyoCD.Text = SelJg.JgyNo
        LabelJigyoMei.Text = SelJg.JgyMei
        SelJg = Nothing

        'サービス他事業者の読み込み（自事業所は除く）
        Dim ComData As New IxtaTix.ClassComData
        If ComData.OtherJgMasterRead(dsOtherJigyo, IxtaTix.ClassComData.OtherJgType.ServiceJg, "OtherJgy") = False Then
            Me.Close()
            ComData = Nothing
            Exit Sub
        End If
        ComData = Nothing

        ' The combo items and OtherJigyoCD are appended together, so a combo index is also a list
        ' index. Sorting or filtering only one of them would make the selection handler return the
        ' wrong office. Example: master rows A (own), B and C give OtherJigyoCD = {B, C}, and
        ' picking combo index 1 gives C.
        For Each Row As DataRow In dsOtherJigyo.Tables(0).Rows
            If CStr(Row("JgyNo")) <> LabelJigyoCD.Text Then
                OtherJigyoCD.Add(CStr(Row("JgyNo")))
                ComboSvcJigyoMei.Items.Add(Row("JgyMei"))
            End If
        Next
        ' Also reached when the master holds only the own office, since that office was skipped
        ' above.
        If OtherJigyoCD.Count = 0 Then
            MsgBox("サービス他事業者が登録されていません。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Me.Close()
            Exit Sub
        End If

        ' Stays empty until the user picks an office, which matches SelectedIndex -1, so ShowList
        ' refuses to run.
        LabelSvcJigyoCD.Text = ""
        'サービス年月　初期表示は処理時の前月
        GcDateSvcMonth.Value = DateAdd(DateInterval.Month, -1, Now)
        ' Only row 0, the header, remains; every loop in this form treats rows 1 to Count - 1 as
        ' data.
        FGridList.Rows.Count = 1
        TButtonSave.Enabled = False

        Dim ComProc As New DordaVo.ClassComProc
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing

        ' From here on the month handler reacts to changes; the combo handler does not check this
        ' flag.
        EventOff = False
    End Sub

    '他事業者の選択
    Private Sub ComboSvcJigyoMei_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboSvcJigyoMei.SelectedIndexChanged
        If ComboSvcJigyoMei.SelectedIndex < 0 Then
            LabelSvcJigyoCD.Text = ""
        Else
            ' Indexes the list filled in Load in the same order as the combo.
            LabelSvcJigyoCD.Text = OtherJigyoCD(ComboSvcJigyoMei.SelectedIndex)
        End If
        '表示中の一覧は別の事業所のものになるため消去
        FGridList.Rows.Count = 1
        ' SaveRow reads the other office from LabelSvcJigyoCD at save time. Leaving Save enabled
        ' after a change of office would write amounts listed for one office under another.
        TButtonSave.Enabled = False
    End Sub

    'サービス年月の変更
    Private Sub GcDateSvcMonth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateSvcMonth.ValueChanged
        If EventOff = True Then Exit Sub
        ' SaveRow writes under ShowMonth, the month of the last successful listing. Clearing here
        ' keeps the displayed rows and that month from diverging.
        FGridList.Rows.Count = 1
        TButtonSave.Enabled = False
    End Sub

    '一覧表示
    Private Sub ButtonShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ShowList()
    End Sub

    '戻る
    Private Sub TButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub

    '一覧作成
    Private Function ShowList() As Boolean
        If ComboSvcJigyoMei.SelectedIndex < 0 Then
            MsgBox("他事業者を選択してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Exit Function
        ElseIf GcDateSvcMonth.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Exit Function
        End If

        ' This is an integer yyyyMM. The query uses yyyyMM * 100 + 1 and yyyyMM * 100 + 31 as the
        ' first and last day in yyyyMMdd form.
        Dim SvcMonth As Integer = CInt(Format(GcDateSvcMonth.Value, "yyyyMM"))
        FGridList.Rows.Count = 1
        TButtonSave.Enabled = False

        '対象月に有効な最新の受給者証・受給者で、上限額管理事業所がこの事業所の受給者
        Dim ClsSQL As New IxtaTix.ClassComSQL
        ' Used by both subqueries: a period qualifies when it starts on or before the month's last
        ' day and ends on or after its first day, i.e. when it overlaps the month. Day 31 works as
        ' the upper bound for every month because the values compare as numbers.
        Dim DateWhere As String = " WHERE FromDay <= ? AND ToDay >= ?"
        Dim SqlStr As String
        SqlStr = "SELECT T024.ShikyuuKanriID, T024.ShicyousonCD, T024.JkyNo"
        SqlStr &= ", T022.JkySei, T022.JkyNa, T022.JidouFlg, T022.JidouSei, T022.JidouNa"
        SqlStr &= ", T092.AllHyoGaku, T092.RyoFtnGaku"
        ' The subquery is joined back on FromDayMax = FromDay, so the full T024 row with that
        ' start day is read; T022 is handled the same way below.
        SqlStr &= " FROM (((" & ClsSQL.T024NewSQL(DateWhere) & ") AS T024New"
        SqlStr &= " INNER JOIN T024_Shikyuu AS T024"
        SqlStr &= " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID"
        SqlStr &= " AND T024New.FromDayMax = T024.FromDay)"
        SqlStr &= " INNER JOIN ((" & ClsSQL.T022NewSQL(DateWhere) & ") AS T022New"
        SqlStr &= " INNER JOIN T022_JkyBase AS T022"
        SqlStr &= " ON T022New.JkyID = T022.JkyID"
        SqlStr &= " AND T022New.FromDayMax = T022.FromDay)"
        SqlStr &= " ON T024.JkyID = T022.JkyID)"
        ' The LEFT JOIN keeps recipients with no saved row for this month and office pair; their
        ' amounts come back as DBNull and the grid cells stay blank.
        SqlStr &= " LEFT JOIN (SELECT SKanriID, AllHyoGaku, RyoFtnGaku FROM T092_JGK_Meisai"
        SqlStr &= " WHERE [Month] = ? AND JgyNo = ? AND SvcJgyNo = ?) AS T092"
        SqlStr &= " ON T024.ShikyuuKanriID = T092.SKanriID"
        SqlStr &= " WHERE T024.JK_JgyNo = ?"
        SqlStr &= " ORDER BY T024.ShicyousonCD, T024.JkyNo"
        ClsSQL = Nothing

        ' Values follow the ? order: end and start for the T024 subquery, end and start for the
        ' T022 subquery, then month, own office and other office for T092, and the own office
        ' again for JK_JgyNo.
        Dim Values() As Object = {SvcMonth * 100 + 31, SvcMonth * 100 + 1, SvcMonth * 100 + 31, SvcMonth * 100 + 1, _
                                  SvcMonth, LabelJigyoCD.Text, LabelSvcJigyoCD.Text, LabelJigyoCD.Text}

        Dim ComProc As New DordaVo.ClassComProc
        Dim Reader As OleDb.OleDbDataReader = Nothing
        ' On failure the function returns False with the grid already cleared and Save disabled.
        If ComDB.OpenConnection() = False Then Exit Function
        Try
            ' Exit Function inside Try still runs Finally, so the connection is closed.
            If ComDB.OpenReader(Reader, SqlStr, Values) = False Then Exit Function
            Dim Row As Integer
            While Reader.Read
                FGridList.Rows.Count += 1
                Row = FGridList.Rows.Count - 1
                ' Column 0 carries the ShikyuuKanriID that SaveRow uses as SKanriID. Columns 5 and
                ' 6 are the editable amounts, and 7 and 8 keep the values as read.
                FGridList(Row, 0) = Reader("ShikyuuKanriID")
                FGridList(Row, 1) = ComProc.NothingToBlank(Reader("ShicyousonCD"))
                FGridList(Row, 2) = ComProc.NothingToBlank(Reader("JkyNo"))
                FGridList(Row, 3) = ComProc.NothingToBlank(Reader("JkySei")) & "　" & ComProc.NothingToBlank(Reader("JkyNa"))
                ' The child's name fills column 4 only when JidouFlg is non-zero.
                If CInt(ComProc.DBNullToZero(Reader("JidouFlg"))) <> 0 Then
                    FGridList(Row, 4) = ComProc.NothingToBlank(Reader("JidouSei")) & "　" & ComProc.NothingToBlank(Reader("JidouNa"))
                End If
                '登録済みの金額（未登録は空欄）
                If Not IsDBNull(Reader("AllHyoGaku")) Then
                    ' Both pairs get the same values. SaveRow compares 5/6 with 7/8 to detect
                    ' edits, and takes a non-blank column 7 to mean a T092 row exists.
                    FGridList(Row, 5) = Reader("AllHyoGaku")
                    FGridList(Row, 6) = Reader("RyoFtnGaku")
                    FGridList(Row, 7) = Reader("AllHyoGaku")
                    FGridList(Row, 8) = Reader("RyoFtnGaku")
                End If
            End While
            Reader.Close()
        Finally
            ComDB.CloseConnection()
        End Try

        ' With no recipients, ShowMonth keeps its old value and Save stays disabled.
        If FGridList.Rows.Count = 1 Then
            MsgBox("該当する受給者がいません。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Information, MsgBoxStyle), "ゆう！ケア")
            Exit Function
        End If

        ' Set only after a non-empty listing, so SaveRow writes under the month the rows were read
        ' for.
        ShowMonth = SvcMonth
        TButtonSave.Enabled = True
        ShowList = True
    End Function

    '登録
    Private Sub TButtonSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSave.Click
        Dim ComProc As New DordaVo.ClassComProc

        '入力チェック：負担額は総費用額を超えない、マイナスは不可
        For Row As Integer = 1 To FGridList.Rows.Count - 1
            ' Example: a total of 10000 with a burden of 12000 fails, as does any negative value,
            ' and the cursor moves to that row's burden cell. Nothing has been written yet,
            ' because this check covers every row before the connection opens.
            Dim Hiyou As Integer = CInt(ComProc.BlankToZero(ComProc.NothingToBlank(FGridList(Row, 5))))
            Dim Futan As Integer = CInt(ComProc.BlankToZero(ComProc.NothingToBlank(FGridList(Row, 6))))
            If Hiyou < 0 OrElse Futan < 0 OrElse Futan > Hiyou Then
                MsgBox(CStr(FGridList(Row, 3)) & "：利用者負担額が総費用額を超えています。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
                FGridList.Select(Row, 6)
                Exit Sub
            End If
        Next

        ' The form is disabled so the grid cannot be edited while rows are written.
        Me.Enabled = False
        If ComDB.OpenConnection() = False Then
            Me.Enabled = True
            Exit Sub
        End If
        ' Every row goes through one transaction. The first SaveRow returning False rolls back the
        ' rows already written, and an exception does the same in Catch.
        ComDB.BeginTransaction()
        Dim Result As Boolean = True
        Try
            For Row As Integer = 1 To FGridList.Rows.Count - 1
                If SaveRow(Row) = False Then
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
            ComDB.RollBack()
            ComProc.SystemErrMsgShow("データ更新エラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Result = False
        Finally
            ' Runs after commit, rollback or exception alike.
            ComDB.EndTransaction()
            ComDB.CloseConnection()
        End Try
        Me.Enabled = True

        If Result Then
            MsgBox("他社分の利用者負担額を登録しました。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Information, MsgBoxStyle), "ゆう！ケア")
            ' Relisting refreshes columns 7 and 8 from the database. Without it, a second save
            ' would compare against the old values, and a newly inserted row would take the insert
            ' branch again.
            ShowList()
        End If
    End Sub

    '１行分の登録：入力が変わった行だけ T092 を更新し、その受給者の上限額管理結果を未作成に戻す
    Private Function SaveRow(ByVal Row As Integer) As Boolean
        Dim ComProc As New DordaVo.ClassComProc
        Dim SKanriID As Integer = CInt(FGridList(Row, 0))
        Dim JgyNo As String = LabelJigyoCD.Text
        Dim SvcJgyNo As String = LabelSvcJigyoCD.Text
        Dim Hiyou As Integer = CInt(ComProc.BlankToZero(ComProc.NothingToBlank(FGridList(Row, 5))))
        Dim Futan As Integer = CInt(ComProc.BlankToZero(ComProc.NothingToBlank(FGridList(Row, 6))))
        Dim Saved As Boolean = (ComProc.NothingToBlank(FGridList(Row, 7)) <> "")
        ' The key order matches the ?s of the DELETE below: month, management ID, own office,
        ' other office.
        Dim Key() As Object = {ShowMonth, SKanriID, JgyNo, SvcJgyNo}

        ' Saved and unchanged, or unsaved with both amounts zero, returns without writing. Saved
        ' with both zero deletes, saved and changed updates, and unsaved with an amount inserts.
        ' Example: column 7 blank with 8000 and 800 entered ensures a header, then inserts a
        ' detail row.
        If Saved Then
            If Hiyou = CInt(FGridList(Row, 7)) AndAlso Futan = CInt(FGridList(Row, 8)) Then Return True
        ElseIf Hiyou = 0 AndAlso Futan = 0 Then
            Return True
        End If

        ' Every branch that writes continues to the header update at the end, so only rows that
        ' actually changed reset that recipient's result.
        If Saved AndAlso Hiyou = 0 AndAlso Futan = 0 Then
            '金額を消した行は明細を削除
            If ComDB.ExecuteSQL("DELETE FROM T092_JGK_Meisai WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ? AND SvcJgyNo = ?", Key) = False Then Return False
        ElseIf Saved Then
            ' The stored result amount is reset to 0 along with the new figures.
            If ComDB.ExecuteSQL("UPDATE T092_JGK_Meisai SET AllHyoGaku = ?, RyoFtnGaku = ?, JgkRslGaku = 0" & _
                                " WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ? AND SvcJgyNo = ?", _
                                New Object() {Hiyou, Futan, ShowMonth, SKanriID, JgyNo, SvcJgyNo}) = False Then Return False
        Else
            '上限額管理ヘッダがなければ作成
            Dim Count As Object = Nothing
            ' The header key does not include the other office, so one header per month, recipient
            ' and own office serves the detail rows of every other office.
            If ComDB.GetScalar("SELECT COUNT(*) FROM T091_JGK_Header WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ?", _
                               Count, New Object() {ShowMonth, SKanriID, JgyNo}) = False Then Return False
            If CInt(Count) = 0 Then
                ' A new header starts with every amount and JgkKekka at 0.
                If ComDB.ExecuteSQL("INSERT INTO T091_JGK_Header (SKanriID, JgyNo, [Month], JougenGaku, JgkKekka, Sm_AllHyoGaku, Sm_RyoFtnGaku, Sm_JgkRslGaku)" & _
                                    " VALUES (?, ?, ?, 0, 0, 0, 0, 0)", New Object() {SKanriID, JgyNo, ShowMonth}) = False Then Return False
            End If
            '項番は自事業所の 1 の後に続ける
            Dim MaxNo As Object = Nothing
            If ComDB.GetScalar("SELECT MAX(Kouban) FROM T092_JGK_Meisai WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ?", _
                               MaxNo, New Object() {ShowMonth, SKanriID, JgyNo}) = False Then Return False
            ' Takes the next number after the current maximum, but at least 2. Example: if no
            ' detail exists and DBNullToZero turns the NULL maximum into 0, then 0 + 1 = 1 is
            ' raised to 2; with a maximum of 3 the new row gets 4.
            Dim Kouban As Integer = CInt(ComProc.MaxValue(CInt(ComProc.DBNullToZero(MaxNo)) + 1, 2))
            If ComDB.ExecuteSQL("INSERT INTO T092_JGK_Meisai ([Month], SKanriID, JgyNo, SvcJgyNo, Kouban, AllHyoGaku, RyoFtnGaku, JgkRslGaku)" & _
                                " VALUES (?, ?, ?, ?, ?, ?, ?, 0)", _
                                New Object() {ShowMonth, SKanriID, JgyNo, SvcJgyNo, Kouban, Hiyou, Futan}) = False Then Return False
        End If

        '他社分が変わったので、上限額管理をやり直すまで結果は未作成
        If ComDB.ExecuteSQL("UPDATE T091_JGK_Header SET JgkKekka = 0, InpTime = NULL WHERE [Month] = ? AND SKanriID = ? AND JgyNo = ?", _
                            New Object() {ShowMonth, SKanriID, JgyNo}) = False Then Return False
        Return True
    End Function

End Class
