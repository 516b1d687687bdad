' Builds a billing CSV for the selected office and range of service months, and hands the same
' data to an external report process for preview or printing. Load reads the paths from the
' registry, prepares the two DB wrappers, asks the user to pick an office and fills the
' municipality combo. ShowList queries each month from the To month back to the From month and
' fills the grid with one row per recipient, with per-month service-code and unit combo lists.
' MakePlanSeikyuCSV turns the checked rows into header and detail lines in the shared
' CSVLine/DataCount buffer and writes a file. InputSave then stores those rows in T048_SK_Meisai
' inside one transaction.
Option Explicit On

Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Editors.Fields
Imports C1.Win.C1FlexGrid

''' <summary>
''' Action buttons stay disabled from any change of municipality or service month until ShowList
''' succeeds again, so CSV and print always work on a list that matches the current filter.
''' </summary>
Public Class FormPlanSeikyu
    '   ゆう・ケア
    '       サービス計画費請求書作成
    '           (伝送用CSVファイル、請求書帳票)

    '固有変数
    Dim dsCity As New DataSet
    ''' <summary>
    ''' Handle of the report process started by the print/preview handler; ReportProcCheck is given
    ''' it before closing the form and before another launch.
    ''' </summary>
    Dim hPrintProc As System.Diagnostics.Process
    ''' <summary>
    ''' Starts True so value changes made during Load do not run the date handlers; Load clears it
    ''' at the end. The date handlers also raise it while they adjust the other date, to stop the
    ''' two handlers from calling each other.
    ''' </summary>
    Private EventOff As Boolean = True                  '各種値変更イベント制御
    ''' <summary>
    ''' Read from the registry in Load and joined to the office number with no separator added, so
    ''' the stored value has to end with a path separator.
    ''' </summary>
    Private CSVPath As String = ""                      'CSVファイル格納Dirpath
    ''' <summary>
    ''' Receives the timestamped temporary CSV and the two hand-off text files for the report
    ''' process; names are appended with no separator added.
    ''' </summary>
    Private TempPath As String = ""                     'ワークファイルDirpath

    ''' <summary>
    ''' Filled by MakePlanSeikyuCSV: index 0 is unused and 1..DataCount hold header and detail lines
    ''' in file order. The print handler reads it again after the call to collect the detail lines.
    ''' </summary>
    Private CSVLine() As String                         'ＣＳＶファイル作成用work
    ''' <summary>
    ''' Highest used index of CSVLine, which is also the count of header plus detail lines written
    ''' between the file's control and trailer records.
    ''' </summary>
    Private DataCount As Integer                        'データＣＳＶ序数

    'ｸﾗｽｲﾍﾞﾝﾄ
    Private ComEvent(4) As JaldeTro.ClassComEvent     '各項目のイベント
    'ゆう・介護DB
    Private ComDB As New IxtaTix.ClassComDB
    ''' <summary>
    ''' Second wrapper bound to the service-code database (dbSvcCD in Load); used for the M901 code
    ''' lists and the unit-price lookup from 201204 on.
    ''' </summary>
    Private ComSvcDB As New IxtaTix.ClassComDB

    ''' <summary>
    ''' Releases the municipality dataset and drops the references to the DB wrappers and the
    ''' control event binders created in Load.
    ''' </summary>
    Private Sub FormPlanSeikyu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles _
            Me.FormClosed
        '画面終了処理
        If Not dsCity Is Nothing Then
            dsCity.Dispose()
            dsCity = Nothing
        End If
        'DBｸﾗｽの開放
        ComDB = Nothing
        ComSvcDB = Nothing
        'ｲﾍﾞﾝﾄの開放
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
        ComEvent(2) = Nothing
        ComEvent(3) = Nothing
        ComEvent(4) = Nothing
    End Sub

    ''' <summary>
    ''' Keeps the form open while ReportProcCheck reports that the launched report process is still
    ''' active.
    ''' </summary>
    Private Sub FormPlanSeikyu_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '画面終了前の制御
        Dim ClsProc As New DordaVo.ClassComProc
        'ﾚﾎﾟｰﾄ起動中？
        If ClsProc.ReportProcCheck(hPrintProc) = False Then
            ClsProc = Nothing
            '終了しない
            e.Cancel = True
        End If
        ClsProc = Nothing
    End Sub

    Private Sub FormPlanSeikyu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Suppresses the date handlers while the controls below receive their initial values.
        EventOff = True
        '画面タイトル
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        'ｸﾗｽｲﾍﾞﾝﾄの生成
        ComEvent(0) = New JaldeTro.ClassComEvent
        ComEvent(1) = New JaldeTro.ClassComEvent
        ComEvent(2) = New JaldeTro.ClassComEvent
        ComEvent(3) = New JaldeTro.ClassComEvent
        ComEvent(4) = New JaldeTro.ClassComEvent
        'ｲﾍﾞﾝﾄのBind
        ComEvent(0).BindControl(ComboCityMei, Color.SandyBrown)
        ComEvent(1).BindControl(GcDateSvcFrom, Color.SandyBrown)
        ComEvent(2).BindControl(GcDateSvcTo, Color.SandyBrown)
        ComEvent(3).BindControl(GcDateSeikyuBi, Color.SandyBrown)
        ComEvent(4).BindControl(GcTextCSVTitle, Color.SandyBrown)

        '各ＤＢとの接続に必要な情報をセット
        '   ○ゆう・介護ＤＢ
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")           'ＤＢ種類
        '   ○介護請求用ＤＢ
        ComSvcDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbSvcCD, "", "", "")      'ＤＢ種類

        ' Both paths come from the "COMMON" registry section and are used as plain string
        ' prefixes.
        Dim ClsReg As New DordaVo.ClassComReg
        CSVPath = ClsReg.ReadRegValue("COMMON", "CsvPath")
        TempPath = ClsReg.ReadRegValue("COMMON", "TempPath")
        ClsReg = Nothing

        '請求事業者の選択
        Dim ClsSel As New DordaVo.ClassComSelJgInfo
        ' Cancelling the office selection closes the form and skips the rest of the set-up.
        If ClsSel.InputJgInfo() = False Then
            'キャンセル選択の場合
            Me.Close()
            ClsSel = Nothing
            Exit Sub
        End If
        ' The office number in LabelJigyoCD is the key for every query, the CSV folder name and
        ' the CSV records.
        LabelJigyoCD.Text = ClsSel.JgyNo
        LabelJigyoMei.Text = ClsSel.JgyMei
        ClsSel = Nothing

        '市町村マスタの設定
        Dim ClsData As New IxtaTix.ClassComData
        ' Without the municipality master the form cannot filter, so a failed read closes it.
        If ClsData.CityMasterRead(dsCity, "City") = False Then
            Me.Close()
            ClsData = Nothing
            Exit Sub
        End If
        ClsData = Nothing
        '   コンボボックスに市町村名を設定
        ComboCityMei.Items.Add("（すべて）")
        ' Combo entry i+1 corresponds to table row i, because entry 0 is the "all" item; the
        ' selection handler relies on that offset.
        For i As Integer = 0 To dsCity.Tables(0).Rows.Count - 1
            ComboCityMei.Items.Add(dsCity.Tables(0).Rows(i).Item("SMeiKanji"))
        Next
        ' Selecting entry 0 raises SelectedIndexChanged, which does not check EventOff, so the
        ' code label and CSV title are cleared and the buttons disabled.
        ComboCityMei.SelectedIndex = 0

        'サービス年月の初期設定
        GcDateSvcFrom.Value = DateAdd(DateInterval.Month, -1, Now)      '前月
        GcDateSvcTo.Value = GcDateSvcFrom.Value

        '請求年月日の初期設定
        GcDateSeikyuBi.Value = Now

        '一覧初期表示行数
        FGridList.Rows.Count = 1

        '編集コントロール設定
        FGridList.Cols(9).Editor = GcDateEdit           'モニタリング日

        'フォームサイズ初期化
        Dim ClsProc As New DordaVo.ClassComProc
        ' Shared helper sets the form's initial size; it runs before the event flag is cleared.
        ClsProc.FormSizeInitialize(Me)
        ClsProc = Nothing

        EventOff = False
    End Sub

    ''' <summary>
    ''' Shows the municipality code of the chosen entry and invalidates the current list and title.
    ''' </summary>
    Private Sub ComboCityMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCityMei.SelectedIndexChanged
        '市町村コンボの選択値変更

        '選択された市町村コード
        Dim strCityCD As String = ""
        ' Entry 0 leaves the code empty, which ShowList treats as "no municipality filter" and
        ' TButtonCSV turns into "000000".
        If ComboCityMei.SelectedIndex > 0 Then
            ' Subtract one to skip the "all" entry at combo index 0.
            strCityCD = dsCity.Tables(0).Rows(ComboCityMei.SelectedIndex - 1).Item("ShicyousonCD")
        End If
        LabelCityCD.Text = strCityCD
        GcTextCSVTitle.Text = ""

        '各種ボタン属性設定
        ToolButtonEnabled(False)
    End Sub

    ''' <summary>
    ''' Keeps From no later than To and forces the list to be shown again before any output.
    ''' </summary>
    Private Sub GcDateSvcFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            GcDateSvcFrom.ValueChanged
        If EventOff = True Then Exit Sub
        GcTextCSVTitle.Text = ""

        '各種ボタン属性設定
        ToolButtonEnabled(False)

        ' Raised so that setting To below does not run GcDateSvcTo_ValueChanged and adjust From
        ' back.
        EventOff = True
        If GcDateSvcFrom.Value.ToString <> "" And GcDateSvcTo.Value.ToString <> "" Then
            ' If From is moved past To, To is pulled up to the same month, so the range is never
            ' reversed.
            If GcDateSvcFrom.Value > GcDateSvcTo.Value Then
                GcDateSvcTo.Value = GcDateSvcFrom.Value
            End If
        End If
        EventOff = False
    End Sub

    ''' <summary>
    ''' Mirror of the From handler: a To earlier than From drags From down to it.
    ''' </summary>
    Private Sub GcDateSvcTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            GcDateSvcTo.ValueChanged
        If EventOff = True Then Exit Sub
        GcTextCSVTitle.Text = ""

        '各種ボタン属性設定
        ToolButtonEnabled(False)

        EventOff = True
        If GcDateSvcFrom.Value.ToString <> "" And GcDateSvcTo.Value.ToString <> "" Then
            If GcDateSvcTo.Value < GcDateSvcFrom.Value Then
                GcDateSvcFrom.Value = GcDateSvcTo.Value
            End If
        End If
        EventOff = False
    End Sub

    ''' <summary>
    ''' Keeps the CSV title in step with the billing date; it runs even during Load because it does
    ''' not check EventOff.
    ''' </summary>
    Private Sub GcDateSeikyuBi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateSeikyuBi.ValueChanged
        If GcDateSeikyuBi.Value.ToString = "" Then Exit Sub

        Dim strFileName As String = GcTextCSVTitle.Text
        ' Characters 2 to 5 of a title built by ButtonShow_Click hold yyMM, e.g. "K" & yyMM &
        ' "_00_123456"; only those four characters are replaced when they are numeric, and any
        ' title typed in another shape is left alone.
        Dim strYM As String = Format(GcDateSeikyuBi.Value, "yyMM")
        If strFileName <> "" _
        AndAlso IsNumeric(Mid(strFileName, 2, 4)) Then
            strFileName = Mid(strFileName, 1, 1) & strYM & Mid(strFileName, 6)
            GcTextCSVTitle.Text = strFileName
        End If
    End Sub

    ''' <summary>
    ''' Shows the list and, only on success, proposes a title of "K" + yyMM of the billing date
    ''' (today if empty) + "_00" + "_" + municipality code.
    ''' </summary>
    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        '市町村と提供年月から該当データを一覧表示

        '一覧表示をする
        If ShowList() = False Then Exit Sub

        'ファイル名を設定
        Dim strYm As String = "", strCity As String = ""
        If GcDateSeikyuBi.Value.ToString = "" Then
            strYm = Format(Now, "yyMM")
        Else
            strYm = Format(GcDateSeikyuBi.Value, "yyMM")
        End If
        ' No municipality suffix when "all" is selected.
        If Me.LabelCityCD.Text <> "" Then strCity = "_" & LabelCityCD.Text

        GcTextCSVTitle.Text = "K" & strYm & "_00" & strCity
    End Sub

    ''' <summary>
    ''' Cell edits in the date column.
    ''' </summary>
    Private Sub FGridList_CellChanged(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridList.CellChanged
        Select Case e.Col
            Case 9  '   モニタリング日
                ' An untouched date editor leaves this placeholder text in the cell; storing
                ' Nothing makes MakePlanSeikyuCSV's NothingToBlank check see the date as missing.
                If FGridList(e.Row, e.Col) = "    年  月  日" Then
                    FGridList(e.Row, e.Col) = Nothing
                    Exit Sub
                End If
        End Select
    End Sub

    ''' <summary>
    ''' When a service code is picked in column 10, column 11 gets the unit at the same index.
    ''' ShowList builds both combo lists in step, so position i of one belongs to position i of the
    ''' other.
    ''' </summary>
    Private Sub FGridList_ChangeEdit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FGridList.ChangeEdit
        '該当行のSVCコード・単位数をクリア
        If FGridList.Col <> 10 Then Exit Sub

        '該当行
        Dim intTargetRow As Integer = FGridList.Row

        '変更後の位置
        Dim intIndex As Integer = FGridList.ComboBoxEditor.SelectedIndex
        ' Index 0 is the leading blank entry (and -1 means no selection), so the unit is cleared
        ' instead of looked up.
        If intIndex <= 0 Then
            '変更なし
            FGridList.Item(intTargetRow, 11) = Nothing
            Exit Sub
        End If

        '単位数の設定
        Dim strTaniSu As String = FGridList.GetCellRange(intTargetRow, 11).Style.ComboList
        ' Entry 0 of the split list is the blank " " placeholder, which keeps the indexes aligned
        ' with the service-code list.
        Dim arrList() As String = strTaniSu.Split("|")
        FGridList.Item(intTargetRow, 11) = arrList(intIndex)
    End Sub

    ''' <summary>
    ''' Builds the transmission CSV: it checks the billing date and file name, makes the per-office
    ''' folder, confirms any overwrite, writes the file, saves the rows with a creation time,
    ''' records the file through CSVInfoSet and reloads the list.
    ''' </summary>
    Private Sub TButtonCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            TButtonCSV.Click
        Me.Enabled = True
        Dim strCityCD As String = Me.LabelCityCD.Text
        ' "000000" is recorded for the file when all municipalities are listed.
        If strCityCD = "" Then strCityCD = "000000"
        ' Service range and billing month go to CSVInfoSet as yyyyMM; the billing month also
        ' becomes field 9 of the CSV control record.
        Dim strSvcYmF As String = Format(GcDateSvcFrom.Value, "yyyyMM")
        Dim strSvcYmT As String = Format(GcDateSvcTo.Value, "yyyyMM")
        'ファイル名をチェック（0文字、ファイル名にできない文字列）
        If GcDateSeikyuBi.Value.ToString = "" Then
            MsgBox("請求年月日を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        Dim strSeikyuYm As String = Format(GcDateSeikyuBi.Value, "yyyyMM")

        Dim ComProc As New DordaVo.ClassComProc
        ' The cleaned title is written back, so the user sees the name actually used.
        GcTextCSVTitle.Text = ComProc.RemoveSQLErrString(GcTextCSVTitle.Text)
        If GcTextCSVTitle.Text = "" Then
            MsgBox("ファイル名を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        Dim strFileName As String = GcTextCSVTitle.Text
        If ComProc.FileNameCheck(strFileName) = False Then Exit Sub

        '同名のファイルが存在していたら上書き確認を行う
        Dim strCSVPath As String = CSVPath & LabelJigyoCD.Text & "\"
        If ComProc.CreateDirectory(strCSVPath) = False Then Exit Sub
        strCSVPath = strCSVPath & strFileName & ".csv"
        If My.Computer.FileSystem.FileExists(strCSVPath) = True Then
            If MsgBox("同名のファイルが存在します。" & vbCrLf & "上書きしますか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If
        ComProc = Nothing

        ' The file is written before the DB save, so a failed write leaves the table untouched.
        If MakePlanSeikyuCSV(strSeikyuYm, strCSVPath) = False Then Exit Sub

        'サービスコード、単位数をDB反映
        If InputSave(True) = False Then Exit Sub

        Dim ClsData As New IxtaTix.ClassComData
        If ClsData.CSVInfoSet(LabelJigyoCD.Text, strCityCD, strFileName, IxtaTix.ClassComData.CSVType.PlanSeikyu, strSvcYmF, strSvcYmT, strSeikyuYm) = False Then Exit Sub
        ClsData = Nothing
        MsgBox("伝送用ファイルの作成が完了しました。", MsgBoxStyle.Information, "ゆう！ケア")

        'ファイル作成により該当データは非表示
        ShowList(False)

        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' One handler serves Preview and Print; the sender decides the preview flag written to the
    ''' hand-off file.
    ''' </summary>
    Private Sub TButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click
        '計画費請求書をプレビュー

        'ﾚﾎﾟｰﾄを起動していないか確認
        Dim ClsProc As New DordaVo.ClassComProc
        ' A report process that is still running blocks a second launch.
        If ClsProc.ReportProcCheck(hPrintProc) = False Then Exit Sub

        Me.Enabled = True
        Dim strSeikyuYM As String                       '請求年月データ
        Dim strSeikyuDay As String                      '請求年月日データ
        Dim strCityCD As String = LabelCityCD.Text      '該当市町村コード
        '請求年月日
        If GcDateSeikyuBi.Value.ToString = "" Then
            strSeikyuDay = Now.ToString("yyyyMMdd")
        Else
            strSeikyuDay = Format(GcDateSeikyuBi.Value, "yyyyMMdd")
        End If
        '請求年月
        strSeikyuYM = Now.ToString("yyyyMM")
        '一時作成用CSV仮ファイルパス
        Dim strTempCSVPath As String = TempPath & Now.ToString("yyyyMMddHHmmss") & ".tmp"

        'CSVファイル作成対象データ確認
        If MakePlanSeikyuCSV(strSeikyuYM, strTempCSVPath) = False Then Exit Sub

        'サービスコード、単位数をDB反映
        If InputSave(False) = False Then Exit Sub

        '使用する他アプリケーションへの受渡情報を作成
        '   対象となる請求事業所一覧情報（YJJkySel.txt）
        Dim strJgyWork As String = ""                   '請求事業所ID格納
        ' After quotes are removed and each line is split on commas, field 3 equal to "02" is the
        ' detail-record kind set in MakePlanSeikyuCSV; field 1 of each such line is written one
        ' per line.
        For idx As Integer = 1 To DataCount
            Dim strCSVLine() As String = Split(Replace(CSVLine(idx), Chr(34), ""), ",")
            If strCSVLine(3) = "02" Then    '明細データ行のみ転記
                strJgyWork &= strCSVLine(1) & vbCrLf
            End If
        Next
        Dim strJgySel As String = TempPath & "YJJkySel.txt"            '対象となる請求事業所一覧が格納されたファイル名
        Try
            ' Overwrites the file, using the system default ANSI encoding.
            My.Computer.FileSystem.WriteAllText(strJgySel, strJgyWork, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ClsProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Exit Sub
        End Try
        '   印刷情報（YJPrtInfo.txt）
        Dim strPrtWork As String = ""               '印刷情報保持
        ' The info file is line based: temp CSV path, preview flag, printer options, flag plus
        ' billing date plus municipality code, and one last flag.
        strPrtWork = strTempCSVPath & vbCrLf        '（CSVWORKファイルパス:ゆう・ケアが出力してはいけない）
        ' Preview writes "True", Print writes "False".
        If sender Is TButtonPreview Then
            strPrtWork &= "True" & vbCrLf
        Else
            strPrtWork &= "False" & vbCrLf
        End If
        strPrtWork &= "False,1,True" & vbCrLf       'プリンタ設定フラグ（一回選択したら後は自動適用ならTrue）   用紙自動選択
        'プリンタ設定続き
        strPrtWork &= "True," & strSeikyuDay & "," & strCityCD & vbCrLf '基準日付（省略可、省略した場合は本日日付）／市町村コード（省略可、省略した場合は自己の市町村のプリンタ設定を読みに行く）
        strPrtWork &= "False" & vbCrLf              'ファイヤーウォール起動設定フラグ
        Dim strPrtInfo As String                    '印刷情報が格納されたファイル名
        strPrtInfo = TempPath & "YJPrtInfo.txt"
        Try
            ' Same overwrite and encoding as the selection file; a write error stops before the
            ' process starts.
            My.Computer.FileSystem.WriteAllText(strPrtInfo, strPrtWork, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ClsProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            Exit Sub
        End Try

        '印刷他アプリケーション起動中に作成フォームが活動しない様にする？
        hPrintProc = ClsProc.ProcessStart("CydeVio", My.Application.Info.AssemblyName)
        ClsProc = Nothing

        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets or clears the check column on every data row; row 0 is the header.
    ''' </summary>
    Private Sub TButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        '全チェック時の行チェックをすべて設定
        Dim cr As CellRange = FGridList.GetCellRange(1, 0, FGridList.Rows.Count - 1, 0)
        If sender Is TButtonAllSelect Then
            cr.Data = True
        Else
            cr.Data = False
        End If
    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        '画面を閉じる
        Me.Close()
    End Sub

    ''' <summary>
    ''' Single place that switches the output and select-all buttons together.
    ''' </summary>
    Private Sub ToolButtonEnabled(ByVal Status As Boolean)
        '各ボタンの有効・無効を設定
        TButtonCSV.Enabled = Status
        TButtonPreview.Enabled = Status
        TButtonPrint.Enabled = Status
        TButtonAllSelect.Enabled = Status
        TButtonAllCancel.Enabled = Status
    End Sub

    ''' <summary>
    ''' Fills the grid for the chosen office, municipality and month range and returns True only
    ''' when at least one row was listed. MessageShow False suppresses the warning dialogs, but not
    ''' the missing-date message.
    ''' </summary>
    Private Function ShowList(Optional ByVal MessageShow As Boolean = True) As Boolean
        '提供年月と市町村から該当データを表示
        If GcDateSvcFrom.Value.ToString = "" Or GcDateSvcTo.Value.ToString = "" Then
            MsgBox("サービス提供年月を指定してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        '該当事業所コード
        Dim strJigyoCD As String = Replace(Me.LabelJigyoCD.Text, "'", "''")
        '該当市町村コード
        Dim strCityCD As String = Replace(Me.LabelCityCD.Text, "'", "''")
        '一覧クリア
        FGridList.Rows.Count = 1
        ToolButtonEnabled(False)

        '描画Off
        FGridList.BeginUpdate()

        Dim strNoKyu As String = ""
        ' Holds the grid index of the last filled row; it doubles as the row count.
        Dim intRCnt As Integer = 0                          '出力行数（数えるのが面倒なら変えて良い）
        ' Both connections are needed; if the second cannot open, the first is closed before
        ' returning.
        If ComDB.OpenConnection() = False Then FGridList.EndUpdate() : Return False
        If ComSvcDB.OpenConnection() = False Then
            ComDB.CloseConnection()
            FGridList.EndUpdate()
            Return False
        End If
        Dim ComProc As New DordaVo.ClassComProc
        Dim ComSQL As New IxtaTix.ClassComSQL
        Dim DrReadDB As OleDb.OleDbDataReader = Nothing
        Dim DrReadSvcDB As OleDb.OleDbDataReader = Nothing
        ' Walks backwards one month per pass from To to From. Both sides are six-digit yyyyMM
        ' strings, so the string comparison orders them like numbers; a range of three months
        ' gives three passes, newest first.
        Dim svFromDay As Date = Me.GcDateSvcTo.Value        '年月は最終月で検索
        Do While svFromDay.ToString("yyyyMM") >= Format(Me.GcDateSvcFrom.Value, "yyyyMM")    'サービス提供年月以降のデータは無視
            'サービス提供年月の比較用文字列
            Dim strSvcYm As String = svFromDay.ToString("yyyyMM")

            '指定月の有効サービスを取り込む
            Dim strWhere As String = " WHERE FromDay <= " & strSvcYm & "31" _
                                   & " AND ToDay >= " & strSvcYm & "01"

            Dim strComboSvcCD As String
            Dim strComboTanisu As String
            Dim strSql As String
            ' From 201204 on there is one code list per value of svcIdx, filtered on DecSvcCD '52'
            ' & svcIdx & '000' (svcIdx 3 gives '523000') or on a null DecSvcCD. Earlier months
            ' build a single list of codes starting with '51' and leave after the first pass.
            For svcIdx As Integer = 1 To 8
                ' Both lists start with a blank entry so index 0 means "none", and each reader row
                ' appends to both, keeping code i and unit i at the same index.
                strComboSvcCD = " "
                strComboTanisu = " "
                strSql = "SELECT SvcCD, Tanisu FROM M901_SvcCD"
                strSql &= strWhere
                If CType(strSvcYm, Integer) < 201204 Then
                    strSql &= " AND LEFT(SvcCD,2) = '51'"
                Else
                    strSql &= " AND LEFT(SvcCD,2) = '52'"
                    strSql &= " AND (DecSvcCD IS NULL"
                    strSql &= " OR DecSvcCD = '52" & svcIdx & "000')"
                End If
                If ComSvcDB.OpenReader(DrReadSvcDB, strSql) = True Then
                    Do While DrReadSvcDB.Read = True
                        strComboSvcCD &= "|" & DrReadSvcDB.Item("SvcCD")
                        strComboTanisu &= "|" & DrReadSvcDB.Item("Tanisu").ToString
                    Loop
                    DrReadSvcDB.Close()
                    DrReadSvcDB = Nothing
                End If
                '明細行のサービスコードコンボ属性を設定
                Dim strCbxArea As String = "ComboSvcCD" & strSvcYm & (svcIdx * 10)
                FGridList.Styles.Add(strCbxArea)
                FGridList.Styles(strCbxArea).ComboList = strComboSvcCD
                '明細行の単位数コンボ属性を設定（属性の入替が面倒なら全部同じ値にしても良い）
                strCbxArea = "ComboTanisu" & strSvcYm & (svcIdx * 10)
                FGridList.Styles.Add(strCbxArea)
                FGridList.Styles(strCbxArea).ComboList = strComboTanisu

                If CType(strSvcYm, Integer) < 201204 Then Exit For
            Next

            '有効な要介護状態区分コード
            Dim strSelectY026 As String  '対象提供年月で有効な契約の最終文字列
            strSelectY026 = "SELECT ShikyuuKanriID, SvcSyuruiCD, JgyNo"
            strSelectY026 &= ", MAX(FromDay) AS FromDayMax"
            strSelectY026 &= " FROM T026_Keiyaku"
            strSelectY026 &= strWhere
            strSelectY026 &= " GROUP BY ShikyuuKanriID, SvcSyuruiCD, JgyNo"
            If CType(strSvcYm, Integer) < 201204 Then
                strSelectY026 &= " HAVING SvcSyuruiCD = '51'"
            Else
                strSelectY026 &= " HAVING SvcSyuruiCD = '52'"
            End If
            strSelectY026 &= " AND JgyNo = '" & strJigyoCD & "'"

            ' For each recipient and service grouping, the first JkySkyNxID among entries
            ' overlapping the month; a missing value later marks the recipient as having no entry.
            Dim strSelectY025 As String  '対象提供年月で有効な要介護状態区分一覧の最初の文字列
            strSelectY025 = "SELECT ShikyuuKanriID, SvcSyuruiCD, SvcNx1CD, SvcNx2CD"
            strSelectY025 &= ", FIRST(JkySkyNxID) AS JkySkyNxID1"
            strSelectY025 &= " FROM T025_JkySkyNx"
            strSelectY025 &= strWhere
            strSelectY025 &= " GROUP BY ShikyuuKanriID"
            strSelectY025 &= ", SvcSyuruiCD, SvcNx1CD, SvcNx2CD"
            '提供年月で有効なデータを抽出
            strSql = "SELECT T026New.ShikyuuKanriID"
            strSql &= ", T024.ShicyousonCD"
            strSql &= ", T024.JkyNo"
            strSql &= ", T022.JkySei"
            strSql &= ", T022.JkyNa"
            strSql &= ", T022.JkySeiKana"
            strSql &= ", T022.JkyNaKana"
            strSql &= ", T022.JkySex"           '受給者性別（青：男・赤：女）
            strSql &= ", T022.JidouFlg"
            strSql &= ", T022.JidouSei"
            strSql &= ", T022.JidouNa"
            strSql &= ", T022.JidouSeiKana"
            strSql &= ", T022.JidouNaKana"
            strSql &= ", T022.JidouSex"         '代行人性別（青：男・赤：女）
            strSql &= ", T026.SvcNx1CD"
            strSql &= ", T025New.JkySkyNxID1"
            strSql &= ", T048.MonitorDay"
            strSql &= ", T048.SvcCD"
            strSql &= ", T048.Tanisuu"
            strSql &= ", T048.MadeTime"
            strSql &= " FROM ((((((" & strSelectY026 & ") AS T026New"
            strSql &= " INNER JOIN ((" & ComSQL.T024NewSQL(strWhere) & ") AS T024New"
            strSql &= " INNER JOIN T024_Shikyuu AS T024"
            strSql &= " ON T024New.ShikyuuKanriID = T024.ShikyuuKanriID"
            strSql &= " AND T024New.FromDayMax = T024.FromDay)"
            strSql &= " ON T026New.ShikyuuKanriID = T024New.ShikyuuKanriID)"
            strSql &= " INNER JOIN ((" & ComSQL.T022NewSQL(strWhere) & ") AS T022New"
            strSql &= " INNER JOIN T022_JkyBase AS T022"
            strSql &= " ON T022New.JkyID = T022.JkyID"
            strSql &= " AND T022New.FromDayMax = T022.FromDay)"
            strSql &= " ON T024.JkyID = T022New.JkyID)"
            strSql &= " INNER JOIN T026_Keiyaku AS T026"
            strSql &= " ON T026New.ShikyuuKanriID = T026.ShikyuuKanriID"
            strSql &= " AND T026New.SvcSyuruiCD = T026.SvcSyuruiCD"
            strSql &= " AND T026New.JgyNo = T026.JgyNo"
            strSql &= " AND T026New.FromDayMax = T026.FromDay)"
            strSql &= " LEFT JOIN (" & strSelectY025 & ") AS T025New"
            strSql &= " ON T026.ShikyuuKanriID = T025New.ShikyuuKanriID"
            strSql &= " AND T026.SvcSyuruiCD = T025New.SvcSyuruiCD"
            strSql &= " AND T026.SvcNx1CD = T025New.SvcNx1CD"
            strSql &= " AND T026.SvcNx2CD = T025New.SvcNx2CD)"
            '提供年月に該当するモニタリング日
            Dim strSelectY048 As String      '提供年月に該当するモニタリング日
            strSelectY048 = "SELECT ShikyuuKanriID"
            strSelectY048 &= ", MAX(SKMeisaiID) AS SKMeisaiIDMax"
            strSelectY048 &= " FROM T048_SK_Meisai"
            strSelectY048 &= " WHERE JgyNo = '" & strJigyoCD & "'"
            strSelectY048 &= " AND Month = " & strSvcYm
            strSelectY048 &= " GROUP BY ShikyuuKanriID"
            strSql &= " LEFT JOIN (" & strSelectY048 & ") AS T048New"
            strSql &= " ON T026New.ShikyuuKanriID = T048New.ShikyuuKanriID)"
            strSql &= " LEFT JOIN T048_SK_Meisai AS T048"
            strSql &= " ON T048New.ShikyuuKanriID = T048.ShikyuuKanriID"
            strSql &= " AND T048New.SKMeisaiIDMax = T048.SKMeisaiID"
            '指定市町村のデータのみ取り出す
            If strCityCD <> "" Then
                strSql &= " WHERE T024.ShicyousonCD = '" & strCityCD & "'"
            End If
            ' Rows come out grouped by month (outer loop) and then by municipality;
            ' MakePlanSeikyuCSV starts a new header only when one of these changes, so it relies
            ' on this grouping.
            strSql &= " ORDER BY T024.ShicyousonCD"
            strSql &= ", T022.JkySeiKana, T022.JkyNaKana"
            strSql &= ", T022.JidouSeiKana, T022.JidouNaKana"

            'ＳＣＳＶデータの読込み
            If ComDB.OpenReader(DrReadDB, strSql) = False Then Exit Do
            Do While DrReadDB.Read = True
                '最新の支給決定内容と最終時点の支給決定内容を集計する
                If DrReadDB.Item("JkySkyNxID1").ToString = "" Then      '要介護状態区分のない受給者
                    strNoKyu &= "　" & Format(svFromDay, "yyyy年M月") & " , " & DrReadDB.Item("JkySei") & "　" & DrReadDB.Item("JkyNa") & vbCrLf
                Else                                                    '要介護状態区分のある受給者
                    'タイトル行以外を編集
                    FGridList.Rows.Add()
                    intRCnt += 1
                    '各項目にデータをセット
                    FGridList(intRCnt, 0) = False                               'チェックマーク属性　Boolean
                    FGridList(intRCnt, 1) = DrReadDB.Item("ShikyuuKanriID")     '見えない支給管理ID
                    ' Column 2 holds the month as text; MakePlanSeikyuCSV and InputSave turn it
                    ' back into a date by appending "01日", so the format has to keep that parse
                    ' working.
                    FGridList(intRCnt, 2) = ComProc.LongDateToString(strSvcYm, DordaVo.ClassComProc.DateFormat.SeiReki, True, False)         'サービス提供年月
                    FGridList(intRCnt, 3) = DrReadDB.Item("ShicyousonCD")       '見えない市町村コード
                    FGridList(intRCnt, 4) = DrReadDB.Item("JkyNo")              '受給者番号
                    FGridList(intRCnt, 5) = DrReadDB.Item("JkySei") & "　" & DrReadDB.Item("JkyNa")                     '受給者名
                    FGridList(intRCnt, 6) = DrReadDB.Item("JkySeiKana") & " " & DrReadDB.Item("JkyNaKana")              '受給者名（カナ）
                    ' Proxy columns are filled only when JidouFlg is 1; otherwise column 8 stays
                    ' empty and so does the name field of the detail record.
                    If DrReadDB.Item("JidouFlg") = 1 Then
                        FGridList(intRCnt, 7) = DrReadDB.Item("JidouSei") & "　" & DrReadDB.Item("JidouNa")           '代行人名
                        FGridList(intRCnt, 8) = DrReadDB.Item("JidouSeiKana") & " " & DrReadDB.Item("JidouNaKana")      '代行人名（カナ）
                    End If
                    If DrReadDB.Item("MonitorDay").ToString <> "" Then       'モニタリング日
                        FGridList(intRCnt, 9) = ComProc.LongDateToString(DrReadDB.Item("MonitorDay"), DordaVo.ClassComProc.DateFormat.SeiReki, True, False)
                    End If
                    Dim cr As CellRange
                    'サービス種類から遡ってサービスコードのコンボボックス属性を設定
                    cr = FGridList.GetCellRange(intRCnt, 10)
                    If CType(strSvcYm, Integer) < 201204 Then
                        cr.Style = FGridList.Styles("ComboSvcCD" & strSvcYm & "10")
                    Else
                        cr.Style = FGridList.Styles("ComboSvcCD" & strSvcYm & DrReadDB.Item("SvcNx1CD"))
                    End If

                    ' idxX is only set when a default code is chosen; a row with a saved SvcCD
                    ' uses its saved Tanisuu instead of a default unit.
                    Dim idxX As Integer
                    If DrReadDB.Item("SvcCD").ToString <> "" Then
                        'モニタリング日が入力されているもの（過去に一覧の対象となり、作成済のもの）は色を付ける（選択不能）
                        FGridList(intRCnt, 10) = DrReadDB.Item("SvcCD").ToString
                    Else
                        ' Before 201204 the default code depends on SvcNx1CD and other values
                        ' leave the cell empty; from 201204 on the first real entry (index 1,
                        ' after the blank) is taken.
                        If CType(strSvcYm, Integer) < 201204 Then
                            Select Case DrReadDB.Item("SvcNx1CD")
                                Case "10"
                                    FGridList(intRCnt, 10) = "511111"
                                Case "20"
                                    FGridList(intRCnt, 10) = "511211"
                                Case "30"
                                    FGridList(intRCnt, 10) = "511113"
                                Case "40"
                                    FGridList(intRCnt, 10) = "511214"
                            End Select
                        Else
                            '既定のサービスコード（先頭）
                            Dim arrList() As String = cr.Style.ComboList.Split("|")
                            FGridList(intRCnt, 10) = arrList(1)
                        End If
                        '単位数の初期値
                        Dim arrSvcCD() As String = cr.Style.ComboList.Split("|")
                        ' Position of the chosen code in the code list, used to pick the unit at
                        ' the same index; IndexOf returns -1 when the code is not in the list, and
                        ' then no default unit is set.
                        idxX = Array.IndexOf(arrSvcCD, FGridList(intRCnt, 10))
                    End If

                    ' The unit combo uses the list built together with the code list chosen above,
                    ' so the indexes match.
                    cr = FGridList.GetCellRange(intRCnt, 11)
                    If CType(strSvcYm, Integer) < 201204 Then
                        cr.Style = FGridList.Styles("ComboTanisu" & strSvcYm & "10")
                    Else
                        cr.Style = FGridList.Styles("ComboTanisu" & strSvcYm & DrReadDB.Item("SvcNx1CD"))
                    End If
                    '選択不能の属性
                    cr.Style.BackColor = FGridList.Styles("Frozen").BackColor
                    If DrReadDB.Item("Tanisuu").ToString <> "" Then
                        'モニタリング日が入力されているもの（過去に一覧の対象となり、作成済のもの）は色を付ける（選択不能）
                        FGridList(intRCnt, 11) = DrReadDB.Item("Tanisuu")
                    Else
                        If idxX > 0 Then
                            '既定の単位数
                            Dim arrSvcTanisu() As String = cr.Style.ComboList.Split("|")
                            FGridList(intRCnt, 11) = arrSvcTanisu(idxX)     'Tanisu
                        End If
                    End If

                    ' An empty string in column 12 means no creation time yet; InputSave uses
                    ' exactly this to choose INSERT over UPDATE.
                    If DrReadDB.Item("MadeTime").ToString = "" Then  '作成時刻
                        FGridList(intRCnt, 12) = "" '   未作成
                    Else    '   作成済
                        FGridList(intRCnt, 12) = ComProc.LongDateToString(Format(DrReadDB.Item("MadeTime"), "yyyyMMdd"), DordaVo.ClassComProc.DateFormat.SeiReki, True, False)
                    End If
                End If
            Loop
            DrReadDB.Close()
            DrReadDB = Nothing

            '前月
            svFromDay = DateAdd(DateInterval.Month, -1, svFromDay) '年月
        Loop      '最初の年月までループ

        FGridList.EndUpdate()

        ComDB.CloseConnection()
        ComSvcDB.CloseConnection()
        ComProc = Nothing
        ComSQL = Nothing

        'サービス種類の設定がない受給者のメッセージ表示
        If strNoKyu <> "" And MessageShow = True Then
            MsgBox("以下の支給内容が見つかりません。受給者情報を確認してください。" & vbCrLf & vbCrLf & strNoKyu, MsgBoxStyle.Exclamation, "ゆう！ケア")
        End If
        'データが無い？
        If intRCnt = 0 Then
            If MessageShow = True Then
                MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            End If
            Return False
        End If

        'モニタリング済（変更不可）の属性に着色
        With FGridList
            ' The creation-date column of every data row gets the "Frozen" style.
            Dim cr As CellRange = .GetCellRange(1, 12, .Rows.Count - 1, 12)
            cr.Style = .Styles("Frozen")
        End With

        ToolButtonEnabled(True)

        Return True
    End Function

    ''' <summary>
    ''' Checks the checked rows, then builds one header line per month and municipality group,
    ''' followed by its detail lines, in CSVLine. The file gets a leading control record, those
    ''' lines and a trailer with the total record count. Every early exit returns the default False.
    ''' </summary>
    Private Function MakePlanSeikyuCSV(ByVal ReceptMonth As String, ByVal CSVPath As String) As Boolean
        Dim ClsProc As New DordaVo.ClassComProc   'ｸﾗｽプロシージャ
        Dim DrRead As OleDb.OleDbDataReader
        Dim intIdxE As Integer = 0                  '該当データのマッチ時値保持
        Dim intCountST As Integer                   'データ開始ポイントセーブ用ワーク
        Dim intTotalUnit As Integer                 'データ総単位数セーブ用ワーク
        Dim dcTanka As Decimal
        Dim intCapacity As Integer
        Dim intNumericValue As Integer
        Dim Ret As Boolean = False                  'ﾘﾀｰﾝ値

        'チェック対象の一覧行があるか？
        For idx As Integer = 1 To FGridList.Rows.Count - 1
            If FGridList(idx, 0) = True Then
                If intIdxE = 0 Then intIdxE = idx
                If ClsProc.NothingToBlank(FGridList(idx, 9)) = "" Then
                    MsgBox("モニタリング日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Function
                End If
                If Trim(ClsProc.NothingToBlank(FGridList(idx, 10))) = "" Then
                    MsgBox("サービスコードを選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                    Exit Function
                End If
            End If
        Next
        If intIdxE = 0 Then
            '出力対象行指定がない
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Function
        End If

        'ＤＢに接続
        If ComDB.OpenConnection() = False Then Exit Function

        ' Clears the shared buffer so the print handler never sees lines from an earlier run.
        ReDim CSVLine(0)        'CSVファイル一行の編集序数
        DataCount = 0           'データ件数の初期化
        Dim strSvcInfoQ(10) As String   'ヘッダ部情報
        Dim strSvcInfoK(15) As String   '明細情報

        'キー
        Dim strKeySvP As String = ""    '　　　サービス提供年月
        Dim strKeyTiC As String = ""    '　　　市町村
        Dim strTmpMonth As String = ""  '　　　サービス提供年月（yyyyMM）
        Dim strChiikT As String = ""    '　　　地域区分
        Dim strTankaW As String = ""    '（補助）地域単価
        DrRead = Nothing
        Dim DrER As System.IO.TextWriter
        Dim strJigyoCD As String = LabelJigyoCD.Text

        '該当情報の抽出
        For idx As Integer = intIdxE To FGridList.Rows.Count - 1
            '対象となるデータであれば
            If FGridList(idx, 0) = True Then
                'サービス提供年月か市町村が変わった
                If strKeySvP <> FGridList(idx, 2) Or strKeyTiC <> FGridList(idx, 3) Then
                    If strTmpMonth <> "" Then     'ヘッダ以降なら
                        'ヘッダ編集
                        If CType(strTmpMonth, Integer) < 201204 Then
                            strSvcInfoQ(2) = "J311"     '   サービス種類　（条件指定）
                        Else
                            strSvcInfoQ(2) = "J312"
                        End If
                        strSvcInfoQ(3) = "01"           '   サービスレコード区分　　ヘッダ情報
                        strSvcInfoQ(4) = strTmpMonth    '   サービス提供年月
                        strSvcInfoQ(5) = strKeyTiC      '   市町村番号
                        strSvcInfoQ(6) = strJigyoCD     'サービス事業者番号
                        ' Number of detail lines after the header in this group.
                        strSvcInfoQ(7) = DataCount - intCountST 'データ件数（ヘッダ以下の明細行フルト件数）
                        strSvcInfoQ(8) = strChiikT      '   地域区分コード
                        strSvcInfoQ(9) = intTotalUnit.ToString  '   地域区分ごとの単位数
                        strSvcInfoQ(10) = strTankaW     '   地域単価
                        'ヘッダ情報をパック
                        strSvcInfoQ(0) = "2"            'ファイル区分
                        strSvcInfoQ(1) = intCountST + 1 '同一ファイル内でのレコード番号
                        'ファイルへ書込
                        CSVLine(intCountST) = ClsProc.EditCSVLine(strSvcInfoQ)
                    End If

                    ' Area code and price are loaded again only when the month changes; a change
                    ' of municipality alone reuses them.
                    If strKeySvP <> FGridList(idx, 2) Then
                        strTmpMonth = Format(CType(FGridList(idx, 2) & "01日", Date), "yyyyMM")
                        Ret = GetChiikiTanka(strJigyoCD, strTmpMonth, strChiikT, dcTanka)
                        ' With Ret False the jump closes the connection and returns without
                        ' writing a file.
                        If Ret = False Then GoTo SkipPrc
                        ' The price is written as five digits after scaling by 1000: 10.72 becomes
                        ' "10720" and 10 becomes "10000".
                        strTankaW = Format(dcTanka * 1000, "00000")
                    End If

                    '新規ヘッダ（行）　　情報保持行の増やし
                    DataCount += 1
                    ReDim Preserve CSVLine(DataCount)
                    intCountST = DataCount      'データの開始を記録
                    intTotalUnit = 0
                End If
                'カレントのサービス提供年月・市町村をキーとして保持
                strKeySvP = FGridList(idx, 2)
                strKeyTiC = FGridList(idx, 3)
                ' Val turns a blank unit cell into 0.
                intCapacity = CType(Val(ClsProc.NothingToBlank(FGridList(idx, 11))), Integer) '単位数
                ' Amount is units × price with the fraction dropped: 333 × 10.72 = 3569.76 gives
                ' 3569. These amounts add up into the header total.
                intNumericValue = Fix(intCapacity * dcTanka)
                intTotalUnit += intNumericValue
                '明細情報
                If CType(strTmpMonth, Integer) < 201204 Then
                    strSvcInfoK(2) = "J311"
                Else
                    strSvcInfoK(2) = "J312"
                End If
                strSvcInfoK(3) = "02"                           'サービスレコード番号（01;ヘッダ情報、02～;明細）
                strSvcInfoK(4) = strTmpMonth                    'サービス提供年月
                strSvcInfoK(5) = strKeyTiC                      '市町村番号
                strSvcInfoK(6) = strJigyoCD                     'サービス提供事業所番号
                ' Position of this detail within its group, starting at 1, counted before
                ' DataCount is increased.
                strSvcInfoK(7) = DataCount - intCountST + 1     '同一ファイル内でのレコード番号
                strSvcInfoK(8) = FGridList(idx, 4)              '受給者番号
                strSvcInfoK(9) = FGridList(idx, 6)              '受給者名
                strSvcInfoK(10) = FGridList(idx, 8)             '代行人名
                ' Column 9 must parse as a date; the first pass made sure it is not empty.
                strSvcInfoK(11) = CType(FGridList(idx, 9), Date).ToString("yyyyMMdd")       'モニタリング日
                strSvcInfoK(12) = FGridList(idx, 10)            'サービスコード
                strSvcInfoK(13) = intCapacity.ToString          '単位数
                strSvcInfoK(14) = intNumericValue.ToString      '金額
                strSvcInfoK(15) = strTankaW                     '単価

                DataCount = DataCount + 1
                ReDim Preserve CSVLine(DataCount)
                strSvcInfoK(0) = "2"                        'ファイル区分
                strSvcInfoK(1) = (DataCount + 1).ToString   'レコード番号
                CSVLine(DataCount) = ClsProc.EditCSVLine(strSvcInfoK)
            End If
        Next

        'ヘッダ編集
        If CType(strTmpMonth, Integer) < 201204 Then
            strSvcInfoQ(2) = "J311"                     '   サービス種類　（条件指定）
        Else
            strSvcInfoQ(2) = "J312"
        End If
        strSvcInfoQ(3) = "01"                           '   サービスレコード区分　　ヘッダ情報
        strSvcInfoQ(4) = strTmpMonth                    '   サービス提供年月
        strSvcInfoQ(5) = strKeyTiC                      '   市町村番号
        strSvcInfoQ(6) = strJigyoCD                     '   サービス事業者番号
        strSvcInfoQ(7) = DataCount - intCountST         '   データ件数（ヘッダ以下の明細行フルト件数）
        strSvcInfoQ(8) = strChiikT                      '   地域区分コード
        strSvcInfoQ(9) = intTotalUnit.ToString          '   地域区分ごとの単位数
        strSvcInfoQ(10) = strTankaW                     '   地域単価
        'ヘッダ情報をパック
        strSvcInfoQ(0) = "2"                            'ファイル区分
        strSvcInfoQ(1) = intCountST + 1                 '同一ファイル内でのレコード番号
        'ファイルへ書込
        CSVLine(intCountST) = ClsProc.EditCSVLine(strSvcInfoQ)
        Ret = True

SkipPrc:
        ComDB.CloseConnection()

        'ファイル作成に失敗している場合は終了
        If Ret = False Then Exit Function

        'ＣＳＶ作成（ここはヘッダーと末尾レコードを追加）
        Try
            ' Opens the file for overwrite in the system default ANSI encoding; an open failure
            ' jumps to the end and returns False.
            DrER = My.Computer.FileSystem.OpenTextFileWriter(CSVPath, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ClsProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            GoTo EndP1
        End Try

        Try
            ' Control record: field 3 counts all header and detail lines, and field 9 is the month
            ' passed by the caller.
            Dim strEditLine(10) As String
            strEditLine(0) = "1"                    'レコード区分
            strEditLine(1) = "1"                    'ファイル区分
            strEditLine(2) = "0"                    '予備
            strEditLine(3) = DataCount.ToString     '明細件数
            strEditLine(4) = "J31"                  '契約ジャンル
            strEditLine(5) = "0"                    '予備
            strEditLine(6) = strJigyoCD             '事業所番号
            strEditLine(7) = "0"                    'データ作成区分
            strEditLine(8) = "1"                    '請求区分
            strEditLine(9) = ReceptMonth            '提供年月
            strEditLine(10) = ""                    '予備
            DrER.WriteLine(ClsProc.EditCSVLine(strEditLine))
            '該当行以降を書込
            For idx As Integer = 1 To DataCount
                DrER.WriteLine(CSVLine(idx))
            Next
            '末尾レコードを書込
            ReDim strEditLine(1)
            strEditLine(0) = "3"                    'レコード区分
            ' Total records = lines in CSVLine + control + trailer, e.g. 1 header and 2 details
            ' give 5.
            strEditLine(1) = (DataCount + 2).ToString   '総レコード数
            DrER.WriteLine(ClsProc.EditCSVLine(strEditLine))
        Catch ex As Exception
            ClsProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            DrER.Close()
            GoTo EndP1
        End Try

        DrER.Close()

        ClsProc = Nothing

        Return True

' Reached only after a file error; the function's default False is returned.
EndP1:

    End Function

    ''' <summary>
    ''' Saves the checked rows in one transaction: it commits only if every statement succeeds, and
    ''' stops at the first failure and rolls back. CSVMake decides whether MadeTime is stamped.
    ''' </summary>
    Private Function InputSave(ByVal CSVMake As Boolean) As Boolean
        'サービスコード、モニタリング実施日、単位数の変更データを保存する
        Dim svBtRc As Boolean = True    '戻り値

        '変更処理は個別トレンザクションで処理する
        Dim strJgyNm As String = Replace(Me.LabelJigyoCD.Text, "'", "''")
        Dim strTmpMonth As String
        Dim strTmpDay As String
        ' One timestamp for all rows in this save, so every row from one CSV run carries the same
        ' creation time.
        Dim strUpdMadTm As String = Now.ToString("yyyy/MM/dd HH:mm:ss")

        Dim ComProc As New DordaVo.ClassComProc
        ' No transaction is started when the connection cannot open.
        If ComDB.OpenConnection() = False Then Return False

        'トランザクション開始
        ComDB.BeginTransaction()

        Dim StrSQL As String '生成されたSQL
        For idx As Integer = 1 To FGridList.Rows.Count - 1
            'チェックマークがあるものだけ変更処理を行う
            If FGridList(idx, 0) = True Then
                'モニタリング対象年月をInt化
                strTmpMonth = Format(CType(FGridList(idx, 2) & "01日", Date), "yyyyMM")
                'ＤＢ反映用のモニタリング実施日
                strTmpDay = Format(CType(FGridList(idx, 9), Date), "yyyyMMdd")
                'モニタリング済みのものか（作成時刻が入っているか？入っていればUPDATEなければINSERT）
                If FGridList(idx, 12) = "" Then '   モニタリング前データ
                    StrSQL = "INSERT INTO T048_SK_Meisai"
                    StrSQL &= " ([Month], JgyNo, ShikyuuKanriID"
                    StrSQL &= ", MonitorDay, SvcCD, Tanisuu"
                    StrSQL &= ", MadeTime"
                    StrSQL &= ") VALUES ("
                    StrSQL = StrSQL & strTmpMonth
                    StrSQL = StrSQL & ", '" & strJgyNm & "'"
                    StrSQL = StrSQL & ", " & FGridList(idx, 1).ToString     '支給管理ID
                    StrSQL = StrSQL & ", " & strTmpDay
                    StrSQL = StrSQL & ", '" & Replace(CStr(FGridList(idx, 10)), "'", "''") & "'"      'サービスコード
                    StrSQL = StrSQL & ", " & FGridList(idx, 11).ToString    '単位数
                    ' Without CSV output MadeTime is NULL, so the row still shows as not created
                    ' after a reload.
                    If CSVMake = True Then
                        StrSQL = StrSQL & ", #" & strUpdMadTm & "#"         '作成時刻
                    Else
                        StrSQL &= ", NULL"      '作成時刻
                    End If
                    StrSQL &= ")"
                Else                            '   モニタリング済みデータ
                    StrSQL = "UPDATE T048_SK_Meisai"
                    StrSQL = StrSQL & " SET MonitorDay = " & strTmpDay      'モニタリング実施日
                    StrSQL = StrSQL & ", SvcCD = '" & Replace(FGridList(idx, 10).ToString, "'", "''") & "'"     'サービスコード
                    StrSQL = StrSQL & ", Tanisuu = " & FGridList(idx, 11).ToString
                    ' The UPDATE leaves an existing MadeTime alone unless a CSV is being made.
                    If CSVMake = True Then
                        StrSQL = StrSQL & ", MadeTime = #" & strUpdMadTm & "#"              '作成時刻
                    End If
                    StrSQL = StrSQL & " WHERE Month = " & strTmpMonth
                    StrSQL = StrSQL & " AND JgyNo = '" & strJgyNm & "'"
                    StrSQL = StrSQL & " AND ShikyuuKanriID = " & FGridList(idx, 1).ToString
                End If

                ' The first failed statement ends the loop, and the rollback below undoes the
                ' earlier ones.
                svBtRc = ComDB.ExecuteSQL(StrSQL, False)    'ＳＱＬ文実行
                '失敗したらトランザクションを終了する
                If svBtRc = False Then Exit For
            End If
        Next

        If svBtRc = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()
        ComDB.CloseConnection()

        ComProc = Nothing

        '成否の状態を返す
        InputSave = svBtRc
    End Function

    ''' <summary>
    ''' Reads the office's area key from the latest T001 row overlapping the month, and returns
    ''' through ByRef a two-digit area code and a unit price. The price comes from T902 before
    ''' 201204 and from M905 in the service DB after it. It is divided by 100 and rounded to two
    ''' places.
    ''' </summary>
    Private Function GetChiikiTanka(ByVal JigyoCD As String, ByVal strMonth As String, ByRef ChiikiCD As String, ByRef Tanka As Decimal) As Boolean
        '地域区分の抽出
        Dim ComProc As New DordaVo.ClassComProc
        Dim strChiikiKbn As String = ""

        '■　必要データのセット
        'Ｔ001事業者マスターの性質名を取得（期間内の最後のもの）
        Dim strSQL As String = "SELECT TOP 1 KyuuchiKbn"
        strSQL &= " FROM T001_JgyBase"
        strSQL &= " WHERE JgyNo = '" & Replace(JigyoCD, "'", "''") & "'"
        strSQL &= " AND FromDay <= " & strMonth & "31"
        strSQL &= " AND ToDay >= " & strMonth & "01"
        ' The newest FromDay among overlapping rows wins when several are valid.
        strSQL &= " ORDER BY FromDay DESC"

        '上の戻り値を取得
        Dim DrRead As Object = New Object
        If ComDB.GetScalar(strSQL, DrRead, False) = False Then Return False
        If DrRead Is Nothing = False Then
            strChiikiKbn = DrRead.ToString
        End If

        ' An empty key (no row found) stops the CSV build with a message.
        If strChiikiKbn = "" Then
            MsgBox("該当年月に有効な事業者情報がありません。事業者登録を確認してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        ' The five listed keys are turned into "01" to "05"; any other key is used as the code
        ' unchanged.
        Select Case strChiikiKbn
            Case "TB"
                ChiikiCD = "01"
            Case "TK"
                ChiikiCD = "02"
            Case "XK"
                ChiikiCD = "03"
            Case "XO"
                ChiikiCD = "04"
            Case "XH"
                ChiikiCD = "05"
            Case Else
                ChiikiCD = strChiikiKbn
        End Select

        ' Default price, kept when the price query returns no object.
        Tanka = 10
        If CType(strMonth, Integer) < 201204 Then
            ' Before 201204 the area key itself is the column name read from T902.
            strSQL = "SELECT " & strChiikiKbn
            strSQL &= " FROM T902_SvcSyuruiList"
            strSQL &= " WHERE SvcSyuruiCD = '51'"

            '上の戻り値を取得
            If ComDB.GetScalar(strSQL, DrRead, False) = False Then Return False
        Else
            ' From 201204 on the ratio is looked up by area key and service kind '52' for rows
            ' valid in the month.
            strSQL = "SELECT TankaWariai FROM M905_TaniTanka"
            strSQL &= " WHERE ChiikiKbn = '" & Replace(strChiikiKbn, "'", "''") & "'"
            strSQL &= " AND SvcSyuruiCD = '52'"
            strSQL &= " AND FromDay <= " & strMonth & "31"
            strSQL &= " AND ToDay >= " & strMonth & "01"

            '上の戻り値を取得
            If ComSvcDB.GetScalar(strSQL, DrRead, True) = False Then Return False
        End If
        If Not DrRead Is Nothing Then
            Tanka = CType(ComProc.DBNullToZero(DrRead), Decimal)
            ' The stored value is divided by 100 and rounded to two decimals, e.g. 1072 gives
            ' 10.72.
            Tanka = Format(Tanka / 100, "0.00")
        End If

        Return True
    End Function

    ''' <summary>
    ''' When leaving the date column with no value, the editor text is cleared so nothing but an
    ''' empty value is left behind.
    ''' </summary>
    Private Sub FGridList_LeaveEdit(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RowColEventArgs) Handles FGridList.LeaveEdit
        Select Case e.Col
            Case 9  'モニタリング日
                '入力されていない時には未入力の設定
                If GcDateEdit.Value.ToString = "" Then
                    GcDateEdit.Text = ""
                End If
        End Select

    End Sub
End Class
