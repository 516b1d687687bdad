''' <summary>
''' Lists the records of one CSV file in a grid where rows can be ticked, and hands the ticked ones
''' to a separate report program for preview or printing. The caller sets FilePath before the form
''' loads. Load hides every option panel, then MeisaiListShow reads the file, sets FileType from its
''' header and shows only the panels that type uses. The city combo hides grid rows, and the select
''' buttons tick column 0. The print handler writes the ticked sequence numbers and the report
''' parameters to two work files in TempPath, then starts the program chosen by FileType. The
''' started process is kept in hPrintProc, and while ReportProcCheck returns False for it the form
''' neither prints again nor closes.
''' </summary>
Public Class FormSelectPrint
    ''' <summary>
    ''' Path of the CSV being shown. MeisaiListShow reads it during Load and it becomes the first
    ''' line of the print parameter file, so FilePath must be set before the form is shown.
    ''' </summary>
    Private CSVFilePath As String = ""
    ''' <summary>
    ''' One-letter report kind taken from the file header. It stays empty until MeisaiListShow
    ''' recognises the file, and it picks both the visible options and the program that is started.
    ''' </summary>
    Private FileType As String = ""
    ''' <summary>
    ''' Last report process started by the print handler; Nothing until the first print.
    ''' </summary>
    Private hPrintProc As Process = Nothing
    Public WriteOnly Property FilePath() As String
        Set(ByVal value As String)
            Me.CSVFilePath = value
        End Set
    End Property
    'コントロールイベント制御用
    Private ComEvent(6) As JaldeTro.ClassComEvent

    ''' <summary>
    ''' Drops the seven control-binding helpers created in Load.
    ''' </summary>
    Private Sub FormSelectPrint_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim i As Integer

        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = Nothing
        Next
    End Sub
    Private Sub FormSelectPrint_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim hProc As DordaVo.ClassComProc = New DordaVo.ClassComProc

        ' Closing is cancelled whenever ReportProcCheck returns False for the last started report
        ' process, the same check that blocks a new print.
        If hProc.ReportProcCheck(hPrintProc) = False Then
            hProc = Nothing
            e.Cancel = True
        End If
        hProc = Nothing
    End Sub
    Private Sub FormSelectPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text
        Dim i As Integer
        'コントロールイベント制御用
        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = New JaldeTro.ClassComEvent
        Next
        ' Each ComEvent slot binds one input control with a colour. The array has exactly seven
        ' slots, so binding another control needs a larger array.
        ComEvent(0).BindControl(Me.ComboCityMei, Color.SandyBrown)
        ComEvent(1).BindControl(Me.GcDateSeikyuBi, Color.SandyBrown)
        ComEvent(2).BindControl(Me.RadioKagamiAri, Color.LightCoral)
        ComEvent(3).BindControl(Me.RadioKagamiNashi, Color.LightCoral)
        ComEvent(4).BindControl(Me.CheckKeikaku, Color.LightCoral)
        ComEvent(5).BindControl(Me.CheckJisseki, Color.LightCoral)
        ComEvent(6).BindControl(Me.CheckSvcSyoumei, Color.LightCoral)

        ' Clears the labels and hides all type-specific options. MeisaiListShow turns on only the
        ' ones its FileType uses, so it must run after this block.
        Me.LabelJigyoCD.Text = ""
        Me.LabelJigyoMei.Text = ""
        Me.LabelCityCD.Text = ""
        Me.LabelFileType.Text = ""
        Me.PanelSeikyuBi.Visible = False
        Me.GroupKagami.Visible = False
        Me.GroupOutKbn.Visible = False
        Me.CheckSvcSyoumei.Visible = False

        ' Keeps only the header row, so data rows start at index 1.
        Me.FGridList.Rows.Count = 1

        ' Item 0 means all cities, so combo index n maps to dsCity row n-1. Selecting index 0
        ' raises the change handler while the grid has no data rows, which leaves LabelCityCD
        ' empty.
        Me.ComboCityMei.Items.Add("（すべて）")
        For i = 0 To dsCity.Tables(0).Rows.Count - 1
            Me.ComboCityMei.Items.Add(dsCity.Tables(0).Rows(i)("SMeiKanji"))
        Next
        Me.ComboCityMei.SelectedIndex = 0

        ' A False result (unreadable, unknown or malformed file) closes the form straight after
        ' loading.
        If MeisaiListShow() = False Then
            MsgBox("不正なファイルです。表示できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.Close()
        End If

    End Sub
    Private Sub ComboCityMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCityMei.SelectedIndexChanged
        Dim sCityCD As String = ""
        ' Example: choosing the third item (index 2) takes ShicyousonCD from dsCity row 1, while
        ' the first item leaves the code empty and shows every row.
        If Me.ComboCityMei.SelectedIndex > 0 Then
            sCityCD = dsCity.Tables(0).Rows(Me.ComboCityMei.SelectedIndex - 1)("ShicyousonCD")
        End If
        Me.LabelCityCD.Text = sCityCD

        Dim i As Integer
        ' Rows whose column 2 equals the code stay visible. The print handler only considers
        ' visible rows, so filtering also narrows what is printed.
        For i = 1 To Me.FGridList.Rows.Count - 1
            If sCityCD = "" Then
                Me.FGridList.Rows(i).Visible = True
            ElseIf Me.FGridList(i, 2) = sCityCD Then
                Me.FGridList.Rows(i).Visible = True
            Else
                Me.FGridList.Rows(i).Visible = False
            End If
        Next
    End Sub
    Private Sub TButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click
        Dim hComProc As DordaVo.ClassComProc = New DordaVo.ClassComProc
        Dim strProgramID As String
        Dim strFilePath As String
        Dim blChkFlg As Boolean
        Dim strSelString As String

        ' Refuses to start another report while ReportProcCheck rejects the previous one.
        If hComProc.ReportProcCheck(hPrintProc) = False Then
            Exit Sub
        End If
        ' Each option is validated only when its panel is visible for the current FileType.
        If Me.PanelSeikyuBi.Visible And Me.GcDateSeikyuBi.Value.HasValue = False Then
            MsgBox("請求日または提出日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        If Me.GroupOutKbn.Visible And Me.CheckKeikaku.Checked = False And Me.CheckJisseki.Checked = False Then
            MsgBox("出力区分「計画」または「実績」を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        ' The form stays disabled until the TButtonPrint_End label, so every early exit after this
        ' point jumps there instead of using Exit Sub.
        Me.Enabled = False

        strSelString = ""
        ' blChkFlg stays True only if no row is visible. strSelString collects column 7 of each
        ' ticked visible row, one per CRLF-ended line; for example, rows numbered 3 and 5 give "3"
        ' CRLF "5" CRLF. Ticked rows hidden by the city filter are left out.
        blChkFlg = True
        For i As Integer = 1 To Me.FGridList.Rows.Count - 1
            If Me.FGridList.Rows(i).Visible Then
                blChkFlg = False
                If Me.FGridList(i, 0) = True Then
                    ' A single rejected ticked row aborts the whole run before any work file is
                    ' written.
                    If Me.FileType = "J" And Me.FGridList(i, 6) = "様式４" Then
                        MsgBox("様式４は印刷できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                        GoTo TButtonPrint_End
                    End If
                    If Me.CheckSvcSyoumei.Checked And _
                       Me.FGridList(i, 6) <> "様式２" And Me.FGridList(i, 6) <> "様式６" Then
                        MsgBox("サービス提供証明書は様式２・様式６のみです。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                        GoTo TButtonPrint_End
                    End If
                    strSelString = strSelString & Me.FGridList(i, 7) & vbCrLf
                End If
            End If
        Next
        If blChkFlg = True Then
            MsgBox("出力対象がありません。", MsgBoxStyle.Information, "ゆう！ケア")
            GoTo TButtonPrint_End
        End If
        'チェックする受給者がいない場合
        If Me.CheckSvcSyoumei.Checked And _
           strSelString = "" Then
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GoTo TButtonPrint_End
        End If
        ' Without the cover option at least one row must be ticked. With the cover option chosen,
        ' an empty selection is allowed and the selection file is written empty.
        If Me.GroupKagami.Visible = False Or _
           RadioKagamiNashi.Checked = True Then
            If strSelString = "" Then
                MsgBox("出力する受給者、または請求書ありを選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GoTo TButtonPrint_End
            End If
        End If

        'ワークファイルにチェック済み明細ファイル名を格納する
        Dim strselFilePath As String = ModuleYJcsvp00.TempPath & "YJJkySel.txt"
        Try
            ' Overwrites the selection file each time, in the system default encoding. A write
            ' failure is only logged, and the run ends.
            My.Computer.FileSystem.WriteAllText(strselFilePath, strSelString, False, System.Text.Encoding.Default)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            GoTo TButtonPrint_End
        End Try

        '帳票用出力CSVファイル作成
        'ワークファイルに帳票にわたす引数を格納する
        'CSVファイルパス格納
        'プレビューOR印刷の区分を格納
        'ダミーデータを格納
        strFilePath = ""
        strFilePath = Me.CSVFilePath & vbCrLf
        If sender Is Me.TButtonPreview Then
            strFilePath = strFilePath & "True" & vbCrLf
        Else
            strFilePath = strFilePath & "False" & vbCrLf
        End If
        strFilePath = strFilePath & "False,1,True" & vbCrLf
        '請求年月日の格納
        Select Case Me.FileType
            Case "F"
                ' The date is written as yyyyMMdd. PanelSeikyuBi is visible for this type, so the
                ' earlier check has made sure a value exists.
                strFilePath = strFilePath & Format(Me.GcDateSeikyuBi.Value, "yyyyMMdd") & vbCrLf
            Case "J"
                ' Example: ticking only the plan box gives the line "True,False".
                strFilePath = strFilePath & Me.CheckKeikaku.Checked.ToString & "," & Me.CheckJisseki.Checked.ToString & vbCrLf
            ' Writes the cover flag, the date and the filtered city code (empty for all cities) on
            ' one line, then the service certificate flag on a fifth line. Types other than the
            ' ones listed in this Select add nothing here.
            Case "S", "T", "C", "K"
                '鏡情報と請求年月日を格納する
                strFilePath = strFilePath & Me.RadioKagamiAri.Checked.ToString & "," & Format(Me.GcDateSeikyuBi.Value, "yyyyMMdd") & "," & Me.LabelCityCD.Text & vbCrLf
                strFilePath = strFilePath & Me.CheckSvcSyoumei.Checked.ToString & vbCrLf
        End Select
        Dim strAddPath As String = ModuleYJcsvp00.TempPath & "YJPrtInfo.txt"
        Try
            My.Computer.FileSystem.WriteAllText(strAddPath, strFilePath, False, System.Text.Encoding.Default)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            GoTo TButtonPrint_End
        End Try

        strProgramID = ""
        'プログラムIDを取得する
        Select Case Me.FileType
            Case "F"
                ' Each FileType maps to the program ID passed to ProcessStart; a type not listed
                ' leaves the ID empty.
                strProgramID = "ZenleRex"
            Case "R"
                strProgramID = "TelroDex"
            Case "S", "T", "C", "K"
                strProgramID = "CydeVio"
            Case "J"
                strProgramID = "ZalroFen"
        End Select

        ' The returned process is stored so that later print and close attempts are checked
        ' against it.
        Me.hPrintProc = hComProc.ProcessStart(strProgramID, My.Application.Info.AssemblyName)

TButtonPrint_End:
        hComProc = Nothing
        Me.Enabled = True
    End Sub
    Private Sub TButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAllCancel.Click, TButtonAllSelect.Click
        ' A grid holding only the header row has nothing to change.
        If Me.FGridList.Rows.Count < 2 Then Exit Sub

        ' Sets column 0 for every data row, including rows hidden by the city filter; the print
        ' handler still skips the hidden ones.
        Dim r As C1.Win.C1FlexGrid.CellRange = Me.FGridList.GetCellRange(1, 0, Me.FGridList.Rows.Count - 1, 0)
        If sender Is TButtonAllSelect Then
            r.Data = True
        Else
            r.Data = False
        End If
    End Sub
    Private Sub TButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reads the CSV at CSVFilePath, sets FileType and the option panels from its first line, and
    ''' fills the grid with one row per qualifying record. Returns True only when the header is
    ''' recognised and reading ends without an error; an empty file returns False.
    ''' </summary>
    Private Function MeisaiListShow() As Boolean
        Dim JyukyuNo As String
        Dim hCom As DordaVo.ClassComProc
        Dim hComTalralia As IxtaTix.ClassComReport
        Dim SelArry() As String
        Dim frmMain As FormCSVMain = Nothing
        Dim SakuseiDate As String
        Dim JyukyusyaMei As String
        Dim JyukyusyaKana As String
        Dim resultLine As String
        Dim SeqNO As String
        Dim SelFileFlg As Boolean = False
        Dim indexj As Integer
        Dim ProgramID As String
        Dim syoriTsuki As String
        Dim sr As IO.TextReader
        Dim SyoriKubun As String

        Try
            ' Opens the file in the system default encoding. If opening fails, nothing else has
            ' been changed and Load closes the form.
            sr = My.Computer.FileSystem.OpenTextFileReader(Me.CSVFilePath, System.Text.Encoding.Default)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        If sr.Peek() <> -1 Then
            resultLine = ""
            Try
                resultLine = sr.ReadLine()
            Catch ex As Exception
            End Try
            If resultLine = "" Then GoTo Exit_Button1
            ' Quotes are removed and the line is split on every comma; fields are then used by
            ' position.
            SelArry = Split(Replace(resultLine, """", ""), ",")

            ProgramID = ""
            ' A FormCSVMain is created only to read the colours and Tag values of its check boxes.
            ' It is disposed here, or at Exit_Button1 if the header is rejected.
            frmMain = New FormCSVMain
            ' A J511 first line is accepted as it is. Any other first line must have exactly 11
            ' fields and start with "1", and field 4 then selects the title and FileType; for
            ' example, J21 gives "T" and L11 gives "C".
            If SelArry(0) = "J511" Then
                'ファイル名
                Me.LabelFileType.Text = "利用者負担額一覧表"
                Me.LabelFileType.BackColor = frmMain.CheckFutan.BackColor
                Me.FileType = frmMain.CheckFutan.Tag
                ProgramID = SelArry(0)
            Else
                If SelArry.Length <> 11 Or SelArry(0) <> "1" Then GoTo Exit_Button1
                Select Case SelArry(4)
                    Case "J11"
                        'ファイル名
                        Me.LabelFileType.Text = "給付費請求書"
                        Me.LabelFileType.BackColor = frmMain.CheckSeikyu.BackColor
                        Me.FileType = frmMain.CheckSeikyu.Tag
                    Case "J21"
                        'ファイル名
                        Me.LabelFileType.Text = "特例給付費請求書"
                        Me.LabelFileType.BackColor = frmMain.CheckSeikyu.BackColor
                        Me.FileType = "T"
                    Case "J31"
                        'ファイル名
                        Me.LabelFileType.Text = "計画作成費請求書"
                        Me.LabelFileType.BackColor = frmMain.CheckKeikaku.BackColor
                        Me.FileType = frmMain.CheckKeikaku.Tag
                    Case "J41"
                        'ファイル名
                        Me.LabelFileType.Text = "上限額管理結果票"
                        Me.LabelFileType.BackColor = frmMain.CheckJogen.BackColor
                        Me.FileType = frmMain.CheckJogen.Tag
                    Case "J61"
                        'ファイル名
                        Me.LabelFileType.Text = "実績記録票"
                        Me.LabelFileType.BackColor = frmMain.CheckJisseki.BackColor
                        Me.FileType = frmMain.CheckJisseki.Tag
                    Case "L11"
                        'ファイル名
                        Me.LabelFileType.Text = "地域支援請求書"
                        Me.LabelFileType.BackColor = frmMain.CheckSeikyu.BackColor
                        Me.FileType = "C"
                    Case Else
                        GoTo Exit_Button1
                End Select
            End If
            frmMain.Dispose()
            frmMain = Nothing

            hComTalralia = New IxtaTix.ClassComReport
            hCom = New DordaVo.ClassComProc

            '支援費請求書
            If Me.FileType = "S" Or Me.FileType = "T" Or Me.FileType = "C" Then
                'サービス提供証明書用
                Me.GroupKagami.Visible = True
                ' Types S, T and C show the cover choice and the date, which defaults to now; S
                ' and T also offer the service certificate.
                Me.PanelSeikyuBi.Visible = True
                Me.GcDateSeikyuBi.Value = Now()
            End If
            If Me.FileType = "S" Or Me.FileType = "T" Then
                Me.CheckSvcSyoumei.Visible = True
            End If
            '計画作成費請求書
            If Me.FileType = "K" Then
                Me.PanelSeikyuBi.Visible = True
                Me.GcDateSeikyuBi.Value = Now()
            End If
            '上限額管理結果票
            If Me.FileType = "J" Then
                Me.GroupOutKbn.Visible = True
                ' For J the output options take the place of the hidden cover group on the form.
                Me.GroupOutKbn.Top = Me.GroupKagami.Top
            End If
            'フレックス計画の場合
            If Me.FileType = "F" Then
                Me.PanelSeikyuBi.Visible = True
                Me.GcDateSeikyuBi.Value = Now()
                Me.LabelDate.Text = "作成年月日："
            End If
            '事業者番号
            If ProgramID = "J511" Then
                ' The business number is field 3 for J511 and field 6 otherwise. CStr(CLng(...))
                ' drops leading zeros from the second key, so "0042" becomes "42"; a non-numeric
                ' value raises an error here, outside the Try below.
                Me.LabelJigyoCD.Text = SelArry(3)
                Me.LabelJigyoMei.Text = hComTalralia.JigyoMei(SelArry(3), CStr(CLng(SelArry(1))))
            Else
                Me.LabelJigyoCD.Text = SelArry(6)
                Me.LabelJigyoMei.Text = hComTalralia.JigyoMei(SelArry(6), CStr(CLng(SelArry(9))))
            End If
            '作成年月、データセットNO初期化
            syoriTsuki = ""
            JyukyuNo = ""
            JyukyusyaKana = ""
            JyukyusyaMei = ""
            SakuseiDate = ""
            SyoriKubun = ""
            SeqNO = ""
            indexj = 0

            Try
            Do
                ' For FileType F the first pass reuses the first line already read, so that line
                ' itself becomes the first grid row. After that, and for every other type, each
                ' pass reads a new line.
                If Me.FileType <> "F" Or indexj > 0 Then
                    If sr.Peek() = -1 Then Exit Do
                    Try
                        resultLine = sr.ReadLine()
                    Catch ex As Exception
                        My.Application.Log.WriteException(ex)
                        GoTo Exit_YJTrsRrk
                    End Try
                    ' End of file, an empty line, or (for non-F types) a record not starting with
                    ' "2" ends the loop normally and still returns True. Under F, a line with a
                    ' different first field ends it with False.
                    If resultLine = "" Then Exit Do
                    SelArry = Split(Replace(resultLine, """", ""), ",")
                    If Me.FileType = "F" Then
                        If SelArry(0) = ProgramID Then
                        Else
                            GoTo Exit_YJTrsRrk
                        End If
                    Else
                        If SelArry(0) <> "2" Then Exit Do
                        ' Field 2 carries each record's own ID, so one file can mix record kinds
                        ' and the per-field rules below follow it.
                        ProgramID = SelArry(2)
                    End If
                End If

                ' J111, J211 and L111 records never become rows. J311 and J312 need field 3 =
                ' "02", J511 always qualifies, and any other ID needs "01"; for example, a J121
                ' record with "02" is skipped.
                If ProgramID = "J111" Or ProgramID = "J211" Or ProgramID = "L111" Then
                    'なにもしない
                ElseIf (ProgramID = "J311" And SelArry(3) = "02") Or _
                       (ProgramID = "J312" And SelArry(3) = "02") Or _
                        ProgramID = "J511" Or _
                       (ProgramID <> "J311" And ProgramID <> "J312" And ProgramID <> "J511" And SelArry(3) = "01") Then
                    Me.FGridList.Rows.Add()
                    ' Because row 0 is the header, indexj is both the count of data rows and the
                    ' index of the row just added.
                    indexj = indexj + 1

                    ' The month comes from field 1 for J511 and from field 4 otherwise.
                    syoriTsuki = IIf(ProgramID = "J511", SelArry(1), SelArry(4))
                    ' CLng raises an error on a non-numeric month field; the Catch after the
                    ' loop ends reading and the function returns False.
                    syoriTsuki = hCom.LongDateToString(CInt(CLng(syoriTsuki)), DordaVo.ClassComProc.DateFormat.Slash, True, False)
                    '受給者番号
                    Select Case ProgramID
                        ' The recipient number sits in field 7 for J511, field 6 for J411 and
                        ' field 5 for the rest. Kana names likewise come from field 6, 8 or 7.
                        Case "J511"
                            JyukyuNo = SelArry(7)
                        Case "J411"
                            JyukyuNo = SelArry(6)
                        Case Else
                            JyukyuNo = SelArry(5)
                    End Select
                    '受給者カナ名
                    Select Case ProgramID
                        Case "J511"
                            JyukyusyaKana = SelArry(6)
                        Case "J311"
                            JyukyusyaKana = SelArry(8)
                        Case "J312"
                            JyukyusyaKana = SelArry(8)
                        Case "J411"
                            JyukyusyaKana = SelArry(8)
                        Case Else
                            JyukyusyaKana = SelArry(7)
                    End Select
                    '受給者名
                    If ProgramID = "J511" Then
                        ' SakuseiDate is only passed to JyukyusyaMei here, and column 5 shows it
                        ' as it stands after that call.
                        JyukyusyaMei = hComTalralia.JyukyusyaMei(JyukyuNo, JyukyusyaKana, CStr(CLng(SelArry(1))), SakuseiDate)
                    Else
                        JyukyusyaMei = hComTalralia.JyukyusyaMei(JyukyuNo, JyukyusyaKana, CStr(CLng(SelArry(4))), SakuseiDate)
                    End If
                    '帳票区分
                    Select Case ProgramID
                        ' Column 6 holds this label; the print handler tests it for 様式２, 様式４ and
                        ' 様式６.
                        Case "J121"
                            SyoriKubun = "様式２"
                        Case "J131"
                            SyoriKubun = "様式３"
                        Case "J221"
                            SyoriKubun = "様式６"
                        Case "J311", "J312"
                            SyoriKubun = "様式４"
                        Case "J411"
                            Select Case SelArry(5)
                                Case "1"
                                    SyoriKubun = "新規"
                                Case "2"
                                    SyoriKubun = "修正"
                                Case "3"
                                    SyoriKubun = "取消"
                                Case Else
                                    SyoriKubun = ""
                            End Select
                        Case "J611"
                            Select Case SelArry(8)
                                Case "0301"
                                    SyoriKubun = "様式３－１"
                                Case "0302"
                                    SyoriKubun = "様式３－２"
                                Case "1801"
                                    SyoriKubun = "様式１８－１"
                                Case "1802"
                                    SyoriKubun = "様式１８－２"
                                Case Else
                                    ' Other J611 codes turn their first two digits into a
                                    ' full-width number; for example, "0501" gives Val("05") = 5
                                    ' and so "様式５".
                                    SyoriKubun = "様式" & StrConv(Val(Mid(SelArry(8), 1, 2)), VbStrConv.Wide)
                            End Select
                        Case Else
                            SyoriKubun = ""
                    End Select

                    'シーケンス番号
                    SeqNO = IIf(ProgramID = "J511", CStr(indexj), SelArry(1))

                    ' Every new row starts unticked. Column 7 holds field 1 of the record, or the
                    ' running row number for J511, and these are the values the print handler
                    ' writes to the selection file.
                    With Me.FGridList
                        .Item(indexj, 0) = False
                        .Item(indexj, 1) = syoriTsuki
                        .Item(indexj, 2) = JyukyuNo
                        .Item(indexj, 3) = JyukyusyaKana
                        .Item(indexj, 4) = JyukyusyaMei
                        .Item(indexj, 5) = SakuseiDate
                        .Item(indexj, 6) = SyoriKubun
                        .Item(indexj, 7) = SeqNO
                    End With
                End If
            Loop
            Catch ex As Exception
                ' Any error in the loop, such as a line too short for a needed field, ends reading
                ' with False; rows already added stay in the grid.
                My.Application.Log.WriteException(ex)
                GoTo Exit_YJTrsRrk
            End Try

            ' Reached only when the loop ends normally; the jumps to Exit_YJTrsRrk skip it.
            SelFileFlg = True
Exit_YJTrsRrk:
            ' Exit_YJTrsRrk releases the report helpers and falls through to Exit_Button1, which
            ' closes the reader on every path once it has been opened.
            hComTalralia.Close()
            hComTalralia = Nothing
            hCom = Nothing
        End If

Exit_Button1:
        If frmMain IsNot Nothing Then frmMain.Dispose()
        sr.Close()
        sr.Dispose()
        sr = Nothing
        Return SelFileFlg

    End Function
End Class
