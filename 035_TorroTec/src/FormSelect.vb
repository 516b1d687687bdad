' Lets the user pick one business, a service month and a form type, lists the matching recipients
' in FGridList, and opens FormEdit for the chosen row. Load creates two ClassComDB objects, one
' for the main database and one for the service-code database. ComSvcDB stays open until
' FormClosed, while ComDB is opened and closed around each query in ShowList. ShowList builds one
' joined query from the month and the checked radio button, fills the grid, and enables
' ButtonInput only when rows came back. Changing the month or the form type disables ButtonInput
' again, so SeikyuEdit works only on a list that matches the current selection.
Imports GrapeCity.Win.Editors

Public Class FormSelect

    ''' <summary>
    ''' Releases what Load and the shared fields hold: the service-code connection opened in Load,
    ''' the dataset in dsSvcSyurui if one exists, and both ClassComDB references.
    ''' </summary>
    Private Sub FormSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ComSvcDB.CloseConnection()

        If dsSvcSyurui IsNot Nothing Then
            dsSvcSyurui.Dispose()
            dsSvcSyurui = Nothing
        End If

        ComDB = Nothing
        ComSvcDB = Nothing
    End Sub


    Private Sub FormSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        ComDB = New IxtaTix.ClassComDB()
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain)

        ' ComSvcDB is created before the early exits below, so it is set whenever FormClosed calls
        ' CloseConnection on it.
        ComSvcDB = New IxtaTix.ClassComDB()
        ComSvcDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbSvcCD)

        '事業者選択(単一)
        Dim StrcSIInfo As DordaVo.ClassComSelJgInfo = New DordaVo.ClassComSelJgInfo()
        ' When InputJgInfo returns False the form closes; otherwise its JgyNo becomes SelJigyoCD,
        ' which every query in ShowList filters on.
        If StrcSIInfo.InputJgInfo = False Then
            Me.Close()
            Exit Sub
        End If

        Me.LabelJigyoCD.Text = StrcSIInfo.JgyNo
        Me.LabelJigyoMei.Text = StrcSIInfo.JgyMei
        SelJigyoCD = StrcSIInfo.JgyNo
        StrcSIInfo = Nothing

        '作業中請求前月分名簿データオープン
        If ComSvcDB.OpenConnection() = False Then
            Me.Close()
            Exit Sub
        End If

        Me.GcDateSvcMonth.Value = DateAdd(DateInterval.Month, -1, Now)

        ' Leaves only the fixed header row; ShowList appends data rows from row 1.
        Me.FGridList.Rows.Count = 1


        ' Row styles picked per recipient in ShowList: "M" draws black text and "W" draws red
        ' text.
        Dim myCellStyleM As C1.Win.C1FlexGrid.CellStyle = Me.FGridList.Styles.Add("M")
        myCellStyleM.ForeColor = Color.Black

        Dim myCellStyleW As C1.Win.C1FlexGrid.CellStyle = Me.FGridList.Styles.Add("W")
        myCellStyleW.ForeColor = Color.Red


        ' False suppresses the no-recipients message on this first, automatic load.
        Call ShowList(False)

        'フォームサイズ設定
        Dim ClsComProc As New DordaVo.ClassComProc
        Call ClsComProc.FormSizeInitialize(Me)
        ClsComProc = Nothing
    End Sub

    Private Sub GcDateSvcMonth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateSvcMonth.ValueChanged
        ' A new month makes the listed rows stale, so ButtonInput stays disabled until ShowList
        ' runs again and finds rows.
        Me.ButtonInput.Enabled = False
    End Sub

    Private Sub RadioType2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioType2.CheckedChanged, RadioType3.CheckedChanged, RadioType6.CheckedChanged, RadioType99.CheckedChanged
        Me.ButtonInput.Enabled = False

        ' CheckedChanged fires for both the button being checked and the one being unchecked, so
        ' each is coloured or reset here.
        Dim RadioType As RadioButton = CType(sender, RadioButton)
        If RadioType.Checked = True Then
            RadioType.BackColor = Color.FromArgb(255, 192, 192)
        Else
            RadioType.BackColor = SystemColors.Control
        End If
    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        Call ShowList()
    End Sub

    Private Sub FGridList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridList.DoubleClick
        ' ButtonInput.Enabled doubles as the flag that the grid matches the current month and form
        ' type.
        If Me.ButtonInput.Enabled = False Then
            MsgBox("年月または様式が変更されています。" & vbCrLf & "表示ボタンを押して、もう一度表示してください。", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ゆう！ケア")
        Else
            Call SeikyuEdit()
        End If
    End Sub
    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInput.Click
        Call SeikyuEdit()
    End Sub

    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click
        Me.Close()
    End Sub

    Private Sub ShowList(Optional ByVal MessageShow As Boolean = True)
        ' Value is nullable, and an unset value converts to an empty string, so this catches a
        ' missing month.
        If Me.GcDateSvcMonth.Value.ToString() = "" Then
            MsgBox("サービス提供年月を指定してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Exit Sub
        End If

        Dim StrSvcMonth As String = Format(Me.GcDateSvcMonth.Value, "yyyyMM")
        Dim crl As Control
        ' The prefix RadioType has 9 characters, so Mid from position 10 turns RadioType99 into
        ' Yoshiki = "99" and RadioType2 into "2".
        For Each crl In Me.GroupType.Controls
            If (TypeOf crl Is RadioButton) Then
                Dim rdoButton As RadioButton = CType(crl, RadioButton)
                If rdoButton.Checked = True Then
                    Yoshiki = Mid(rdoButton.Name, 10)
                    Exit For
                End If
            End If
        Next

        Me.FGridList.Rows.Count = 1
        Me.ButtonInput.Enabled = False

        Dim ClsComSQL As IxtaTix.ClassComSQL

        Dim SQL As String



        Dim WhereSvcMonth As String
        Dim SQLSubSS2 As String
        Dim SQL0 As String
        Dim SQLSub2 As String
        Dim Sex As String

        ClsComSQL = New IxtaTix.ClassComSQL()

        Dim SqlJigyoCD As String = Replace(SelJigyoCD, "'", "''")

        ' FromDay and ToDay are compared unquoted, as numbers, against yyyyMM31 and yyyyMM01, so
        ' any period overlapping part of the month passes; day 31 covers every month length.
        WhereSvcMonth = " WHERE FromDay <= " & StrSvcMonth & "31"
        WhereSvcMonth = WhereSvcMonth & " AND ToDay >= " & StrSvcMonth & "01"


        Select Case Yoshiki
            Case "2"
                ' Month values below 201204 exclude three service types; from 201204 on, '52' is
                ' excluded as well. Form 99 ignores this filter because its query leaves out the
                ' contract subquery.
                If Val(StrSvcMonth) < 201204 Then
                    WhereSvcSyurui = "SvcSyuruiCD NOT IN ('31', '33', '51')"
                Else
                    WhereSvcSyurui = "SvcSyuruiCD NOT IN ('31', '33', '51', '52')"
                End If
            Case "3"
                WhereSvcSyurui = "SvcSyuruiCD IN ('31', '33')"
            Case "6"
                WhereSvcSyurui = "SvcSyuruiCD IN ('11', '12', '13', '15', '22', '23','24', '41', '42', '46')"
            Case Else
                WhereSvcSyurui = ""
        End Select

        ' Distinct IDs with a contract at this business for the chosen service types that overlaps
        ' the month; the inner join with it limits the list for every form except 99.
        SQLSubSS2 = "SELECT ShikyuuKanriID FROM T026_Keiyaku"
        SQLSubSS2 = SQLSubSS2 & " WHERE JgyNo = '" & SqlJigyoCD & "'"
        SQLSubSS2 = SQLSubSS2 & " AND " & WhereSvcSyurui
        SQLSubSS2 = SQLSubSS2 & " AND FromDay <= " & StrSvcMonth & "31"
        SQLSubSS2 = SQLSubSS2 & " AND ToDay >= " & StrSvcMonth & "01"
        SQLSubSS2 = SQLSubSS2 & " GROUP BY ShikyuuKanriID"

        ' Headers with InpType 2 for this form, business and month; MadeTime fills column 8 and
        ' marks the row as already entered.
        SQL0 = "SELECT ShikyuuKanriID, MadeTime"
        SQL0 = SQL0 & " FROM T041_RM_Header"
        SQL0 = SQL0 & " WHERE RMType = " & Yoshiki
        SQL0 = SQL0 & " AND InpType = 2"
        SQL0 = SQL0 & " AND JgyNo = '" & SqlJigyoCD & "'"
        SQL0 = SQL0 & " AND Month = " & StrSvcMonth

        SQLSub2 = "SELECT SKanriID, JGKHeaderID"
        SQLSub2 = SQLSub2 & ", InpTime, TakeTime"
        SQLSub2 = SQLSub2 & " FROM T091_JGK_Header"
        SQLSub2 = SQLSub2 & " WHERE JgyNo = '" & SqlJigyoCD & "'"
        SQLSub2 = SQLSub2 & " AND Month = " & StrSvcMonth

        SQL = "SELECT T024New.ShikyuuKanriID"
        SQL = SQL & " ,T024.ShicyousonCD ,T011.SMeiKanji ,T024.JkyNo"
        SQL = SQL & " ,T022.JkySei ,T022.JkyNa"
        SQL = SQL & " ,T022.JkySeiKana ,T022.JkyNaKana ,T022.JkySex"
        SQL = SQL & " ,T022.JidouFlg ,T022.JidouSei ,T022.JidouNa"
        SQL = SQL & " ,T022.JidouSeiKana ,T022.JidouNaKana ,T022.JidouSex"
        SQL = SQL & " ,T041.MadeTime AS InputTime"
        SQL = SQL & " ,T091.InpTime AS JGKInpTime"
        SQL = SQL & " ,T091.TakeTime AS JGKTakeTime"
        SQL = SQL & " ,T091.JGKHeaderID"
        ' Every join is wrapped in parentheses, so the opening run must match the closing ones
        ' that follow. The non-99 branch opens one extra for the T026 join and closes it at its ON
        ' line, while form 99 starts directly from T024New. T024New and T022New are joined back to
        ' their tables on ID and FromDayMax to select one row per ID.
        If Yoshiki <> "99" Then
            SQL = SQL & " FROM (((((" & SQLSubSS2 & ") AS T026"
            '2018追加
            SQL = SQL & " INNER JOIN ((" & ClsComSQL.T024NewSQL(WhereSvcMonth) & ") AS T024New"
        Else
            SQL = SQL & " FROM (((((" & ClsComSQL.T024NewSQL(WhereSvcMonth) & ") AS T024New"
        End If

        SQL = SQL & " INNER JOIN T024_Shikyuu AS T024"
        SQL = SQL & " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID"
        SQL = SQL & " AND T024New.FromDayMax = T024.FromDay)"
        If Yoshiki <> "99" Then
            SQL = SQL & " ON T026.ShikyuuKanriID = T024New.ShikyuuKanriID)"
        End If
        SQL = SQL & " INNER JOIN ((" & ClsComSQL.T022NewSQL(WhereSvcMonth) & ") AS T022New"
        SQL = SQL & " INNER JOIN T022_JkyBase AS T022"
        SQL = SQL & " ON T022New.JkyID = T022.JkyID"
        SQL = SQL & " AND T022New.FromDayMax = T022.FromDay)"
        SQL = SQL & " ON T024.JkyID = T022New.JkyID)"

        ' Left joins keep recipients without a T041 or T091 header, and their columns come back
        ' NULL.
        SQL = SQL & " LEFT JOIN (" & SQL0 & ") AS T041"
        SQL = SQL & " ON T024.ShikyuuKanriID = T041.ShikyuuKanriID)"

        SQL = SQL & " LEFT JOIN (" & SQLSub2 & ") AS T091"
        SQL = SQL & " ON T024.ShikyuuKanriID = T091.SKanriID)"

        SQL = SQL & " LEFT JOIN T011_Shicyouson AS T011"
        SQL = SQL & " ON T024.ShicyousonCD = T011.ShicyousonCD"

        ' This condition applies to the left-joined T011, so a recipient whose ShicyousonCD has no
        ' T011 row is dropped as well. Rows sort by the recipient's kana, then the child's.
        SQL = SQL & " WHERE T011.FukushiCD = '0'"
        SQL = SQL & " ORDER BY T022.JkySeiKana ,T022.JkyNaKana"
        SQL = SQL & " ,T022.JidouSeiKana ,T022.JidouNaKana"

        ClsComSQL = Nothing


        '作業中請求名簿データオープン
        If ComDB.OpenConnection() = False Then
            Exit Sub
        End If

        Dim readerMeisai As OleDb.OleDbDataReader = Nothing

        If ComDB.OpenReader(readerMeisai, SQL) = False Then
            ComDB.CloseConnection()
            Exit Sub
        End If

        Dim ClsComProc As New DordaVo.ClassComProc()

        Dim intCount As Integer = 0

        Me.FGridList.BeginUpdate()

        Do While readerMeisai.Read = True

            ' intCount equals the index of the appended row because row 0 is the header.
            Me.FGridList.Rows.Add()
            intCount = intCount + 1
            Me.FGridList(intCount, 0) = readerMeisai("ShikyuuKanriID")
            Me.FGridList(intCount, 1) = readerMeisai("ShicyousonCD")
            Me.FGridList(intCount, 2) = readerMeisai("SMeiKanji").ToString()
            Me.FGridList(intCount, 3) = readerMeisai("JkyNo")
            Me.FGridList(intCount, 4) = readerMeisai("JkySei") & "　" & readerMeisai("JkyNa")
            Me.FGridList(intCount, 5) = readerMeisai("JkySeiKana") & " " & readerMeisai("JkyNaKana")
            ' Row colour follows JkySex, or JidouSex when JidouFlg is 1; the value 0 selects style
            ' "M" and anything else selects "W".
            Sex = IIf(readerMeisai("JkySex") = 0, "M", "W")

            If readerMeisai("JidouFlg") = 1 Then
                Me.FGridList(intCount, 6) = readerMeisai("JidouSei") & "　" & readerMeisai("JidouNa")
                Me.FGridList(intCount, 7) = readerMeisai("JidouSeiKana") & " " & readerMeisai("JidouNaKana")
                Sex = IIf(readerMeisai("JidouSex") = 0, "M", "W")
            End If

            ' An empty InputTime means no T041 header matched, so column 8 stays empty and
            ' SeikyuEdit treats the row as not yet entered.
            If readerMeisai("InputTime").ToString() = "" Then
                Me.FGridList(intCount, 8) = ""
            Else
                Me.FGridList(intCount, 8) = ClsComProc.LongDateToString(Format(readerMeisai("InputTime"), "yyyyMMdd"), DordaVo.ClassComProc.DateFormat.Slash, True)
            End If

            ' Columns 9 and 10 stay Nothing for form 99, and for a recipient without a cap-management
            ' header or result (NULL), which SeikyuEdit reads as no cost-cap data. The header ID
            ' rides as user data on column 9.
            If Yoshiki <> "99" Then
                Me.FGridList(intCount, 9) = IIf(IsDBNull(readerMeisai("JGKInpTime")), Nothing, readerMeisai("JGKInpTime"))
                Me.FGridList.SetUserData(intCount, 9, readerMeisai("JGKHeaderID"))
                Me.FGridList(intCount, 10) = IIf(IsDBNull(readerMeisai("JGKTakeTime")), Nothing, readerMeisai("JGKTakeTime"))
            End If

            Me.FGridList.Rows(intCount).Style = Me.FGridList.Styles.Item(Sex)
        Loop

        Me.FGridList.EndUpdate()

        readerMeisai.Close()
        readerMeisai = Nothing
        ComDB.CloseConnection()
        ClsComProc = Nothing

        ' ButtonInput is enabled only when at least one row was listed.
        If intCount = 0 Then
            If MessageShow = True Then
                MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            End If
        Else
            Me.ButtonInput.Enabled = True
        End If

    End Sub


    Private Sub SeikyuEdit()
        ' Works on the grid's current row; the shared fields strCurMonth and strCurShikyuID are
        ' set from it before FormEdit is shown.
        Dim intRow As Integer = Me.FGridList.Row
        Dim frmEdit As FormEdit
        frmEdit = New FormEdit

        strCurMonth = Format(Me.GcDateSvcMonth.Value, "yyyyMM")
        strCurShikyuID = Me.FGridList(intRow, 0)

        With frmEdit

            .LabelJigyoCD.Text = SelJigyoCD
            .LabelJigyoMei.Text = Me.LabelJigyoMei.Text

            .LabelCityCD.Text = Me.FGridList(intRow, 1)
            .LabelCityMei.Text = Me.FGridList(intRow, 2)
            .LabelJyukyusyaNo.Text = Me.FGridList(intRow, 3)
            .LabelJyukyusyaMei.Text = Me.FGridList(intRow, 4)
            .LabelJidoMei.Text = Me.FGridList(intRow, 6)
            ' ShowList writes a string to column 8 on every row, so ToString has a value and an
            ' empty one means no entry yet.
            .SeikyuDataInput = IIf(Me.FGridList(intRow, 8).ToString = "", False, True)
            .JogenKanriInput = IIf(IsNothing(Me.FGridList(intRow, 9)) = True, False, True)
            Dim ClsComProc As New DordaVo.ClassComProc
            ' The header ID stored by ShowList is DBNull when the T091 left join found nothing,
            ' and it passes through DBNullToZero before reaching FormEdit.
            .JogenKanriHeaderID = ClsComProc.DBNullToZero(Me.FGridList.GetUserData(intRow, 9))
            ClsComProc = Nothing

            .JogenKekkaGet = IIf(IsNothing(Me.FGridList(intRow, 10)) = True, False, True)

        End With


        ' This form stays hidden while the modal FormEdit runs and is shown again after that form
        ' is disposed.
        Me.Hide()

        ' The row is updated in place without a new query. Yes stamps today's date into column 8,
        ' and also into column 10 when JogenKekkaGet is True after the dialog. No clears both
        ' columns. Any other result leaves the row unchanged.
        Select Case frmEdit.ShowDialog()
            Case Windows.Forms.DialogResult.Yes
                Dim ClsComProc As New DordaVo.ClassComProc

                Me.FGridList(intRow, 8) = ClsComProc.LongDateToString(Now.ToString("yyyyMMdd"), DordaVo.ClassComProc.DateFormat.Slash, True, False)
                ClsComProc = Nothing
                If frmEdit.JogenKekkaGet = True Then
                    Me.FGridList(intRow, 10) = Me.FGridList(intRow, 8)
                End If

            Case DialogResult.No
                Me.FGridList(intRow, 8) = ""
                Me.FGridList(intRow, 10) = Nothing
        End Select

        frmEdit.Dispose()
        frmEdit = Nothing
        Me.Show()

    End Sub

End Class
