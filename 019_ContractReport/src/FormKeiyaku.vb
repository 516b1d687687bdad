' Lists the contract start and end records of the current provider for one chosen municipality,
' lets the user tick rows, and prints a contract report for them. Load binds the controls, sets up
' two database helpers (main data and the service code master), reads the temp path and the
' provider, and fills the municipality combo. ShowList reads the contract records from the main
' database and looks up service names and unit counts in the master. Preview/Print first calls
' MakeKeiyakuHokokuData, which rebuilds the WK401_KYM work table from the ticked rows and stamps
' their CSV time. It then refreshes the list, writes a print info file under TempPath and starts
' the report process. The grid shows names and formatted dates, while the service codes, the raw
' date and the contract key sit in cell and row UserData for later use.
Option Strict Off
Option Explicit On

Imports JaldeTro
Imports IxtaTix
Imports DordaVo

Public Class FormKeiyaku
    ''' <summary>
    ''' Municipality master rows, in the same order as the ComboCityMei items, so
    ''' ComboCityMei.SelectedIndex indexes Rows directly when the code, postal code and address are
    ''' read.
    ''' </summary>
    Private dsCity As New DataSet

    '帳票印刷用のプロセスハンドル
    Private hPrintProc As Process
    ''' <summary>
    ''' Read from the registry in Load and joined to the info file name with no separator added, so
    ''' its value decides where YJPrtInfo.txt is written.
    ''' </summary>
    Private TempPath As String = ""

    Private dsOtherJigyo As New DataSet                     '別事業者一覧用データセット
    Private SvcSyuruiList As String = ""            'サービス種類リスト'

    ' ComEvent array.
    Private ComEvent(3) As ClassComEvent

    ''' <summary>
    ''' Main database helper; its connection is opened and closed around each list or output
    ''' operation rather than held open.
    ''' </summary>
    Private ComDB As New IxtaTix.ClassComDB
    ''' <summary>
    ''' Service code master helper, used only in ShowList for the M902_ShikyuCDList lookup and
    ''' opened alongside ComDB there.
    ''' </summary>
    Private ComSvcDB As New IxtaTix.ClassComDB

    Private Sub FormKeiyaku_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If dsCity IsNot Nothing Then
            dsCity.Dispose()
            dsCity = Nothing
        End If

        ComDB = Nothing
        ComSvcDB = Nothing

        ' ComEvent release.
        Dim i As Integer
        ' Clears every slot of the four-element ComEvent array filled in Load.
        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = Nothing
        Next
    End Sub
    ''' <summary>
    ''' Closing is cancelled whenever ReportProcCheck reports False for the current report process
    ''' handle.
    ''' </summary>
    Private Sub FormKeiyaku_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim ClassComProc As New DordaVo.ClassComProc()

        ''--- 帳票出力中の場合は終了できない様にする
        If ClassComProc.ReportProcCheck(hPrintProc) = False Then
            ClassComProc = Nothing
            e.Cancel = True
            Exit Sub
        End If
        ClassComProc = Nothing
    End Sub
    ''--- フォーム初期設定
    Private Sub FormKeiyaku_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' ChrW(12288) is the full-width ideographic space, used here and in the name columns as a
        ' separator.
        Text = "ゆう！ケア／支援費・請求" & ChrW(12288) & Me.Text

        ' Class 初期化.
        For i = 0 To ComEvent.Length - 1
            ' ComEvent(3) declares four elements (indices 0 to 3), and each one is bound to one
            ' input control below.
            ComEvent(i) = New ClassComEvent
        Next

        ComEvent(0).BindControl(ComboCityMei, Color.SandyBrown)
        ComEvent(1).BindControl(GcDateHoukokuBi, Color.SandyBrown)
        ComEvent(2).BindControl(RadioMiSakusei, Color.LightCoral)
        ComEvent(3).BindControl(RadioAllKeiyaku, Color.LightCoral)

        ' Both helpers must be initialised here before ShowList or MakeKeiyakuHokokuData call
        ' OpenConnection on them.
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "") 'DB初期値設定（ローカルデータベース）をセット
        ComSvcDB.DBInitSet(ClassComDB.YJDBName.dbSvcCD, "", "", "") 'DB初期値設定（介護報酬マスタ）をセット

        ''--- リストフォーム共通の情報
        Dim ClassComReg As New DordaVo.ClassComReg()
        TempPath = ClassComReg.ReadRegValue("COMMON", "TempPath")
        ClassComReg = Nothing

        ''--- 事業所情報
        Dim SelJgInfo As New DordaVo.ClassComSelJgInfo()
        ' If the provider cannot be obtained, the form closes before any list can be built;
        ' LabelJigyoCD later filters both the list query and GetTeikyouRyou.
        If SelJgInfo.InputJgInfo = False Then
            Me.Close()
            SelJgInfo = Nothing
            Exit Sub
        End If
        LabelJigyoCD.Text = SelJgInfo.JgyNo
        LabelJigyoMei.Text = SelJgInfo.JgyMei

        SelJgInfo = Nothing

        ''--- 市町村マスタ
        Dim ClassComData As New IxtaTix.ClassComData()
        ' A failed master read also closes the form, so the code below can assume dsCity.Tables(0)
        ' exists.
        If ClassComData.CityMasterRead(dsCity, "City") = False Then
            Me.Close()
            ClassComData = Nothing
            Exit Sub
        End If
        ClassComData = Nothing

        For i = 0 To dsCity.Tables(0).Rows.Count - 1
            ComboCityMei.Items.Add(dsCity.Tables(0).Rows(i)("SMeiKanji"))
        Next
        ' Setting index 0 raises SelectedIndexChanged, which fills LabelCityCD and disables the
        ' toolbar; an empty municipality table would make this assignment throw.
        ComboCityMei.SelectedIndex = 0

        Me.GcDateHoukokuBi.Value = Now

        ''--- フォーム部品 初期設定
        ''---一覧

        Me.FGridList.Rows.Count = 1

        '----契約種類
        Dim ComboSyubetu As New System.Collections.Specialized.ListDictionary
        ' Keys 1 to 4 are the Riyuu codes stored in column 8; the grid shows the label while the
        ' cell keeps the number, which MakeKeiyakuHokokuData reads back as Status.
        ComboSyubetu.Add(1, "新規契約")
        ComboSyubetu.Add(2, "変更(終了)")
        ComboSyubetu.Add(3, "変更(開始)")
        ComboSyubetu.Add(4, "契約終了")
        FGridList.Cols(8).DataMap = ComboSyubetu
        FGridList.Cols(8).TextAlign = C1.Win.C1FlexGrid.TextAlignEnum.CenterCenter

        ''--- フォームサイズ初期化
        Dim ClassComProc As New DordaVo.ClassComProc()
        ClassComProc.FormSizeInitialize(Me)
        ClassComProc = Nothing
    End Sub
    Private Sub ComboCityMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCityMei.SelectedIndexChanged
        ' Changing the municipality invalidates the current list, so the print and select buttons
        ' stay disabled until ShowList finds rows again.
        LabelCityCD.Text = dsCity.Tables(0).Rows(ComboCityMei.SelectedIndex)("ShicyousonCD")

        Call ToolButtonEnabled(False)
    End Sub
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ShowList()
    End Sub
    ''' <summary>
    ''' Shared by Preview and Print; the sender decides only the first line of the info file.
    ''' </summary>
    Private Sub TButtonPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click
        ''--- 帳票出力中かチェック
        Dim ClassComProc As New DordaVo.ClassComProc()
        If ClassComProc.ReportProcCheck(hPrintProc) = False Then Exit Sub

        ''--- 入力チェック
        If GcDateHoukokuBi.Value.ToString = "" Then
            MsgBox("報告年月日を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        ' The report date is passed on as yyyyMMdd text.
        Dim strHoukokuBi As String = Format(GcDateHoukokuBi.Value, "yyyyMMdd")

        Me.Enabled = True
        ' The work table is rebuilt and CSV times are stamped before printing; ShowList(False)
        ' then refreshes quietly, so in unexported mode the rows just stamped drop out of the
        ' list.
        If MakeKeiyakuHokokuData() = False Then Exit Sub

        ShowList(False)

        ''--- 印刷処理
        Dim strPrintFileName, strPrintData As String

        ''----- 印刷情報ファイル作成
        strPrintData = ""

        ''------- プレビューフラグ
        If sender Is TButtonPreview Then
            ' The info file has five lines in this order: preview flag (True/False), report date,
            ' municipality name with 長 appended, postal code and address.
            strPrintData = "True" & vbCrLf
        Else
            strPrintData = "False" & vbCrLf
        End If
        ''------- 報告年月日
        strPrintData = strPrintData & strHoukokuBi & vbCrLf

        ''------- 市町村名
        strPrintData = strPrintData & ComboCityMei.Text & "長" & vbCrLf

        ''------- 郵便番号
        strPrintData = strPrintData & dsCity.Tables(0).Rows(ComboCityMei.SelectedIndex)("PostCD") & vbCrLf

        ''------- 市町村住所
        strPrintData = strPrintData & dsCity.Tables(0).Rows(ComboCityMei.SelectedIndex)("Address") & vbCrLf

        strPrintFileName = TempPath & "YJPrtInfo.txt"

        Try
            ' Overwrites any earlier file (append False) in the system default encoding; on
            ' failure nothing is printed, although the work table and CSV times were already
            ' updated.
            My.Computer.FileSystem.WriteAllText(strPrintFileName, strPrintData, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ClassComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Exit Sub
        End Try

        ''----- 帳票印刷プロセス起動
        hPrintProc = ClassComProc.ProcessStart("YJkykr01", My.Application.Info.AssemblyName)

        ClassComProc = Nothing
        Me.Enabled = True
    End Sub
    Private Sub TButtonAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        Dim crg1 As C1.Win.C1FlexGrid.CellRange
        ' Column 0 is the tick column; the range starts at row 1 so the header row is left alone.
        crg1 = FGridList.GetCellRange(1, 0, FGridList.Rows.Count - 1, 0)

        If sender Is Me.TButtonAllSelect Then
            crg1.Data = True
        Else
            crg1.Data = False
        End If
    End Sub
    Private Sub TButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub
    ''=========================================================================================
    ''機能：ToolBarボタン Enabledプロパティを制御する
    ''引数：Enabledプロパティのセットする値
    ''戻値：なし
    ''備考：
    ''=========================================================================================
    Private Sub ToolButtonEnabled(ByVal Status As Boolean)
        ' Print, preview and both select buttons are switched together; ShowList enables them only
        ' when at least one row was listed.
        TButtonPreview.Enabled = Status
        TButtonPrint.Enabled = Status
        TButtonAllSelect.Enabled = Status
        TButtonAllCancel.Enabled = Status
    End Sub
    ''=========================================================================================
    ''機能：開始提供終了報告書一覧を表示する
    ''引数：MessageShow     True : 対象者がいない場合はメッセージを表示する
    ''                      False: メッセージを表示しない
    ''戻値：なし
    ''備考：
    ''=========================================================================================
    Private Sub ShowList(Optional ByVal MessageShow As Boolean = True)
        ' Rebuilds the grid from scratch. Row 0 is the header, so the Nth record read lands in
        ' grid row N.
        Dim strCity, strJigyo, strSQL As String
        Dim ClassComProc As DordaVo.ClassComProc
        Dim DBSqlRs As OleDb.OleDbDataReader

        strCity = LabelCityCD.Text
        strJigyo = LabelJigyoCD.Text

        Me.FGridList.Rows.Count = 1

        Call ToolButtonEnabled(False)

        Dim ClassComSQL As New IxtaTix.ClassComSQL()

        '''' select SQL作成
        Dim SelectFldList As String
        ' Starts with a comma because it is appended right after the KykType literal in both
        ' branch queries.
        SelectFldList = ", KeiyakuID, ShikyuuKanriID, JgyNo"
        SelectFldList = SelectFldList & ", SvcSyuruiCD, SvcNx1CD"
        SelectFldList = SelectFldList & ", JgyKinyuuranNo, YobiranFlg, KeiyakuRyou"
        Dim T026_Start_SQL As String
        ' Each contract appears twice: KykType 0 uses FromDay, the start reason and KaishiCSVTime,
        ' and KykType 1 uses ToDay, the end reason and SyuuryouCSVTime, under common aliases so
        ' the two can be unioned.
        T026_Start_SQL = "SELECT 0 AS KykType" & SelectFldList
        T026_Start_SQL = T026_Start_SQL & ", FromDay AS KeiyakuBi"
        T026_Start_SQL = T026_Start_SQL & ", KeiyakuRiyuu AS Riyuu"
        T026_Start_SQL = T026_Start_SQL & ", KaishiCSVTime AS CSVTime"
        T026_Start_SQL = T026_Start_SQL & " FROM T026_Keiyaku"

        Dim T026_End_SQL As String
        T026_End_SQL = "SELECT 1 AS KykType" & SelectFldList
        T026_End_SQL = T026_End_SQL & ", ToDay AS KeiyakuBi"
        T026_End_SQL = T026_End_SQL & ", SyuuryouRiyuu AS Riyuu"
        T026_End_SQL = T026_End_SQL & ", SyuuryouCSVTime AS CSVTime"
        T026_End_SQL = T026_End_SQL & " FROM T026_Keiyaku"

        Dim T026UnionSQL As String
        T026UnionSQL = "SELECT *"
        T026UnionSQL = T026UnionSQL & " FROM (" & T026_Start_SQL & ") AS T026_Start"
        ' UNION rather than UNION ALL, so identical rows from the two branches collapse into one.
        T026UnionSQL = T026UnionSQL & " UNION SELECT *"
        T026UnionSQL = T026UnionSQL & " FROM (" & T026_End_SQL & ") AS T026_End"

        Dim T026_SQLWhere As String
        ' All-contracts mode keeps dates from the first of the month two years back (yyyyMM01);
        ' the other mode keeps only sides whose CSV time was never stamped.
        If Me.RadioAllKeiyaku.Checked = True Then
            T026_SQLWhere = " AND T026.KeiyakuBi >= " & Format(DateAdd(DateInterval.Year, -2, Now), "yyyyMM01")
        Else
            T026_SQLWhere = " AND T026.CSVTime Is NULL"
        End If

        strSQL = "SELECT T026.KeiyakuID"
        strSQL = strSQL & ", T026.ShikyuuKanriID"
        strSQL = strSQL & ", T024.JkyNo"
        strSQL = strSQL & ", T022.JkySei"
        strSQL = strSQL & ", T022.JkyNa"
        strSQL = strSQL & ", T022.JkySex"
        strSQL = strSQL & ", T022.JidouFlg"
        strSQL = strSQL & ", T022.JidouSei"
        strSQL = strSQL & ", T022.JidouNa"
        strSQL = strSQL & ", T022.JidouSex"
        strSQL = strSQL & ", T026.SvcSyuruiCD"
        strSQL = strSQL & ", T026.SvcNx1CD"
        strSQL = strSQL & ", T026.KeiyakuBi"
        strSQL = strSQL & ", T026.Riyuu"
        strSQL = strSQL & ", T026.CSVTime"
        strSQL = strSQL & ", T026.JgyKinyuuranNo"
        strSQL = strSQL & ", T026.YobiranFlg"
        strSQL = strSQL & ", T026.KeiyakuRyou"

        ' Each join sits in its own parentheses, the nesting that chained INNER JOINs need in
        ' Access-style SQL.
        strSQL = strSQL & " FROM (((((" & T026UnionSQL & ") AS T026"
        ' Joining back on FromDayMax = FromDay keeps only the T024 row whose FromDay equals the
        ' subquery's FromDayMax; T022 is narrowed the same way.
        strSQL = strSQL & " INNER JOIN (" & ClassComSQL.T024NewSQL("") & ") AS T024New"
        strSQL = strSQL & " ON T026.ShikyuuKanriID = T024New.ShikyuuKanriID)"
        strSQL = strSQL & " INNER JOIN T024_Shikyuu AS T024"
        strSQL = strSQL & " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID"
        strSQL = strSQL & " AND T024New.FromDayMax = T024.FromDay)"
        strSQL = strSQL & " INNER JOIN (" & ClassComSQL.T022NewSQL("") & ") AS T022New"
        strSQL = strSQL & " ON T024.JkyID = T022New.JkyID)"
        strSQL = strSQL & " INNER JOIN T022_JkyBase AS T022"
        strSQL = strSQL & " ON T022New.JkyID = T022.JkyID"
        strSQL = strSQL & " AND T022New.FromDayMax = T022.FromDay)"

        strSQL = strSQL & " WHERE T024.ShicyousonCD = '" & Replace(strCity, "'", "''") & "'"
        strSQL = strSQL & " AND T026.JgyNo = '" & Replace(strJigyo, "'", "''") & "'"
        ' Sides dated 99999999 are excluded, as are service types 24, 51 and 52.
        strSQL = strSQL & " AND T026.KeiyakuBi <> 99999999"
        strSQL = strSQL & " AND T026.SvcSyuruiCD Not In ('24','51','52')"
        strSQL = strSQL & T026_SQLWhere
        ' Sorts by recipient, then service, then date, with KykType last so a start sorts before
        ' an end on the same date.
        strSQL = strSQL & " ORDER BY T022.JkySeiKana, T022.JkyNaKana"
        strSQL = strSQL & ", T022.JidouSei, T022.JidouNa, T024.JkyNo"
        strSQL = strSQL & ", T026.SvcSyuruiCD, T026.SvcNx1CD"
        strSQL = strSQL & ", T026.KeiyakuBi, T026.KykType"

        ClassComSQL = Nothing

        ' Both connections must be open before reading; if the second or the reader fails,
        ' whatever was opened is closed again before leaving.
        If ComDB.OpenConnection() = False Then Exit Sub
        If ComSvcDB.OpenConnection() = False Then
            ComDB.CloseConnection()
            Exit Sub
        End If

        DBSqlRs = Nothing
        If ComDB.OpenReader(DBSqlRs, strSQL) = False Then
            ComDB.CloseConnection()
            ComSvcDB.CloseConnection()
            Exit Sub
        End If

        ClassComProc = New DordaVo.ClassComProc()
        Dim DBSqlRs2 As OleDb.OleDbDataReader = Nothing
        Dim keiyakuCnt As Integer = 0
        Me.FGridList.BeginUpdate()
        Do While DBSqlRs.Read()
            Me.FGridList.Rows.Add()
            keiyakuCnt = keiyakuCnt + 1
            ' KeiyakuID is kept in the row UserData, which MakeKeiyakuHokokuData uses in its
            ' UPDATE WHERE clause.
            Me.FGridList.Rows(keiyakuCnt).UserData = DBSqlRs("KeiyakuID")

            Me.FGridList(keiyakuCnt, 0) = False
            Me.FGridList(keiyakuCnt, 1) = DBSqlRs("ShikyuuKanriID")

            Me.FGridList(keiyakuCnt, 2) = DBSqlRs("JkyNo")
            Me.FGridList(keiyakuCnt, 3) = DBSqlRs("JkySei") & ChrW(12288) & DBSqlRs("JkyNa")
            ' Sex 0 gives "M" and anything else gives "W". When JidouFlg is 1, the child's name
            ' fills column 4 and the child's sex replaces the recipient's.
            Dim strSex As String = IIf(DBSqlRs("JkySex") = 0, "M", "W")

            If DBSqlRs("JidouFlg") = 1 Then
                Me.FGridList(keiyakuCnt, 4) = DBSqlRs("JidouSei") & ChrW(12288) & DBSqlRs("JidouNa")
                strSex = IIf(DBSqlRs("JidouSex") = 0, "M", "W")
            End If

            '提供単位数
            '----- SELECT 文作成
            strSQL = "SELECT SvcSyuruiMei,SvcNx1Mei,SKTani FROM M902_ShikyuCDList"
            ' Finds the master entry whose FromDay..ToDay range contains the contract date; with
            ' the newest FromDay first, only the first row is read.
            strSQL = strSQL & " WHERE SvcSyuruiCD = '" & Replace(Convert.ToString(DBSqlRs("SvcSyuruiCD")), "'", "''") & "'"
            strSQL = strSQL & " AND SvcNx1CD = '" & Replace(Convert.ToString(DBSqlRs("SvcNx1CD")), "'", "''") & "'"
            strSQL = strSQL & " AND FromDay <= " & DBSqlRs("KeiyakuBi").ToString
            strSQL = strSQL & " AND ToDay >= " & DBSqlRs("KeiyakuBi").ToString
            strSQL = strSQL & " ORDER BY FromDay DESC"

            ' If the lookup fails or finds nothing, columns 5, 6 and 13 stay empty, and an empty
            ' column 13 is later inserted as NULL.
            If ComSvcDB.OpenReader(DBSqlRs2, strSQL) Then
                If DBSqlRs2.Read Then
                    Me.FGridList(keiyakuCnt, 5) = DBSqlRs2("SvcSyuruiMei")
                    Me.FGridList(keiyakuCnt, 6) = DBSqlRs2("SvcNx1Mei")
                    ' For the listed service types the unit count is 0, except type 33 with detail
                    ' 08, which takes SKTani; all other types take SKTani.
                    Select Case DBSqlRs("SvcSyuruiCD")
                        Case "31" To "34", "81", "83", "85", "91", "93", "95"
                            '居宅支援・介護保険
                            Me.FGridList(keiyakuCnt, 13) = 0
                            If DBSqlRs.Item("SvcSyuruiCD") = "33" And DBSqlRs.Item("SvcNx1CD") = "08" Then
                                Me.FGridList(keiyakuCnt, 13) = DBSqlRs2("SKTani")
                            Else
                                Me.FGridList(keiyakuCnt, 13) = 0
                            End If
                        Case Else
                            Me.FGridList(keiyakuCnt, 13) = DBSqlRs2("SKTani")
                    End Select
                End If
                DBSqlRs2.Close()
                DBSqlRs2 = Nothing
            End If
            ' Columns 5 to 7 show names and a formatted date, while their UserData keeps the raw
            ' codes and the yyyyMMdd integer that MakeKeiyakuHokokuData reads back.
            Me.FGridList.SetUserData(keiyakuCnt, 5, DBSqlRs("SvcSyuruiCD"))
            Me.FGridList.SetUserData(keiyakuCnt, 6, DBSqlRs("SvcNx1CD"))
            Me.FGridList(keiyakuCnt, 7) = ClassComProc.LongDateToString(CInt(DBSqlRs("KeiyakuBi")), DordaVo.ClassComProc.DateFormat.Slash, True, False)
            Me.FGridList.SetUserData(keiyakuCnt, 7, DBSqlRs("KeiyakuBi"))
            FGridList(keiyakuCnt, 8) = DBSqlRs("Riyuu")

            ' An empty CSV time shows blank; otherwise its date part is turned into a yyyyMMdd
            ' integer and formatted with slashes.
            If DBSqlRs("CSVTime").ToString = "" Then
                Me.FGridList(keiyakuCnt, 9) = ""
            Else
                Me.FGridList(keiyakuCnt, 9) = ClassComProc.LongDateToString(CInt(Format(DBSqlRs("CSVTime"), "yyyyMMdd")), DordaVo.ClassComProc.DateFormat.Slash, True, False)
            End If
            Me.FGridList(keiyakuCnt, 10) = DBSqlRs("JgyKinyuuranNo")
            Me.FGridList(keiyakuCnt, 11) = DBSqlRs("YobiranFlg")
            Me.FGridList(keiyakuCnt, 12) = DBSqlRs("KeiyakuRyou")

            ' Reasons 2 and 4 give an "End" style and all others "Start", so the style names used
            ' are StartM, StartW, EndM and EndW, which must exist in FGridList.Styles.
            Select Case DBSqlRs("Riyuu")
                Case 2, 4
                    strSex = "End" + strSex
                Case Else
                    strSex = "Start" + strSex
            End Select

            Me.FGridList.Rows(keiyakuCnt).Style = Me.FGridList.Styles(strSex)
        Loop

        Me.FGridList.EndUpdate()

        DBSqlRs.Close()
        DBSqlRs = Nothing

        ComDB.CloseConnection()
        ComSvcDB.CloseConnection()

        ClassComProc = Nothing

        ' With no rows, the buttons stay disabled and the message appears only when MessageShow is
        ' True.
        If keiyakuCnt = 0 Then
            If MessageShow Then
                MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End If
        Else
            Call ToolButtonEnabled(True)
        End If

    End Sub
    ''=========================================================================================
    ''機能:契約報告書出力データを作成する
    ''引数:
    ''戻値:作成した場合:True 作成しなかった場合:False
    ''========================================================================================= 
    Private Function MakeKeiyakuHokokuData() As Boolean
        ' Returns True only when the work table was cleared and every ticked row was inserted and
        ' stamped; a False return stops the print handler.
        Dim ClassComProc As DordaVo.ClassComProc
        Dim checkSelectIndex As Integer

        Dim ShikyuuKanriID As String
        Dim SvcSyuruiCD As String
        Dim SvcNx1CD As String
        Dim SyuryoBi As Integer
        Dim Status As Byte

        Dim illTa As Decimal
        Dim strSQL As String
        Dim res As Boolean = False

        '選択されている行を検索
        checkSelectIndex = 0

        ' Finds the first ticked row, both to reject an empty selection and as the start of the
        ' output loop.
        For i As Integer = 1 To FGridList.Rows.Count - 1
            If Me.FGridList(i, 0) = True Then
                checkSelectIndex = i
                Exit For
            End If
        Next

        If checkSelectIndex = 0 Then
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        ClassComProc = New DordaVo.ClassComProc()
        If ComDB.OpenConnection() = False Then Return False

        strSQL = "DELETE FROM WK401_KYM"
        ' If the DELETE fails, the empty branch leaves res False and control falls through to
        ' close the connection.
        If ComDB.ExecuteSQL(strSQL, False) = False Then
        Else
            '対象の行を取得
            For RowCnt As Integer = checkSelectIndex To FGridList.Rows.Count - 1
                If Me.FGridList(RowCnt, 0) = True Then  '選択された要素の場合
                    ShikyuuKanriID = Me.FGridList(RowCnt, 1).ToString
                    SvcSyuruiCD = Me.FGridList.GetUserData(RowCnt, 5).ToString
                    SvcNx1CD = Me.FGridList.GetUserData(RowCnt, 6).ToString
                    SyuryoBi = Me.FGridList.GetUserData(RowCnt, 7)
                    Status = Me.FGridList(RowCnt, 8)
                    ' A provided amount is computed only for end-side rows (Status 2 or 4). The
                    ' detail key is the first character of SvcNx1CD (for example "12" gives "1"),
                    ' but type 33 detail 08 is passed "8", since its first character would be "0".
                    If Status = 2 Or Status = 4 Then
                        If SvcSyuruiCD = "33" And SvcNx1CD = "08" Then
                            illTa = GetTeikyouRyou(ShikyuuKanriID, SyuryoBi, SvcSyuruiCD, "8")
                        Else
                            illTa = GetTeikyouRyou(ShikyuuKanriID, SyuryoBi, SvcSyuruiCD, Mid(SvcNx1CD, 1, 1))
                        End If
                    Else
                        illTa = 0
                    End If


                    strSQL = "INSERT INTO WK401_KYM"
                    strSQL = strSQL & " (ShikyuuKanriID, JkyNo, JkyMei, JidouMei"
                    strSQL = strSQL & ", JgyKinyuuranNo, YobiranFlg"
                    strSQL = strSQL & ", SvcSyuruiCD, SvcSyuruiMei"
                    strSQL = strSQL & ", SvcNx1CD, SvcNx1Mei"
                    strSQL = strSQL & ", KeiyakuBi, Riyuu"
                    strSQL = strSQL & ", KeiyakuRyou, ShikyuTani, TeikyouRyou"
                    strSQL = strSQL & " ) VALUES ("
                    ' ShikyuuKanriID and the two numeric columns are inserted unquoted; text
                    ' columns have single quotes doubled.
                    strSQL = strSQL & ShikyuuKanriID
                    strSQL = strSQL & ", '" & Replace(Convert.ToString(Me.FGridList(RowCnt, 2)), "'", "''") & "'"
                    strSQL = strSQL & ", '" & Replace(Convert.ToString(Me.FGridList(RowCnt, 3)), "'", "''") & "'"
                    strSQL = strSQL & ", " & ClassComProc.SQLEditBlankToNULL(ClassComProc.NothingToBlank(Me.FGridList(RowCnt, 4)))
                    strSQL = strSQL & ", " & Me.FGridList(RowCnt, 10).ToString
                    strSQL = strSQL & ", " & Me.FGridList(RowCnt, 11).ToString
                    strSQL = strSQL & ", '" & Replace(SvcSyuruiCD, "'", "''") & "'"
                    strSQL = strSQL & ", " & ClassComProc.SQLEditBlankToNULL(ClassComProc.NothingToBlank(Me.FGridList(RowCnt, 5)))
                    strSQL = strSQL & ", '" & Replace(SvcNx1CD, "'", "''") & "'"
                    strSQL = strSQL & ", " & ClassComProc.SQLEditBlankToNULL(ClassComProc.NothingToBlank(Me.FGridList(RowCnt, 6)))
                    strSQL = strSQL & ", " & CStr(SyuryoBi)
                    strSQL = strSQL & ", " & CStr(Status)
                    strSQL = strSQL & ", " & Me.FGridList(RowCnt, 12).ToString
                    ' An unset unit cell becomes NULL; otherwise its value is written as text.
                    strSQL = strSQL & ", " & IIf(Me.FGridList(RowCnt, 13) Is Nothing, "NULL", Convert.ToString(Me.FGridList(RowCnt, 13)))
                    strSQL = strSQL & ", " & CStr(illTa)
                    strSQL = strSQL & ")"
                    ' A failure jumps to EndProc with res still False; statements already run for
                    ' earlier rows are not undone here.
                    If ComDB.ExecuteSQL(strSQL, False) = False Then GoTo EndProc

                    'CSV出力日
                    strSQL = "UPDATE T026_Keiyaku"
                    ' Start-side rows (1, 3) stamp KaishiCSVTime and end-side rows stamp
                    ' SyuuryouCSVTime, which is what removes them from the unexported list filter.
                    If Status = 1 Or Status = 3 Then
                        strSQL = strSQL & " SET KaishiCSVTime = NOW"
                    Else
                        strSQL = strSQL & " SET SyuuryouCSVTime = NOW"
                    End If
                    strSQL = strSQL & " WHERE KeiyakuID = " & Me.FGridList.Rows(RowCnt).UserData.ToString
                    If ComDB.ExecuteSQL(strSQL, False) = False Then GoTo EndProc

                End If
            Next

            res = True
        End If

' Reached both after normal completion and by GoTo on failure, so the connection is always closed
' before returning.
EndProc:
        ComDB.CloseConnection()

        ClassComProc = Nothing

        MakeKeiyakuHokokuData = res

    End Function
    ''' <summary>
    ''' Sums JisshiJikan × Suuryou over T032_KoSvc rows with RecordKbn 0 for this recipient,
    ''' provider and service, dated from the first of SyuryoBi's month up to SyuryoBi. For type 11
    ''' with key "5", it counts those rows instead.
    ''' </summary>
    Private Function GetTeikyouRyou(ByVal strShikyuID As String, ByVal SyuryoBi As Integer, ByVal SvcSyuruiCD As String, ByVal SvcNx1ACD As String) As Decimal
        Dim res As Object
        Dim illTeikyouRyou As Decimal

        illTeikyouRyou = 0
        Dim strSVCKOU As String
        strSVCKOU = "SELECT "
        If SvcSyuruiCD = "11" And SvcNx1ACD = "5" Then
            strSVCKOU = strSVCKOU & "Count(*) AS SvcCnt"
        Else
            strSVCKOU = strSVCKOU & "Sum(JisshiJikan * Suuryou) AS JisshiJikanSum"
        End If
        strSVCKOU = strSVCKOU & " FROM T032_KoSvc"
        strSVCKOU = strSVCKOU & " WHERE RecordKbn = 0"
        strSVCKOU = strSVCKOU & " AND ShikyuuKanriID = " & strShikyuID
        strSVCKOU = strSVCKOU & " AND JgyNo = '" & Replace(LabelJigyoCD.Text, "'", "''") & "'"
        strSVCKOU = strSVCKOU & " AND SvcSyuruiCD = '" & Replace(SvcSyuruiCD, "'", "''") & "'"
        strSVCKOU = strSVCKOU & " AND SvcNx1ACD = '" & Replace(SvcNx1ACD, "'", "''") & "'"
        ' Integer division drops the day, so a value 12345678 gives 123456, then 12345601 as the
        ' lower bound.
        strSVCKOU = strSVCKOU & " AND SvcDay >= " & SyuryoBi \ 100 & "01"
        strSVCKOU = strSVCKOU & " AND SvcDay <= " & SyuryoBi

        res = New Object
        ' A failed query, Nothing or DBNull (such as Sum over no rows) leaves the result at 0.
        If ComDB.GetScalar(strSVCKOU, res, False) Then
            If Not res Is Nothing AndAlso Not IsDBNull(res) Then
                illTeikyouRyou = CDec(res)
            End If
        End If

        Return illTeikyouRyou
    End Function
End Class
