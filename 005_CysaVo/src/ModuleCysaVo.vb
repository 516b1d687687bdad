' Produces the user billing list report. Main checks the launch token, reads the data and temp
' paths from the registry, loads print settings from YJPrtInfo.txt, asks for an office selection,
' then opens YJJkySel.txt into the shared reader trCSV before running AReportSeikyu.
' SelectInfoReadLine reads from trCSV, so it only works between that open and the Close after Run.
' Preview then chooses between a preview dialog and direct printing.
Imports System.IO
Imports System.Text

Module ModuleCysaVo

    Public rptMain As New DataDynamics.ActiveReports.ActiveReport

    Public ComSelJg As New DordaVo.ClassComSelJgInfo
    Public SvcMonth As String
    Public Preview As Boolean
    Public ReportCount As Integer '個数
    ''' <summary>
    ''' Shared reader, opened in Main and closed only after rptMain.Run returns.
    ''' </summary>
    Public trCSV As TextReader
    ''' <summary>
    ''' Holds the fields of the most recent line read by SelectInfoReadLine.
    ''' </summary>
    Public CSVItem() As String

    <STAThread()> _
    Public Sub Main(ByVal ComandLine() As String)

        'タスクマネージャよりの割り込み防止
        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        ElseIf Mid(ComandLine(0), 1, 2) <> "YJ" Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        End If

        ''ComReg変数定義
        Dim wkComReg As New DordaVo.ClassComReg

        Dim DataPath As String  'データパス
        Dim TmpPath As String   'テンポラリパス格納変数

        'レジストリデータ格納ディレクトリの取得
        DataPath = wkComReg.ReadRegValue("COMMON", "DataPath")

        'レジストリよりテンポラリパス取得
        TmpPath = wkComReg.ReadRegValue("COMMON", "TempPath")

        ''ComReg開放
        wkComReg = Nothing

        '帳票キーデータ読込
        If ReadPrintInfo(TmpPath) = False Then
            End
        End If
        '帳票表示中の事業所選択画面表示
        If ComSelJg.InputJgInfo() = False Then
            End 'キャンセル時は終了
        End If

        ''YJJkySel.txtファイルオープン
        Dim CSVFile As String = TmpPath & "YJJkySel.txt"
        Try
            trCSV = My.Computer.FileSystem.OpenTextFileReader(CSVFile, System.Text.Encoding.Default)
        Catch ex As Exception
            Dim wkComProc As New DordaVo.ClassComProc
            wkComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            wkComProc = Nothing
            My.Application.Log.WriteException(ex)
            End
        End Try

        Dim ProgressBar As YJComWait.FormWait
        '処理中画面の表示
        ProgressBar = New YJComWait.FormWait
        With ProgressBar
            .BarMaxValue = 1
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        ProgressBar.Show()
        ' Lets the wait form paint before Run blocks the UI thread.
        System.Windows.Forms.Application.DoEvents()

        'ActiveReport実行呼び出し
        rptMain = New AReportSeikyu
        rptMain.Run() 'レポート実行 



        '印刷範囲をプロパティによって可能にする　-20130219-
        rptMain.Document.Printer.PrinterSettings.FromPage = 1
        ' Set after Run so the print range covers every generated page.
        rptMain.Document.Printer.PrinterSettings.ToPage = rptMain.Document.Pages.Count

        trCSV.Close()

        ComSelJg = Nothing

        '進捗バーを100％にしてから閉じる
        ProgressBar.BarValue = 1
        ProgressBar.Close()
        ProgressBar = Nothing

        rptMain.Document.Name = "利用者請求一覧"

        If Preview = True Then

            'ActiveReport のプレビュー＆印刷
            Dim frmRptPre As YJComPreview.FormPreview
            frmRptPre = New YJComPreview.FormPreview()
            frmRptPre.ViewReport = rptMain
            frmRptPre.ShowDialog()
            frmRptPre = Nothing
        Else

            rptMain.Document.Print(True, True, False)

        End If
        rptMain = Nothing

    End Sub

    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean

        Dim blnRet As Boolean
        Dim ArInfo() As String
        Dim intcnt As Integer

        ' The folder path is joined without a separator, so the registry value must already end
        ' with one.
        FilePath = FilePath & "YJPrtInfo.txt"
        blnRet = My.Computer.FileSystem.FileExists(FilePath)
        If blnRet = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Dim trMyFile As TextReader
        Try
            trMyFile = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)

        Catch ex As Exception
            Dim wkComProc As New DordaVo.ClassComProc
            wkComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            wkComProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        ' Gives seven slots (0 to 6); an eighth line raises an index error, which the Catch below
        ' reports as a read error.
        ReDim ArInfo(6)
        'A行読込(page)
        intcnt = 0
        Try
            Do While trMyFile.Peek <> -1
                ArInfo(intcnt) = trMyFile.ReadLine
                intcnt = intcnt + 1
            Loop
            trMyFile.Close()            'ファイルクローズ
        Catch ex As Exception
            Dim wkComProc As New DordaVo.ClassComProc
            wkComProc.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            wkComProc = Nothing
            My.Application.Log.WriteException(ex)
            trMyFile.Close()            'ファイルクローズ
            Return False
        End Try

        SvcMonth = ArInfo(0)
        Preview = ArInfo(3)
        ReportCount = CInt(ArInfo(5))

        Return True

    End Function

    ''' <summary>
    ''' YJJkySel.txt選択データの値を出力する
    ''' </summary>
    ''' <returns>True:正常　
    '''          False:ファイルなし
    ''' </returns>
    Function SelectInfoReadLine() As Boolean

        ' At end of file it returns False without touching CSVItem, so the previous row's fields
        ' remain.
        If trCSV.Peek = -1 Then
            Return False
        End If

        Dim LineBuf As String = trCSV.ReadLine

        ' All double quotes are removed before splitting on commas, e.g. "001","2" becomes {001,
        ' 2}; a comma inside quotes therefore splits the field.
        CSVItem = Split(Replace(LineBuf, """", ""), ",")


        Return True

    End Function

End Module
