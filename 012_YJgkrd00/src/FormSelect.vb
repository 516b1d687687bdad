' Lets the user pick a service-month range, a receipt month and optionally one other service
' provider. It then lists matching recipients from the database in a grid and writes the checked
' ones either to a transfer CSV file or to a temporary file handed to a separately started
' preview/print process. ShowList fills the grid, and ToolButtonEnabled turns the CSV, print and
' select buttons on only after a successful listing; changing the provider or service months turns
' them off again. MakeJogenKanriCSV turns checked rows into lines through KihonRecSet and
' MeisaiRecSet, which share CSVLine and DataCount, then writes header, lines and trailer. EventOff
' silences the service-month handlers during loading and while they correct each other, and
' hPrintProc keeps the started print process so later printing and closing can check it.
Imports C1.Win.C1FlexGrid

Public Class FormSelect

    'サービス他事業者データセット
    Private dsOtherJigyo As New DataSet

    'プレビュープロセス退避領域
    Private hPrintProc As System.Diagnostics.Process = Nothing

    '全イベント起動可否フラグ
    Private EventOff As Boolean = True

    'CSVデータカレントパス
    Private CSVPath As String = ""
    'プレビュー用一時ファイルカレントパス
    Private TempPath As String = ""

    '伝送用CSVファイルレイアウト
    Private CSVLine() As String     '伝送データ行
    ''' <summary>
    ''' Data lines are stored in CSVLine from index 1 upward and index 0 is never written, so
    ''' readers loop 1 To DataCount.
    ''' </summary>
    Private DataCount As Integer    '伝送データ数($H、$F除く）

    '抽出条件バインドクラス
    Private ComEvent(4) As JaldeTro.ClassComEvent

    'データベースアクセスクラス
    Private ComDB As New IxtaTix.ClassComDB

    '画面クローズ時の処理
    Private Sub FormSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If dsOtherJigyo Is Nothing = False Then
            dsOtherJigyo.Dispose()
            dsOtherJigyo = Nothing
        End If
        ComDB = Nothing
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
        ComEvent(2) = Nothing
        ComEvent(3) = Nothing
        ComEvent(4) = Nothing
    End Sub

    '終了時処理
    Private Sub FormSelect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim ComProc As New DordaVo.ClassComProc
        ' The same check on the last started print process also gates the print buttons; a False
        ' result cancels the close, so the form stays open.
        If Not ComProc.ReportProcCheck(hPrintProc) Then
            ComProc = Nothing
            e.Cancel = True
        End If
        ComProc = Nothing
    End Sub

    '画面ロード時の処理
    Private Sub FormSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '２重起動サポート
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text


        '抽出条件コントロールとバインド------------------------------------
        ComEvent(0) = New JaldeTro.ClassComEvent
        ComEvent(1) = New JaldeTro.ClassComEvent
        ComEvent(2) = New JaldeTro.ClassComEvent
        ComEvent(3) = New JaldeTro.ClassComEvent
        ComEvent(4) = New JaldeTro.ClassComEvent

        ' Each of the five filter controls gets its own ClassComEvent instance, all bound with the
        ' same colour.
        CType(ComEvent(0), JaldeTro.ClassComEvent).BindControl(Me.ComboSvcJigyoMei, System.Drawing.Color.SandyBrown)
        CType(ComEvent(1), JaldeTro.ClassComEvent).BindControl(Me.GcDateSvcFrom, System.Drawing.Color.SandyBrown)
        CType(ComEvent(2), JaldeTro.ClassComEvent).BindControl(Me.GcDateSvcTo, System.Drawing.Color.SandyBrown)
        CType(ComEvent(3), JaldeTro.ClassComEvent).BindControl(Me.GcDateRecept, System.Drawing.Color.SandyBrown)
        CType(ComEvent(4), JaldeTro.ClassComEvent).BindControl(Me.GcTextCSVTitle, System.Drawing.Color.SandyBrown)

        '操作Ｍデータベースアクセス準備------------------------------------
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")

        'レジストリクラスインスタンス生成-----------------------------------
        Dim ComReg As New DordaVo.ClassComReg

        'レジストリよりカレントパスを取得----------------------------------
        CSVPath = ComReg.ReadRegValue("COMMON", "CsvPath")
        ' Both paths are later joined directly to folder or file names with no separator added, so
        ' the registry values need to end with a path separator.
        TempPath = ComReg.ReadRegValue("COMMON", "TempPath")

        'レジストリクラスインスタンス破棄----------------------------------
        ComReg = Nothing

        '事業所選択-------------------------------------------------------
        Dim SelJg As New DordaVo.ClassComSelJgInfo
        ' Without a selected office the form closes before anything else loads. LabelJigyoCD then
        ' supplies the office code for every query, the CSV subfolder and the header record.
        If SelJg.InputJgInfo() = False Then
            Me.Close()
            SelJg = Nothing
            Exit Sub
        End If

        Me.LabelJigyoCD.Text = SelJg.JgyNo
        Me.LabelJigyoMei.Text = SelJg.JgyMei

        SelJg = Nothing

        'サービス他事業者の読み込み
        Dim ComData As New IxtaTix.ClassComData
        ' Fills table 0 of dsOtherJigyo; the combo box entries and the index mapping in the combo
        ' change handler both follow this row order.
        If ComData.OtherJgMasterRead( _
                dsOtherJigyo, _
                IxtaTix.ClassComData.OtherJgType.ServiceJg, _
                "OtherJgy") = False Then
            Me.Close()
            ComData = Nothing
            Exit Sub
        End If
        ComData = Nothing

        'データセットの件数が０ならメッセージを表示して終了
        If dsOtherJigyo.Tables(0).Rows.Count = 0 Then
            MsgBox("サービス他事業者が登録されていません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Me.Close()
            Exit Sub
        End If

        '抽出条件項目の選択状態初期化--------------------------------------

        'サービス事業者選択コンボボックス　クリアー
        Me.ComboSvcJigyoMei.Items.Add("（すべて）")

        'サービス事業所名をコンボボックスに設定
        For i As Integer = 0 To dsOtherJigyo.Tables(0).Rows.Count - 1
            ' Item 0 is the "all" entry, so dataset row n lands at combo index n + 1.
            Me.ComboSvcJigyoMei.Items.Add( _
                    dsOtherJigyo.Tables(0).Rows(i).Item("JgyMei"))
        Next
        ' Setting index 0 raises SelectedIndexChanged, which empties the provider code label and
        ' disables the tool buttons; that handler does not consult EventOff.
        Me.ComboSvcJigyoMei.SelectedIndex = 0

        'サービス年月　初期表示は処理時の前月
        Me.GcDateSvcFrom.Value = DateAdd(DateInterval.Month, -1, Now)

        'サービス年月　Ｔｏは　Ｆｒｏｍと同月
        Me.GcDateSvcTo.Value = Me.GcDateSvcFrom.Value

        '処理年月　初期表示は処理時の年月
        Me.GcDateRecept.Value = Now

        '明細クリア
        Me.FGridList.Rows.Count = 1

        'FGrid.Rowの文字色指定
        Dim Style = FGridList.Styles.Add("M")
        ' ShowList picks style "M" or "W" per row from the recipient's or child's sex value: 0
        ' gives black, any other value red.
        Style.ForeColor = System.Drawing.Color.Black
        Style = FGridList.Styles.Add("W")
        Style.ForeColor = System.Drawing.Color.Red

        ' EventOff is still True while the date defaults above are assigned, so those assignments
        ' skip the month range checks.
        Dim ComProc As New DordaVo.ClassComProc
        'フォームの動的サイズ設定
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing

        '全てのイベントを起動へ
        Me.EventOff = False
    End Sub

    'サービス事業者名コンボボックス　変更時処理
    Private Sub ComboToJigyoMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSvcJigyoMei.SelectedIndexChanged
        Dim SvcJigyoCD As String = ""

        '事業者名の選択を事業者コード　変換
        If Me.ComboSvcJigyoMei.SelectedIndex > 0 Then
            ' Index 0 leaves the code empty, meaning all providers; otherwise the dataset row is
            ' the index minus one, e.g. index 3 reads JgyNo of row 2.
            SvcJigyoCD = dsOtherJigyo.Tables(0).Rows(Me.ComboSvcJigyoMei.SelectedIndex - 1).Item("JgyNo")
        End If

        '事業者コードを表示
        Me.LabelSvcJigyoCD.Text = SvcJigyoCD

        'CSVタイトルボックスのクリアー
        Me.GcTextCSVTitle.Text = ""

        'ツールボタン使用不可状態へ
        Me.ToolButtonEnabled(False)
    End Sub

    'サービス(FROM)年月変更時チェック処理
    Private Sub GcDateSvcFrom_ValueChanged(sender As Object, e As EventArgs) Handles GcDateSvcFrom.ValueChanged
        ' The flag is True during loading and while either service-month handler is correcting the
        ' other control, which stops the two handlers from re-entering each other.
        If EventOff = True Then
            Exit Sub
        End If

        'CSVタイトルボックスのクリアー
        Me.GcTextCSVTitle.Text = ""

        'ツールボタン使用不可状態へ
        Me.ToolButtonEnabled(False)

        ' Raised before the corrections so that changing GcDateSvcTo below does not run
        ' GcDateSvcTo_ValueChanged.
        Me.EventOff = True

        'FROM側が開始日以前の場合は開始日に設定
        If Me.GcDateSvcFrom.Value.ToString <> "" AndAlso _
            Format(Me.GcDateSvcFrom.Value, "yyyyMMdd") < 20070401 Then

            ' The yyyyMMdd text is compared with the number, and any earlier date is raised to
            ' 2007/04/01; e.g. picking 2006/12 gives 2007/04/01.
            Me.GcDateSvcFrom.Value = Format(20070401, "####/##/##")
        End If

        'FROM側がTO側より大きい場合はTO側に設定
        If Me.GcDateSvcFrom.Value.ToString <> "" And _
            Me.GcDateSvcTo.Value.ToString <> "" AndAlso _
            Me.GcDateSvcFrom.Value > Me.GcDateSvcTo.Value Then

            ' Keeps From not after To by moving To up: From 2024/06 with To 2024/04 sets To to
            ' 2024/06.
            Me.GcDateSvcTo.Value = Me.GcDateSvcFrom.Value
        End If

        Me.EventOff = False
    End Sub

    'サービス(TO)年月変更時チェック処理
    Private Sub GcDateSvcTo_ValueChanged(sender As Object, e As EventArgs) Handles GcDateSvcTo.ValueChanged
        If EventOff = True Then
            Exit Sub
        End If

        'CSVタイトルボックスのクリアー
        Me.GcTextCSVTitle.Text = ""

        'ツールボタン使用不可状態へ
        Me.ToolButtonEnabled(False)

        ' Raised before the corrections so that changing GcDateSvcFrom below does not run
        ' GcDateSvcFrom_ValueChanged.
        Me.EventOff = True

        'TO側が開始日以前の場合は開始日に設定
        If Me.GcDateSvcTo.Value.ToString <> "" AndAlso _
            Format(Me.GcDateSvcTo.Value, "yyyyMMdd") < 20070401 Then

            ' Same lower limit as the From side: any date before 2007/04/01 is replaced by that
            ' date.
            Me.GcDateSvcTo.Value = Format(20070401, "####/##/##")
        End If

        'FROM側がTO側より大きい場合はFROM側に設定
        If Me.GcDateSvcFrom.Value.ToString <> "" And _
            Me.GcDateSvcTo.Value.ToString <> "" AndAlso _
            Me.GcDateSvcTo.Value < Me.GcDateSvcFrom.Value Then

            ' Here the From side is moved down instead: To 2024/03 with From 2024/05 sets From to
            ' 2024/03.
            Me.GcDateSvcFrom.Value = Me.GcDateSvcTo.Value
        End If

        Me.EventOff = False
    End Sub


    '処理年月が変更されたらタイトルの年月を変更する
    Private Sub GcDateRecept_ValueChanged(sender As Object, e As EventArgs) Handles GcDateRecept.ValueChanged

        'タイトル　オリジナルチェック（処理年月にかかわらない部分は変化させない）
        If Me.GcDateRecept.Value.ToString = "" Then
            ' An empty receipt month leaves the title as it is.
            Exit Sub
        End If
        Dim Title As String = Me.GcTextCSVTitle.Text

        'タイトルに入れる年月
        Dim ReceptMonth As String = Format(Me.GcDateRecept.Value, "yyMM")

        'タイトル変換 
        If Title <> "" AndAlso IsNumeric(Mid(Title, 2, 4)) = True Then
            ' Only titles whose 2nd to 5th characters are digits, like those built by
            ' ButtonShow_Click, get that part replaced. For example, "R2403_00_1234" with receipt
            ' month 2024/05 becomes "R2405_00_1234". Any other typed title is kept unchanged.
            Title = Mid(Title, 1, 1) & ReceptMonth & Mid(Title, 6)
            Me.GcTextCSVTitle.Text = Title
        End If
    End Sub

    '表示ボタン押下時処理
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ' A title is generated only when listing found at least one recipient.
        If Me.ShowList() = False Then
            Exit Sub
        End If

        'ファイル名生成
        Dim ReceptMonth As String = ""
        Dim JigyoCode As String = ""

        If Me.GcDateRecept.Value.ToString = "" Then
            ' The current month is used when no receipt month is set. Receipt month 2024/05 with
            ' provider code 1234 gives "R2405_00_1234", and with all providers just "R2405_00".
            ReceptMonth = Format(Now, "yyMM")
        Else
            ReceptMonth = Format(Me.GcDateRecept.Value, "yyMM")
        End If

        If Me.LabelSvcJigyoCD.Text <> "" Then
            JigyoCode = "_" & Me.LabelSvcJigyoCD.Text
        End If

        '請求ファイル名作成
        Me.GcTextCSVTitle.Text = "R" & ReceptMonth & "_00" & JigyoCode
    End Sub

    'CSVボタン押下時処理
    Private Sub TButtonCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonCSV.Click
        Dim FileName As String
        Dim FilePath As String
        Dim SvcMonth_From As String
        Dim SvcMonth_To As String
        Dim ReceptMonth As String
        Dim JigyoCode As String
        Dim ComProc As New DordaVo.ClassComProc

        FGridList.Focus()

        ' The form stays disabled for the whole export, and every early exit below re-enables it
        ' before leaving.
        Me.Enabled = False

        JigyoCode = Me.LabelSvcJigyoCD.Text
        SvcMonth_From = Format(Me.GcDateSvcFrom.Value, "yyyyMM")
        SvcMonth_To = Format(Me.GcDateSvcTo.Value, "yyyyMM")

        If Me.GcDateRecept.Value.ToString = "" Then
            MsgBox("処理年月を指定してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            ComProc = Nothing
            Me.Enabled = True
            Exit Sub
        End If
        ' Header and registration use the four-digit-year form yyyyMM, unlike the yyMM used inside
        ' the title.
        ReceptMonth = Format(Me.GcDateRecept.Value, "yyyyMM")

        'ファイルパス設定
        FileName = Me.GcTextCSVTitle.Text

        'ファイル名に使用できない文字列の排除
        FileName = ComProc.RemoveSQLErrString(FileName)
        ' The cleaned name is written back, so the user sees the name that will be used; a name
        ' emptied by the cleaning is rejected by the next check.
        Me.GcTextCSVTitle.Text = FileName

        'ファイル名が入っているかチェック
        If Me.GcTextCSVTitle.Text = "" Then
            MsgBox("ファイル名を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            ComProc = Nothing
            Me.Enabled = True
            Exit Sub
        End If

        'ファイル名が使用できる文字列かチェック
        If ComProc.FileNameCheck(FileName) = False Then
            ComProc = Nothing
            Me.Enabled = True
            Exit Sub
        End If

        '選択事業所CSVファイルカレント確認（ない場合作成）------------------
        FilePath = CSVPath & Me.LabelJigyoCD.Text & "\"
        ' Files go into a subfolder named after the office code under the registry CSV path, and
        ' the folder is created when missing.
        If ComProc.CreateDirectory(FilePath) = False Then
            ComProc = Nothing
            Me.Enabled = True
            Exit Sub
        End If

        FilePath = FilePath & FileName & ".csv"

        'ファイル存在チェック
        If My.Computer.FileSystem.FileExists(FilePath) = True Then
            ' Cancel stops without writing. OK lets MakeJogenKanriCSV replace the file, since it
            ' opens the writer with append set to False.
            If MsgBox("同名のファイルが存在します。" & ControlChars.CrLf & "上書きしますか？", _
                        MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") = _
                MsgBoxResult.Cancel Then

                'キャンセル選択ならそのまま終了
                ComProc = Nothing
                Me.Enabled = True
                Exit Sub
            End If
        End If

        '上限管理結果票作成
        If Me.MakeJogenKanriCSV(ReceptMonth, FilePath) = False Then
            ComProc = Nothing
            Me.Enabled = True
            Exit Sub
        End If

        '伝送用データレコード作成-------------------------------------------
        Dim ComData As New IxtaTix.ClassComData
        ' Registration runs only after the file was written successfully. It receives the file
        ' name without extension, the service-month range and the receipt month.
        If ComData.CSVInfoSet(Me.LabelJigyoCD.Text, _
                            "000000", _
                            FileName, _
                            IxtaTix.ClassComData.CSVType.JogenKanri, _
                            SvcMonth_From, _
                            SvcMonth_To, _
                            ReceptMonth _
                            ) = False Then

            ComProc = Nothing
            ComData = Nothing
            Me.Enabled = True
            Exit Sub
        End If
        ComData = Nothing

        '作成完了メッセージ
        MsgBox("伝送用ファイルの作成が完了しました。", MsgBoxStyle.Information, "ゆう！ケア")

        ComProc = Nothing
        Me.Enabled = True
    End Sub

    '印刷&プレビューボタン押下時処理
    Private Sub TButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click
        ' Both the preview and the print button run this handler; only the flag written to the
        ' parameter file depends on which one was the sender.
        Dim ComProc As New DordaVo.ClassComProc

        '印刷処理が終了しているか確認
        If ComProc.ReportProcCheck(hPrintProc) = False Then
            Exit Sub
        End If

        FGridList.Focus()

        ' The form stays disabled from here on, and each exit path re-enables it.
        Me.Enabled = False

        'プレビュー用CSVの作成
        '印刷データ用一時CSVファイルパス取得（ファイル名＝印刷日付時間とする）
        Dim TempFilePath As String = TempPath & Now.ToString("yyyyMMddHHmmss") & ".tmp"

        'サービス提供年月：処理年月で拾う
        Dim ServiceYM As String = Now.ToString("yyyyMM")
        ' The receipt month, not the service months, is passed as the header month. The current
        ' month is used when the receipt month is empty.
        If Me.GcDateRecept.Value.ToString <> "" Then
            ServiceYM = Format(Me.GcDateRecept.Value, "yyyyMM")
        End If

        'プレビュー用データ一時ファイル（CSV）出力
        '上限管理結果票作成（引数：処理年月、プレビュー用CSVパス）
        If Me.MakeJogenKanriCSV(ServiceYM, _
                                TempFilePath) = False Then
            Me.Enabled = True
            ComProc = Nothing
            Exit Sub
        End If

        Dim Buf() As String
        Dim Param As String
        Dim SubParam As String
        Dim SelectUser As String = ""
        ' Collects the record number (field 1) of every basic record (field 3 = "01") just built,
        ' one per line. It first removes double quotes and splits on commas, so it depends on the
        ' field order set in KihonRecSet.
        For i As Integer = 1 To DataCount
            Buf = Split(Replace(CSVLine(i), Chr(34), ""), ",")
            'レコード種別=01:基本
            If Buf(3) = "01" Then
                SelectUser &= Buf(1) & vbCrLf
            End If
        Next
        ' This list file and YJPrtInfo.txt have fixed names and are overwritten on every run, both
        ' in the system default encoding.
        Const SelectFile As String = "YJJkySel.txt"
        Param = TempPath & SelectFile
        Try
            My.Computer.FileSystem.WriteAllText(Param, _
                                                SelectUser, _
                                                False, _
                                                System.Text.Encoding.Default)

        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Me.Enabled = True
            Exit Sub
        End Try


        'レイアウト選択およびプレビュー画面表示用パラメータファイル作成------
        SubParam = ""
        ' The parameter file has three lines: the temporary CSV path, then True for the preview
        ' button or False for print, then the fixed line "False,1,True".
        SubParam = TempFilePath & vbCrLf
        If Sender Is TButtonPreview Then
            SubParam = SubParam & "True" & vbCrLf
        Else
            SubParam = SubParam & "False" & vbCrLf
        End If
        SubParam = SubParam & "False,1,True" & vbCrLf

        'パラメータファイル書き込み

        Dim ParamFile As String = TempPath & "YJPrtInfo.txt"
        Try
            My.Computer.FileSystem.WriteAllText(ParamFile, _
                                                SubParam, _
                                                False, _
                                                System.Text.Encoding.Default)

        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            Me.Enabled = True
            Exit Sub
        End Try


        'プレビュー画面起動----------------------------------------------------
        hPrintProc = ComProc.ProcessStart("TelroDex", My.Application.Info.AssemblyName)

        ' hPrintProc keeps the started process so ReportProcCheck on the next print click, or on
        ' closing, can see it.
        ComProc = Nothing
        Me.Enabled = True
    End Sub

    '全選択、全解除処理
    Private Sub TButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        'プレビュー・印刷対象状態を更新
        Dim CheckRange As C1.Win.C1FlexGrid.CellRange = Me.FGridList.GetCellRange(1, 0, Me.FGridList.Rows.Count - 1, 0)
        ' Column 0 holds each data row's check state; row 0 is the header, so the range starts at
        ' row 1.
        With CheckRange
            'ボタン使用可能状態取得（選択項目あり）
            If Sender Is TButtonAllSelect Then
                .Data = True
            Else
                .Data = False
            End If
        End With
    End Sub

    '終了ボタンクリック時処理
    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        Me.Close()
    End Sub

    '選択状態によりツールボタン使用可能・不能設定
    Private Sub ToolButtonEnabled(ByVal Status As Boolean)
        ' Turned on only by a successful ShowList and turned off at its start and by provider or
        ' service-month changes, so exporting works only for a list built with the current
        ' provider and months.
        Me.TButtonCSV.Enabled = Status
        Me.TButtonPreview.Enabled = Status
        Me.TButtonPrint.Enabled = Status
        Me.TButtonAllSelect.Enabled = Status
        Me.TButtonAllCancel.Enabled = Status
    End Sub

    '対象者一覧取得処理
    Private Function ShowList() As Boolean
        Dim ComProc As DordaVo.ClassComProc
        Dim UserReader As OleDb.OleDbDataReader
        Dim OtherJgReader As OleDb.OleDbDataReader
        Dim Selected As Boolean

        ' An empty service month on either side aborts before the grid is cleared.
        If Me.GcDateSvcFrom.Value.ToString = "" Or _
                Me.GcDateSvcTo.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", _
                    MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Dim ServiceYM_From As String
        Dim ServiceYM_To As String
        Dim JigyoCode As String
        Dim SvcJigyoCD As String

        'サービス提供年月取得
        ServiceYM_From = Format(Me.GcDateSvcFrom.Value, "yyyyMM")
        ServiceYM_To = Format(Me.GcDateSvcTo.Value, "yyyyMM")

        '事業コード取得
        JigyoCode = Me.LabelJigyoCD.Text
        SvcJigyoCD = Me.LabelSvcJigyoCD.Text

        '表示クリア
        Me.FGridList.Rows.Count = 1
        ' Clearing the grid and disabling the buttons before querying means a failed or empty
        ' query leaves nothing to export.
        Me.ToolButtonEnabled(False)

        Dim SqlStr1 As String
        ' The inner query returns one row per month and SKanriID of this office's results with
        ' positive JgkKekka and JougenGaku in the chosen months. It joins to T024 and T022 rows
        ' whose FromDay to ToDay periods overlap that month; MAX of each FromDay marks the latest
        ' matching row, and FIRST takes one value of each result column.
        SqlStr1 = "SELECT T091Grp.Month,T091Grp.SKanriID"
        SqlStr1 = SqlStr1 & ",FIRST(T091Grp.JougenGaku) AS JougenGakuFst"
        SqlStr1 = SqlStr1 & ",FIRST(T091Grp.JgkKekka) AS JgkKekkaFst"
        SqlStr1 = SqlStr1 & ",FIRST(T091Grp.Sm_AllHyoGaku) AS Sm_AllHyoGakuFst"
        SqlStr1 = SqlStr1 & ",FIRST(T091Grp.Sm_RyoFtnGaku) AS Sm_RyoFtnGakuFst"
        SqlStr1 = SqlStr1 & ",FIRST(T091Grp.Sm_JgkRslGaku) AS Sm_JgkRslGakuFst"
        SqlStr1 = SqlStr1 & ",FIRST(T091Grp.InpTime) AS InpTimeFst"
        SqlStr1 = SqlStr1 & ",MAX(T024New.FromDay) AS T024FromDayMax"
        SqlStr1 = SqlStr1 & ",MAX(T022New.FromDay) AS T022FromDayMax"
        SqlStr1 = SqlStr1 & " FROM (T091_JGK_Header AS T091Grp"
        SqlStr1 = SqlStr1 & " INNER JOIN T024_Shikyuu AS T024New"
        SqlStr1 = SqlStr1 & " ON (T091Grp.SKanriID = T024New.ShikyuuKanriID))"
        SqlStr1 = SqlStr1 & " INNER JOIN T022_JkyBase AS T022New"
        SqlStr1 = SqlStr1 & " ON (T024New.JkyID = T022New.JkyID)"
        SqlStr1 = SqlStr1 & " WHERE T091Grp.JgyNo = '" & Replace(JigyoCode, "'", "''") & "'"

        '上限額計算結果レコード存在、総計費用額＞0の対象者のみ取得
        SqlStr1 = SqlStr1 & " AND T091Grp.JgkKekka > 0"
        SqlStr1 = SqlStr1 & " AND T091Grp.JougenGaku > 0"

        '指定月の上限額計算対象月と抽出期間が重なる上限額計算結果のみ
        SqlStr1 = SqlStr1 & " AND (T091Grp.Month >= " & ServiceYM_From
        SqlStr1 = SqlStr1 & " AND T091Grp.Month <= " & ServiceYM_To & ")"
        ' Month is yyyyMM, so Month * 100 + 1 and Month * 100 + 31 span that month's days in
        ' yyyyMMdd form; e.g. 202404 gives 20240401 to 20240431.
        SqlStr1 = SqlStr1 & " AND (T024New.FromDay <= T091Grp.Month * 100 + 31"
        SqlStr1 = SqlStr1 & " AND T024New.ToDay >= T091Grp.Month * 100 + 1)"
        SqlStr1 = SqlStr1 & " AND (T022New.FromDay <= T091Grp.Month * 100 + 31"
        SqlStr1 = SqlStr1 & " AND T022New.ToDay >= T091Grp.Month * 100 + 1)"

        SqlStr1 = SqlStr1 & " GROUP BY T091Grp.Month,T091Grp.SKanriID"

        Dim SqlStr As String
        'メインのSELECT文
        SqlStr = "SELECT T091.SKanriID,T091.Month,T091.JougenGakuFst,T091.JgkKekkaFst"
        SqlStr = SqlStr & ",T091.Sm_AllHyoGakuFst,T091.Sm_RyoFtnGakuFst,T091.Sm_JgkRslGakuFst"
        SqlStr = SqlStr & ",T091.InpTimeFst"
        SqlStr = SqlStr & ",T024.ShicyousonCD,T024.JkyNo"
        SqlStr = SqlStr & ",T022.JkySei,T022.JkyNa,T022.JkySeiKana,T022.JkyNaKana,T022.JkySex"
        SqlStr = SqlStr & ",T022.JidouFlg,T022.JidouSei,T022.JidouNa,T022.JidouSeiKana,T022.JidouNaKana"
        SqlStr = SqlStr & ",T022.JidouSex"
        SqlStr = SqlStr & " FROM (((" & SqlStr1 & ") AS T091"
        SqlStr = SqlStr & " INNER JOIN T024_Shikyuu AS T024"
        SqlStr = SqlStr & " ON T091.SKanriID = T024.ShikyuuKanriID"
        SqlStr = SqlStr & " AND T091.T024FromDayMax = T024.FromDay)"
        SqlStr = SqlStr & " INNER JOIN T022_JkyBase AS T022"
        SqlStr = SqlStr & " ON T024.JkyID = T022.JkyID"
        SqlStr = SqlStr & " AND T091.T022FromDayMax = T022.FromDay)"
        SqlStr = SqlStr & " ORDER BY T091.Month DESC,T024.ShicyousonCD,T022.JkySeiKana,T022.JkyNaKana"
        SqlStr = SqlStr & ",T022.JidouSeiKana,T022.JidouNaKana"

        ' One connection serves both the outer reader and the per-row queries, and it is closed on
        ' each way out after opening.
        If ComDB.OpenConnection = False Then
            Return False
        End If

        UserReader = Nothing
        If ComDB.OpenReader(UserReader, SqlStr) = False Then
            ComDB.CloseConnection()
            Return False
        End If

        OtherJgReader = Nothing

        ComProc = New DordaVo.ClassComProc

        Selected = False
        Dim i As Integer = 0
        Do Until UserReader.Read() = False

            ' For each listed recipient, gets the distinct providers with detail rows for that
            ' month and this office, other than the office's own code.
            SqlStr = "SELECT DISTINCT SvcJgyNo"
            SqlStr = SqlStr & " FROM T092_JGK_Meisai"
            SqlStr = SqlStr & " WHERE Month = " & UserReader("Month")
            SqlStr = SqlStr & " AND SKanriID = " & UserReader("SKanriID")
            SqlStr = SqlStr & " AND JgyNo = '" & Replace(JigyoCode, "'", "''") & "'"
            SqlStr = SqlStr & " AND SvcJgyNo <> '" & Replace(JigyoCode, "'", "''") & "'"
            If ComDB.OpenReader(OtherJgReader, SqlStr) = False Then
                ComDB.CloseConnection()
                Return False
            End If
            Dim OtherJgList As String = ""
            ' With all providers chosen every recipient is listed; otherwise only those whose
            ' provider list contains the chosen code.
            If SvcJigyoCD = "" Then
                Selected = True
            Else
                Selected = False
            End If

            Do Until OtherJgReader.Read() = False
                If OtherJgList <> "" Then
                    OtherJgList &= ","
                End If
                OtherJgList &= OtherJgReader("SvcJgyNo")
                If OtherJgReader("SvcJgyNo") = SvcJigyoCD Then
                    Selected = True
                End If
            Loop

            OtherJgReader.Close()
            OtherJgReader = Nothing

            If Selected = True Then
                '一覧表示
                Me.FGridList.Rows.Add()

                ' i counts only listed rows and equals the grid row index, because the grid held
                ' just the header row before the loop.
                i += 1

                Me.FGridList(i, 0) = False
                Me.FGridList(i, 1) = UserReader("SKanriID")
                ' KihonRecSet and MeisaiRecSet turn this display text back into yyyyMM by
                ' appending "01日" and calling CDate, so it must stay parseable that way.
                Me.FGridList(i, 2) = ComProc.LongDateToString( _
                                    UserReader("Month"), _
                                    DordaVo.ClassComProc.DateFormat.SeiReki, True, False)
                Me.FGridList(i, 3) = UserReader("ShicyousonCD")
                Me.FGridList(i, 4) = UserReader("JkyNo")
                Me.FGridList(i, 5) = UserReader("JkySei") & "　" & UserReader("JkyNa")
                Me.FGridList(i, 6) = UserReader("JkySeiKana") & " " & UserReader("JkyNaKana")
                ' When JidouFlg is 1, the child's names fill columns 7 and 8 and the child's sex
                ' picks the row colour. Otherwise those columns are not set.
                Dim Sex As String = IIf(UserReader("JkySex") = 0, "M", "W")
                If UserReader("JidouFlg") = 1 Then
                    Me.FGridList(i, 7) = UserReader("JidouSei") & "　" & UserReader("JidouNa")
                    Me.FGridList(i, 8) = UserReader("JidouSeiKana") & " " & UserReader("JidouNaKana")
                    Sex = IIf(UserReader("JidouSex") = 0, "M", "W")
                End If
                ' Every listed row gets this value; MakeJogenKanriCSV reads its first character,
                ' "1", as the make type.
                Me.FGridList(i, 9) = "1:新規"
                Me.FGridList(i, 10) = UserReader("JougenGakuFst")
                Me.FGridList(i, 11) = UserReader("JgkKekkaFst")
                Me.FGridList(i, 12) = UserReader("Sm_AllHyoGakuFst")
                Me.FGridList(i, 13) = UserReader("Sm_RyoFtnGakuFst")
                Me.FGridList(i, 14) = UserReader("Sm_JgkRslGakuFst")
                ' InpTimeFst is cut to yyyyMMdd before conversion to the slash date display.
                Me.FGridList(i, 15) = ComProc.LongDateToString( _
                                    Format(UserReader("InpTimeFst"), "yyyyMMdd"), _
                                    DordaVo.ClassComProc.DateFormat.Slash, True, False)
                'サービス他事業所一覧のストック
                Me.FGridList(i, 16) = OtherJgList

                '性別に合わせて、文字色を設定する
                Me.FGridList.Rows(i).Style = FGridList.Styles(Sex)

            End If
        Loop
        UserReader.Close()
        UserReader = Nothing

        ComDB.CloseConnection()

        ComProc = Nothing

        ' With no listed row the buttons stay disabled and ButtonShow_Click skips title
        ' generation.
        If i = 0 Then
            MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        'ツールボタンを使用可能へ
        Me.ToolButtonEnabled(True)

        Return True
    End Function

    '上限管理結果票作成
    Private Function MakeJogenKanriCSV(ByVal ReceptMonth As String, _
                                       ByVal CSVPath As String _
                                       ) As Boolean

        ' Flag becomes True only when every checked row built its records; GoTo CloseDB jumps past
        ' that assignment on failure.
        Dim Flag As Boolean = False
        Dim Row As Integer = 0

        ' The first checked row is found before opening the connection, so nothing is opened when
        ' no row is checked, and the later loop starts from that row.
        For i As Integer = 1 To FGridList.Rows.Count - 1
            If Me.FGridList(i, 0) = True Then
                Row = i
                Exit For
            End If
        Next

        If Row = 0 Then
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        If Me.ComDB.OpenConnection() = False Then
            Return False
        End If

        ' Rebuilds the shared buffer from scratch on each call; TButtonPrint_Click reads CSVLine
        ' and DataCount after this returns.
        ReDim CSVLine(0)
        Me.DataCount = 0

        Dim MakeType As String = ""

        For i As Integer = Row To FGridList.Rows.Count - 1
            If Me.FGridList(i, 0) = True Then

                '作成区分取得
                MakeType = Mid(Me.FGridList(i, 9), 1, 1)

                '基本レコード作成
                If KihonRecSet(i, MakeType) = False Then
                    GoTo CloseDB
                End If

                ' Make type "3" gives only the basic record; with ShowList's fixed "1", every
                ' checked row also gets its detail records.
                If MakeType <> "3" Then
                    '明細レコード作成
                    If MeisaiRecSet(i) = False Then
                        GoTo CloseDB
                    End If
                End If
            End If
        Next

        'FLAGに"OK"設定
        Flag = True

CloseDB:
        ' The connection is closed after success and after a failed record build alike, before any
        ' file is opened.
        Me.ComDB.CloseConnection()

        If Flag = False Then
            Return False
        End If

        Dim ComProc As New DordaVo.ClassComProc
        Dim Fp As System.IO.TextWriter
        ' Inside this function CSVPath is the parameter, so the file goes to the caller's path,
        ' not to the registry folder held in the field of the same name.
        Try
            'CSVファイル書き込みモードでオープン
            Fp = My.Computer.FileSystem.OpenTextFileWriter(CSVPath, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)

            Return False
        End Try


        Try
            'ヘッダーレコード　出力------------------------------------

            Dim SetData(10) As String

            ' The header is record 1, and field 3 holds the data line count.
            SetData(0) = "1"
            SetData(1) = "1"
            SetData(2) = "0"
            SetData(3) = DataCount
            SetData(4) = "J41"
            SetData(5) = "0"
            SetData(6) = LabelJigyoCD.Text
            SetData(7) = "0"
            SetData(8) = "1"
            SetData(9) = ReceptMonth
            SetData(10) = ""

            'レコード書込み
            Fp.WriteLine(ComProc.EditCSVLine(SetData))

            For i As Integer = 1 To DataCount

                '１行書込み
                Fp.WriteLine(Me.CSVLine(i))

            Next

            'トレーラーレコード作成------------------------------------
            ReDim SetData(1)

            SetData(0) = "3"
            ' The trailer value counts all lines including header and trailer. For example, 1
            ' basic and 3 detail records give DataCount 4 and a trailer value of 6.
            SetData(1) = DataCount + 2

            '１行編集
            Fp.WriteLine(ComProc.EditCSVLine(SetData))

        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            ' The writer is closed on the error path too; the partly written file stays in place.
            Fp.Close()
            Return False
        End Try

        Fp.Close()

        ComProc = Nothing

        Return True
    End Function

    'CSV基本レコード作成
    Private Function KihonRecSet(ByVal Row As Integer, _
                                 ByVal MakeType As String) As Boolean
        ' Fields 0 and 1 are filled last, after DataCount is increased, so the record number is
        ' the line's position in the file: the first data line gets 2 because the header is 1.
        Dim SetData(15) As String
        Dim ComProc As New DordaVo.ClassComProc

        SetData(2) = "J411"
        SetData(3) = "01"
        'サービス提供年月
        SetData(4) = Format( _
                        CDate(Me.FGridList(Row, 2) & "01日"), _
                        "yyyyMM")
        '市町村番号
        SetData(6) = Me.FGridList(Row, 3)

        SetData(7) = Me.LabelJigyoCD.Text

        '受給者証番号
        SetData(8) = Me.FGridList(Row, 4)

        '受給者氏名（カナ）
        SetData(9) = Me.FGridList(Row, 6)

        '児童氏名（カナ）
        SetData(10) = Me.FGridList(Row, 8)

        '作成区分
        SetData(5) = MakeType

        ' Columns 10 to 14 are the five FIRST amount columns from ShowList's query, in query
        ' order.
        SetData(11) = Me.FGridList(Row, 10).ToString
        SetData(12) = Me.FGridList(Row, 11)
        SetData(13) = Me.FGridList(Row, 12).ToString
        SetData(14) = Me.FGridList(Row, 13).ToString
        SetData(15) = Me.FGridList(Row, 14).ToString

        Me.DataCount = Me.DataCount + 1

        ' ReDim Preserve grows CSVLine by one so that index DataCount exists, keeping the earlier
        ' lines.
        ReDim Preserve Me.CSVLine(Me.DataCount)

        'レコード区分
        SetData(0) = "2"

        'レコード番号
        SetData(1) = CStr(Me.DataCount + 1)

        '編集データ格納
        CSVLine(Me.DataCount) = ComProc.EditCSVLine(SetData)

        ComProc = Nothing

        Return True
    End Function

    '明細レコード作成処理
    Private Function MeisaiRecSet(ByVal Row As Integer) As Boolean
        ' Uses the connection MakeJogenKanriCSV opened and leaves it open. It adds one line per
        ' T092 row for this month, SKanriID and office in Kouban order, including rows whose
        ' provider is the office itself.
        Dim ComProc As New DordaVo.ClassComProc

        Dim Reader As OleDb.OleDbDataReader
        Dim JgyNo As String = Me.LabelJigyoCD.Text
        Dim SKanriID As String = Me.FGridList(Row, 1).ToString
        ' The service month is recovered from the grid's display text the same way as in
        ' KihonRecSet.
        Dim SvcMonth As String = Format(CDate(Me.FGridList(Row, 2) & "01日"), "yyyyMM")
        ' Fields 5 and 7 take grid columns 3 and 4, which ShowList filled from ShicyousonCD and
        ' JkyNo.
        Dim JkyNo As String = Me.FGridList(Row, 3)
        Dim JidouNo As String = Me.FGridList(Row, 4)
        Dim SqlStr As String


        '生成開始月分取得
        SqlStr = "SELECT * FROM T092_JGK_Meisai"
        SqlStr = SqlStr & " WHERE Month = " & SvcMonth
        SqlStr = SqlStr & " AND SKanriID = " & SKanriID
        SqlStr = SqlStr & " AND JgyNo = '" & Replace(JgyNo, "'", "''") & "'"
        SqlStr = SqlStr & " ORDER BY Kouban"


        Reader = Nothing
        ' A False return here makes MakeJogenKanriCSV jump to CloseDB, leaving its flag False.
        If Me.ComDB.OpenReader(Reader, SqlStr) = False Then
            Return False
        End If

        Dim SetData() As String

        Do Until Reader.Read = False

            '編集データ領域再定義
            SetData = Nothing
            ' Each detail row gets a fresh 13-element array, so no value carries over from the
            ' previous line.
            ReDim SetData(12)

            SetData(2) = "J411"
            SetData(3) = "02"
            SetData(4) = SvcMonth
            SetData(5) = JkyNo
            SetData(6) = JgyNo
            SetData(7) = JidouNo
            SetData(8) = Reader("Kouban").ToString
            SetData(9) = Reader("SvcJgyNo")
            SetData(10) = Reader("AllHyoGaku").ToString
            SetData(11) = Reader("RyoFtnGaku").ToString
            SetData(12) = Reader("JgkRslGaku").ToString

            ' Numbered exactly like basic records, so basic and detail lines share one running
            ' sequence in CSVLine.
            Me.DataCount = Me.DataCount + 1

            '配列エリア再定義（件数分）
            ReDim Preserve Me.CSVLine(Me.DataCount)

            'レコード区分
            SetData(0) = "2"

            'レコード００１とＥＯＦは除き実レコードＮｏで出力
            'レコード番号
            SetData(1) = CStr(Me.DataCount + 1)

            'データを編集
            Me.CSVLine(Me.DataCount) = ComProc.EditCSVLine(SetData)

        Loop

        Reader.Close()
        Reader = Nothing

        ComProc = Nothing

        Return True
    End Function

End Class
