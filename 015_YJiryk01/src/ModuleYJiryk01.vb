' Builds one ActiveReports document from a temp selection file, then previews or prints it. Main
' checks the launch argument, reads the temp folder from the registry, and loads the date, preview
' flag and count from YJPrtInfo.txt through ReadPrintInfo. It then asks ComSelJg for input, opens
' YJJkySel.txt into trCSV and opens the database. Each successful SelectInfoReadLine call loads
' the next line into CSVItem, a new AReportIryouKoujo is run, and its pages are appended to
' rptMain.
Option Strict Off
Option Explicit On

Imports DordaVo
Imports IxtaTix
Imports YJComPreview
Imports YJComWait
Imports DataDynamics.ActiveReports
Imports System.Windows.Forms
Imports System.Text
Imports System.IO

Module ModuleYJiryk01
	'
	'    医療費控除証明書発行処理
	'

	Public rptMain As New ActiveReport
	Public ComSelJg As New DordaVo.ClassComSelJgInfo
	Public ComDB As New IxtaTix.ClassComDB

	Public Preview As Boolean													''プレビュー　True=プレビュー
	Public HakkouDate As Integer												''発行日 YYYYMMDD
	Public ReportCount As Integer											'レポート数
	Public trCSV As TextReader

    Sub Main(ByVal ComandLine() As String)
        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        Else
            ' Mid is 1-based, so this tests the first two characters; any first argument not
            ' starting with "YJ" ends the program.
            If Mid(ComandLine(0), 1, 2) <> "YJ" Then
                MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                End
            End If
        End If

        Dim Regstry As New DordaVo.ClassComReg             'レジストリクラス
        Dim WORK As String
        Dim DataBasePath As String
        Dim TempPath As String

        '環境情報収得
        WORK = Regstry.ReadRegValue("COMMON", "DataPath")
        DataBasePath = WORK
        WORK = Regstry.ReadRegValue("COMMON", "TempPath")
        TempPath = WORK
        Regstry = Nothing

        '出力日付、プレビュー、帳票数取得
        If ReadPrintInfo(TempPath) = False Then
            End
        End If

        '処理年月範囲指定
        If ComSelJg.InputJgInfo = False Then
            End
        End If

        'ＣＳＶファイルオープン
        Dim FilePath As String
        ' TempPath is joined without a separator, so the registry value must already end with one;
        ' ReadPrintInfo relies on the same thing.
        FilePath = TempPath & "YJJkySel.txt"                                                             '一時出力ファイル名称
        Try
            trCSV = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            Dim Com As New ClassComProc
            Call Com.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            Com = Nothing
            ''''エラーログ出力
            Call My.Application.Log.WriteException(ex)
            End
        End Try

        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")
        ' trCSV is already open at this point, so it is closed before ending when the connection
        ' fails.
        If ComDB.OpenConnection = False Then
            Call trCSV.Close()
            End
        End If

        Dim WaFM As New FormWait
        With WaFM
            ' ReportCount only sets the bar maximum; the loop stops at the end of the selection
            ' file, whatever this count is.
            .BarMaxValue = ReportCount
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        WaFM.Show()
        ' The loop runs on the UI thread, so DoEvents lets the wait form paint first.
        Application.DoEvents()

        '帳票イシュー＆セクション印刷
        Dim Rpt As ActiveReport
        Dim CNT As Integer = 0
        Do While SelectInfoReadLine()
            '帳票インスタンス作成
            Rpt = New AReportIryouKoujo                                     '帳票インスタンスの作成
            Rpt.Run()
            ' Each report is fully run before its pages are added, so it can be disposed at once;
            ' three selection lines give three runs and CNT ends at 3.
            rptMain.Document.Pages.AddRange(Rpt.Document.Pages)
            Rpt.Dispose()
            Rpt = Nothing
            CNT = CNT + 1
            WaFM.BarValue = CNT
        Loop

        Call trCSV.Close()
        Call ComDB.CloseConnection()
        ComDB = Nothing
        ComSelJg = Nothing

        Call WaFM.Close()
        WaFM = Nothing

        rptMain.Document.Name = "医療費控除証明書"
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
        '       帳票インスタンスの破棄
        rptMain = Nothing
    End Sub
    ''' <summary>
    ''' Reads the date, preview flag and count, in that order, from the first three lines of
    ''' YJPrtInfo.txt. It returns False after a message when the file is missing, cannot be opened
    ''' or cannot be read, and Main then ends.
    ''' </summary>
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean
        Dim Ext As Boolean

        FilePath = FilePath & "YJPrtInfo.txt"
        Ext = My.Computer.FileSystem.FileExists(FilePath)
        If Ext = False Then
            Call MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If
        Dim CsvFile As TextReader

        ''ＣＳＶファイルオープン
        Try
            CsvFile = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            Dim Com As New ClassComProc
            Call Com.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            Com = Nothing
            ''''エラーログ出力
            Call My.Application.Log.WriteException(ex)
            Return False
        End Try

        Dim Temp(2) As String
        Dim TP As String
        Dim CNT As Integer

        Try
            CNT = 0
            With CsvFile
                ' Peek gives -1 at end of file, so lines fill Temp from index 0 upward.
                Do While .Peek <> -1
                    Temp(CNT) = .ReadLine
                    CNT = CNT + 1
                Loop
                .Close()
            End With
        Catch ex As Exception
            Dim Com As New ClassComProc
            Call Com.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            Com = Nothing
            ''''エラーログ出力
            Call My.Application.Log.WriteException(ex)
            Call CsvFile.Close()

            Return False
        End Try

        HakkouDate = CInt(Temp(0))
        Preview = CBool(Temp(1))
        ReportCount = CInt(Temp(2))

        Return True
    End Function
	''' <summary>
	''' Returns False at the end of trCSV. Otherwise it removes every double quote from the next
	''' line and splits the result on commas, so "12","ab" gives the items 12 and ab.
	''' </summary>
	Private Function SelectInfoReadLine() As Boolean
		If trCSV.Peek = -1 Then
			Return False
		End If
		Dim ST As String = trCSV.ReadLine
        CSVItem = Split(Replace(ST, """", ""), ",")
		Return True
	End Function
    ''' <summary>
    ''' Replaced on each successful read, so it holds only the most recent selection line.
    ''' </summary>
    Public CSVItem() As String

End Module
