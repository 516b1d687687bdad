' Batch-prints record sheets for a list of selected recipients, and is started with a command-line
' argument. Main reads two control files from a temp folder, one with print settings and one with
' selection numbers, then opens the CSV file those settings name and two database connections. It
' walks the CSV file and the selection list together in the same order. For each matching record,
' JissekiReportRun picks a report class, runs it and appends its pages to the shared rptMain.
' SikyuuRyouGet uses the shared ComDB and ComSvcDB connections, so it only works while Main holds
' them open. The combined document is then previewed or printed once.
Imports System.IO
Imports YJComWait
Imports YJComPreview
Imports DordaVo
Imports IxtaTix
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Module ModuleZalroFen

    ''' <summary>
    ''' Accumulates the pages of every report run by JissekiReportRun, so all recipients end up in
    ''' one document.
    ''' </summary>
    Public rptMain As New ActiveReport

    ''' <summary>
    ''' Set from the first line of the print info file and opened as trCSV.
    ''' </summary>
    Public CSVFilePath As String
    ''' <summary>
    ''' Preview comes from the second line of the print info file; KeikakuPrt and JissekiPrt come
    ''' from the comma-separated pair on the fourth line.
    ''' </summary>
    Public Preview As Boolean
    Public KeikakuPrt As Boolean
    Public JissekiPrt As Boolean

    Public PageNo As Integer
    Public RowNo As Integer
    Public DataNon As Boolean
    ''' <summary>
    ''' ComDB is the main database and ComSvcDB the service-code database; both stay open for the
    ''' whole print loop.
    ''' </summary>
    Public ComDB As New ClassComDB
    Public ComSvcDB As New ClassComDB
    Public trCSV As TextReader
    ''' <summary>
    ''' CSVItem holds the fields of the latest line read; KihonRecord is a copy of the matching
    ''' record, taken before its report runs.
    ''' </summary>
    Public CSVItem() As String
    Public KihonRecord() As String
    ''' <summary>
    ''' Starts with one element; ReadSelectInfo resizes it to one element per line read.
    ''' </summary>
    Public SelectNo(0) As String
    Public ComReport As ClassComReport

    <STAThread()>
    Sub Main(ByVal ComandLine() As String)

        '******************************************************************
        '機能：計画書票起動制御（プロジェクトのプロパティで起動に設定）
        '引数：なし
        '戻値：なし
        '備考：なし
        '******************************************************************
        If ComandLine.Length = 0 Then
            ' With no arguments the user is warned and the process ends at once through End.
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        Else
            ' The first argument must start with "YJ"; anything else is rejected the same way.
            If Mid(ComandLine(0), 1, 2) <> "YJ" Then
                MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                End
            End If
        End If

        ' The temp path is used as a plain prefix for the control file names, so it must already
        ' end with a path separator.
        Dim TempPath As String = (New ClassComReg).ReadRegValue("COMMON", "TempPath")
        ' ReadPrintInfo must succeed before the CSV file is opened, because it supplies
        ' CSVFilePath.
        If ReadPrintInfo(TempPath) Then
        Else
            End
        End If
        If ReadSelectInfo(TempPath) Then
        Else
            End
        End If
        Try
            ' Read with the system default code page (Encoding.Default).
            trCSV = My.Computer.FileSystem.OpenTextFileReader(CSVFilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            End With
            My.Application.Log.WriteException(ex)
            End
        End Try

        ComReport = New ClassComReport


        'ＤＢ
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")
        ' Each failure path first closes what is already open, the CSV reader and then the main
        ' connection, and then ends.
        If ComDB.OpenConnection() Then
        Else
            trCSV.Close()
            End
        End If
        'サービスＤＢ
        ComSvcDB.DBInitSet(ClassComDB.YJDBName.dbSvcCD, "", "", "")
        If ComSvcDB.OpenConnection() Then
        Else
            trCSV.Close()
            'ＤＢ
            ComDB.CloseConnection()
            End
        End If

        ' The bar maximum is the number of selection numbers; the bar advances once per printed
        ' record.
        With New FormWait
            'プログレス表示
            .BarMaxValue = SelectNo.Length
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"

            .Show()
            ' DoEvents lets the wait form paint before the loop blocks the UI thread.
            Application.DoEvents()

            Dim Count As Integer = 0
            '実績記録票・計画書票
            Dim HasRecord As Boolean = CSVReadLine()
            ' A merge-style walk that needs the CSV and SelectNo in the same order. A record that
            ' does not match is skipped by reading the next line. A match prints, then moves to
            ' the next selection without reading, so the same record is tested again. Example:
            ' selections 3,5 against CSV field values 1,3,5 print records 3 and 5. A selection
            ' absent from the rest of the file reads to end of file and ends the loop.
            Do While HasRecord
                If Count = SelectNo.Length Then
                    Exit Do
                End If
                ' Both sides pass through CInt, so "007" and "7" match.
                If CInt(CSVItem(1)) = CInt(SelectNo(Count)) Then
                    '基本情報
                    KihonRecord = CSVItem.Clone()


                    '実績記録票
                    If JissekiReportRun() Then
                    Else
                        ' An unlisted form code stops processing; pages already added are still
                        ' previewed or printed.
                        Exit Do
                    End If

                    Count = Count + 1
                    .BarValue = Count
                Else
                    HasRecord = CSVReadLine()
                End If
            Loop

            ' Everything is released before the preview, so SikyuuRyouGet cannot run after this
            ' point.
            trCSV.Close()
            ComReport.Close()
            ComDB.CloseConnection()
            ComSvcDB.CloseConnection()
            ComReport = Nothing
            ComDB = Nothing
            ComSvcDB = Nothing

            .Close()
        End With

        rptMain.Document.Name = "実績記録票"
        If Preview Then
            With New FormPreview
                .ViewReport = rptMain
                .ShowDialog()
            End With
        Else
            rptMain.Document.Print(True, True, False)
        End If
        rptMain = Nothing
    End Sub

    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean
        '帳票出力情報ファイル存在チェック
        FilePath = FilePath + "YJPrtInfo.txt"
        Dim FileAryay() As String
        If My.Computer.FileSystem.FileExists(FilePath) Then
        Else
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If
        Dim tmpLine As TextReader
        Try
            tmpLine = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            End With
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        ReDim FileAryay(3)
        Dim cnt As Integer = 0

        Try
            Do While tmpLine.Peek <> -1
                FileAryay(cnt) = tmpLine.ReadLine()
                cnt = cnt + 1
            Loop
            tmpLine.Close()
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            End With
            My.Application.Log.WriteException(ex)
            tmpLine.Close()
            Return False
        End Try

        CSVFilePath = FileAryay(0)
        ' Implicit string-to-Boolean conversion, so the line must hold a value CBool accepts, such
        ' as True, False or a number.
        Preview = FileAryay(1)

        '印刷区分：{計画書,実績記録票}
        Dim strAryay() As String
        strAryay = Split(FileAryay(3), ",")
        KeikakuPrt = CStr(strAryay(0))
        JissekiPrt = CStr(strAryay(1))

        Return True
    End Function

    ''' <summary>
    ''' Reads YJJkySel.txt with one selection number per line, growing SelectNo by one element per
    ''' line with ReDim Preserve. The numbers stay strings until Main compares them as integers.
    ''' </summary>
    Private Function ReadSelectInfo(ByVal FilePath As String) As Boolean
        '選択受給者情報ファイル存在チェック
        FilePath = FilePath & "YJJkySel.txt"
        If My.Computer.FileSystem.FileExists(FilePath) Then
        Else
            MsgBox("選択受給者情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If
        Dim tmpLine As TextReader
        Try
            tmpLine = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            End With
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Dim cnt As Integer = 0
        Try
            Do While tmpLine.Peek <> -1
                ReDim Preserve SelectNo(cnt)
                SelectNo(cnt) = tmpLine.ReadLine()
                cnt = cnt + 1
            Loop
            tmpLine.Close()
        Catch ex As Exception
            With New ClassComProc
                .SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
            End With
            My.Application.Log.WriteException(ex)
            tmpLine.Close()
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Chooses a report class from the form code in KihonRecord(8). For some codes it also compares
    ''' the numeric value of KihonRecord(4) with 200904, 201204 and 201404, and lower values get the
    ''' earlier classes. Example: code "0701" with 201105 is not below 200904 but is below 201204,
    ''' so AReportJ0701_02 runs. It returns False only for codes not listed.
    ''' </summary>
    Private Function JissekiReportRun() As Boolean

        Dim tmpReport As New ActiveReport
        Select Case KihonRecord(8)
            Case "0101" '区分一
                tmpReport = New AReportJ0101()

            Case "0201" '区分二
                tmpReport = New AReportJ0201

            Case "0301" '区分三
                tmpReport = New AReportJ0301

            Case "0302" '区分三
                tmpReport = New AReportJ0302


            Case "0401" '区分四

            Case "0501" '区分五
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ0501
                Else
                    tmpReport = New AReportJ0501_02
                End If

            Case "0601" '区分六
                If CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ0601
                Else
                    tmpReport = New AReportJ0601_02

                End If

            Case "0701" '区分七
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ0701
                ElseIf CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ0701_02
                Else
                    tmpReport = New AReportJ0701_03
                End If

            Case "0801" '区分八
                tmpReport = New AReportJ0801

            Case "0901" '区分九
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ0901
                ElseIf CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ0901_02
                Else
                    tmpReport = New AReportJ0901_03
                End If

            Case "1001" '区分十
                tmpReport = New AReportJ1001
            Case "1101" '区分十一
                tmpReport = New AReportJ1101
            Case "1201" '区分十二
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ1201
                Else
                    tmpReport = New AReportJ1201_02
                End If
            Case "1301"
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ1301
                ElseIf CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ1301_02
                Else
                    tmpReport = New AReportJ1301_03
                End If
            Case "1401"
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ1401
                ElseIf CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ1401_02
                Else
                    tmpReport = New AReportJ1401_03
                End If
            Case "1501"
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ1501
                ElseIf CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ1501_02
                Else
                    tmpReport = New AReportJ1501_03
                End If
            Case "1601"
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ1601
                ElseIf CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ1601_02
                Else
                    tmpReport = New AReportJ1601_03
                End If
            Case "1701"
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ1701
                ElseIf CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ1701_02
                Else
                    tmpReport = New AReportJ1701_03
                End If
            Case "1801"
                If CInt(KihonRecord(4)) < 200904 Then
                    tmpReport = New AReportJ1801
                ElseIf CInt(KihonRecord(4)) < 201204 Then
                    tmpReport = New AReportJ1801_02
                ElseIf CInt(KihonRecord(4)) < 201404 Then
                    tmpReport = New AReportJ1801_03
                Else
                    tmpReport = New AReportJ1801_04
                End If

            Case "1802" '区分十八
                tmpReport = New AReportJ1802

            Case "1901"
                tmpReport = New AReportJ1901

            Case Else
                Return False
        End Select


        ' Run renders the report; its pages are then added to rptMain and the temporary report is
        ' disposed.
        tmpReport.Run()
        rptMain.Document.Pages.AddRange(tmpReport.Document.Pages)
        tmpReport.Dispose()
        tmpReport = Nothing
        Return True
    End Function
    ''' <summary>
    ''' Returns False at end of file without touching CSVItem, so the previous record's fields
    ''' remain.
    ''' </summary>
    Public Function CSVReadLine() As Boolean

        If trCSV.Peek = -1 Then Return False

        Dim strLine As String
        '１レコード分ＣＳＶデータ読込
        strLine = trCSV.ReadLine()
        'データをカンマで分割する
        CSVItem = Split(Replace(strLine, """", ""), ",")
        Return True
    End Function
    ''' <summary>
    ''' Builds a text summary of the contracted amounts for one recipient, provider and municipality
    ''' in a month, with a format chosen by form code. strMonth is joined with "01" and "31" into
    ''' unquoted numeric bounds, so it must be digits only. It returns an empty string when no rows
    ''' match or the query cannot be opened.
    ''' </summary>
    Public Function SikyuuRyouGet(ByVal strMonth As String, ByVal CityCD As String, ByVal JigyoCD As String, ByVal JyukyuNo As String, ByVal Yoshiki As String) As String
        Dim rtn As String = ""
        Dim strSQL As String
        Dim sqlT024 As String
        Dim sqlWhere As String
        Dim strSvcItem As String = ""
        '様式に合わせたサービス種類で抽出
        Select Case Yoshiki
            Case "0101"
                strSvcItem = "'11'"
            Case "0201"
                strSvcItem = "'13'"
            Case "0301", "0302"
                strSvcItem = "'12'"
            Case "0401"
                strSvcItem = "'14'"
            Case "0501"
                strSvcItem = "'23'"
            Case "0601"
                strSvcItem = "'24'"
            Case "0701"
                strSvcItem = "'22'"
            Case "0801"
                strSvcItem = "'31'"
            Case "0901"
                strSvcItem = "'32'"
            Case "1001"
                strSvcItem = "'81','83','85','91','93'"
            Case "1101"
                strSvcItem = "'95'"
            Case "1201"
                strSvcItem = "'82','84','86','92','94'"
            Case "1301"
                strSvcItem = "'41'"
            Case "1401"
                strSvcItem = "'42'"
            Case "1501"
                strSvcItem = "'34'"
            Case "1601"
                strSvcItem = "'43','44'"
            Case "1701"
                strSvcItem = "'45','46'"
            Case "1801", "1802"
                strSvcItem = "'33'"
            Case "1901"
                strSvcItem = "'15'"
        End Select
        '最新の支給管理情報取得
        With New ClassComSQL
            'サブクエリの集計関数は同一階層での参照不可 2014/8/18
            sqlWhere = " WHERE FromDay <= " & strMonth & "31"
            sqlWhere &= " AND ToDay >= " & strMonth & "01"

            sqlT024 = "SELECT T024.ShikyuuKanriID,T024.ShicyousonCD,T024.JkyNo"
            ' Joining on both ShikyuuKanriID and FromDayMax keeps only the T024_Shikyuu rows whose
            ' FromDay equals the FromDayMax returned by the inner query.
            sqlT024 &= " FROM (" & .T024NewSQL(sqlWhere) & ") AS T024NewID"
            sqlT024 &= " INNER JOIN T024_Shikyuu AS T024"
            sqlT024 &= " ON (T024NewID.ShikyuuKanriID = T024.ShikyuuKanriID"
            'サブクエリの集計関数は同一階層での参照不可 2014/8/18
            sqlT024 &= " AND T024NewID.FromDayMax = T024.FromDay)"


            ' Sums contract amounts per service type and item, in item-code order; the earliest
            ' FromDay feeds the name lookup below.
            strSQL = "SELECT MIN(T026.FromDay) AS FromDayMin"
            strSQL &= ",T026.SvcSyuruiCD"
            strSQL &= ",T026.SvcNx1CD"
            strSQL &= ",SUM(T026.KeiyakuRyou) AS KeiyakuRyouSum"
            strSQL &= " FROM T026_Keiyaku AS T026"
            strSQL &= " INNER JOIN (" & sqlT024 & ") AS T024New"
            strSQL &= " ON (T026.ShikyuuKanriID = T024New.ShikyuuKanriID)"
            ' Single quotes are doubled so text values stay inside their SQL literals.
            strSQL &= " WHERE T026.JgyNo = '" & Replace(JigyoCD, "'", "''") & "'"
            strSQL &= " AND T026.SvcSyuruiCD IN (" & strSvcItem & ")"
            strSQL &= " AND T024New.ShicyousonCD = '" & Replace(CityCD, "'", "''") & "'"
            strSQL &= " AND T024New.JkyNo = '" & Replace(JyukyuNo, "'", "''") & "'"
            strSQL &= " AND T026.FromDay <= " & strMonth & "31"
            strSQL &= " AND T026.ToDay >= " & strMonth & "01"
            strSQL &= " GROUP BY T026.SvcSyuruiCD,T026.SvcNx1CD"
            strSQL &= " ORDER BY T026.SvcNx1CD"
        End With
        Dim reader As OleDb.OleDbDataReader = Nothing
        Dim KeiyakuRyouSum As Single '支給量合計
        Dim KeiyakuRyouFix As Integer '支給量時間部分合計
        Dim KeiyakuRyouMin As Integer '支給量分
        If ComDB.OpenReader(reader, strSQL) Then

            Dim DataValue As Object = New Object
            Dim SvcNx1Mei As String
            Do While reader.Read()
                'サービス項目の名称確認
                strSQL = "SELECT SvcNx1Mei FROM M902_ShikyuCDList"
                strSQL &= " WHERE SvcSyuruiCD = '" & Replace(reader("SvcSyuruiCD").ToString, "'", "''") & "'"
                strSQL &= " AND SvcNx1CD = '" & Replace(reader("SvcNx1CD").ToString, "'", "''") & "'"
                '2014/08/18 サブクエリの集計関数は同一階層での参照不可
                strSQL &= " AND FromDay <= " & reader("FromDayMin") \ 100 & "31"
                strSQL &= " AND ToDay >= " & reader("FromDayMin") \ 100 & "01"
                strSQL &= " ORDER BY FromDay DESC"

                SvcNx1Mei = ""
                ' The name is used only when the call succeeds and yields a value; otherwise the
                ' entry starts with an empty name.
                If ComSvcDB.GetScalar(strSQL, DataValue, False) AndAlso DataValue IsNot Nothing Then
                    SvcNx1Mei = DataValue.ToString
                End If


                KeiyakuRyouSum = reader("KeiyakuRyouSum")

                ' Entries after the first are separated by "、 ".
                If Len(rtn) > 0 Then
                    rtn &= "、 "
                End If
                Select Case Yoshiki
                    Case "0101"
                        ' For form 0101, item codes starting with "5" are shown as a count (回);
                        ' the others are shown as hours and minutes.
                        If Mid(reader("SvcNx1CD").ToString, 1, 1) = "5" Then
                            rtn &= SvcNx1Mei & " " & StrConv(KeiyakuRyouSum.ToString, vbWide) & "回"
                        Else
                            ' Hours are the truncated whole part and minutes the fraction times
                            ' 60: 2.5 gives ２時間３０分, and zero minutes are omitted, so 3.0 gives
                            ' ３時間. StrConv makes the digits full-width.
                            KeiyakuRyouFix = Fix(KeiyakuRyouSum)
                            KeiyakuRyouMin = (KeiyakuRyouSum - KeiyakuRyouFix) * 60
                            rtn &= SvcNx1Mei & " " & StrConv(KeiyakuRyouFix.ToString, vbWide) & "時間"
                            If KeiyakuRyouMin > 0 Then
                                rtn &= StrConv(KeiyakuRyouMin.ToString, vbWide) & "分"
                            End If
                        End If

                    Case "0201", "0301", "1802", "1901"
                        KeiyakuRyouFix = Fix(KeiyakuRyouSum)
                        KeiyakuRyouMin = (KeiyakuRyouSum - KeiyakuRyouFix) * 60
                        rtn &= SvcNx1Mei & " " & StrConv(KeiyakuRyouFix.ToString, vbWide) & "時間"
                        If KeiyakuRyouMin > 0 Then
                            rtn &= StrConv(KeiyakuRyouMin.ToString, vbWide) & "分"
                        End If

                    Case Else
                        ' All other forms show the sum as days (日).
                        rtn &= SvcNx1Mei & " " & StrConv(KeiyakuRyouSum.ToString, vbWide) & "日"
                End Select
            Loop
            reader.Close()
            reader = Nothing
        End If

        Return rtn
    End Function

    ''' <summary>
    ''' Returns the circled numeral for 1 to 20 by taking that character from strBase; any other
    ''' value, such as 0 or 21, comes back as plain digits.
    ''' </summary>
    Public Function MaruSuujiSet(ByVal No As Integer) As String
        Dim rtn As String = ""
        Dim strBase As String = "①②③④⑤⑥⑦⑧⑨⑩⑪⑫⑬⑭⑮⑯⑰⑱⑲⑳"
        Select Case No
            Case 1 To 20
                rtn = Mid(strBase, No, 1)
            Case Else
                rtn = CStr(No)
        End Select

        Return rtn
    End Function
End Module
