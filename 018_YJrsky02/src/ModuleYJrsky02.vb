' Prints one billing or receipt document per line of a comma-separated selection file from the
' temp folder, merging every per-user report into a single document that is then previewed or
' printed directly. Main validates the command line, reads a settings file through ReadPrintInfo
' into the module fields, loads office details, then loops calling SelectInfoReadLine and running
' one report per line. Each report's detail formatting calls back into DetailFormat, which reads
' the shared CSVItem, RowNo and settings fields, so those must be loaded before any report runs.
Option Strict Off
Option Explicit On
Imports DataDynamics.ActiveReports
Module ModuleYJrsky02

    ''' <summary>
    ''' Collects the pages of every per-user report so one combined document is previewed or printed
    ''' at the end.
    ''' </summary>
    Public rptMain As New ActiveReport
    ''' <summary>
    ''' Office details loaded once in Main and read by DetailFormat for the office name, postal
    ''' code, address, phone and manager fields.
    ''' </summary>
    Public ComSelJg As New DordaVo.ClassComSelJgInfo
    Public Preview As Boolean
    Public SvcMonth As String
    Public PrintDate As String
    ''' <summary>
    ''' Value 3 selects the three-part report class; 3 through 6 also change the titles, date
    ''' wording and label visibility in DetailFormat.
    ''' </summary>
    Public intReportType As Integer
    ''' <summary>
    ''' Only sets the progress bar maximum; the loop stops at the end of the selection file, not at
    ''' this count.
    ''' </summary>
    Public ReportCount As Integer

    Public ReportTitle As String

    ''' <summary>
    ''' Opened in Main, advanced by SelectInfoReadLine and closed after the loop.
    ''' </summary>
    Public trCSV As IO.TextReader
    ''' <summary>
    ''' Fields of the line currently being printed; DetailFormat reads indices up to 22, so each
    ''' line needs at least 23 fields.
    ''' </summary>
    Public CSVItem() As String
    ''' <summary>
    ''' Counter incremented by DetailFormat; its value 1, 2 or 3 tells which copy of the form is
    ''' being formatted.
    ''' </summary>
    Public RowNo As Integer
    Public Sub Main(ByVal ComandLine() As String)

        Dim Wait As YJComWait.FormWait
        Dim OnCnt As Integer
        Dim MyReport As ActiveReport

        Dim strCSVfullPath As String

        Dim ClsReg As New DordaVo.ClassComReg
        Dim strYjData As String
        Dim strYjTemp As String

        ' The first argument must start with "YJ"; an argument shorter than two characters also
        ' fails this test, and End stops the process at once.
        If ComandLine.Length = 0 Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        ElseIf Mid(ComandLine(0), 1, 2) <> "YJ" Then
            MsgBox("不正な起動です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End
        End If
        ' The file names are appended to TempPath with no separator, so the stored path is
        ' expected to end with one.
        strYjData = ClsReg.ReadRegValue("COMMON", "DataPath")
        strYjTemp = ClsReg.ReadRegValue("COMMON", "TempPath")
        ClsReg = Nothing

        '帳票印刷テキストファイルの読み込み
        If ReadPrintInfo(strYjTemp) = False Then
            End
        End If

        '事業所情報の取得
        If ComSelJg.InputJgInfo() = False Then
            End
        End If

        ' One line of this file becomes one user's report.
        strCSVfullPath = strYjTemp & "YJJkySel.txt"
        Try
            trCSV = My.Computer.FileSystem.OpenTextFileReader(strCSVfullPath, System.Text.Encoding.Default)  'CSVファイル
        Catch ex As Exception
            Dim MessageClass As New DordaVo.ClassComProc
            MessageClass.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            MessageClass = Nothing
            My.Application.Log.WriteException(ex)
            End
        End Try

        ' The form is shown and DoEvents lets it paint before the loop keeps the UI thread busy.
        Wait = New YJComWait.FormWait
        With Wait
            .BarMaxValue = ReportCount
            .BarValue = 0
            .WaitMessage = "帳票処理中です。しばらくお待ちください。"
        End With
        Wait.Show()
        Application.DoEvents()

        OnCnt = 0

        ' Each pass reads the next line into CSVItem before the report runs, because DetailFormat
        ' reads that line while the report formats.
        Do '明細部処理
            If SelectInfoReadLine() = False Then
                Exit Do
            End If

            'レポートオブジェクトの生成及び設定は入力データによって異なるので
            If intReportType = 3 Then
                '国保連３連
                MyReport = New AReportSeikyu3Ren
            Else
                'それ以外のすべてのレポート形式
                MyReport = New AReportSeikyu2Ren
            End If

            'レポートオブジェクトを１利用者づつ作成
            MyReport.Run()

            'ドキュメントの値を１利用者づつページを追加しながら代入
            rptMain.Document.Pages.AddRange(MyReport.Document.Pages)

            ' Disposed only after its pages have been added to rptMain.
            MyReport.Dispose()
            MyReport = Nothing
            OnCnt += 1
            Wait.BarValue = OnCnt
        Loop

        '終了処理

        trCSV.Close()
        ComSelJg = Nothing
        Wait.Close()
        Wait = Nothing

        rptMain.Document.Name = "利用請求書"

        'プレビュー
        If Preview = True Then
            Dim PreviewWin As New YJComPreview.FormPreview
            PreviewWin.ViewReport = rptMain
            PreviewWin.ShowDialog()
            PreviewWin = Nothing

            '直接印刷
        Else
            rptMain.Document.Print(True, True, False)
        End If

        rptMain = Nothing
    End Sub

    ''' <summary>
    ''' Reads YJPrtInfo.txt one value per line and fills the module settings; returns False after
    ''' showing a message if the file is missing or cannot be opened or read.
    ''' </summary>
    Private Function ReadPrintInfo(ByVal FilePath As String) As Boolean

        Dim PrintInfoTRed As IO.TextReader
        Dim intCnt As Integer
        ' Holds at most seven lines, indices 0 to 6.
        Dim arrPrintInfo(6) As String
        '帳票印刷テキストファイルの読み込み

        FilePath = FilePath & "YJPrtInfo.txt"

        If My.Computer.FileSystem.FileExists(FilePath) = False Then
            MsgBox("帳票出力情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        Else
            Try
                PrintInfoTRed = My.Computer.FileSystem.OpenTextFileReader(FilePath, System.Text.Encoding.Default)
            Catch ex As Exception
                Dim MstErr As New DordaVo.ClassComProc
                MstErr.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
                MstErr = Nothing
                My.Application.Log.WriteException(ex)
                Return False
            End Try

            intCnt = 0
            Try
                While PrintInfoTRed.Peek <> -1
                    arrPrintInfo(intCnt) = PrintInfoTRed.ReadLine()
                    intCnt += 1
                End While
                PrintInfoTRed.Close()
            Catch ex As Exception
                Dim MstErr As New DordaVo.ClassComProc
                MstErr.SystemErrMsgShow("ファイル読み込みエラー", ex.Message)
                MstErr = Nothing
                My.Application.Log.WriteException(ex)
                PrintInfoTRed.Close()
                Return False
            End Try

            ' Line order in the file: service month, print date, report type, preview flag, then
            ' report count on the sixth line and title on the seventh.
            SvcMonth = arrPrintInfo(0)
            PrintDate = arrPrintInfo(1)
            intReportType = CInt(arrPrintInfo(2))
            Preview = arrPrintInfo(3)
            ReportCount = CInt(arrPrintInfo(5))
            ReportTitle = arrPrintInfo(6)

            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns False at the end of the file, which ends the loop in Main.
    ''' </summary>
    Private Function SelectInfoReadLine() As Boolean

        Dim strReadBuf As String
        If trCSV.Peek <> -1 Then
            strReadBuf = trCSV.ReadLine
            ' Every double quote is removed before splitting on commas, so quoting does not keep a
            ' comma inside one value.
            CSVItem = Split(Replace(strReadBuf, Chr(34), ""), ",")

            Return True
        Else
            Return False
        End If

    End Function
    ''' <summary>
    ''' Fills the detail section's text boxes from CSVItem, the office info and the settings,
    ''' choosing the request or receipt wording from the report type and which copy RowNo marks.
    ''' </summary>
    Public Sub DetailFormat(ByRef rptMe As ActiveReport)

        Dim fldTxt As TextBox
        Dim lblWork As Label
        Dim ClassProc As New DordaVo.ClassComProc
        Dim strDate As String
        Dim ctlWork As Object

        Dim SeikyuuReportflg As Boolean
        Dim intRslGaku As Integer
        RowNo += 1

        '領収日・請求日
        For Each ctlWork In rptMe.Sections("Detail").Controls
            If TypeOf ctlWork Is TextBox Then
                fldTxt = ctlWork
                ' Fields named with the "fld" prefix are blanked first so nothing from an earlier
                ' pass remains when a case below does not set them.
                If Mid(fldTxt.Name, 1, 3) = "fld" Then
                    fldTxt.Text = ""
                End If

                ' And binds tighter than Or, so this reads ((type 3 or 4) and first copy) or type
                ' 5; type 4 on copy 2 therefore gets receipt wording, while type 5 gets request
                ' wording on every copy.
                If (intReportType = 3 Or intReportType = 4) And RowNo = 1 Or intReportType = 5 Then
                    SeikyuuReportflg = True
                Else
                    SeikyuuReportflg = False
                End If

                Select Case fldTxt.Name

                    Case "fldTitle"
                        If intReportType = 3 Or intReportType = 4 Then
                            ' Types 3 and 4 say request on copy 1 and receipt otherwise, marking
                            ' copy 3 as the retained copy; other types mark copy 2.
                            fldTxt.Text = ReportTitle & IIf(RowNo = 1, "請求書", "領収証")
                            If RowNo = 3 Then
                                fldTxt.Text = fldTxt.Text & "（控）"
                            End If
                        Else
                            fldTxt.Text = ReportTitle
                            If RowNo = 2 Then
                                fldTxt.Text = fldTxt.Text & "（控）"
                            End If
                        End If
                        ' With Option Strict Off the text field is compared numerically, so "0"
                        ' matches.
                        If CSVItem(18) = 0 Then  '償還払の場合
                            fldTxt.Text = fldTxt.Text & "（償還払）"
                        End If

                    Case "fldDateTitle"

                        If SeikyuuReportflg Then
                            fldTxt.Text = "請求日："
                        Else
                            fldTxt.Text = "領収日："
                        End If

                    Case "fldDate"

                        If SeikyuuReportflg Then
                            fldTxt.Text = ClassProc.LongDateToString(PrintDate, 2)
                        Else
                            ' Receipt copies get a blank year, month and day template instead of
                            ' the print date.
                            fldTxt.Text = "　　  年  月  日"
                        End If

                    Case "fldInfMsg"    '宛先添え状メッセージ

                        If SeikyuuReportflg Then
                            fldTxt.Text = "ご請求申し上げます。"
                        Else
                            fldTxt.Text = "領収致しました。"
                        End If

                    Case "fldFromDay"

                        ' The service month with day 01 appended gives the start date, and
                        ' MonthLastDay gives the end day, so the range covers the whole month.
                        strDate = ClassProc.LongDateToString(CInt(SvcMonth & "01"), 2)
                        fldTxt.Text = strDate & " ～ " & ClassProc.MonthLastDay(SvcMonth) & "日"

                        '事業所
                    Case "fldJgyMei"
                        fldTxt.Text = ComSelJg.JgyMei

                    Case "fldJgyPostCD"
                        If ComSelJg.PostCD <> "" Then
                            ' Inserts a hyphen after the third character, so "1234567" becomes
                            ' "123-4567".
                            fldTxt.Text = Mid(ComSelJg.PostCD, 1, 3) & "-" & Mid(ComSelJg.PostCD, 4)
                        End If

                    Case "fldJgyAddress"
                        fldTxt.Text = ComSelJg.Address

                    Case "fldJgyTel"
                        fldTxt.Text = TelNoFormat(ComSelJg.TelNo)

                    Case "fldJgyKanriMei"
                        fldTxt.Text = ComSelJg.KanriMei

                    Case "fldJkyMei"
                        fldTxt.Text = CSVItem(2)
                    Case "fldJkyPostCD"
                        If CSVItem(20) <> "" Then
                            fldTxt.Text = CSVItem(20)
                        End If

                    Case "fldJkyAddress"
                        fldTxt.Text = CSVItem(21)

                    Case "fldJkyTelephone"
                        fldTxt.Text = CSVItem(22)

                    Case "fldSCSMei"
                        fldTxt.Text = CSVItem(4)

                    Case "fldSouHiyou"
                        fldTxt.Value = Val(CSVItem(5))

                    Case "fldSCSeikyuu"
                        ' When field 19 is 6 and field 18 is 0, field 7 is added into the request
                        ' amount here; otherwise field 7 appears under fldAGen.
                        If CSVItem(19) = 6 And CSVItem(18) = 0 Then
                            fldTxt.Value = Val(CSVItem(6)) + Val(CSVItem(7))
                        Else
                            fldTxt.Value = Val(CSVItem(6))
                        End If

                    Case "fldAGen"
                        ' The label beside this field is renamed to match whichever amount is
                        ' shown.
                        lblWork = rptMe.Sections("Detail").Controls.Item("lblFtnMei")
                        If CSVItem(19) = 6 And CSVItem(18) <> 0 Then
                            lblWork.Text = "高額ｻｰﾋﾞｽ費"
                            fldTxt.Value = Val(CSVItem(7))
                        Else
                            lblWork.Text = "Ａ型減免額"
                            fldTxt.Value = Val(CSVItem(8))
                        End If

                    Case "fldJoseiGaku"
                        fldTxt.Value = Val(CSVItem(9))
                    Case "fldRyoFtn"
                        fldTxt.Value = Val(CSVItem(10))
                    Case "fldHkfKeiGak"
                        fldTxt.Value = Val(CSVItem(11))
                    Case "fldHkfScsGak"
                        fldTxt.Value = Val(CSVItem(12))
                    Case "fldHkfRfnGak"
                        fldTxt.Value = Val(CSVItem(13))
                    Case "fldHyoZeiNuki"
                        fldTxt.Value = Val(CSVItem(14))
                    Case "fldHyoZei"
                        fldTxt.Value = Val(CSVItem(15))
                    Case "fldHyoZeiKomi"
                        fldTxt.Value = Val(CSVItem(16))

                    Case "fldRslSkyGaku"
                        ' Fields 10, 13 and 16 are always summed; field 18 equal to 0 adds 6, 9
                        ' and 12, plus 7 when field 19 is 6. Example: 100+200+300, then
                        ' 1000+50+400, then 70 gives 2120.
                        intRslGaku = Val(CSVItem(10)) + Val(CSVItem(13)) + Val(CSVItem(16))
                        If CSVItem(18) = 0 Then
                            intRslGaku = intRslGaku + Val(CSVItem(6)) + Val(CSVItem(9)) + Val(CSVItem(12))
                            If CSVItem(19) = 6 Then     '償還払高額サービス費の場合
                                intRslGaku = intRslGaku + Val(CSVItem(7))
                            End If
                        End If
                        fldTxt.Value = intRslGaku

                End Select
            End If
        Next

        lblWork = rptMe.Sections("Detail").Controls.Item("lblJigyousyaIn1")
        ' Shown on the second copy for types 3 and 4 and on the first copy for type 6; hidden in
        ' every other case.
        If (intReportType = 3 Or intReportType = 4) And RowNo = 2 Or (intReportType = 6 And RowNo = 1) Then
            lblWork.Visible = True
        Else
            lblWork.Visible = False
        End If
        '計算式
        lblWork = rptMe.Sections("Detail").Controls.Item("lblShiki")
        ' The formula text follows the same split as fldRslSkyGaku: six terms when field 18 is 0,
        ' three otherwise, in short form for type 3 and with names for all others.
        If intReportType = 3 Then
            If CSVItem(18) = 0 Then
                lblWork.Text = "①＋②＋③＋④＋⑤＋⑥"
            Else
                lblWork.Text = "③＋⑤＋⑥"
            End If
        Else
            If CSVItem(18) = 0 Then
                lblWork.Text = "①市町村請求額＋②自治体助成額＋③給付費負担額＋④補足給付額＋⑤補足給付負担額＋⑥特定費用計"
            Else
                lblWork.Text = "③給付費負担額＋⑤補足給付負担額＋⑥特定費用計"
            End If
        End If

        ClassProc = Nothing
    End Sub
    ''' <summary>
    ''' Removes spaces and turns a number that is only hyphens, such as " - - ", into an empty
    ''' string.
    ''' </summary>
    Public Function TelNoFormat(ByVal TelNo As String) As String

        Dim TelNoWork As String
        TelNoWork = Replace(TelNo, " ", "")

        If TelNoWork = "--" Then
            TelNoFormat = ""
        Else
            TelNoFormat = TelNoWork
        End If

    End Function
End Module
