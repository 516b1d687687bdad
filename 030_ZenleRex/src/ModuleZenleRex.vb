' Reads a temp folder path from the registry, loads a print-info file and a selection list from
' that folder, opens the CSV data file, runs report AReportFJ511, and then previews or prints the
' result. Module-level fields carry state between these steps: ReadPrintInfo sets CSVFilePath,
' Preview and PrintDate, and ReadSelectInfo fills SelectNo. trCSV stays open while the report
' runs, and CSVReadLine splits its lines into CSVItem for callers. Both info files must load
' before the CSV is opened, and any failure ends the process with End.
Option Strict Off
Option Explicit On

Imports System.IO
Imports DataDynamics.ActiveReports

Module ModuleZenleRex

    Public CSVFilePath As String
    ''' <summary>
    ''' Starts with one element and is grown by ReadSelectInfo one line at a time, so an empty
    ''' selection file leaves a single Nothing entry.
    ''' </summary>
    Public SelectNo(0) As String
    Public Preview As Boolean
    Public PrintDate As String

    Public rptMain As New ActiveReport
    Public trCSV As TextReader
    Public CSVLine As String
    Public CSVItem() As String

    '共通クラス
    Public ComReport As IxtaTix.ClassComReport        '帳票共通クラス
    Public formWait As New YJComWait.FormWait           'プログレスバー

    '=========================================================================================
    '　機能：メインプロシージャー
    '
    '　引数：ComandLine=起動引数
    '
    '　戻値：なし
    '=========================================================================================
    <STAThread()> _
    Public Sub Main(ByVal ComandLine() As String)
        Dim FilePath As String
        Dim Ret As Boolean
        Dim RegClass As New DordaVo.ClassComReg

        '正規な起動かを調べる
        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        Else
            ' Mid takes the first two characters of the first argument, so "YJ01" passes while
            ' "Yj01" or "XY" is rejected.
            If Mid(ComandLine(0), 1, 2) <> "YJ" Then
                MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                End
            End If
        End If

        'Tempfile取得
        FilePath = RegClass.ReadRegValue("COMMON", "TempPath")
        RegClass = Nothing

        '印刷情報ファイルの読込み
        Ret = ReadPrintInfo(FilePath)
        If Ret = False Then
            End
        End If

        '受給者情報ファイルの読込み
        Ret = ReadSelectInfo(FilePath)
        If Ret = False Then
            End
        End If

        'CSVファイルオープン
        Try
            ' Encoding.Default is the system ANSI code page, which must match how the CSV was
            ' written.
            trCSV = My.Computer.FileSystem.OpenTextFileReader(CSVFilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            Dim cProc As New DordaVo.ClassComProc
            cProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            cProc = Nothing
            My.Application.Log.WriteException(ex)
            End
        End Try

        ComReport = New IxtaTix.ClassComReport        '帳票共通クラス

        '進捗画面表示
        With formWait
            ' The bar's maximum is the count of selected entries; for example, 5 lines in the
            ' selection file give a maximum of 5.
            .BarMaxValue = SelectNo.Length
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        formWait.Show()
        Application.DoEvents()

        'レポート＆ビューワーオブジェクト生成
        Dim rtnm As New AReportFJ511
        rtnm.Run()
        ' Pages are copied into rptMain before rtnm is disposed, so the output survives the
        ' disposal.
        rptMain.Document.Pages.AddRange(rtnm.Document.Pages)
        rtnm.Dispose()
        rtnm = Nothing

        ' The reader is closed only after Run returns, so it stays open for the whole report run.
        trCSV.Close()
        ComReport.Close()
        ComReport = Nothing
        formWait.Close()
        formWait = Nothing
        rptMain.Document.Name = "利用者負担額一覧表"
        '印刷設定
        If Preview = True Then
            Dim vwrMain As New YJComPreview.FormPreview
            vwrMain.ViewReport = rptMain
            vwrMain.ShowDialog()
            vwrMain = Nothing
        Else
            ' Used when Preview is False; it prints directly without the preview form.
            rptMain.Document.Print(True, True, False)
        End If

        rptMain = Nothing

    End Sub

    '=========================================================================================
    '　機能：印刷情報ファイルの読込み
    '
    '　引数：FilePath=一時フォルダのパス
    '
    '　戻値：True=正常終了、False=異常終了
    '=========================================================================================
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean
        Dim Buffer As String
        Dim Cnt As Integer
        Dim Item(3) As String
        Dim trInfo As TextReader

        '印刷情報パス作成
        Buffer = "YJPrtInfo.txt"
        FilePath = FilePath & Buffer

        'ファイルの存在を調べる
        ReadPrintInfo = My.Computer.FileSystem.FileExists(FilePath)
        If ReadPrintInfo = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Function
        End If

        'ファイルオープン
        Try
            trInfo = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            Dim cProc As New DordaVo.ClassComProc
            cProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            cProc = Nothing
            My.Application.Log.WriteException(ex)
            ReadPrintInfo = False
            Exit Function
        End Try

        Cnt = 0
        Try
            Do While trInfo.Peek <> -1
                ' Lines are stored in file order: the first is the CSV path, the second the
                ' preview flag and the fourth the print date. The third line is read but not
                ' assigned to any field.
                Item(Cnt) = trInfo.ReadLine()
                Cnt += 1
            Loop
            trInfo.Close()

        Catch ex As Exception
            Dim cProc As New DordaVo.ClassComProc
            cProc.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            cProc = Nothing
            My.Application.Log.WriteException(ex)
            trInfo.Close()
            ReadPrintInfo = False
            Exit Function
        End Try

        CSVFilePath = Item(0)
        ' CBool accepts "True"/"False" or numeric text: "1" gives True and "0" gives False. A
        ' missing line leaves Nothing, which gives False.
        Preview = CBool(Item(1))
        PrintDate = Item(3)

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
        Dim Buffer As String
        Dim Cnt As Integer
        Dim trSelect As TextReader

        '受給者情報パス作成
        Buffer = "YJJkySel.txt"
        FilePath = FilePath & Buffer

        'ファイルの存在を調べる
        ReadSelectInfo = My.Computer.FileSystem.FileExists(FilePath)
        If ReadSelectInfo = False Then
            MsgBox("選択受給者情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Function
        End If

        'ファイルオープン
        Try
            trSelect = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            Dim cProc As New DordaVo.ClassComProc
            cProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            cProc = Nothing
            My.Application.Log.WriteException(ex)
            ReadSelectInfo = False
            Exit Function
        End Try

        Cnt = 0
        Try
            Do While trSelect.Peek <> -1
                ' ReDim Preserve grows the array by one per line, keeping earlier entries; three
                ' lines give indices 0 to 2.
                ReDim Preserve SelectNo(Cnt)
                SelectNo(Cnt) = trSelect.ReadLine()
                Cnt += 1
            Loop
            trSelect.Close()

        Catch ex As Exception
            Dim cProc As New DordaVo.ClassComProc
            cProc.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            cProc = Nothing
            My.Application.Log.WriteException(ex)
            trSelect.Close()
            ReadSelectInfo = False
            Exit Function
        End Try

        Return True

    End Function

    '=========================================================================================
    '　機能：ＣＳＶファイルの読込み
    '
    '　引数：なし
    '
    '　戻値：True=正常終了、False=異常終了
    '=========================================================================================
    Public Function CSVReadLine() As Boolean

        ' At end of stream it returns False without touching CSVLine or CSVItem, so they keep the
        ' previous row.
        If trCSV.Peek = -1 Then Return False

        CSVLine = trCSV.ReadLine()
        '「"」を置き換え
        CSVLine = Replace(CSVLine, Chr(34), "")
        CSVItem = CSVLine.Split((","))

        Return True

    End Function

End Module
