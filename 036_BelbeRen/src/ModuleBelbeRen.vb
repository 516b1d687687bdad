Option Strict Off
Option Explicit On

Imports System.IO
Imports DataDynamics.ActiveReports

''' <summary>
''' Fields here are shared with the report class: its DataInitialize, FetchData and header code read
''' the month, office-service ID, office name, current recipient fields, ComDB and both master
''' DataSets, so Main must set them before each report runs.
''' </summary>
Module ModuleBelbeRen

    '印刷情報（YJPrtInfo.txt）
    Public Preview As Boolean
    ''' <summary>
    ''' Six-digit yyyymm text checked in ReadPrintInfo; code appends day digits to it, so yyyymm
    ''' &amp; "31" and yyyymm &amp; "01" bound the month as yyyymmdd numbers.
    ''' </summary>
    Public strSvcMonth As String
    Public strJgSvcID As String
    Public strSvcSyuruiCD As String
    Public JigyoMei As String

    '受給者情報（YJJkySel.txt：ShikyuuKanriID,受給者名,受給者番号）
    Public SelectInfo(0) As String
    ''' <summary>
    ''' Set again for each recipient line in Main; holds the digits of a parsed Long because the
    ''' report places it straight into SQL.
    ''' </summary>
    Public strCurShikyuID As String
    Public JyukyusyaMei As String
    Public JyukyuSyoNo As String

    '共通クラス
    Public ComDB As IxtaTix.ClassComDB
    ''' <summary>
    ''' Separate connection settings for the service-code database; in this module only ReadMaster
    ''' reads through it.
    ''' </summary>
    Public ComSvcDB As IxtaTix.ClassComDB
    ''' <summary>
    ''' Filled in JoukyouCD order; the report uses a status code directly as a row index into it.
    ''' </summary>
    Public dsJyokyo As DataSet
    ''' <summary>
    ''' Holds only the addition rows that ReadMaster kept, in Col order; report column Add_(j+1)
    ''' comes from row j.
    ''' </summary>
    Public dsAddCD As DataSet

    ''' <summary>
    ''' Collects the pages of every recipient's report so they preview or print as one document.
    ''' </summary>
    Public rptMain As New ActiveReport

    '=========================================================================================
    '　機能：メインプロシージャー（居住系サービス提供票）
    '
    '　引数：ComandLine=起動引数
    '
    '　戻値：なし
    '=========================================================================================
    <STAThread()> _
    Public Sub Main(ByVal ComandLine() As String)
        ' Temp folder path read from the registry; both input files are looked up in it by
        ' appending their names.
        Dim FilePath As String
        Dim RegClass As New DordaVo.ClassComReg

        '正規な起動かを調べる（メニュー "YJ..." または単独起動の入力プログラム QuaroVia から）
        If ComandLine.Length = 0 OrElse (Mid(ComandLine(0), 1, 2) <> "YJ" AndAlso ComandLine(0) <> "QuaroVia") Then
            ' A launch whose first argument lacks the expected prefix or name ends the process
            ' here.
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        End If

        'Tempfile取得
        FilePath = RegClass.ReadRegValue("COMMON", "TempPath")
        RegClass = Nothing

        '印刷情報・受給者情報ファイルの読込み
        If ReadPrintInfo(FilePath) = False OrElse ReadSelectInfo(FilePath) = False Then
            End
        End If

        'データベースオープン
        ComDB = New IxtaTix.ClassComDB
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain)
        ComSvcDB = New IxtaTix.ClassComDB
        ComSvcDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbSvcCD)
        ' Only ComDB's connection is opened here, and it stays open across all reports because
        ' each report queries through ComDB.
        If ComDB.OpenConnection = False Then
            End
        End If

        'サービス提供状況・加算マスター読込み
        If ReadMaster() = False Then
            ' The open main connection is closed before End when the masters fail to load.
            ComDB.CloseConnection()
            End
        End If

        '進捗画面表示
        Dim formWait As New YJComWait.FormWait
        With formWait
            .BarMaxValue = SelectInfo.Length
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        formWait.Show()
        ' Lets the wait form paint before the loop keeps the UI thread busy.
        Application.DoEvents()

        '受給者ごとに提供票を作成
        Dim Items() As String
        For Each strLine As String In SelectInfo
            If strLine Is Nothing OrElse strLine = "" Then Continue For
            Items = strLine.Split(","c)
            ' The ID goes into the report's SQL, so only a number is taken.
            If Items.Length < 3 OrElse Not IsNumeric(Items(0)) Then Continue For
            ' Parsing and reformatting normalises the ID, e.g. " 0012" becomes "12".
            strCurShikyuID = CLng(Items(0)).ToString
            JyukyusyaMei = Items(1)
            JyukyuSyoNo = Items(2)

            ' The three recipient fields are set just above because this report's DataInitialize
            ' reads them when Run starts.
            Dim rpt As New AReportHxSvcList
            rpt.Run()
            rptMain.Document.Pages.AddRange(rpt.Document.Pages)
            ' The pages are added to rptMain before Dispose releases this report.
            rpt.Dispose()
            rpt = Nothing

            formWait.BarValue += 1
            formWait.Refresh()
        Next

        ' Closed only after the loop, because every report run reads through it.
        ComDB.CloseConnection()
        ComDB = Nothing
        ComSvcDB = Nothing
        formWait.Close()
        formWait = Nothing

        rptMain.Document.Name = "サービス提供票"
        '印刷設定
        If Preview = True Then
            Dim vwrMain As New YJComPreview.FormPreview
            vwrMain.ViewReport = rptMain
            vwrMain.ShowDialog()
            vwrMain = Nothing
        Else
            rptMain.Document.Print(True, True, False)
        End If

        rptMain = Nothing

    End Sub

    '=========================================================================================
    '　機能：印刷情報ファイルの読込み
    '　　　　0:プレビュー 1:年月(yyyyMM) 2:事業者サービスID 3:サービス種類コード 4:事業者名称
    '　引数：FilePath=一時フォルダのパス
    '
    '　戻値：True=正常終了、False=異常終了
    '=========================================================================================
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean
        Dim Item() As String

        ' The file name is appended directly, so the registry path must end with a separator.
        FilePath = FilePath & "YJPrtInfo.txt"

        'ファイルの存在を調べる
        If My.Computer.FileSystem.FileExists(FilePath) = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Try
            Item = File.ReadAllLines(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            Dim cProc As New DordaVo.ClassComProc
            cProc.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            cProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        ' The month, the office-service ID and the service kind go into SQL, so they must be numbers.
        If Item.Length < 5 OrElse Not IsNumeric(Item(1)) OrElse Item(1).Length <> 6 _
            OrElse Not IsNumeric(Item(2)) OrElse Not IsNumeric(Item(3)) Then
            MsgBox("帳票出力情報ファイルが不正です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        ' CBool accepts "True" or "False" or a number, where 0 gives False and any other number
        ' gives True.
        Preview = CBool(Item(0))
        strSvcMonth = Item(1)
        strJgSvcID = CLng(Item(2)).ToString
        ' Padded to two digits, e.g. "5" becomes "05", so ReadMaster can build the column name
        ' SvcSyurui05.
        strSvcSyuruiCD = Format(CInt(Item(3)), "00")
        JigyoMei = Item(4)

        Return True

    End Function

    '=========================================================================================
    '　機能：受給者情報ファイルの読込み
    '
    '　引数：FilePath=一時フォルダのパス
    '
    '　戻値：True=正常終了、False=異常終了
    '=========================================================================================
    Private Function ReadSelectInfo(ByVal FilePath As String) As Boolean

        FilePath = FilePath & "YJJkySel.txt"

        'ファイルの存在を調べる
        If My.Computer.FileSystem.FileExists(FilePath) = False Then
            MsgBox("選択受給者情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Try
            ' All lines are kept, including blank ones; Main skips those.
            SelectInfo = File.ReadAllLines(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            Dim cProc As New DordaVo.ClassComProc
            cProc.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            cProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Return True

    End Function

    '=========================================================================================
    '　機能：サービス提供状況マスター・加算マスターの読込み
    '
    '　引数：なし
    '
    '　戻値：True=正常終了、False=異常終了
    '=========================================================================================
    Private Function ReadMaster() As Boolean
        Dim SQL As String

        'サービス提供状況マスター
        SQL = "SELECT * FROM M904_SvcJyoukyo ORDER BY JoukyouCD"
        dsJyokyo = New DataSet
        If ComSvcDB.DataFill(dsJyokyo, SQL, "M904", False) = False Then
            Return False
        End If

        'サービス種類に有効な加算情報
        ' The kind and month are applied below on the rows, so the SQL carries no values.
        SQL = "SELECT * FROM M903_AddCD WHERE Col > 0 ORDER BY Col"
        dsAddCD = New DataSet
        If ComSvcDB.DataFill(dsAddCD, SQL, "AddCD", False) = False Then
            Return False
        End If
        With dsAddCD.Tables(0)
            ' Runs from the last row down so RemoveAt does not shift rows still to be checked.
            For i As Integer = .Rows.Count - 1 To 0 Step -1
                ' A row stays only if this kind's column exists and reads 1, and its FromDay–ToDay
                ' span overlaps the month: FromDay ≤ yyyymm31 and ToDay ≥ yyyymm01. Without that
                ' column every row is removed; Val of an empty ToDay is 0, which drops the row.
                If Not .Columns.Contains("SvcSyurui" & strSvcSyuruiCD) _
                    OrElse Val(.Rows(i).Item("SvcSyurui" & strSvcSyuruiCD).ToString) <> 1 _
                    OrElse Val(.Rows(i).Item("FromDay").ToString) > CLng(strSvcMonth & "31") _
                    OrElse Val(.Rows(i).Item("ToDay").ToString) < CLng(strSvcMonth & "01") Then
                    .Rows.RemoveAt(i)
                End If
            Next
            ' Commits the removals so the table holds only the kept rows.
            .AcceptChanges()
        End With

        Return True

    End Function

End Module
