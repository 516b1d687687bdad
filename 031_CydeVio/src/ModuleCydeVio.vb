' Builds one combined billing report from a CSV export. Main checks the start-up argument and
' reads two control files from the registry temp folder, then opens the CSV and two databases and
' walks the CSV line by line. Module fields carry the shared state: CSVItem holds the current
' split line, KihonRecord the last basic record, and SelectNo with SelectIdx the chosen recipient
' numbers, consumed in order. For each chosen line, SeikyuReportRun picks a report class from
' KihonRecord and appends its pages to rptMain, which is previewed or printed after the
' connections close. ReadPrintInfo must run before the CSV opens, because CSVFilePath comes from
' it.
Option Strict Off
Option Explicit On
Imports DordaVo
Imports IxtaTix
Imports YJComPreview
Imports YJComWait
Module ModuleCydeVio

    ''' <summary>
    ''' Set from the first line of YJPrtInfo.txt; Main opens it with the system default encoding.
    ''' </summary>
    Public CSVFilePath As String
    Public Preview As Boolean
    ''' <summary>
    ''' Cover-sheet flag from the first comma field of the fourth control line; forced to False when
    ''' TeikyoPrint is True.
    ''' </summary>
    Public KagamiPrint As Boolean
    Public SeikyuBi As String
    ''' <summary>
    ''' Third comma field of the fourth control line; when empty, cover sheets print for every city.
    ''' </summary>
    Public SeikyuCityCD As String
    Public TeikyoPrint As Boolean

    ''' <summary>
    ''' Shared reader advanced by CSVReadLine; Main closes it after the loop or when a database
    ''' fails to open.
    ''' </summary>
    Public trCSV As IO.TextReader
    Public CSVLine As String
    ''' <summary>
    ''' Fields of the current line: index 1 is matched against SelectNo, 2 is the record type, and 3
    ''' holds "01" on basic records.
    ''' </summary>
    Public CSVItem() As String
    ''' <summary>
    ''' Copy of the last basic record; SeikyuReportRun reads its type (index 2) and its numeric
    ''' field 4 from here.
    ''' </summary>
    Public KihonRecord() As String

    ''' <summary>
    ''' Starts with one empty slot; ReadSelectInfo resizes it to the line count of YJJkySel.txt, and
    ''' an empty file leaves it at length one.
    ''' </summary>
    Public SelectNo(0) As String    '選択受給者
    ''' <summary>
    ''' Index of the next selection to match; it also feeds the wait bar, so it only moves forward.
    ''' </summary>
    Public SelectIdx As Integer = 0

    Public rptMain As New DataDynamics.ActiveReports.ActiveReport

    Public ComDB As New ClassComDB
    Public ComReport As ClassComReport
    ''' <summary>
    ''' Second connection, to the service-code database, kept open alongside ComDB until the loop
    ''' ends.
    ''' </summary>
    Public ComSvcDB As New ClassComDB
    '-------------------------------------------------------------------------------
    '　メイン処理
    '-------------------------------------------------------------------------------
    Public Sub Main(ByVal ComandLine() As String)
        Dim frmWait As FormWait
        Dim SkipSw As Boolean

        'コマンドライン解析
        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        ElseIf Mid(ComandLine(0), 1, 2) <> "YJ" Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        End If

        'レジストリからテンポラリパス取得
        Dim Reg As New ClassComReg
        ' Both control file names are appended straight onto this value, so it must already end
        ' with a path separator.
        Dim TempPath As String = Reg.ReadRegValue("COMMON", "TempPath")
        Reg = Nothing

        '帳票出力情報ファイル読み込み
        If Not ReadPrintInfo(TempPath) Then
            End
        End If

        '選択情報ファイル読み込み（選択なし時は処理しない）
        If Not ReadSelectInfo(TempPath) Then
            End
        End If

        'ＣＳＶファイルオープン
        Try
            ' A failure here ends the program before any database is opened, so only the error
            ' needs reporting.
            trCSV = My.Computer.FileSystem.OpenTextFileReader(CSVFilePath, System.Text.Encoding.Default)
        Catch ex As System.Exception
            Dim Com As New ClassComProc
            Com.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            Com = Nothing
            My.Application.Log.WriteException(ex)
            End
        End Try
        'データベースオープン
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")
        ' Each failure path closes whatever was opened earlier before calling End.
        If Not ComDB.OpenConnection() Then
            trCSV.Close()
            End
        End If
        ComSvcDB.DBInitSet(ClassComDB.YJDBName.dbSvcCD, "", "", "")
        If Not ComSvcDB.OpenConnection() Then
            trCSV.Close()
            ComDB.CloseConnection()
            End
        End If

        'ＣＯＭサーバー作成
        ComReport = New ClassComReport

        'フォームウエイト表示
        frmWait = New FormWait
        With frmWait
            ' The bar counts selections, matching the SelectIdx value written after each report.
            .BarMaxValue = SelectNo.Length
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        frmWait.Show()
        ' DoEvents lets the wait form paint before the loop keeps the UI thread busy.
        System.Windows.Forms.Application.DoEvents()

        'ＣＳＶデータ1行読み込み
        CSVReadLine()

        ' The loop runs while text remains after the current line; after a report runs no line is
        ' read here, so the next pass looks at CSVItem again.
        While trCSV.Peek() <> -1

            ' Clone gives the basic record its own array, so later reads into CSVItem leave it
            ' intact for the report selection.
            If CSVItem(3) = "01" Then    '基本情報
                KihonRecord = CSVItem.Clone()
            End If
            'チェック

            SkipSw = False
            '選択チェック（候補を探す）
            If SelectIdx < SelectNo.Length Then
                If CSVItem(1) = SelectNo(SelectIdx) Then   '選択一致
                    ' For J311 and J312 the index stays put, so later lines with the same
                    ' recipient number also match. Example: with SelectNo {"A","B"}, a J111 line
                    ' for A moves on to B, while a J311 line for A keeps A.
                    If CSVItem(2) <> "J311" AndAlso CSVItem(2) <> "J312" Then '介護保険
                        SelectIdx += 1
                    End If
                    SkipSw = True
                End If
            End If
            ' Only lines the selection did not pick are tested for a cover sheet, which needs
            ' KagamiPrint and type J111, J211 or L111.
            If SkipSw = False Then
                '県、市町村情報印刷
                If (KagamiPrint And CSVItem(2) = "J111") Or (KagamiPrint And CSVItem(2) = "J211") Or (KagamiPrint And CSVItem(2) = "L111") Then
                    ' With no city given every such line qualifies; otherwise field 5 must equal
                    ' the requested city code.
                    If SeikyuCityCD = "" Or CSVItem(5) = SeikyuCityCD Then  '市指定なし、指定市
                        SkipSw = True
                        SyoguKenMei = "" '障害者のみ
                    Else
                        ' Failing that, the line still prints when SyoguSeikyuKenCD, given fields
                        ' 6 and 4 and SyoguKenMei, returns a value equal to field 5.
                        If CSVItem(5) = SyoguSeikyuKenCD(CSVItem(6), CSVItem(4), SyoguKenMei) Then '障害者で指定市
                            SkipSw = True
                        End If
                    End If
                End If
            End If

            If SkipSw Then
                ' False means the basic record type has no layout; this ends the loop, but the
                ' pages already added are still output.
                If SeikyuReportRun() = False Then Exit While
                frmWait.BarValue = SelectIdx
            Else
                ' Only lines that were not picked advance the reader here.
                CSVReadLine()
            End If

        End While

        ' Connections and the report server are released before the document is shown, so the
        ' preview runs with no database open.
        trCSV.Close()
        ComDB.CloseConnection()
        ComSvcDB.CloseConnection()
        ComReport.Close()
        ComReport = Nothing
        ComDB = Nothing
        ComSvcDB = Nothing

        frmWait.Close()
        frmWait = Nothing

        '帳票表示
        rptMain.Document.Name = "請求書"
        ' Preview opens a modal viewer; otherwise the combined document goes straight to printing.
        If Preview = True Then
            Dim frmP As New FormPreview
            frmP.ViewReport = rptMain
            frmP.ShowDialog()
            frmP = Nothing
        Else
            rptMain.Document.Print(True, True, False)
        End If
        rptMain = Nothing
    End Sub
    '-------------------------------------------------------------------------------
    '　帳票出力情報読み込み
    '-------------------------------------------------------------------------------
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean


        ' FilePath is ByVal, so appending the file name leaves the caller's TempPath unchanged.
        FilePath = FilePath & "YJPrtInfo.txt"
        If My.Computer.FileSystem.FileExists(FilePath) = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Dim tr As IO.TextReader
        Try
            tr = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As System.Exception
            Dim Com As New ClassComProc
            Com.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            Com = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Dim Item(4) As String
        Dim i As Integer = 0
        Try
            While tr.Peek() <> -1
                Item(i) = tr.ReadLine()
                i += 1
            End While
            tr.Close()
        Catch ex As System.Exception
            Dim Com As New ClassComProc
            Com.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            Com = Nothing
            My.Application.Log.WriteException(ex)
            tr.Close()
            Return False
        End Try
        CSVFilePath = Item(0)
        Preview = CBool(Item(1))
        ' The fourth line holds three comma-separated values: cover-sheet flag, SeikyuBi and city
        ' code.
        Dim TempItem() As String = Item(3).Split(",")
        KagamiPrint = CBool(TempItem(0))
        SeikyuBi = TempItem(1)
        SeikyuCityCD = TempItem(2)
        TeikyoPrint = CBool(Item(4))
        If TeikyoPrint Then
            KagamiPrint = False '提供分では削除
        End If

        Return True
    End Function
    '-------------------------------------------------------------------------------
    '　選択情報ファイル読み込み
    '-------------------------------------------------------------------------------
    Private Function ReadSelectInfo(ByVal FilePath As String) As Boolean
        FilePath = FilePath & "YJJkySel.txt"
        If My.Computer.FileSystem.FileExists(FilePath) = False Then
            MsgBox("選択受給者情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Dim tr As IO.TextReader
        Dim i As Integer
        Try
            tr = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As System.Exception
            Dim Com As New ClassComProc
            Com.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            Com = Nothing
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        i = 0
        Try
            While tr.Peek() <> -1
                ' ReDim Preserve grows the array by one slot per line and keeps earlier numbers;
                ' since SelectIdx only moves forward, the numbers must follow the CSV's order to
                ' match.
                ReDim Preserve SelectNo(i)    '再定義
                SelectNo(i) = tr.ReadLine()
                i += 1
            End While
            tr.Close()
        Catch ex As System.Exception
            Dim Com As New ClassComProc
            Com.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            Com = Nothing
            My.Application.Log.WriteException(ex)
            tr.Close()
            Return False
        End Try

        Return True
    End Function
    '-------------------------------------------------------------------------------
    '　帳票処理（請求）
    '-------------------------------------------------------------------------------
    Private Function SeikyuReportRun() As Boolean

        Dim rptCurrent As New DataDynamics.ActiveReports.ActiveReport
        Dim Syubetsu As String

        ' The layout comes from the last basic record, not from the line that triggered the call.
        Syubetsu = KihonRecord(2)
        If Syubetsu = "J111" Then
            ' Field 4 is compared as an integer against three thresholds. For example, 201203 is
            ' not below 200910 but is below 201204, so the _02 layout is used, and 201404 or above
            ' gets _04. CInt throws on non-numeric text.
            If CInt(KihonRecord(4)) < 200910 Then '平成2１年
                rptCurrent = New AReportSJ111
            ElseIf CInt(KihonRecord(4)) < 201204 Then '平成2４年
                rptCurrent = New AReportSJ111_02
            ElseIf CInt(KihonRecord(4)) < 201404 Then '平成2６年
                rptCurrent = New AReportSJ111_03
            Else
                rptCurrent = New AReportSJ111_04
            End If
        ElseIf Syubetsu = "J121" Then
            If CInt(KihonRecord(4)) < 200910 Then '平成2１年
                rptCurrent = New AReportSJ121
            ElseIf CInt(KihonRecord(4)) < 201204 Then '平成2４年
                rptCurrent = New AReportSJ121_02
            ElseIf CInt(KihonRecord(4)) < 201404 Then '平成2６年
                rptCurrent = New AReportSJ121_03
            Else
                rptCurrent = New AReportSJ121_04
            End If
        ElseIf Syubetsu = "J131" Then
            If CInt(KihonRecord(4)) < 200910 Then '平成2１年
                rptCurrent = New AReportSJ131
            ElseIf CInt(KihonRecord(4)) < 201204 Then '平成2４年
                rptCurrent = New AReportSJ131_02
            ElseIf CInt(KihonRecord(4)) < 201404 Then '平成2６年
                rptCurrent = New AReportSJ131_03
            Else
                rptCurrent = New AReportSJ131_04
            End If
        ElseIf Syubetsu = "J211" Then
            If CInt(KihonRecord(4)) < 200910 Then '平成2１年
                rptCurrent = New AReportSJ211
            ElseIf CInt(KihonRecord(4)) < 201204 Then '平成2４年
                rptCurrent = New AReportSJ211_02
            ElseIf CInt(KihonRecord(4)) < 201404 Then '平成2６年
                rptCurrent = New AReportSJ211_03
            Else
                rptCurrent = New AReportSJ211_04
            End If

        ElseIf Syubetsu = "J221" Then
            If CInt(KihonRecord(4)) < 200910 Then '平成2１年
                rptCurrent = New AReportSJ221
            ElseIf CInt(KihonRecord(4)) < 201204 Then '平成2４年
                rptCurrent = New AReportSJ221_02
            ElseIf CInt(KihonRecord(4)) < 201404 Then '平成2６年
                rptCurrent = New AReportSJ221_03
            Else
                rptCurrent = New AReportSJ221_04
            End If
        ElseIf Syubetsu = "J311" Then
            ' J311, J312, L111 and L121 each have a single layout whatever field 4 holds.
            rptCurrent = New AReportSJ311
        ElseIf Syubetsu = "J312" Then
            rptCurrent = New AReportSJ312
        ElseIf Syubetsu = "L111" Then          '2枚複写
            rptCurrent = New AReportChiikiSeikyu
        ElseIf Syubetsu = "L121" Then          '2枚複写
            rptCurrent = New AReportChiikiMeisai
        Else
            Return False
        End If
        ' Run renders the report, and its pages are appended to rptMain before the report is
        ' disposed.
        rptCurrent.Run()
        rptMain.Document.Pages.AddRange(rptCurrent.Document.Pages)
        rptCurrent.Dispose()
        rptCurrent = Nothing

        Return True
    End Function
    '-------------------------------------------------------------------------------
    '　ファイル1行読み込み（CSVItem分解）
    '-------------------------------------------------------------------------------
    Public Function CSVReadLine() As Boolean
        Dim dchr As String = Chr(34)

        ' At end of input, CSVLine and CSVItem keep the previous line's values.
        If trCSV.Peek() = -1 Then Return False

        CSVLine = trCSV.ReadLine()
        ' Every double quote is removed before splitting, so a comma inside a quoted field still
        ' splits that field into two items.
        CSVLine = Replace(CSVLine, dchr, "")
        CSVItem = CSVLine.Split(",")

        Return True
    End Function

End Module
