' Lists the CSV files recorded in T201_CSVInfo for the shown business number and a chosen creation
' month, and lets the user print, copy or delete them. Load reads the city master, business info
' and registry paths, then builds one grid row style per file-type code. The listing button
' validates through JokenCheck and fills the grid through CSVListShow, which stores the type code
' in column 8, the record ID in column 9 and the folder in column 10. Print, copy and delete build
' each file path from column 10, the title in column 4 and ".csv". The type checkboxes only change
' row visibility unless the month has changed.
Option Explicit On

Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid

Public Class FormCSVMain

    ''' <summary>
    ''' Root CSV folder read from the registry in Load; CSVListShow puts it at the front of every
    ''' row's folder in column 10.
    ''' </summary>
    Private CSVPath As String
    ''' <summary>
    ''' yyyyMM of the month last listed; the checkbox handler compares it with the picker to decide
    ''' between filtering and requerying.
    ''' </summary>
    Private DispMonth As String
    ''' <summary>
    ''' Starts True so the CheckedChanged events raised while Load sets the checkboxes are ignored;
    ''' Load sets it False as its last step.
    ''' </summary>
    Dim EventOff As Boolean = True

    ''' <summary>国保連データベースクラス</summary>
    ''' <remarks></remarks>
    Dim ComDB As New IxtaTix.ClassComDB

    ''' <summary>
    ''' フォームクローズイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FormCSVMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Releases the city master data set that Load filled.
        If dsCity IsNot Nothing Then
            dsCity.Dispose()
            dsCity = Nothing
        End If

        'DB接続解除
        ComDB = Nothing

    End Sub

    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FormCSVMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ClassData As IxtaTix.ClassComData
        Dim ClassProc As DordaVo.ClassComProc
        Dim ClassSelJgInfo As DordaVo.ClassComSelJgInfo
        Dim ClassReg As DordaVo.ClassComReg
        Dim StylObj As CellStyle

        EventOff = True
        'タイトル年月
        Me.Text = "ゆう！ケア／支援費・請求　" + Me.Text

        '市町村マスター
        dsCity = New System.Data.DataSet

        'データ処理準備
        ClassData = New IxtaTix.ClassComData

        ' If the city master or business info can't be read, the form closes and the rest of setup
        ' is skipped.
        If ClassData.CityMasterRead(dsCity, "City") = False Then
            Me.Close()
            ClassData = Nothing
            Exit Sub
        End If
        ClassData = Nothing

        '事業者名表示
        ClassSelJgInfo = New DordaVo.ClassComSelJgInfo
        If ClassSelJgInfo.InputJgInfo() = False Then
            Me.Close()
            ClassSelJgInfo = Nothing
            Exit Sub
        End If
        ' This business number is later used as the JgyNo filter in CSVListShow and as a folder
        ' name in each row's path.
        Me.LabelJigyoCD.Text = ClassSelJgInfo.JgyNo
        Me.LabelJigyoMei.Text = ClassSelJgInfo.JgyMei
        ClassSelJgInfo = Nothing

        'DB接続
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain)

        'レジストリからYUCAの情報を取得
        ClassReg = New DordaVo.ClassComReg
        ' CsvPath becomes the base folder of every listed file.
        CSVPath = ClassReg.ReadRegValue("COMMON", "CsvPath")
        TempPath = ClassReg.ReadRegValue("COMMON", "TempPath")
        ClassReg = Nothing

        '初期処理
        GcDateMonth.Value = Now
        ' All five type filters start checked, so the first listing shows every known type;
        ' EventOff swallows the events these assignments raise.
        CheckSeikyu.Checked = True
        CheckKeikaku.Checked = True
        CheckJogen.Checked = True
        CheckJisseki.Checked = True
        CheckFutan.Checked = True
        ' Only the header row is left, so data rows start at index 1, which is why every row loop
        ' here begins at 1.
        FGridCSVList.Rows.Count = 1

        ' Style names equal the type codes because CSVListShow looks up Styles(FileType); S, T and
        ' C share one color because one checkbox controls all three.
        StylObj = FGridCSVList.Styles.Add("S")
        StylObj.BackColor = CheckSeikyu.BackColor
        StylObj = FGridCSVList.Styles.Add("T")
        StylObj.BackColor = CheckSeikyu.BackColor
        StylObj = FGridCSVList.Styles.Add("C")
        StylObj.BackColor = CheckSeikyu.BackColor
        StylObj = FGridCSVList.Styles.Add("K")
        StylObj.BackColor = CheckKeikaku.BackColor
        StylObj = FGridCSVList.Styles.Add("R")
        StylObj.BackColor = CheckJogen.BackColor
        StylObj = FGridCSVList.Styles.Add("J")
        StylObj.BackColor = CheckJisseki.BackColor
        StylObj = FGridCSVList.Styles.Add("F")
        StylObj.BackColor = CheckFutan.BackColor

        'リサイズ対応
        ClassProc = New DordaVo.ClassComProc
        Call ClassProc.FormSizeInitialize(Me)
        ClassProc = Nothing

        EventOff = False

    End Sub

    ''' <summary>
    ''' CSV一覧表示ボタンクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonList.Click

        ' Listing is refused when no month or no file type is chosen.
        If JokenCheck() = False Then Exit Sub

        Call CSVListShow()

    End Sub

    ''' <summary>
    ''' 全選択・全解除ボタンクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAllSelect.Click, ButtonAllCancel.Click

        Dim CellRange As CellRange

        ' With only the header row there is nothing to toggle.
        If FGridCSVList.Rows.Count = 1 Then
            Exit Sub
        Else

            ' The range covers the check column of every data row, hidden ones included; copy and
            ' delete still skip hidden rows because they test Visible.
            CellRange = FGridCSVList.GetCellRange(1, 0, FGridCSVList.Rows.Count - 1, 0)

            If sender Is ButtonAllSelect Then
                CellRange.Data = True
            Else
                CellRange.Data = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' 印刷ボタンクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click

        Dim CSVFile As String

        '行が選択されていない場合は終了
        If FGridCSVList.Row <= 0 Then
            MsgBox("ＣＳＶファイルを選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Exit Sub
        End If

        ' A current row that a type filter has hidden counts as no selection.
        If FGridCSVList.Rows(FGridCSVList.Row).Visible = False Then
            MsgBox("ＣＳＶファイルを選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Exit Sub
        End If

        ' Path is the folder in column 10 plus the title in column 4 plus ".csv", e.g. folder
        ' "C:\csv\A\" and title "abc" give "C:\csv\A\abc.csv".
        CSVFile = FGridCSVList(FGridCSVList.Row, 10)
        CSVFile = CSVFile & FGridCSVList(FGridCSVList.Row, 4) & ".csv"
        'ファイルチェック
        If My.Computer.FileSystem.FileExists(CSVFile) = False Then
            MsgBox("ファイルが見つかりません。" & vbNewLine & vbNewLine & CSVFile,
                   MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Exit Sub
        End If

        '印刷選択画面表示
        Using Form As New FormSelectPrint()
            Form.FilePath = CSVFile
            ' The print dialog is opened 50 pixels shorter than this form.
            Form.Height = Me.Height - 50
            Form.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' その他のCSVボタンクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonOther_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOther.Click

        Dim CSVFile As String
        Dim ClassIni As DordaVo.ClassComIni

        'INIファイルからCSVコピー先パスの取得
        ClassIni = New DordaVo.ClassComIni
        ' The folder saved by the copy button is reused as the start folder for browsing other CSV
        ' files.
        CSVFile = ClassIni.ReadIniVaue("Common", "CopyPath")
        ClassIni = Nothing

        'ファイル選択画面
        Using OpenDialog As New OpenFileDialog
            With OpenDialog
                .Filter = "CSVファイル (*.csv)|*.csv"
                .InitialDirectory = CSVFile
                .Title = "ＣＳＶファイル選択"
            End With

            'ダイアログボックス表示
            If OpenDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                'ダイアログからファイル選択しなかった場合は、抜ける
                Exit Sub
            Else
                'パス取得
                CSVFile = OpenDialog.FileName
            End If
        End Using

        '印刷選択画面表示
        Using Form As New FormSelectPrint()
            Form.FilePath = CSVFile
            Form.Height = Me.Height - 50
            Form.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' コピーボタンクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click

        Dim CopyPath As String
        Dim ClassIni As DordaVo.ClassComIni
        Dim ClassProc As DordaVo.ClassComProc
        Dim CheckStart As Integer
        Dim FileNameAdd As Boolean
        Dim Csvfilename As String
        Dim CsvInfoid As Integer
        Dim SQLUpdate As String
        Dim I As Integer
        Dim CSVPathAdd As String

        'チェック
        CheckStart = CheckRow()
        ' CheckRow returns the first checked and visible row, or -1 after its own message; the
        ' copy loop starts there.
        If CheckStart < 0 Then Exit Sub

        'INIファイルからCSVコピー先パス取得
        ClassIni = New DordaVo.ClassComIni
        CopyPath = ClassIni.ReadIniVaue("Common", "CopyPath")

        'コピー先ファイルパス指定
        Using FolderDialog As New FolderBrowserDialog
            ' The dialog opens at the last used copy folder.
            FolderDialog.SelectedPath = CopyPath
            'フォルダーを選択するダイアログボックスを表示する
            If FolderDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                '何も選択しないか、キャンセルされた時
                Exit Sub
            End If

            'コピー先フォルダ設定
            CopyPath = FolderDialog.SelectedPath
        End Using

        ' A trailing backslash is added so file names can be appended directly.
        If Microsoft.VisualBasic.Right(CopyPath, 1) <> "\" Then CopyPath = CopyPath & "\"

        ' The form stays disabled during the batch; every exit path after this enables it again.
        Me.Enabled = False

        Csvfilename = ""
        ' Once the user allows one overwrite, FileNameAdd stays True and later existing files are
        ' overwritten without asking.
        FileNameAdd = False
        CSVPathAdd = ""
        ClassProc = New DordaVo.ClassComProc

        'DB接続
        If ComDB.OpenConnection() = False Then
            Me.Enabled = True
            Exit Sub
        End If

        For I = CheckStart To FGridCSVList.Rows.Count - 1

            ' Only rows both checked and visible are handled, so a checked row hidden by a type
            ' filter is skipped.
            If FGridCSVList(I, 0) = True And FGridCSVList.Rows(I).Visible = True Then

                Csvfilename = FGridCSVList(I, 4)

                'ファイル削除の確認
                If FileNameAdd = False AndAlso My.Computer.FileSystem.FileExists(CopyPath & Csvfilename & ".csv") = True Then
                    ' Cancel ends the whole batch; files already copied, and their CopyTime
                    ' values, stay as they are.
                    If MsgBox("同名のファイルが存在します。" & vbNewLine & "上書きしますか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
                        ComDB.CloseConnection()
                        Me.Enabled = True
                        Exit Sub
                    Else
                        FileNameAdd = True
                    End If
                End If

                CSVPathAdd = FGridCSVList(I, 10)

                ' A row's CopyTime is only stamped after its file was copied; a failed copy stops
                ' the batch at that row.
                If ClassProc.FileCopy(CSVPathAdd & Csvfilename & ".csv", CopyPath & Csvfilename & ".csv", True) = False Then
                    ComDB.CloseConnection()
                    Me.Enabled = True
                    Exit Sub
                End If

                'チェックしたファイルのコピー日時を更新
                'CSVInfoID取得
                CsvInfoid = FGridCSVList(I, 9)
                ' The record is found by the ID in hidden column 9, and CopyTime takes the
                ' database's NOW.
                SQLUpdate = "UPDATE T201_CSVInfo"
                SQLUpdate += " SET CopyTime = NOW"
                SQLUpdate += " WHERE CSVInfoID = " & CsvInfoid
                If ComDB.ExecuteSQL(SQLUpdate, False) = False Then
                    ComDB.CloseConnection()
                    Me.Enabled = True
                    Exit Sub
                End If

            End If

        Next

        ComDB.CloseConnection()

        ClassProc = Nothing

        '初期設定したパスをINIファイルに書き込む
        ClassIni.WriteIniValue("Common", "CopyPath", CopyPath)
        ClassIni = Nothing

        MsgBox("コピーが完了しました。", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ゆう！ケア")

        '一覧再表示
        If GcDateMonth.Value.ToString = "" Then
            MsgBox("ＣＳＶ作成年月が入力されていないため、一覧を再表示できません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
        Else
            ' Relisting shows the new CopyTime values and clears all check marks.
            Call CSVListShow()
        End If

        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' 削除ボタンクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click

        Dim ClassProc As DordaVo.ClassComProc
        Dim CheckStart As Integer
        ' This local hides the form-level CSVPath inside this method and holds each row's folder.
        Dim CSVPath As String
        Dim Fname As String
        Dim CSVInfoId As Integer
        Dim SQLDelete As String
        Dim I As Integer

        'チェック
        CheckStart = CheckRow()
        If CheckStart < 0 Then Exit Sub

        If MsgBox("選択されたファイルを削除します。" & vbNewLine & vbNewLine &
                  "よろしいですか？",
                  MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Me.Enabled = False

        CSVPath = ""
        Fname = ""
        ClassProc = New DordaVo.ClassComProc

        'DB接続
        If ComDB.OpenConnection() = False Then
            Me.Enabled = True
            Exit Sub
        End If

        I = CheckStart
        Do While I < FGridCSVList.Rows.Count

            If FGridCSVList.Item(I, 0) = True And FGridCSVList.Rows(I).Visible = True Then

                'ファイル名
                CSVPath = FGridCSVList(I, 10)
                Fname = FGridCSVList(I, 4)

                'CSVInfoID取得
                CSVInfoId = FGridCSVList(I, 9)

                'レコード削除
                SQLDelete = "DELETE FROM T201_CSVInfo"
                SQLDelete += " WHERE CSVInfoID = " & CSVInfoId
                ' For each row the record is deleted first, then the grid row, then the file; a
                ' failure at any step stops the loop, and earlier rows stay deleted.
                If ComDB.ExecuteSQL(SQLDelete, False) = False Then
                    ComDB.CloseConnection()
                    Me.Enabled = True
                    Exit Sub
                End If

                'FlexGridから行を除く
                FGridCSVList.RemoveItem(I)

                'ファイルの削除
                If ClassProc.DeleteFile(CSVPath & Fname & ".csv") = False Then
                    ComDB.CloseConnection()
                    Me.Enabled = True
                    Exit Sub
                End If
            Else
                'チェックされていないかったら、次の行へ
                I = I + 1
            End If

        Loop

        ComDB.CloseConnection()

        ClassProc = Nothing

        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' 閉じるボタンクリックイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnd.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' 一覧処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CSVListShow()

        Dim SQLstr As String
        Dim ClassProc As DordaVo.ClassComProc
        Dim MyRed As OleDb.OleDbDataReader
        Dim FileType As String
        Dim TempStr As String
        Dim RowCount As Integer
        Dim DispType As Boolean
        Dim OutputPath As String
        Dim MonthChar As String
        Dim ShicyousonCD As String

        'タイトル年月をプロパティに設定
        DispMonth = Format(GcDateMonth.Value, "yyyyMM")

        'ＣＳＶ一覧クリア
        FGridCSVList.Rows.Count = 1

        'CSVファイル情報取得
        SQLstr = "SELECT T201.CSVInfoID,T201.FileType,T201.Month,T201.ShicyousonCD"
        ' LEFT JOIN keeps files whose municipality code has no match in T011, so they still
        ' appear, without a name.
        SQLstr += ",T201.CSVTitle,T201.CSVPath,T201.MadeTime,T201.CopyTime,T201.MonthTo"
        SQLstr += ",T011.SMeiKanji"
        SQLstr += " FROM T201_CSVInfo AS T201"
        SQLstr += " LEFT JOIN T011_Shicyouson AS T011"
        SQLstr += " ON (T201.ShicyousonCD = T011.ShicyousonCD)"
        ' Single quotes in the business number are doubled before it is put inside the quoted
        ' literal.
        SQLstr = SQLstr + " WHERE T201.JgyNo = '" & Replace(LabelJigyoCD.Text, "'", "''") & "'"
        ' Files are chosen by the month of MadeTime, not by their target month: a picker in March
        ' 2024 gives DispMonth "202403", which matches every file made that month.
        SQLstr = SQLstr + " AND FORMAT(T201.MadeTime,'yyyymm') = " & DispMonth

        ' Newest files come first.
        SQLstr = SQLstr & " ORDER BY T201.MadeTime DESC"

        ' On a connection or reader failure the method returns with the grid already cleared to
        ' the header.
        If ComDB.OpenConnection() = False Then Exit Sub

        MyRed = Nothing
        If ComDB.OpenReader(MyRed, SQLstr) = False Then
            ComDB.CloseConnection()
            Exit Sub
        End If

        ClassProc = New DordaVo.ClassComProc

        FileType = ""
        TempStr = ""
        DispType = False
        ShicyousonCD = ""
        MonthChar = ""
        RowCount = 0

        ' Repainting is suspended while rows are added and resumed by EndUpdate after the loop.
        FGridCSVList.BeginUpdate()
        Do While MyRed.Read
            ' The grid was reset to the header, so the added row's index equals RowCount after the
            ' increment.
            FGridCSVList.Rows.Add()

            RowCount = RowCount + 1

            '請求情報種別名称変換
            FileType = MyRed("FileType")
            ' Each code maps to a label and to the checkbox that controls its visibility; S, T and
            ' C follow the claim checkbox, and an unknown code gets an empty label and a hidden
            ' row.
            Select Case FileType
                Case "S"
                    TempStr = "給付費"
                    DispType = CheckSeikyu.Checked
                Case "T"
                    TempStr = "特例給付費"
                    DispType = CheckSeikyu.Checked
                Case "C"
                    '地域支援ファイル
                    TempStr = "地域支援"
                    DispType = CheckSeikyu.Checked
                Case "K"
                    TempStr = "計画作成費"
                    DispType = CheckKeikaku.Checked
                Case "R"
                    TempStr = "上限額管理"
                    DispType = CheckJogen.Checked
                Case "J"
                    TempStr = "実績記録票"
                    DispType = CheckJisseki.Checked
                Case "F"
                    TempStr = "利用者負担"
                    DispType = CheckFutan.Checked
                Case Else
                    TempStr = ""
                    DispType = False
            End Select

            '移動なし
            FGridCSVList(RowCount, 0) = False

            '種別＋対象月
            MonthChar = ClassProc.LongDateToString(MyRed("Month"), ClassProc.DateFormat.Slash, True, False) & "～"

            ' A MonthTo of zero or null means a single month, so both ends of the range show
            ' Month.
            If ClassProc.DBNullToZero(MyRed("MonthTo")) = 0 Then
                MonthChar = MonthChar & ClassProc.LongDateToString(MyRed("Month"), ClassProc.DateFormat.Slash, True, False)
            Else
                MonthChar = MonthChar & ClassProc.LongDateToString(MyRed("MonthTo"), ClassProc.DateFormat.Slash, True, False)
            End If


            FGridCSVList(RowCount, 1) = MonthChar

            '市町村
            ShicyousonCD = MyRed("ShicyousonCD")
            ' Code "000000" is shown as the all-municipalities label instead of the joined name.
            FGridCSVList(RowCount, 2) = IIf(ShicyousonCD = "000000", "（すべて）", MyRed("SMeiKanji"))

            '区分
            FGridCSVList(RowCount, 3) = TempStr

            'タイトル
            FGridCSVList(RowCount, 4) = MyRed("CSVTitle")

            '作成日時
            FGridCSVList(RowCount, 5) = MyRed("MadeTime")

            'コピー日時
            FGridCSVList(RowCount, 6) = MyRed("CopyTime")

            'ＣＳＶ種別（セルスタイル用）
            FGridCSVList(RowCount, 8) = FileType

            'ＣＳＶ情報ＩＤ
            FGridCSVList(RowCount, 9) = MyRed("CSVInfoID")

            'ＣＳＶ出力先
            OutputPath = CSVPath & LabelJigyoCD.Text & "\"
            ' Files with a non-empty CSVPath value sit in a per-municipality subfolder under the
            ' business folder; either way column 10 ends with a backslash.
            If MyRed("CSVPath").ToString <> "" Then
                OutputPath = OutputPath & MyRed("ShicyousonCD") & "\"
            End If

            FGridCSVList(RowCount, 10) = OutputPath

            '請求情報種別名称毎にセルスタイルを当て込む
            If FileType = "" Then
                ' An empty code clears the row style; any other code uses the style of that name
                ' set up in Load.
                FGridCSVList.Rows(RowCount).Style.Clear()
            Else
                FGridCSVList.Rows(RowCount).Style = FGridCSVList.Styles(FileType)
            End If


            '非表示かどうか
            FGridCSVList.Rows(RowCount).Visible = DispType

        Loop
        FGridCSVList.EndUpdate()
        MyRed.Close()
        MyRed = Nothing
        Call ComDB.CloseConnection()

        ClassProc = Nothing

        ' The message only appears when no record was read; records that were read but hidden by
        ' filters don't trigger it.
        If RowCount = 0 Then
            MsgBox("対象となるCSVファイルがありません。", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ゆう！ケア")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' チェックボックスのチェックを外した際の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CheckFileType_CheckedChanged(sender As Object, e As EventArgs) Handles CheckSeikyu.CheckedChanged, CheckJogen.CheckedChanged, CheckJisseki.CheckedChanged, CheckFutan.CheckedChanged, CheckKeikaku.CheckedChanged

        Dim Row As Integer
        Dim CheckBox As CheckBox

        'イベントが起きても無視する
        If EventOff = True Then Exit Sub

        CheckBox = DirectCast(sender, CheckBox)

        ' The checkbox's type color moves between its text and its background, so each toggle
        ' undoes the previous one; the grid styles keep the colors captured in Load.
        If CheckBox.Checked = True Then
            CheckBox.BackColor = CheckBox.ForeColor
            CheckBox.ForeColor = SystemColors.ControlText
        Else
            CheckBox.ForeColor = CheckBox.BackColor
            CheckBox.BackColor = SystemColors.Control
        End If

        '内容チェック
        If JokenCheck() = False Then
            ' When validation fails, for example after the last type is unchecked, rows are hidden
            ' rather than removed, so rechecking a type can show them again.
            For RowInd As Integer = 1 To FGridCSVList.Rows.Count - 1
                FGridCSVList.Rows(RowInd).Visible = False
            Next
            Exit Sub
        End If

        'タイトル年月が変わっていたら再表示
        If DispMonth <> Format(GcDateMonth.Value, "yyyyMM") Then
            ' If the picker month changed since the last listing, the list is requeried instead of
            ' filtering old rows; CSVListShow applies every checkbox state.
            Call CSVListShow()
            Exit Sub
        End If

        '見えなくする処理
        For Row = 1 To FGridCSVList.Rows.Count - 1

            '請求種別で見える/見えないを判断
            If FGridCSVList(Row, 8) = CType(sender, CheckBox).Tag Then
                ' Each checkbox's Tag holds the type code it controls and is compared with column
                ' 8.
                FGridCSVList.Rows(Row).Visible = CheckBox.Checked
            End If

            '特例給付費・地域支援を同じ判定
            If CType(sender, CheckBox).Tag = "S" Then
                ' The claim checkbox also governs T and C rows, which matches how CSVListShow maps
                ' those codes.
                If FGridCSVList(Row, 8) = "T" Or FGridCSVList(Row, 8) = "C" Then
                    FGridCSVList.Rows(Row).Visible = CheckBox.Checked
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' 入力内容チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function JokenCheck() As Boolean

        'ＣＳＶ作成年月が入力されていない場合はエラー
        If GcDateMonth.Value.ToString = "" Then
            ' Both the listing button and the checkbox handler call this; on failure the message
            ' has already been shown, so callers just exit.
            MsgBox("ＣＳＶ作成年月を指定してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            GcDateMonth.Focus()
            Return False
        End If

        '種別が一つもチェックされていない場合はエラー
        If CheckSeikyu.Checked = False And CheckKeikaku.Checked = False And
                CheckJogen.Checked = False And CheckJisseki.Checked = False And
                CheckFutan.Checked = False Then
            MsgBox("ファイル種別を選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' チェックボックス確認処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckRow() As Integer
        ' Returns the first row that is both checked and visible, so the copy and delete loops can
        ' start there instead of at row 1.
        For I As Integer = 1 To FGridCSVList.Rows.Count - 1
            If FGridCSVList(I, 0) = True And FGridCSVList.Rows(I).Visible = True Then Return I
        Next

        'チェックしていない場合はエラー
        MsgBox("コピーまたは削除するファイルをチェックしてください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
        Return -1

    End Function

End Class
