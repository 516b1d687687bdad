Option Strict Off
Option Explicit On

Imports DordaVo
Imports IxtaTix
Imports YJComPreview
Imports DataDynamics.ActiveReports
Imports System.IO

Module ModuleYJkykr01
    '
    '    契約内容報告書発行処理（WK401_KYM の受給者ごとに AReportK26 を出力する）
    '

    Public rptMain As New ActiveReport
    Public ComSelJg As New DordaVo.ClassComSelJgInfo
    ''' <summary>
    ''' Main opens this connection before the report loop and closes it only afterwards, and
    ''' AReportK26 opens its readers through the same object during each run.
    ''' </summary>
    Public ComDB As New IxtaTix.ClassComDB

    Public Preview As Boolean               'プレビュー　True=プレビュー
    Public HoukokuBi As String              '報告年月日（表示用）
    Public CityMei As String                '市町村名（○○長）
    Public CityPostCD As String             '市町村郵便番号（nnn-nnnn）
    Public CityAddress As String            '市町村住所

    '出力中の受給者
    Public strShikyuID As String            '支給管理ID
    ''' <summary>
    ''' These per-recipient fields are overwritten before each AReportK26 run; the report builds its
    ''' WHERE clause from strShikyuID and prints the others on each page.
    ''' </summary>
    Public JyukyuSyoNo As String            '受給者証番号
    Public JyukyusyaMei As String           '受給者名
    Public JidouMei As String               '児童名

    Sub Main(ByVal ComandLine() As String)
        ' Startup needs at least one argument starting with YJ; otherwise a message is shown and
        ' End stops the program.
        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        Else
            If Mid(ComandLine(0), 1, 2) <> "YJ" Then
                MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                End
            End If
        End If

        Dim Regstry As New DordaVo.ClassComReg             'レジストリクラス
        Dim TempPath As String
        ' ReadPrintInfo appends the file name straight onto this value, so it must end with a path
        ' separator.
        TempPath = Regstry.ReadRegValue("COMMON", "TempPath")
        Regstry = Nothing

        '印刷情報ファイルの読込み
        If ReadPrintInfo(TempPath) = False Then
            End
        End If

        '選択事業所情報
        If ComSelJg.InputJgInfo = False Then
            End
        End If

        '出力する受給者（WK401_KYM は契約報告書作成画面が作成する）
        Dim dsJky As New DataSet
        Dim strSQL As String
        ' Grouping on these four columns gives one row per recipient, and the ORDER BY sets the
        ' order of recipients in the combined document.
        strSQL = "SELECT ShikyuuKanriID, JkyNo, JkyMei, JidouMei FROM WK401_KYM"
        strSQL = strSQL & " GROUP BY ShikyuuKanriID, JkyNo, JkyMei, JidouMei"
        strSQL = strSQL & " ORDER BY JkyNo, ShikyuuKanriID"
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")
        If ComDB.DataFill(dsJky, strSQL, "Jky") = False Then
            End
        End If
        If ComDB.OpenConnection = False Then
            End
        End If

        '帳票イシュー＆セクション印刷
        Dim Rpt As ActiveReport
        ' Each row gets its own AReportK26 run; with no rows, rptMain stays empty but is still
        ' previewed or printed.
        For Each dr As DataRow In dsJky.Tables("Jky").Rows
            strShikyuID = dr("ShikyuuKanriID").ToString
            JyukyuSyoNo = dr("JkyNo").ToString
            JyukyusyaMei = dr("JkyMei").ToString
            JidouMei = dr("JidouMei").ToString
            Rpt = New AReportK26
            Rpt.Run()
            ' Pages are added to rptMain before the run is disposed, so the combined document
            ' holds every recipient in loop order.
            rptMain.Document.Pages.AddRange(Rpt.Document.Pages)
            Rpt.Dispose()
            Rpt = Nothing
        Next

        Call ComDB.CloseConnection()
        ComDB = Nothing
        ComSelJg = Nothing
        dsJky.Dispose()

        rptMain.Document.Name = "契約内容報告書"
        If Preview = True Then
            '帳票のプレビューモード
            Dim viewer As New FormPreview
            viewer.ViewReport = rptMain
            viewer.ShowDialog()
            viewer = Nothing
        Else
            '帳票のプリントモード
            rptMain.Document.Print(True, True, False)
        End If
        rptMain = Nothing
    End Sub

    '=========================================================================================
    '　機能：印刷情報ファイルの読込み（プレビュー、報告年月日、市町村名、郵便番号、住所の５行）
    '
    '　引数：FilePath=一時フォルダのパス
    '
    '　戻値：True=正常終了、False=異常終了
    '=========================================================================================
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean
        Dim Item(4) As String
        Dim Cnt As Integer
        Dim trInfo As TextReader

        FilePath = FilePath & "YJPrtInfo.txt"
        If My.Computer.FileSystem.FileExists(FilePath) = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Try
            trInfo = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
            Cnt = 0
            ' At most five lines are read (Cnt 0 to 4); later lines are ignored, and lines missing
            ' from a short file leave their Item entries as Nothing.
            Do While trInfo.Peek <> -1 And Cnt <= 4
                Item(Cnt) = trInfo.ReadLine()
                Cnt += 1
            Loop
            trInfo.Close()
        Catch ex As Exception
            Dim cProc As New DordaVo.ClassComProc
            cProc.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            cProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        ' The first two lines must convert with CBool and CInt; the second is a yyyyMMdd number.
        Preview = CBool(Item(0))
        '報告年月日 yyyyMMdd → 和暦
        Dim cProc2 As New DordaVo.ClassComProc
        HoukokuBi = cProc2.LongDateToString(CInt(Item(1)), ClassComProc.DateFormat.WaReki, False, False)
        cProc2 = Nothing
        ' Appending "" turns a missing line (Nothing) into an empty string.
        CityMei = Item(2) & ""
        '郵便番号は nnn-nnnn で印字する（空は "-" となり印字しない）
        CityPostCD = Replace(Item(3) & "", "-", "")
        CityPostCD = Mid(CityPostCD, 1, 3) & "-" & Mid(CityPostCD, 4)
        CityAddress = Item(4) & ""

        Return True
    End Function

End Module
