' Prints or previews the upper-limit management result form for each recipient number listed in a
' selection file. Main checks that the first argument starts with YJ and takes the temp folder
' from the registry. From two text files there it reads the CSV path, the preview flag and the
' selected numbers. It then walks the CSV through the shared reader trCSV with CSVReadLine.
' Whenever item 1 of the current line matches the next selected number, Main copies that line to
' KihonRecord, runs AReportRJ411, which reads the detail lines itself, and appends its pages to
' rptMain. The collected document is then shown in FormPreview or sent to the printer.
Option Strict Off
Option Explicit On
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DordaVo
Imports YJComWait
Imports YJComPreview
Imports IxtaTix

Module ModuleTelroDex
    Public CSVFilePath As String        'ＣＳＶファイルPath
    Public Preview As Boolean           'プレビューフラグ
    ''' <summary>
    ''' Opened by Main and shared with the report, which continues reading from the same position,
    ''' so both advance one common cursor through the CSV.
    ''' </summary>
    Public trCSV As System.IO.TextReader
    Public CSVLine As String            '行バッファ
    ''' <summary>
    ''' Holds the fields of the most recently read line. It stays Nothing until the first successful
    ''' read and keeps its last value when a read hits end of file.
    ''' </summary>
    Public CSVItem() As String          '解析行配列
    ''' <summary>
    ''' Copy of the matched header line. AReportRJ411 reads its header fields from it while CSVItem
    ''' moves on to detail lines.
    ''' </summary>
    Public KihonRecord() As String      '読み込み済み基本レコード
    Public ComReport As ClassComReport

    ''' <summary>
    ''' Selected recipient numbers, one per line of the selection file, sought in this order in the
    ''' CSV.
    ''' </summary>
    Public SelectNo(0) As String

    ''' <summary>
    ''' Accumulates the pages of every report run so they are previewed or printed as one document.
    ''' </summary>
    Public rptMain As New ActiveReport

    <STAThread()> _
    Public Sub Main(ByVal ComandLine() As String)
        Dim ComReg As ClassComReg
        Dim TempPath As String
        Dim dlg As FormWait
        Dim ar As AReportRJ411
        Dim recCNT As Integer
        Dim preV As FormPreview
        Dim ComProc As ClassComProc
        '************************************************************************************************
        '不整合なコマンドラインで起動された場合は終了する
        '************************************************************************************************
        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        Else
            ' End terminates the process at once, so nothing after these checks runs unless there
            ' is a first argument beginning with YJ.
            If Mid(ComandLine(0), 1, 2) <> "YJ" Then
                MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                End
            End If
        End If
        '************************************************************************************************
        '一時ファイルパス取得
        '************************************************************************************************
        ComReg = New ClassComReg
        ' The file names are appended directly to this value, so it must already end with a path
        ' separator.
        TempPath = ComReg.ReadRegValue("COMMON", "TempPath")
        ComReg = Nothing
        '************************************************************************************************
        '出力情報を読み込む    Ｃ:\TEMP配下のみ。
        '************************************************************************************************
        If ReadPrintInfo(TempPath) = False Then
            End
        End If
        '************************************************************************************************
        '選択対象受給者No.情報を読み込む    Ｃ:\TEMP配下のみ。
        '************************************************************************************************
        If ReadSelectInfo(TempPath) = False Then
            End
        End If
        '************************************************************************************************
        'ＣＳＶファイルオープン
        '************************************************************************************************
        Try
            ' Encoding.Default reads the file in the system's ANSI code page.
            trCSV = My.Computer.FileSystem.OpenTextFileReader(CSVFilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc = New DordaVo.ClassComProc
            ComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            ComProc = Nothing
            My.Application.Log.WriteException(ex)
            End
        End Try
        '************************************************************************************************
        '帳票オブジェクト生成
        '************************************************************************************************
        ComReport = New ClassComReport
        '************************************************************************************************
        '処理中表示
        '************************************************************************************************
        dlg = New FormWait
        With dlg
            ' The progress bar counts matched recipients, so its maximum is the number of selected
            ' numbers.
            .BarMaxValue = SelectNo.Length
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        dlg.Show()
        ' DoEvents lets the wait form paint before the loop blocks the UI thread.
        System.Windows.Forms.Application.DoEvents()
        '************************************************************************************************
        '明細書作成
        '************************************************************************************************
        recCNT = 0
        ' The line read here is itself tested in the loop below. An empty file leaves CSVItem as
        ' Nothing, so the loop is skipped and no pages are made.
        Call CSVReadLine()          '一行読み飛ばし
        '----------------------------------------------------------------------------------------------
        '繰り返し処理 --- Start
        '----------------------------------------------------------------------------------------------
        Do While CSVItem IsNot Nothing

            ' Stops once every selected number has produced a report, without reading the rest of
            ' the file.
            If recCNT = SelectNo.Length Then
                Exit Do
            End If

            ' Numbers are compared as integers, so 0012 in the CSV matches 12 in the selection.
            ' Only SelectNo(recCNT) is sought, so a selected number that appears before its
            ' predecessor in the CSV is passed over.
            If CInt(CSVItem(1)) = CInt(SelectNo(recCNT)) Then
                '----------------------------------------------------------------------------------------------
                '基本情報読み込み
                '----------------------------------------------------------------------------------------------
                KihonRecord = CType(CSVItem.Clone(), String())
                '----------------------------------------------------------------------------------------------
                '表票印刷
                '----------------------------------------------------------------------------------------------
                ar = New AReportRJ411
                ' Run fires ReportStart, FetchData and Detail_Format, which consume the detail
                ' lines after the header. No line is read here afterwards, so the line that
                ' stopped the details is compared next.
                ar.Run()
                rptMain.Document.Pages.AddRange(ar.Document.Pages)
                ar.Dispose()
                ar = Nothing

                '----------------------------------------------------------------------------------------------
                '処理中件数出力
                '----------------------------------------------------------------------------------------------
                recCNT += 1
                ' Progress advances only on a match; non-matching lines just move the reader on.
                dlg.BarValue = recCNT

            Else
                ' End of file ends the loop even if some selected numbers were never found.
                If CSVReadLine() = False Then          '一行読み飛ばし
                    Exit Do
                End If
            End If

        Loop
        '----------------------------------------------------------------------------------------------
        '繰り返し処理 --- End
        '----------------------------------------------------------------------------------------------
        trCSV.Close()
        ComReport.Close()                           '終了集計
        '-------------------------------------------------------------------------------
        '帳票オブジェクトの破棄
        '-------------------------------------------------------------------------------
        ComReport = Nothing
        '************************************************************************************************
        '処理中画面消去
        '************************************************************************************************
        dlg.Close()
        dlg = Nothing
        '************************************************************************************************
        '帳票出力
        '************************************************************************************************
        rptMain.Document.Name = "上限管理結果票"
        ' Preview comes from the second line of the print info file.
        If Preview = True Then
            preV = New FormPreview
            preV.ViewReport = rptMain
            preV.ShowDialog()
            preV = Nothing
        Else
            rptMain.Document.Print(True, True, False)
        End If

        rptMain = Nothing

    End Sub

    ''' <summary>
    ''' Reads YJPrtInfo.txt from the temp folder: its first line is the CSV path and its second the
    ''' preview flag, converted with CBool. recBuff holds three lines, so a longer file raises an
    ''' index error inside the Try, which is reported as a read error and returns False.
    ''' </summary>
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean

        Dim wrkBuff As Boolean
        Dim BufCSV As System.IO.TextReader
        Dim recBuff(2) As String
        Dim recCnt As Integer
        Dim ComProc As ClassComProc

        '************************************************************************************************
        '出力情報ファイル存在チェック
        '************************************************************************************************
        FilePath = FilePath & "YJPrtInfo.txt"
        ' A missing file is reported with a message box and makes Main end the process.
        wrkBuff = My.Computer.FileSystem.FileExists(FilePath)
        If wrkBuff = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If
        '************************************************************************************************
        'ファイルオープン
        '************************************************************************************************
        Try
            BufCSV = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc = New DordaVo.ClassComProc
            ComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            ComProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        recCnt = 0
        Try
            ' Peek returns -1 at end of stream, so every remaining line is read, including a last
            ' line without a newline.
            Do While BufCSV.Peek <> -1
                recBuff(recCnt) = BufCSV.ReadLine()
                recCnt = recCnt + 1
            Loop
            BufCSV.Close()
        Catch ex As Exception
            ComProc = New DordaVo.ClassComProc
            ComProc.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            ComProc = Nothing
            My.Application.Log.WriteException(ex)
            ' The reader is closed on failure too, before returning False.
            BufCSV.Close()
            Return False
        End Try
        CSVFilePath = recBuff(0)
        Preview = CBool(recBuff(1))

        Return True

    End Function

    '-----------------------------------------------------------------------
    '機能：選択対象受給者ファイル読込処理
    '引数：なし
    '戻値：True  --- 終了
    '　　：False --- エラー終了
    '-----------------------------------------------------------------------
    Private Function ReadSelectInfo(ByVal FilePath As String) As Boolean
        Dim ComProc As ClassComProc
        Dim wrkBuff As Boolean
        Dim BufCSV As System.IO.TextReader
        Dim recCnt As Integer

        '************************************************************************************************
        '対象者IDファイル存在チェック
        '************************************************************************************************
        FilePath = FilePath & "YJJkySel.txt"
        wrkBuff = My.Computer.FileSystem.FileExists(FilePath)
        If wrkBuff = False Then
            MsgBox("選択受給者情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If
        '************************************************************************************************
        'ファイルオープン
        '************************************************************************************************
        Try
            BufCSV = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc = New DordaVo.ClassComProc
            ComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            ComProc = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        recCnt = 0
        Try
            Do While BufCSV.Peek <> -1
                ' ReDim Preserve grows the array one slot per line and keeps earlier entries. With
                ' an empty file, SelectNo keeps its single unset starting element.
                ReDim Preserve SelectNo(recCnt)
                SelectNo(recCnt) = BufCSV.ReadLine()
                recCnt = recCnt + 1
            Loop
            BufCSV.Close()
        Catch ex As Exception
            ComProc = New DordaVo.ClassComProc
            ComProc.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            ComProc = Nothing
            My.Application.Log.WriteException(ex)
            ' The reader is closed on failure too, before returning False, which makes Main end.
            BufCSV.Close()
            Return False
        End Try

        Return True
    End Function


    '-----------------------------------------------------------------------
    '機能：ＣＳＶ行読み込み処理（指定列取得）
    '引数：なし
    '戻値：True  --- 終了
    '　　：False --- エラー終了
    '注釈：この関数は、事前にTextReaderオブジェクトが生成されている必要があります。
    '-----------------------------------------------------------------------
    Public Function CSVReadLine() As Boolean
        '----------------------------------------------------------------------------------------------
        'ＣＳＶファイル読み込み処理
        '----------------------------------------------------------------------------------------------
        If trCSV.Peek = -1 Then
            ' At end of input, CSVItem and CSVLine are left unchanged, so callers still see the
            ' previous line.
            Return False
        End If
        CSVLine = trCSV.ReadLine()                                                'カンマ区切りデータ１行読み込み
        ' All double quotes are removed before splitting on commas; for example, "3","12",""
        ' becomes the items 3, 12 and an empty string.
        CSVLine = Replace(CSVLine, """", "")    '２重引用符　消去
        '----------------------------------------------------------------------------------------------
        'Ｃsv to Array
        '----------------------------------------------------------------------------------------------
        CSVItem = CSVLine.Split(","c)                               'コンマ区切りで配列に格納
        ' True means CSVItem now holds the fields of a newly read line.
        Return True
    End Function


End Module
