' Lets the user pick a provider service and a month, lists the recipients who have a contract for
' that service in that month, and starts the follow-up work for the chosen rows. FormSelect_Load
' opens both databases, fills the service combo from the first query and calls ShowList. ShowList
' rebuilds the grid and turns the three action buttons on only when it finds at least one row.
' Changing the service or the month turns those buttons off again until the list is shown again,
' so input, standard-service expansion and the print request always work on a list that matches
' the current selection. ServiceInput and ServiceTenkai pass the current selection to other code
' through shared variables such as strSelJgSvcID, strCurMonth and strCurShikyuID, and they set
' these before they open a dialog or call ModuleSvcTenkai.
Imports System.IO
Imports System.Text
Imports JaldeTro
Imports IxtaTix
Imports DordaVo
Imports YJComWait

Public Class FormSelect
    '--------------------------------------------------------------------------------
    '   クラス変数定義
    '--------------------------------------------------------------------------------
    Dim dsSvcJigyo As New DataSet       'サービス内容一覧データセット
    ''' <summary>
    ''' Kept between clicks so that ReportProcCheck can inspect the process started by the previous
    ''' print request before a new one is started.
    ''' </summary>
    Dim hPrintProc As Process = Nothing     '提供票作成処理プロセスハンドル

    ''' <summary>
    ''' Index 0 is bound to the service combo and index 1 to the month picker in FormSelect_Load.
    ''' Both are cleared again when the form closes.
    ''' </summary>
    Dim ComEvent(1) As ClassComEvent

    '--------------------------------------------------------------------------------
    '   フォームがクローズされた
    '--------------------------------------------------------------------------------
    Private Sub FormSelect_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        'データセットが生成されていれば破棄
        If dsJyokyo IsNot Nothing Then
            ' dsJyokyo is only created on the Kyojyu path of FormSelect_Load, so the null check is
            ' needed for other service types.
            dsJyokyo.Dispose()
            dsJyokyo = Nothing
        End If
        If dsSvcJigyo IsNot Nothing Then
            dsSvcJigyo.Dispose()
            dsSvcJigyo = Nothing
        End If

        'データベースクローズ
        ComDB = Nothing
        ' Both connection objects are shared with other code, so clearing them here ends their use
        ' once the selection screen closes.
        ComSvcDB = Nothing

        'イベント定義破棄
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
    End Sub

    '--------------------------------------------------------------------------------
    '   フォームロード時処理
    '--------------------------------------------------------------------------------
    Private Sub FormSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The steps below run in order. The databases must be open before the service query, and
        ' the combo must have a selection before ShowList reads LabelJigyoCD.Tag.
        Dim SQLText As String

        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        'イベント定義
        ComEvent(0) = New ClassComEvent
        ComEvent(1) = New ClassComEvent

        'コントロールの使用色定義
        ComEvent(0).BindControl(ComboSvcJigyoMei, Color.SandyBrown)
        ComEvent(1).BindControl(GcDateSvcMonth, Color.SandyBrown)

        'データベースオープン処理
        ComDB = New ClassComDB
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")

        ComSvcDB = New ClassComDB
        ComSvcDB.DBInitSet(ClassComDB.YJDBName.dbSvcCD, "", "", "")

        Dim ComSQL As New ClassComSQL

        'サービス一覧読込み
        SQLText = "SELECT T003.JgySvcKanriID, T003.JgyNo, T003.SvcJgyMei"
        SQLText = SQLText & ", T003.SvcSyuruiCD, T003.SvcSyuruiMei"
        SQLText = SQLText & " FROM (T003_JgySvc AS T003"
        ' The inner join keeps, for each JgySvcKanriID, only the T003 row whose FromDay equals the
        ' FromDayMax returned by T003NewSQL.
        SQLText = SQLText & " INNER JOIN (" & ComSQL.T003NewSQL("") & ") AS T003New"
        SQLText = SQLText & " ON T003.JgySvcKanriID = T003New.JgySvcKanriID"
        SQLText = SQLText & " AND T003.FromDay = T003New.FromDayMax)"
        SQLText = SQLText & " INNER JOIN T902_SvcSyuruiList AS T902"
        SQLText = SQLText & " ON T003.SvcSyuruiCD = T902.SvcSyuruiCD"
        ' SvcType is concatenated as a number, so only services whose T902 type matches the
        ' running service type are listed.
        SQLText = SQLText & " WHERE T902.SvcType = " & SvcType
        ' The combo is filled in this order, and its item index is later used as a row index into
        ' this table, so the two must stay aligned.
        SQLText = SQLText & " ORDER BY T003.JgyNo, T003.SvcSyuruiCD, T003.JgySvcKanriID"
        ComSQL = Nothing

        ' When DataFill returns False the form closes at once. Nothing after this point runs,
        ' including ShowList.
        If ComDB.DataFill(dsSvcJigyo, SQLText, "SvcJigyo", False) = False Then
            Me.Close()
            Return
        End If

        '該当するデータが取得できなかった場合
        With dsSvcJigyo.Tables(0)
            ' An empty service list leaves the combo with nothing to select, so the form closes
            ' instead of continuing.
            If .Rows.Count = 0 Then
                MsgBox("事業者にサービスが登録されていません。" & vbCrLf &
                        "先に事業者のサービス情報を登録してください。", vbExclamation + vbOKOnly,
                        "ゆう！ケア")
                Me.Close()
                Return
            End If
        End With

        '事業者選択コンボボックス編集
        For i As Integer = 0 To dsSvcJigyo.Tables(0).Rows.Count - 1
            With dsSvcJigyo.Tables(0).Rows(i)
                ' Each item reads "SvcSyuruiCD:SvcJgyMei". Later code takes Mid(text, 1, 2) as the
                ' type code and Mid(text, 4) as the name, so for "11:abc" that gives "11" and
                ' "abc"; this depends on the code being two characters long. Setting SelectedIndex
                ' to 0 after this loop raises SelectedIndexChanged, which fills the labels and the
                ' Tag.
                ComboSvcJigyoMei.Items.Add(.Item("SvcSyuruiCD") & ":" & .Item("SvcJgyMei"))
            End With
        Next

        '第１項目に初期設定
        ComboSvcJigyoMei.SelectedIndex = 0

        ' The M904 status master is loaded only for the Kyojyu service type. If it is empty, the
        ' form closes just as it does when the service list is empty.
        If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
            '居宅支援サービスの場合
            'サービス提供状況マスター読込み
            SQLText = "SELECT * FROM M904_SvcJyoukyo"
            SQLText = SQLText & " ORDER BY JoukyouCD"
            dsJyokyo = New DataSet
            If ComSvcDB.DataFill(dsJyokyo, SQLText, "M904", False) = False Then
                Me.Close()
                Return
            End If
            '該当するデータが取得できなかった場合
            With dsJyokyo.Tables(0)
                If .Rows.Count = 0 Then
                    MsgBox("サービス提供状況の取得に失敗しました。", vbExclamation + vbOKOnly,
                            "ゆう！ケア")
                    Me.Close()
                    Return
                End If
            End With
        End If

        'サービス提供年月に現在の年月を初期設定
        GcDateSvcMonth.Value = Now

        '一覧クリア
        FGridList.Rows.Count = 1

        '行スタイルセットアップ
        Dim rsM As C1.Win.C1FlexGrid.CellStyle = FGridList.Styles.Add("M")
        ' ShowList picks one of these styles for each row by the letter in JkySex: "M" rows are
        ' drawn in black and "W" rows in red.
        rsM.ForeColor = Color.Black
        Dim rsW As C1.Win.C1FlexGrid.CellStyle = FGridList.Styles.Add("W")
        rsW.ForeColor = Color.Red

        '固定行の高さセット
        FGridList.Rows(0).Height = 30

        ' The selection check column and the expansion panel appear only for Kyojyu. For other
        ' types, column 0 is hidden, so no row can be checked by the user.
        If SvcType = ClassSvcInput.ServiceType.Kyojyu Then
            '居宅支援サービスの場合
            '上部のオプション
            PanelTenkai.Visible = True

            '居宅支援事業者の場合、選択列を表示
            FGridList.Cols(0).Visible = True
        Else
            PanelTenkai.Visible = False

            '選択チェック列を非表示
            FGridList.Cols(0).Visible = False
        End If

        ' Setting the month to Now earlier already went through ValueChanged, which turned the
        ' buttons off. Passing False suppresses the "no recipients" message at startup, and the
        ' buttons come back on only if rows are found.
        Call ShowList(False)

        Dim ComProc As New ClassComProc

        ' Runs last, after the grid and panel have their final visibility.
        ComProc.FormSizeInitialize(Me)

        ComProc = Nothing

    End Sub

    '--------------------------------------------------------------------------------
    '   事業者選択コンボボックスの項目が選択された
    '--------------------------------------------------------------------------------
    Private Sub ComboSvcJigyoMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSvcJigyoMei.SelectedIndexChanged

        ' The combo index doubles as a row index into dsSvcJigyo, and this works because the items
        ' were added in table order. LabelJigyoCD.Tag carries JgySvcKanriID, which ShowList,
        ' ServiceInput and ServiceTenkai all read.
        With dsSvcJigyo.Tables(0).Rows(ComboSvcJigyoMei.SelectedIndex)
            LabelJigyoCD.Text = .Item("JgyNo")
            LabelSvcSyuruiMei.Text = .Item("SvcSyuruiMei")
            '事業者サービスIDをTagにセット
            LabelJigyoCD.Tag = .Item("JgySvcKanriID")
        End With

        'ボタンの再活性判定
        Call ButtonEnabled(False)

    End Sub

    '--------------------------------------------------------------------------------
    '   サービス年月が変更された
    '--------------------------------------------------------------------------------
    Private Sub GcDateSvcMonth_ValueChanged(sender As Object, e As EventArgs) Handles GcDateSvcMonth.ValueChanged

        'ボタンの再活性判定
        Call ButtonEnabled(False)

        ' Any month before 2007/04 is pulled forward. For example, a value giving 20061215 is
        ' below 20070401, so it is replaced by 2007/04/01. Setting Value again raises this handler
        ' once more, but the new value passes the check, so it does not repeat.
        If GcDateSvcMonth.Value.ToString <> "" Then
            If CInt(Format(GcDateSvcMonth.Value, "yyyyMMdd")) < 20070401 Then
                GcDateSvcMonth.Value = "2007/04/01"
            End If
        End If

    End Sub

    '--------------------------------------------------------------------------------
    '   [表示]ボタンクリック時処理
    '--------------------------------------------------------------------------------
    Private Sub ButtonShow_Click(sender As Object, e As EventArgs) Handles ButtonShow.Click

        Call ShowList()

    End Sub

    '--------------------------------------------------------------------------------
    '   [標準サービス展開]ボタンクリック
    '--------------------------------------------------------------------------------
    Private Sub ButtonSvcTenkai_Click(sender As Object, e As EventArgs) Handles ButtonSvcTenkai.Click

        Call ServiceTenkai()

    End Sub

    '--------------------------------------------------------------------------------
    '   [提供票]ボタンクリック
    '--------------------------------------------------------------------------------
    Private Sub ButtonTeikyoPrint_Click(sender As Object, e As EventArgs) Handles ButtonTeikyoPrint.Click

        ' Writes the checked rows to a work file, writes a five-line instruction file, then starts
        ' a separate process that reads them. Every early Return here happens before the process
        ' is started.
        Dim ComProc As New ClassComProc
        Dim strTempPath As String
        Dim strPrtInfo As String

        ' When ReportProcCheck returns False, nothing is written and no new process is started.
        If ComProc.ReportProcCheck(hPrintProc) = False Then
            Return
        End If

        Dim ComRegFunc As New ClassComReg
        ' Both work files are placed in the folder read from the registry under COMMON/TempPath,
        ' joined with no separator, so the stored path must end in a separator.
        strTempPath = ComRegFunc.ReadRegValue("COMMON", "TempPath")
        ComRegFunc = Nothing

        'データ入力のためのワーク用ファイル作成
        Dim strFilePath As String = strTempPath & "YJJkySel.txt"
        Dim objFSW As TextWriter
        ' The work file is overwritten (append = False), so it holds only this request's rows.
        Try
            'Shift-JISで書き込む
            objFSW = My.Computer.FileSystem.OpenTextFileWriter(strFilePath, False, Encoding.Default)
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            '出力情報ファイルにエラーログを追加で書き込む
            My.Application.Log.WriteException(ex)
            Return
        End Try

        Dim OutCount As Integer = 0
        Dim OutItems(2) As String
        '一覧の件数分ループ
        Try
            ' Row 0 is the header, so the loop starts at 1. Each checked row becomes one line
            ' "ShikyuuKanriID,name,JkyNo", taken from grid columns 1, 2 and 10.
            For i As Integer = 1 To FGridList.Rows.Count - 1
                If FGridList(i, 0) = True Then
                    OutItems(0) = FGridList(i, 1)
                    OutItems(1) = FGridList(i, 2)
                    OutItems(2) = FGridList(i, 10)
                    objFSW.WriteLine(Join(OutItems, ","))
                    OutCount += 1
                End If
            Next
        Catch ex As Exception
            ' The writer is closed before returning so the file is not left open after a write
            ' failure.
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            objFSW.Close()
            Return
        End Try
        ' The file is closed before the count is checked. With no checked rows it still exists,
        ' but it is empty.
        objFSW.Close()
        '対象者が選択されていない場合
        If OutCount = 0 Then
            MsgBox("出力する受給者を選択してください。",
                    vbExclamation + vbOKOnly,
                    "ゆう！ケア")
            Return
        End If


        '--------------------------------------------------------
        '提供票データ作成指示
        strPrtInfo = ""

        '印刷データセットアップ
        strPrtInfo = strPrtInfo & "True" & vbCrLf

        '年月セット
        strPrtInfo = strPrtInfo & Format(GcDateSvcMonth.Value, "yyyyMM") & vbCrLf

        '事業者サービスIDセット
        strPrtInfo = strPrtInfo & Me.LabelJigyoCD.Tag & vbCrLf

        'サービス種類コードセット
        strPrtInfo = strPrtInfo & Mid(ComboSvcJigyoMei.Text, 1, 2) & vbCrLf

        '事業者名称セット
        strPrtInfo = strPrtInfo & Mid(ComboSvcJigyoMei.Text, 4) & vbCrLf

        '印刷情報ファイル名セットアップ
        Dim strPrtInfoPath As String = strTempPath & "YJPrtInfo.txt"

        ' The instruction text has five lines: "True", the month as yyyyMM, the JgySvcKanriID from
        ' the Tag, the two-character type code and the provider name after the colon.
        Try
            'Shift-JISで書き込む
            My.Computer.FileSystem.WriteAllText(strPrtInfoPath, strPrtInfo, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            '出力情報ファイルにエラーログを追加で書き込む
            My.Application.Log.WriteException(ex)
            Return
        End Try

        'サービス提供票個表作成
        hPrintProc = ComProc.ProcessStart("BelbeRen", My.Application.Info.AssemblyName)

        ' hPrintProc now holds the started process, and the next click passes it to
        ' ReportProcCheck.
        ComProc = Nothing
    End Sub

    '--------------------------------------------------------------------------------
    '   [すべて選択][クリア]ボタンクリック
    '--------------------------------------------------------------------------------
    Private Sub ButtonAllSelect_Click(sender As Object, e As EventArgs) Handles ButtonAllSelect.Click, ButtonAllCancel.Click
        Dim rWork As C1.Win.C1FlexGrid.CellRange

        ' A row count of 1 means only the header row is present, so there is no range to set.
        If FGridList.Rows.Count = 1 Then
            Return
        End If

        ' Column 0 of every data row is selected in one range, so a single assignment checks or
        ' clears them all.
        rWork = FGridList.GetCellRange(1, 0, FGridList.Rows.Count - 1, 0)
        ' Both buttons share this handler, and the sender decides whether the value is True or
        ' False.
        If sender Is ButtonAllSelect Then
            rWork.Data = True
        Else
            rWork.Data = False
        End If
    End Sub

    '--------------------------------------------------------------------------------
    '   一覧表ダブルクリック時
    '--------------------------------------------------------------------------------
    Private Sub FGridList_DoubleClick(sender As Object, e As EventArgs) Handles FGridList.DoubleClick
        'サービス入力画面を表示する
        If ButtonInput.Enabled = False Then
            ' ButtonInput is off whenever the service or month changed after the last display, so
            ' the grid rows may not match the current selection.
            MsgBox("事業者または年月が変更されています。" & vbCrLf &
                    "表示ボタンを押して、もう一度表示してください。",
                    vbOKOnly + vbInformation, "ゆう！ケア")
            Return
        End If

        Call ServiceInput()

    End Sub

    '--------------------------------------------------------------------------------
    '   [入力]ボタンクリック時処理
    '--------------------------------------------------------------------------------
    Private Sub ButtonInput_Click(sender As Object, e As EventArgs) Handles ButtonInput.Click

        Call ServiceInput()

    End Sub

    '--------------------------------------------------------------------------------
    '   [戻る]ボタンクリック時処理
    '--------------------------------------------------------------------------------
    Private Sub ButtonEnd_Click(sender As Object, e As EventArgs) Handles ButtonEnd.Click

        Me.Close()

    End Sub

    '--------------------------------------------------------------------------------
    '   [入力][標準サービス展開][提供票]ボタンの有効・無効をセットする
    '
    '   [引数]  Status - True：ボタンを有効 False：ボタンを無効
    '--------------------------------------------------------------------------------
    Private Sub ButtonEnabled(ByVal Status As Boolean)

        ' These three buttons are always switched together. Only ShowList turns them on, and only
        ' when it finds rows.
        ButtonInput.Enabled = Status
        ButtonSvcTenkai.Enabled = Status
        ButtonTeikyoPrint.Enabled = Status

    End Sub

    '--------------------------------------------------------------------------------
    '   受給者一覧取得処理
    '
    '   [引数]  MessageShow - True：メッセージを表示(省略可デフォルト値=True)
    '--------------------------------------------------------------------------------
    Private Sub ShowList(Optional ByVal MessageShow As Boolean = True)
        ' Rebuilds the grid from scratch for the selected service and month. The buttons stay off
        ' unless at least one row is read.
        Dim ComProc As ClassComProc
        Dim ComSQL As ClassComSQL
        Dim MyReader As OleDb.OleDbDataReader

        Dim BirthInteger As Integer
        Dim JkySex As String
        Dim WorkJigyoID As String       '事業者サービスID
        Dim WorkJigyoCD As String       '事業者番号
        Dim WorkSvcSyuCD As String      'サービス種類

        Dim strCurMonth As String       'サービス年月(選択項目)

        Dim SQLStrK As String
        Dim SQLStrS As String
        Dim SQLText As String
        Dim SQLWhere As String

        'サービス年月の選択がない場合
        If GcDateSvcMonth.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", vbExclamation + vbOKOnly,
                    "ゆう！ケア")
            Return
        End If

        ' The yyyyMM string is spliced into the SQL. Month M gives FromDay <= M & "31" and ToDay
        ' >= M & "01", so any period that overlaps any day of the month matches, even in months
        ' shorter than 31 days.
        strCurMonth = Format(GcDateSvcMonth.Value, "yyyyMM")

        '事業者サービスIDセット(Tagから)
        WorkJigyoID = LabelJigyoCD.Tag
        '事業者番号セット
        WorkJigyoCD = LabelJigyoCD.Text
        'サービス種類コードセット
        WorkSvcSyuCD = Mid(ComboSvcJigyoMei.Text, 1, 2)

        '一覧クリア
        FGridList.Rows.Count = 1

        'ボタンの再活性判定
        Call ButtonEnabled(False)

        ' Columns 8 through 11 of the grid come from this query.
        ComSQL = New ClassComSQL

        'サービス年月の契約情報があるか判定する為の条件
        SQLWhere = " WHERE FromDay <= " & strCurMonth & "31"
        SQLWhere = SQLWhere & " AND ToDay >= " & strCurMonth & "01"

        'サービスにおける契約がある支給管理IDを抽出
        SQLStrK = "SELECT ShikyuuKanriID"
        SQLStrK = SQLStrK & " FROM T026_Keiyaku"
        SQLStrK = SQLStrK & SQLWhere
        ' The T026 subquery keeps one row per ShikyuuKanriID that has a contract for this service
        ' overlapping the month.
        SQLStrK = SQLStrK & " AND JgySvcKanriID = " & WorkJigyoID
        SQLStrK = SQLStrK & " GROUP BY ShikyuuKanriID"

        'サービス年月のサービスがある支給管理IDを抽出
        SQLStrS = "SELECT ShikyuuKanriID"
        ' The result of this subquery appears as grid column 11. ServiceTenkai treats an empty
        ' value there as "no data entered yet".
        SQLStrS = SQLStrS & ", Max(NyuuryokuTime) AS NyuuryokuTimeMax"
        SQLStrS = SQLStrS & " FROM " & OyaSvcTable
        SQLStrS = SQLStrS & " WHERE JgySvcKanriID = " & WorkJigyoID
        SQLStrS = SQLStrS & " AND Month = " & strCurMonth
        SQLStrS = SQLStrS & " GROUP BY ShikyuuKanriID"

        '該当する契約内容がある人のSQL文を作成
        SQLText = "SELECT T026.ShikyuuKanriID"
        SQLText = SQLText & " ,T022.JkySei ,T022.JkyNa"
        SQLText = SQLText & " ,T022.JkySeiKana ,T022.JkyNaKana ,T022.JkySex ,T022.JkyBirthday"
        SQLText = SQLText & " ,T022.JidouFlg ,T022.JidouSei ,T022.JidouNa"
        SQLText = SQLText & " ,T022.JidouSeiKana ,T022.JidouNaKana ,T022.JidouSex ,T022.JidouBirthday"
        SQLText = SQLText & " ,T024.ShicyousonCD ,T011.SMeiKanji ,T024.JkyNo"
        SQLText = SQLText & " ,T101.NyuuryokuTimeMax"
        ' The same month condition is passed to T024NewSQL and T022NewSQL. Each result is joined
        ' back on FromDay = FromDayMax, so one T024 row and one T022 row are used per ID.
        SQLText = SQLText & " FROM ((((" & SQLStrK & ") AS T026"
        SQLText = SQLText & " INNER JOIN ((" & ComSQL.T024NewSQL(SQLWhere) & ") AS T024New"
        SQLText = SQLText & " INNER JOIN T024_Shikyuu AS T024"
        SQLText = SQLText & " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID"
        SQLText = SQLText & " AND T024New.FromDayMax = T024.FromDay)"
        SQLText = SQLText & " ON T026.ShikyuuKanriID = T024New.ShikyuuKanriID)"
        SQLText = SQLText & " INNER JOIN ((" & ComSQL.T022NewSQL(SQLWhere) & ") AS T022New"
        SQLText = SQLText & " INNER JOIN T022_JkyBase AS T022"
        SQLText = SQLText & " ON T022New.JkyID = T022.JkyID"
        SQLText = SQLText & " AND T022New.FromDayMax = T022.FromDay)"
        SQLText = SQLText & " ON T024.JkyID = T022New.JkyID)"
        ' This is a LEFT JOIN, so recipients with a contract but no entered service still appear,
        ' with NyuuryokuTimeMax as DBNull.
        SQLText = SQLText & " LEFT JOIN (" & SQLStrS & ") AS T101"
        SQLText = SQLText & " ON T026.ShikyuuKanriID = T101.ShikyuuKanriID)"
        SQLText = SQLText & " LEFT JOIN T011_Shicyouson AS T011"
        SQLText = SQLText & " ON T024.ShicyousonCD = T011.ShicyousonCD"
        ' T011 is LEFT JOINed, but this WHERE condition on T011.FukushiCD keeps only rows whose
        ' joined FukushiCD is '0'.
        SQLText = SQLText & " WHERE T011.FukushiCD = '0'"
        SQLText = SQLText & " ORDER BY T022.JkySeiKana ,T022.JkyNaKana"
        SQLText = SQLText & " ,T022.JidouSeiKana ,T022.JidouNaKana"

        ComSQL = Nothing

        ' If the connection fails, the grid has already been cleared and the buttons stay off.
        If ComDB.OpenConnection() = False Then
            Return
        End If

        MyReader = Nothing

        ' When the reader cannot be opened, the connection is closed here, because the normal
        ' close further down is never reached.
        If ComDB.OpenReader(MyReader, SQLText) = False Then
            ComDB.CloseConnection()
            Return
        End If

        ComProc = New ClassComProc

        Dim i As Integer = 0

        ' BeginUpdate and EndUpdate wrap the fill, so the grid is redrawn once at the end rather
        ' than once for each row.
        FGridList.BeginUpdate()

        Do Until MyReader.Read = False

            FGridList.Rows.Add()

            ' The counter i is both the grid row number (row 0 is the header) and the total of
            ' rows read, which is checked after the loop.
            i = i + 1           '行インクリメント

            'データのバインド
            FGridList(i, 0) = False     ' 選択チェック
            FGridList(i, 1) = MyReader("ShikyuuKanriID")    ' 支給管理ID

            '本人情報編集
            FGridList(i, 2) = MyReader("JkySei") & "　" & MyReader("JkyNa")
            FGridList(i, 3) = MyReader("JkySeiKana") & " " & MyReader("JkyNaKana")

            ' DBNullToZero makes a missing birthday 0, and the age column is only filled when the
            ' value is above 0.
            BirthInteger = ComProc.DBNullToZero(MyReader("JkyBirthday"))

            ' A sex value of 0 means "M" and any other value means "W". The same letter selects
            ' the row style and the 男/女 text.
            JkySex = IIf(MyReader("JkySex") = 0, "M", "W")

            ' When JidouFlg is 1, the child's name fills columns 4 and 5, and the child's birthday
            ' and sex replace the recipient's for the age, sex and style columns.
            If MyReader("JidouFlg") = 1 Then
                '児童情報が設定されている場合
                FGridList(i, 4) = MyReader("JidouSei") & "　" & MyReader("JidouNa")
                FGridList(i, 5) = MyReader("JidouSeiKana") & " " & MyReader("JidouNaKana")

                BirthInteger = ComProc.DBNullToZero(MyReader("JidouBirthday"))

                JkySex = IIf(MyReader("JidouSex") = 0, "M", "W")
            End If

            FGridList(i, 6) = IIf(JkySex = "M", "男", "女")

            If BirthInteger > 0 Then
                ' The birthday integer is turned into a slash-separated date string, then into a
                ' Date, and the age is worked out against the current time.
                FGridList(i, 7) = ComProc.CalcuAge(CDate(ComProc.LongDateToString(BirthInteger, ClassComProc.DateFormat.Slash, True, False)), Now).ToString
            End If

            FGridList(i, 8) = MyReader("ShicyousonCD")      '支給市町村コード
            FGridList(i, 9) = MyReader("SMeiKanji").ToString      '支給市町村名称
            FGridList(i, 10) = MyReader("JkyNo")          '受給者番号
            ' Column 11 holds the latest input time or DBNull. ServiceInput rewrites it after the
            ' input dialog closes.
            FGridList(i, 11) = MyReader("NyuuryokuTimeMax")    '登録年月日時分秒

            '行スタイルセットアップ
            FGridList.Rows(i).Style = FGridList.Styles(JkySex)
        Loop
        FGridList.EndUpdate()       '再描画

        ' The reader is closed before the connection.
        MyReader.Close()            'データリーダークローズ
        MyReader = Nothing
        ComDB.CloseConnection()     'データベースクローズ

        ComProc = Nothing

        ' With no rows, the buttons stay off from the earlier ButtonEnabled(False), and the
        ' message appears only when MessageShow is True.
        If i = 0 Then
            If MessageShow = True Then
                MsgBox("対象となる受給者がいません。", vbExclamation + vbOKOnly,
                        "ゆう！ケア")
                Return
            End If
        Else
            'ボタンの再活性判定
            Call ButtonEnabled(True)
        End If

    End Sub

    '--------------------------------------------------------------------------------
    '   サービス入力処理
    '--------------------------------------------------------------------------------
    Private Sub ServiceInput()

        Dim DResult As DialogResult
        Dim FormInput As FormServiceInput
        Dim RowCurrent As Integer
        Dim SQLText As String
        Dim UpdTime As Object

        ' The current grid row is the one passed to the input dialog. It is read before anything
        ' else so that every later step uses the same row.
        RowCurrent = FGridList.Row

        '選択項目をグローバル項目にセット
        strSelJgSvcID = LabelJigyoCD.Tag
        ' These shared variables must be set before FormServiceInput is created, since its
        ' constructor runs after this point and the dialog is shown with them already in place.
        SelJigyoCD = LabelJigyoCD.Text
        SelSvcSyuruiCD = Mid(ComboSvcJigyoMei.Text, 1, 2)
        strCurMonth = Format(GcDateSvcMonth.Value, "yyyyMM")
        strCurShikyuID = FGridList(RowCurrent, 1)

        FormInput = New FormServiceInput

        With FormInput
            .LabelJigyoCD.Text = LabelJigyoCD.Text                              '事業所番号
            .LabelJigyoMei.Text = Mid(ComboSvcJigyoMei.Text, 4)                 '事業所名称
            .LabelServiceMei.Text = LabelSvcSyuruiMei.Text                      'サービス名
            .LabelCityCD.Text = FGridList(RowCurrent, 8)                        '市町コード
            .LabelCityMei.Text = FGridList(RowCurrent, 9)                       '市町名
            .LabelJyukyusyaNo.Text = FGridList(RowCurrent, 10)                  '受給者番号
            .LabelJyukyusyaMei.Text = FGridList(RowCurrent, 2)                  '受給者氏名
            .LabelJidoMei.Text = FGridList(RowCurrent, 4)                       '児童氏名
        End With

        'サービス入力画面を表示
        Me.Hide()
        ' The selection form is hidden while the modal input dialog is open and is shown again at
        ' the end of this method, whatever the result.
        DResult = FormInput.ShowDialog()

        Select Case DResult
            ' Only column 11 of the edited row is refreshed. Yes stores the current time, No
            ' clears it, Retry asks the database again, and any other result leaves it as it was.
            Case Windows.Forms.DialogResult.Yes
                'データ展開済み
                FGridList(RowCurrent, 11) = Now
            Case Windows.Forms.DialogResult.No
                'データなし
                FGridList(RowCurrent, 11) = Nothing
            Case Windows.Forms.DialogResult.Retry
                '登録完了時はデータ検索してデータのある無しを判定し更新

                'サービス表のMaxの最終更新日付を取得
                SQLText = "SELECT Max(NyuuryokuTime)"
                ' This query is the per-recipient form of the NyuuryokuTimeMax subquery in
                ' ShowList, narrowed with strCurShikyuID.
                SQLText = SQLText & " FROM " & OyaSvcTable
                SQLText = SQLText & " WHERE JgySvcKanriID = " & strSelJgSvcID
                SQLText = SQLText & " AND Month = " & strCurMonth
                SQLText = SQLText & " AND ShikyuuKanriID = " & strCurShikyuID

                UpdTime = New Object

                ' The column is cleared first and filled only when the scalar is neither Nothing
                ' nor DBNull, so a recipient with no remaining rows shows as empty.
                If ComDB.GetScalar(SQLText, UpdTime, True) = True Then
                    '更新日時をクリア
                    FGridList(RowCurrent, 11) = Nothing

                    '取得した更新日時が正しければセット
                    If UpdTime IsNot Nothing AndAlso IsDBNull(UpdTime) = False Then
                        FGridList(RowCurrent, 11) = UpdTime
                    End If
                End If
        End Select

        ' The dialog is disposed before the form is shown again.
        FormInput.Dispose()
        FormInput = Nothing

        Me.Show()

    End Sub

    '--------------------------------------------------------------------------------
    '   標準サービス展開
    '--------------------------------------------------------------------------------
    Private Sub ServiceTenkai()
        ' Asks for confirmation, collects the checked rows and creates the standard service data
        ' one recipient at a time. Afterwards it reloads the list and reports the names that
        ' failed.
        Dim ComProc As ClassComProc
        Dim FWait As FormWait
        Dim FormTenkai As FormTenkai
        Dim SelShikID() As Integer
        Dim SelName() As String
        Dim SelectCount As Integer      '選択された件数
        Dim NyuuryokuAllDelCheck As Boolean

        Dim MsgErrorList As String

        '居宅支援事業の場合
        FormTenkai = New FormTenkai
        ' "%M" gives the month number without a leading zero, which is then widened to full-width
        ' digits for the dialog label.
        FormTenkai.LabelMonth.Text = StrConv(Format(GcDateSvcMonth.Value, "%M"), VbStrConv.Wide) & "月分"

        ' Cancelling in this dialog stops the run before any shared variable changes or any
        ' database connection opens.
        If FormTenkai.ShowDialog = DialogResult.Cancel Then
            FormTenkai.Dispose()
            Return
        End If

        FormTenkai.Dispose()
        FormTenkai = Nothing

        '入力された事業者を保存(全体)
        strSelJgSvcID = LabelJigyoCD.Tag
        ' ModuleSvcTenkai is not given these values as arguments, so the shared variables are set
        ' here before the loop calls it.
        SelJigyoCD = LabelJigyoCD.Text
        SelSvcSyuruiCD = Mid(ComboSvcJigyoMei.Text, 1, 2)

        '入力されたサービス年月を保存(全体)
        strCurMonth = Format(GcDateSvcMonth.Value, "yyyyMM")

        ComProc = New ClassComProc
        '選択された受給者の支給管理IDを抽出
        ReDim SelShikID(0)
        ' Both arrays start with one slot. ReDim Preserve grows them to SelectCount + 1 for each
        ' checked row, so a checked row always lands in the slot at SelectCount.
        ReDim SelName(0)
        SelectCount = 0
        NyuuryokuAllDelCheck = False
        MsgErrorList = ""
        For i As Integer = 1 To FGridList.Rows.Count - 1
            ' A non-empty column 11 means data was already entered for this recipient. The
            ' overwrite warning appears at most once per run, and Cancel there ends the run before
            ' any database work.
            If FGridList(i, 0) = True Then
                '選択されているデータ入力を一旦完全に削除してから展開する
                If ComProc.NothingToBlank(FGridList(i, 11)) = "" Then
                    '入力済みデータがない
                Else
                    If NyuuryokuAllDelCheck = False Then
                        If MsgBox("データ入力済みの利用者が選択されています。" & vbCrLf &
                            vbCrLf &
                            "このまま展開を実行すると入力済みのデータを" & vbCrLf &
                            "一旦削除し、改めて標準サービスデータを作成します。" & vbCrLf &
                            vbCrLf &
                            "展開を実行してもよろしいですか？",
                            vbOKCancel + vbQuestion, "ゆう！ケア") = MsgBoxResult.Cancel Then
                            Return
                        End If
                        NyuuryokuAllDelCheck = True
                    End If
                End If

                ReDim Preserve SelShikID(SelectCount)
                ReDim Preserve SelName(SelectCount)

                SelShikID(SelectCount) = CInt(FGridList(i, 1))
                SelName(SelectCount) = FGridList(i, 2)
                SelectCount += 1
            End If
        Next

        ' With no checked rows the run ends here, and no connection has been opened yet.
        If SelectCount = 0 Then
            MsgBox("展開する受給者にチェックを入れてください。", vbExclamation + vbOKOnly,
                    "ゆう！ケア")
            Return
        End If

        ComProc = Nothing

        'DBオープン処理
        If ComDB.OpenConnection() = False Then
            Return
        End If

        ' If the second connection fails, the first one is closed before returning, so neither is
        ' left open.
        If ComSvcDB.OpenConnection() = False Then
            ComDB.CloseConnection()
            Return
        End If

        Me.Cursor = Cursors.WaitCursor

        '受給者を1件ずつサービスデータを作成
        FWait = New FormWait
        ' The bar's maximum is the number of checked recipients. BarValue goes up by one after
        ' each recipient, whether that recipient succeeded or failed.
        With FWait
            'バー最大値セット
            .BarMaxValue = SelectCount
            'バー現在値セット(初期化のため０をセット)
            .BarValue = 0
            'メッセージセット
            .WaitMessage = "標準サービスを展開中です..."
        End With

        FWait.Show()
        FWait.Refresh()
        '事業所情報取得
        If ModuleSvcTenkai.JigyoInfoGet() = True Then

            For j As Integer = 0 To SelectCount - 1
                ' strCurShikyuID is set before each call, which takes no arguments. A False result
                ' adds the recipient's name to the failure list, and the loop goes on with the
                ' next recipient.
                strCurShikyuID = SelShikID(j).ToString
                '該当する支給管理IDのサービスデータを作成
                If ModuleSvcTenkai.RiyosyaSvcTenkai() = False Then
                    MsgErrorList = MsgErrorList & SelName(j) & vbCrLf
                End If
                'プログレスバーの更新
                FWait.BarValue = j + 1

            Next

        Else
            For j As Integer = 0 To SelectCount - 1
                ' When JigyoInfoGet fails, no recipient is processed, and every selected name is
                ' reported as a failure.
                MsgErrorList = MsgErrorList & SelName(j) & vbCrLf
            Next
        End If

        'テーブルクローズ
        If dsAddCD IsNot Nothing Then
            ' dsAddCD and dsRiyosyaAdd are disposed once after all recipients, then both
            ' connections are closed.
            dsAddCD.Dispose()
            dsAddCD = Nothing
        End If
        If dsRiyosyaAdd IsNot Nothing Then
            dsRiyosyaAdd.Dispose()
            dsRiyosyaAdd = Nothing
        End If

        'DBクローズ処理
        ComDB.CloseConnection()
        ComSvcDB.CloseConnection()

        '処理中ウェイトウィンドウを閉じる
        FWait.Close()
        FWait = Nothing     'メモリ解放

        ' The list is reloaded with messages turned on, so column 11 shows the new input times,
        ' and the check marks are cleared by the rebuild.
        Me.Cursor = Cursors.Default

        '再表示
        Call ShowList(True)

        ' Failed names are listed one per line in the order they were checked in the grid.
        If MsgErrorList <> "" Then
            Dim Msgstr As String
            Msgstr = "以下の受給者の展開に失敗しました。" & vbCrLf &
                    "『支給内容』『契約情報』などを確認してください。" & vbCrLf & vbCrLf & MsgErrorList
            'メッセージの表示
            MsgBox(Msgstr, vbExclamation + vbOKOnly, "ゆう！ケア")
        Else
            'メッセージの表示
            MsgBox("展開が完了しました。",
                    vbInformation + vbOKOnly, "ゆう！ケア")
        End If

    End Sub
End Class
