''' <summary>
''' Lets the user pick a receiving provider, a service month and a creation date, lists the matching
''' recipients with their cost and burden totals, and turns the checked rows into a CSV file or a
''' print job. ShowList fills the grid and is the only place that enables the toolbar buttons.
''' Changing the receiving provider or the service month disables them again, so the list must be
''' shown again before output. MakeRiyoFutanCSV is shared by the CSV and print buttons and leaves
''' CSVLine and DataCount set. The print path then reads DataCount and hands its files to an
''' external process whose handle is kept in hPrintProc.
''' </summary>
Public Class FormSelect

    ''' <summary>
    ''' Filled on Load. Its rows are added to ComboToJigyoMei in the same order, so the combo's
    ''' SelectedIndex is used directly as a row index.
    ''' </summary>
    Dim dsOtherJigyo As New DataSet
    ''' <summary>
    ''' Handle of the last started print process. Both FormClosing and TButtonPrint_Click pass it to
    ''' ReportProcCheck before going on.
    ''' </summary>
    Dim hPrintProc As System.Diagnostics.Process = Nothing

    ''' <summary>
    ''' Read from the registry on Load. The code appends the office code and "\" to it with no
    ''' separator, so the stored value must already end with one.
    ''' </summary>
    Dim CSVPath As String = ""
    Dim TempPath As String = ""
    ''' <summary>
    ''' Rebuilt by each MakeRiyoFutanCSV call with one formatted line per checked grid row;
    ''' DataCount holds how many elements are filled.
    ''' </summary>
    Dim CSVLine As String()

    Dim DataCount As Integer

    ''' <summary>
    ''' One helper per input control, bound on Load and dropped in FormClosed.
    ''' </summary>
    Private ComEvent(3) As JaldeTro.ClassComEvent
    Private ComDB As New IxtaTix.ClassComDB

    Private Sub FormSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        If dsOtherJigyo IsNot Nothing Then
            dsOtherJigyo.Dispose()
            dsOtherJigyo = Nothing
        End If
        ComDB = Nothing
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
        ComEvent(2) = Nothing
        ComEvent(3) = Nothing

    End Sub

    Private Sub FormSelect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '使用中のプリントプロセスが動作中なら消えない
        Dim clsProc As New DordaVo.ClassComProc

        ' A False result cancels the close, so the form stays open while ReportProcCheck reports
        ' the print process as busy.
        If clsProc.ReportProcCheck(hPrintProc) = False Then
            clsProc = Nothing
            e.Cancel = True
        End If

        clsProc = Nothing
    End Sub

    ''' <summary>
    ''' Each setup step can close the form early: failure to get the submitting office, failure to
    ''' read other providers, or an empty provider list. The grid and combo are filled only after
    ''' all of them succeed.
    ''' </summary>
    Private Sub FormSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        ComEvent(0) = New JaldeTro.ClassComEvent
        ComEvent(1) = New JaldeTro.ClassComEvent
        ComEvent(2) = New JaldeTro.ClassComEvent
        ComEvent(3) = New JaldeTro.ClassComEvent

        ComEvent(0).BindControl(Me.ComboToJigyoMei, Drawing.Color.SandyBrown)
        ComEvent(1).BindControl(Me.GcDateSvcMonth, Drawing.Color.SandyBrown)
        ComEvent(2).BindControl(Me.GcDatePrintDay, Drawing.Color.SandyBrown)
        ComEvent(3).BindControl(Me.GcTextCSVTitle, Drawing.Color.SandyBrown)

        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        Dim objReg As New DordaVo.ClassComReg
        CSVPath = objReg.ReadRegValue("COMMON", "CsvPath")
        TempPath = objReg.ReadRegValue("COMMON", "TempPath")
        objReg = Nothing

        '提出元の事業所を取得
        Dim clsSelJg As New DordaVo.ClassComSelJgInfo
        If clsSelJg.InputJgInfo() = False Then
            Me.Close()
            clsSelJg = Nothing
            Exit Sub
        End If

        LabelJigyoCD.Text = clsSelJg.JgyNo
        LabelJigyoMei.Text = clsSelJg.JgyMei
        clsSelJg = Nothing

        '他事業者登録情報を取得
        Dim cls As New IxtaTix.ClassComData
        If cls.OtherJgMasterRead(dsOtherJigyo, IxtaTix.ClassComData.OtherJgType.JogenJg, "OtherJgy") = False Then
            Me.Close()
            cls = Nothing
            Exit Sub
        End If
        ' An empty provider table would leave the combo with nothing to select, so the form is
        ' closed here with a warning.
        If dsOtherJigyo.Tables(0).Rows.Count = 0 Then
            MsgBox("他事業者が登録されていません。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Me.Close()
            Exit Sub
        End If
        cls = Nothing

        For i As Integer = 0 To dsOtherJigyo.Tables(0).Rows.Count - 1
            ComboToJigyoMei.Items.Add(dsOtherJigyo.Tables(0).Rows(i)("JgyMei"))
        Next i

        LabelToJigyoCD.Text = ""
        ' The service month defaults to one month before today, and the creation date defaults to
        ' today.
        GcDateSvcMonth.Value = DateAdd(DateInterval.Month, -1, Now)
        GcDatePrintDay.Value = Now
        ' Keeps only the header row, so data rows always start at index 1; the loops in ShowList
        ' and MakeRiyoFutanCSV rely on this.
        FGridList.Rows.Count = 1

        ' Style "M" (black) and style "W" (red) are picked per row in ShowList from a sex field:
        ' the value 0 gives "M" and any other value gives "W".
        Dim cs1, cs2 As C1.Win.C1FlexGrid.CellStyle
        cs1 = Me.FGridList.Styles.Add("M")
        cs1.ForeColor = Color.Black
        cs2 = Me.FGridList.Styles.Add("W")
        cs2.ForeColor = Color.Red

        Dim clsProc As New DordaVo.ClassComProc
        clsProc.FormSizeInitialize(Me)
        clsProc = Nothing

    End Sub

    '提出先事業者の事業所番号の表示
    Private Sub ComboToJigyoMei_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboToJigyoMei.SelectedIndexChanged
        ' The receiving provider code comes from the JgyNo column of the row matching the selected
        ' combo index.
        LabelToJigyoCD.Text = CType(dsOtherJigyo.Tables(0).Rows(ComboToJigyoMei.SelectedIndex)("JgyNo"), String)

        GcTextCSVTitle.Text = ""          'ファイル名を初期化
        ToolButtonEnabled(False)          '作成ボタンを禁止
    End Sub

    Private Sub GcDateSvcMonth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateSvcMonth.ValueChanged

        '未入力チェック
        If GcDateSvcMonth.Value.ToString = "" Then
            Exit Sub
        End If

        ' The month is compared as a yyyyMMdd number. Anything below the floor in the code is
        ' reset to that floor and the handler exits without clearing the file name.
        If CType(Format(GcDateSvcMonth.Value, "yyyyMMdd"), Double) < 20070401 Then
            GcDateSvcMonth.Value = CType(Format(20070401, "####/##/##"), DateTime)
            Exit Sub
        End If

        GcTextCSVTitle.Text = ""              'ファイル名を初期化
        ToolButtonEnabled(False)              '作成ボタンを禁止
    End Sub

    '作成年月日が変更されたら請求ファイル名の年月を訂正する(001J)
    Private Sub GcDatePrintDay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDatePrintDay.ValueChanged
        ' Handles an empty date the same way as the other date handlers.
        If GcDatePrintDay.Value.ToString = "" Then Exit Sub

        Dim wKey As String = GcTextCSVTitle.Text
        Dim wYYMM As String = Format(GcDatePrintDay.Value, "yyMM")
        ' Only a name whose characters 2 to 5 are numeric is treated as the default pattern. For
        ' example, "F1111_00_123" with a creation date giving yyMM "2222" becomes "F2222_00_123";
        ' any name the user typed freely is left as it is.
        If wKey <> "" AndAlso IsNumeric(Mid(wKey, 2, 4)) = True Then
            wKey = Mid(wKey, 1, 1) & wYYMM & Mid(wKey, 6)
            GcTextCSVTitle.Text = wKey
        End If
    End Sub

    '一覧表示
    Private Sub ButtonShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ' The default file name is built only when the list was filled successfully.
        If ShowList() = False Then Exit Sub

        Dim wYYMM As String = ""
        Dim wToJigyoCD As String = ""
        If GcDatePrintDay.Value.ToString = "" Then
            wYYMM = Format(Now, "yyMM")
        Else
            wYYMM = Format(GcDatePrintDay.Value, "yyMM")
        End If
        If LabelToJigyoCD.Text <> "" Then
            wToJigyoCD = "_" & LabelToJigyoCD.Text
        End If
        ' For example, yyMM "1234" and receiving code "5678" give "F1234_00_5678". With no
        ' receiving code the result is "F1234_00".
        GcTextCSVTitle.Text = "F" & wYYMM & "_" & "00" & wToJigyoCD
    End Sub

    'ＣＳＶファイル作成
    Private Sub TButtonCSV_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonCSV.Click
        ' The form stays disabled while the file is built. Every early exit jumps to EndSub so the
        ' form is always enabled again.
        Me.Enabled = False
        Dim wSvcMonth As String = Format(GcDateSvcMonth.Value, "yyyyMM")
        Dim wPrintDay As String
        Dim wCsvPath As String
        Dim wCsvFile As String
        Dim CsvFileIni As String
        Dim clsProc As DordaVo.ClassComProc

        '作成日チェック追加
        If GcDatePrintDay.Value.ToString = "" Then
            MsgBox("作成年月日を入力してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            GoTo EndSub
        Else
            wPrintDay = Format(GcDatePrintDay.Value, "yyyyMM")
        End If

        clsProc = New DordaVo.ClassComProc
        CsvFileIni = GcTextCSVTitle.Text
        ' The processed name is written back to the text box, so the empty check and FileNameCheck
        ' work on what the user now sees.
        CsvFileIni = clsProc.RemoveSQLErrString(CsvFileIni)
        GcTextCSVTitle.Text = CsvFileIni

        'ファイル名チェック
        If GcTextCSVTitle.Text = "" Then
            MsgBox("ファイル名を入力してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            GoTo EndSub
        End If

        '開始処理
        If clsProc.FileNameCheck(CsvFileIni) = False Then GoTo EndSub
        ' Files are grouped in a folder named after the submitting office code under CSVPath.
        wCsvPath = CSVPath & LabelJigyoCD.Text & "\"
        If clsProc.CreateDirectory(wCsvPath) = False Then GoTo EndSub

        wCsvFile = wCsvPath & CsvFileIni & ".csv"
        ' An existing file is overwritten only after the user confirms; Cancel leaves it
        ' untouched.
        If My.Computer.FileSystem.FileExists(wCsvFile) Then
            If MsgBox("同名のファイルが存在します。" & vbNewLine & _
                      "上書きしますか？", CType(MsgBoxStyle.OkCancel + MsgBoxStyle.Question, MsgBoxStyle), "ゆう！ケア") = MsgBoxResult.Cancel Then
                GoTo EndSub
            End If
        End If

        clsProc = Nothing
        '詳細情報取得/作成
        If MakeRiyoFutanCSV(wCsvFile) = False Then GoTo EndSub

        Dim cls As New IxtaTix.ClassComData
        If cls.CSVInfoSet(LabelJigyoCD.Text, _
                       "000000", CsvFileIni, IxtaTix.ClassComData.CSVType.RiyoFutan, _
                       wSvcMonth, wSvcMonth, wPrintDay) = False Then GoTo EndSub
        '以上
        cls = Nothing

        MsgBox("提出用ファイルの作成が完了しました。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Information, MsgBoxStyle), "ゆう！ケア")


EndSub:
        Me.Enabled = True
    End Sub

    '帳票印刷
    Private Sub TButtonPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click

        '帳票処理中チェック
        Dim clsProc As New DordaVo.ClassComProc
        ' Returns before disabling the form, so a busy print process simply ignores the click.
        If clsProc.ReportProcCheck(hPrintProc) = False Then Exit Sub

        Me.Enabled = False
        Dim wPrintDay As String
        Dim CsvFileIni As String

        If GcDatePrintDay.Value.ToString = "" Then
            MsgBox("作成年月日を入力してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            GoTo EndSub
        Else
            wPrintDay = Format(GcDatePrintDay.Value, "yyyyMMdd")
        End If

        '詳細情報取得/作成
        CsvFileIni = TempPath & Now.ToString("yyyyMMddHHmmss") & ".tmp"
        If MakeRiyoFutanCSV(CsvFileIni) = False Then GoTo EndSub

        '一覧表印刷処理
        '選択行に関するファイルを作成する
        Dim strSendMsg As String = ""
        ' Writes the row numbers 1 to DataCount, one per line; for example, three written rows
        ' give "1", "2" and "3".
        For i As Integer = 0 To DataCount - 1
            strSendMsg = CType(strSendMsg & CType(i + 1, String) & vbNewLine, String)
        Next
        Dim sndFile As String = TempPath & "YJJkySel.txt"
        Try
            My.Computer.FileSystem.WriteAllText(sndFile, strSendMsg, False, System.Text.Encoding.Default)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            GoTo EndSub
        End Try

        ' The print info file has four lines: the temporary data path, True for the preview button
        ' or False for print, a fixed "False,1,True", and the creation date as yyyyMMdd.
        Dim wPrintData As String = ""
        wPrintData = CsvFileIni & vbNewLine
        If sender Is TButtonPreview Then
            wPrintData &= "True" & vbNewLine
        Else
            wPrintData &= "False" & vbNewLine
        End If
        wPrintData &= "False,1,True" & vbNewLine
        wPrintData &= wPrintDay & vbNewLine

        Dim sndFile2 As String = TempPath & "YJPrtInfo.txt"
        Try
            My.Computer.FileSystem.WriteAllText(sndFile2, wPrintData, False, System.Text.Encoding.Default)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            GoTo EndSub
        End Try

        ' The two text files must be written before this call; the returned handle is kept for the
        ' busy checks.
        hPrintProc = clsProc.ProcessStart("ZenleRex", My.Application.Info.AssemblyName)

        clsProc = Nothing

EndSub:
        Me.Enabled = True
    End Sub

    'すべて選択／すべて解除ボタン
    Private Sub TButtonAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click

        Dim Rng As C1.Win.C1FlexGrid.CellRange
        ' The range covers column 0, the check box column, from the first data row to the last
        ' row.
        Rng = Me.FGridList.GetCellRange(1, 0, Me.FGridList.Rows.Count - 1, 0)
        If sender Is TButtonAllSelect Then
            Rng.Data = True
        Else
            Rng.Data = False
        End If
    End Sub

    '終了処理
    Private Sub TButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub

    'ツールバー・ボタンの使用可・不可切り替え
    Private Sub ToolButtonEnabled(ByVal Status As Boolean)
        TButtonCSV.Enabled = Status
        TButtonPreview.Enabled = Status
        TButtonPrint.Enabled = Status
        TButtonAllSelect.Enabled = Status
        TButtonAllCancel.Enabled = Status
    End Sub

    'List作成
    Private Function ShowList() As Boolean

        ' Both early exits return the default False, which stops ButtonShow_Click from building a
        ' file name.
        If ComboToJigyoMei.SelectedIndex < 0 Then
            MsgBox("提出先事業者を選択してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Exit Function
        ElseIf GcDateSvcMonth.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Exit Function
        End If

        Dim wSvcMonth As String = Format(GcDateSvcMonth.Value, "yyyyMM")
        ' Single quotes are doubled because the office code is placed inside an SQL string
        ' literal.
        Dim FromJigyoCD As String = Replace(LabelJigyoCD.Text, "'", "''")
        ' The grid is cleared and the buttons are blocked first, so a failed or empty query leaves
        ' output unavailable.
        FGridList.Rows.Count = 1
        ToolButtonEnabled(False)

        'SQL,DataReader
        Dim cls As New IxtaTix.ClassComSQL
        Dim wSelectString As String
        Dim wFromString As String
        Dim wGroupString As String
        Dim wDateString As String

        ' The date fields are compared as yyyyMMdd numbers. Using day 01 to day 31 for every month
        ' still catches any period that overlaps the month, even a short one, because no real date
        ' has to be formed.
        wDateString = " WHERE FromDay <= " & wSvcMonth & "31"
        wDateString &= " AND ToDay >= " & wSvcMonth & "01"

        ' Picks each recipient's T022 record whose FromDay equals the FromDayMax found by
        ' T022NewSQL for the period.
        wGroupString = "SELECT T022.JkyID,T022.JkySei,T022.JkyNa,T022.JkySeiKana"
        wGroupString &= ",T022.JkyNaKana,T022.JkySex,T022.JidouFlg,T022.JidouSei"
        wGroupString &= ",T022.JidouNa,T022.JidouSeiKana,T022.JidouNaKana,T022.JidouSex"
        wGroupString &= " FROM (" & cls.T022NewSQL(wDateString) & ") AS T022NewID"
        wGroupString &= " INNER JOIN T022_JkyBase AS T022"
        wGroupString &= " ON (T022NewID.JkyID = T022.JkyID"
        wGroupString &= " AND T022NewID.FromDayMax = T022.FromDay)"

        ' Picks the T024 record with the matching FromDayMax for each ShikyuuKanriID in the same
        ' way.
        wFromString = "SELECT T024.ShikyuuKanriID,T024.JkyID,T024.ShicyousonCD"
        wFromString &= ",T024.JkyNo,T024.JK_JgyNo"
        wFromString &= " FROM (" & cls.T024NewSQL(wDateString) & ") AS T024NewID"
        wFromString &= " INNER JOIN T024_Shikyuu AS T024"
        wFromString &= " ON (T024NewID.ShikyuuKanriID = T024.ShikyuuKanriID"
        wFromString &= " AND T024NewID.FromDayMax = T024.FromDay)"

        ' Totals per ShikyuuKanriID for the submitting office and month, excluding RMType 99. Each
        ' header's burden is Sm_CyoRiyouFtnCom if positive, else Sm_AtpRyoFtn if positive, else
        ' Sm_JougenGaku. For example, 0, 500 and 1000 give 500.
        wSelectString = "SELECT T041.ShikyuuKanriID"
        wSelectString &= ",SUM(T041.Sm_HiyouSum) AS HiyouSum"
        wSelectString &= ",SUM(IIf(Sm_CyoRiyouFtnCom > 0 ,Sm_CyoRiyouFtnCom ,IIf(Sm_AtpRyoFtn > 0 ,Sm_AtpRyoFtn ,Sm_JougenGaku))) AS RyoFtnSum"
        wSelectString &= " FROM T041_RM_Header AS T041"
        wSelectString &= " WHERE T041.JgyNo = '" & FromJigyoCD & "'"
        wSelectString &= " AND T041.Month = " & wSvcMonth
        wSelectString &= " AND T041.RMType <> 99"
        wSelectString &= " GROUP BY T041.ShikyuuKanriID"

        Dim wOrderstring As String
        ' Joins the totals to the current T024 and T022 records and keeps only the selected
        ' receiving provider. Rows are ordered by the recipient's kana name, then the child's kana
        ' name, then city code and ID.
        wOrderstring = "SELECT T024New.ShicyousonCD,T024New.JkyNo"
        wOrderstring &= ",T022New.JkySei,T022New.JkyNa,T022New.JkySeiKana,T022New.JkyNaKana"
        wOrderstring &= ",T022New.JkySex,T022New.JidouFlg,T022New.JidouSei,T022New.JidouNa"
        wOrderstring &= ",T022New.JidouSeiKana,T022New.JidouNaKana,T022New.JidouSex"
        wOrderstring &= ",T041Sum.ShikyuuKanriID,T041Sum.HiyouSum,T041Sum.RyoFtnSum"
        wOrderstring &= " FROM ((" & wSelectString & ") AS T041Sum"
        wOrderstring &= " INNER JOIN (" & wFromString & ") AS T024New"
        wOrderstring &= " ON (T041Sum.ShikyuuKanriID = T024New.ShikyuuKanriID))"
        wOrderstring &= " INNER JOIN (" & wGroupString & ") AS T022New"
        wOrderstring &= " ON (T024New.JkyID = T022New.JkyID)"
        wOrderstring &= " WHERE T024New.JK_JgyNo = '" & Replace(LabelToJigyoCD.Text, "'", "''") & "'"
        wOrderstring &= " ORDER BY T022New.JkySeiKana,T022New.JkyNaKana,T022New.JidouSeiKana"
        wOrderstring &= ",T022New.JidouNaKana,T024New.ShicyousonCD,T024New.JkyID"
        cls = Nothing

        ' From here on, every return closes the connection first.
        If ComDB.OpenConnection() = False Then Return False

        Dim MainReader As OleDb.OleDbDataReader = Nothing
        If ComDB.OpenReader(MainReader, wOrderstring) = False Then
            Call ComDB.CloseConnection()
            Return False
        End If

        Dim subreader As OleDb.OleDbDataReader = Nothing

        Dim clsProc As New DordaVo.ClassComProc
        Dim RowCount As Integer = 0


        Dim wHiyouSum As Integer
        Dim wRyoFtnSum As Integer

        Dim st As String
        Do While MainReader.Read = True
            FGridList.Rows.Add()
            RowCount = RowCount + 1
            ' Column 0 is the selection check box; each row starts unchecked.
            FGridList.Item(RowCount, 0) = False

            '指定番号を取得
            FGridList.Item(RowCount, 1) = MainReader("ShicyousonCD")
            FGridList.Item(RowCount, 2) = MainReader("JkyNo")

            '【０２Ｆ】被保険者氏名を取得
            FGridList.Item(RowCount, 3) = MainReader("JkySei") & "　" & MainReader("JkyNa")
            FGridList.Item(RowCount, 4) = MainReader("JkySeiKana") & " " & MainReader("JkyNaKana")
            ' The row colour follows the recipient's sex unless JidouFlg is 1. In that case the
            ' child's sex decides the colour, and the child name columns 5 and 6 are filled only
            ' then.
            st = IIf(MainReader("JkySex") = 0, "M", "W")

            '【０３Ｆ】児童氏名を取得
            If MainReader("JidouFlg") = 1 Then
                FGridList.Item(RowCount, 5) = MainReader("JidouSei") & "　" & MainReader("JidouNa")
                FGridList.Item(RowCount, 6) = MainReader("JidouSeiKana") & " " & MainReader("JidouNaKana")
                st = IIf(MainReader("JidouSex") = 0, "M", "W")
            End If

            ' The totals can be DBNull; DBNullToZero turns them into 0 before they are stored as
            ' integers.
            wHiyouSum = clsProc.DBNullToZero(MainReader("HiyouSum"))                'DBNullは0とする
            wRyoFtnSum = clsProc.DBNullToZero(MainReader("RyoFtnSum"))              'DBNullは0とする
            FGridList.Item(RowCount, 7) = wHiyouSum
            FGridList.Item(RowCount, 8) = wRyoFtnSum

            ' wGroupString is reused for a per-row query listing this ShikyuuKanriID's service
            ' types. Priorities of 500 or more are treated as 0, so such a type (say priority 600)
            ' sorts before one with priority 10.
            wGroupString = "SELECT T044.SvcSyuruiCD,T902.SvcSyuruiRyakusyou"
            wGroupString &= " FROM T044_RM_Syukei AS T044"
            wGroupString &= " INNER JOIN T902_SvcSyuruiList AS T902"
            wGroupString &= " ON (T044.SvcSyuruiCD = T902.SvcSyuruiCD)"
            wGroupString &= " WHERE T044.JgyNo = '" & FromJigyoCD & "'"
            wGroupString &= " AND T044.Month = " & wSvcMonth
            wGroupString &= " AND T044.ShikyuuKanriID = " & MainReader("ShikyuuKanriID").ToString
            wGroupString &= " GROUP BY T044.SvcSyuruiCD,T902.SvcSyuruiRyakusyou"
            wGroupString &= ",IIf(T902.Priority >= 500 ,0 ,T902.Priority)"
            wGroupString &= " ORDER BY IIf(T902.Priority >= 500 ,0 ,T902.Priority)"

            ' This second reader is opened on ComDB while MainReader is still open.
            If ComDB.OpenReader(subreader, wGroupString) = False Then
                Call ComDB.CloseConnection()
                Return False
            End If
            '３件サービス種類を取得
            Dim ColCount As Integer = 1
            ' At most three service types are stored, in columns 9 to 11. Extra types are dropped,
            ' and missing ones leave their cells empty.
            Do
                If subreader.Read = False Then Exit Do

                FGridList.Item(RowCount, 8 + ColCount) = subreader("SvcSyuruiCD") & ":" & subreader("SvcSyuruiRyakusyou")
                ColCount = ColCount + 1
            Loop Until ColCount > 3

            subreader.Close()
            subreader = Nothing

            FGridList.Rows(RowCount).Style = FGridList.Styles(st)
        Loop
        MainReader.Close()
        MainReader = Nothing
        Call ComDB.CloseConnection()

        clsProc = Nothing

        ' With no rows the buttons stay disabled, so the CSV and print buttons cannot act on an
        ' empty grid.
        If RowCount = 0 Then
            MsgBox("該当する利用者および請求情報がありません。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Return False
        End If

        ToolButtonEnabled(True)
        Return True
    End Function

    ''' <summary>
    ''' The parameter CSVPath hides the field of the same name and is the full path of the file to
    ''' write. It returns False if nothing is checked or the file cannot be written.
    ''' </summary>
    Private Function MakeRiyoFutanCSV(ByVal CSVPath As String) As Boolean

        Dim clsProc As New DordaVo.ClassComProc
        Dim SelectRow As Integer = 0

        ' Finds the first checked row. SelectRow stays 0 only when nothing is checked, because row
        ' 0 is the header.
        For i As Integer = 1 To FGridList.Rows.Count - 1
            If FGridList.Item(i, 0) = True Then
                SelectRow = i
                Exit For
            End If
        Next
        If SelectRow = 0 Then
            MsgBox("出力する受給者を選択してください。", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "ゆう！ケア")
            Return False
        End If

        ' The 15 fields: indexes 0 to 3 and 5 are the same for every line, index 4 is the sequence
        ' number, and 6 to 14 come from the grid row.
        Dim Line(14) As String

        ' Each call resets the output lines and the count, so earlier results are discarded.
        ReDim CSVLine(0)
        DataCount = 0


        'Line領域に編集内容を蓄積
        Line(0) = "J511"
        Line(1) = Format(GcDateSvcMonth.Value, "yyyyMM")
        Line(2) = LabelToJigyoCD.Text
        Line(3) = LabelJigyoCD.Text
        Line(5) = LabelJigyoMei.Text

        For i As Integer = SelectRow To FGridList.Rows.Count - 1
            If FGridList.Item(i, 0) = True Then
                Line(6) = FGridList.Item(i, 2)        '被保険者証番号
                Line(7) = FGridList.Item(i, 1)        '指定事業者番号指定
                Line(8) = FGridList.Item(i, 4)        '被保険者氏名カナ
                Line(9) = FGridList.Item(i, 6)        '児童氏名カナ
                Line(10) = FGridList.Item(i, 7)       '費用額
                Line(11) = FGridList.Item(i, 8)       '自己負担額
                ' The first two characters of the "code:name" cell are kept as the service type
                ' code; for example, "12:xyz" gives "12". An empty cell gives an empty field.
                Line(12) = Mid(FGridList.Item(i, 9), 1, 2)         'サービス種類
                Line(13) = Mid(FGridList.Item(i, 10), 1, 2)        'サービス種類
                Line(14) = Mid(FGridList.Item(i, 11), 1, 2)        'サービス種類

                ' The array grows by one for each checked row, so CSVLine always has exactly
                ' DataCount elements.
                ReDim Preserve CSVLine(DataCount)

                ' The sequence number is 1-based and counts only the checked rows, so there are no
                ' gaps when rows are skipped.
                Line(4) = CType(DataCount + 1, String)
                CSVLine(DataCount) = clsProc.EditCSVLine(Line)
                DataCount = DataCount + 1

            End If
        Next

        'CSV・ファイルの作成
        '統合してあるファイル作成処理
        Dim fst As System.IO.TextWriter

        Try
            ' The file is opened for overwrite, not append, using the system default encoding.
            fst = My.Computer.FileSystem.OpenTextFileWriter(CSVPath, False, System.Text.Encoding.Default)
        Catch ex As Exception
            clsProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Try
            ' Writes the DataCount lines in grid order; on a write error the file is closed and
            ' may already hold some of the lines.
            For i As Integer = 0 To DataCount - 1
                fst.WriteLine(CSVLine(i))
            Next
        Catch ex As Exception
            clsProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            fst.Close()
            Return False
        End Try

        fst.Close()

        clsProc = Nothing

        Return True
    End Function

End Class
