' Lists records from T301_IryBas for a chosen office, municipality and service period, and starts
' the edit, delete and print actions on them. Load links the M901_SvcCD table, fills both combo
' boxes from DataSets, sets default dates and calls ShowList. FormClosed removes the link again.
' Changing any filter disables the toolbar buttons until ShowList refills the grid, so actions
' only run against a list built from the current filters. The grid holds the record ID in column
' 10 and the recipient ID in column 11, which the edit, delete and print handlers read back.
Imports GrapeCity.Win.Editors
Imports C1.Win.C1FlexGrid

Public Class FormSelect

    '事業所マスターデータテーブル
    Private dsJigyo As New DataSet
    '市町村マスターデータテーブル
    Private dsCity As New DataSet
    'レポート実行プロセス
    Private hPrintProc As Process = Nothing
    '選択されたデータ最大数
    Private SelectCount As Integer
    '初期処理時True
    Private EventOff As Boolean = True
    ''' <summary>
    ''' Five instances (bound 4), one per input control bound in Load.
    ''' </summary>
    Private ComEvent(4) As JaldeTro.ClassComEvent
    'DB操作クラス（ローカルDB）
    Private ComDB As IxtaTix.ClassComDB
    '一時ファイル作成パス
    Private TempPath As String

    ''' <summary>
    ''' Releases both master data sets and removes the link table created in Load; this also runs
    ''' when Load closed the form early.
    ''' </summary>
    Private Sub FormSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '事業所マスターデータテーブルの解放
        If dsJigyo IsNot Nothing Then
            dsJigyo.Dispose()
            dsJigyo = Nothing
        End If
        '市町村マスターデータテーブルの解放
        If dsCity IsNot Nothing Then
            dsCity.Dispose()
            dsCity = Nothing
        End If

        'リンクテーブルの削除
        ComDB.DeleteLinkTable("M901_SvcCD")
        ComDB = Nothing
        Dim i As Integer
        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Closing is cancelled whenever ReportProcCheck returns False for the current print process,
    ''' so the form stays open while that check fails.
    ''' </summary>
    Private Sub FormSelect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim ComProc As New DordaVo.ClassComProc
        '印刷プロセス起動チェック
        If Not ComProc.ReportProcCheck(hPrintProc) Then
            ComProc = Nothing
            ' Cancel
            e.Cancel = True
        End If
        ComProc = Nothing
    End Sub

    Private Sub FormSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer

        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        ' Initialaize Event Class 
        For i = 0 To ComEvent.Length - 1
            ComEvent(i) = New JaldeTro.ClassComEvent
        Next
        ' Each input control gets its own ComEvent instance, all with the same color argument.
        ComEvent(0).BindControl(Me.ComboJigyoMei, Color.SandyBrown)
        ComEvent(1).BindControl(Me.ComboCityMei, Color.SandyBrown)
        ComEvent(2).BindControl(Me.GcDateSvcFrom, Color.SandyBrown)
        ComEvent(3).BindControl(Me.GcDateSvcTo, Color.SandyBrown)
        ComEvent(4).BindControl(Me.GcDateHakkouDay, Color.SandyBrown)

        'ezCom（DB）クラスの設定（ローカルDB）
        ComDB = New IxtaTix.ClassComDB
        ' Opens settings for the main database; the remaining arguments are passed as empty
        ' strings.
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbMain, "", "", "")
        '一時ファイル作成パス
        Dim ComReg As New DordaVo.ClassComReg
        TempPath = ComReg.ReadRegValue("COMMON", "TempPath")
        ComReg = Nothing

        'リンクテーブルの削除
        ComDB.DeleteLinkTable("M901_SvcCD")
        'リンクテーブルの作成
        If Not ComDB.TableLink(IxtaTix.ClassComDB.YJDBName.dbSvcCD, "M901_SvcCD", "", "", "") Then
            Me.Close()
            Return
        End If

        '事業所マスターデータテーブルの作成
        Dim ComData As New IxtaTix.ClassComData
        ' The same failure path is used when the office master cannot be read.
        If Not ComData.JigyoMasterRead(Me.dsJigyo, "", "", "JgyBase") Then
            Me.Close()
            ComData = Nothing
            Return
        End If
        '事業所名称コンボボックス設定
        For i = 0 To Me.dsJigyo.Tables(0).Rows.Count - 1
            Me.ComboJigyoMei.Items.Add(Me.dsJigyo.Tables(0).Rows(i).Item("JgyMei"))
        Next i
        ' Setting index 0 raises SelectedIndexChanged, which fills LabelJigyoCD from row 0.
        Me.ComboJigyoMei.SelectedIndex = 0

        '市町村マスターデータテーブルの作成
        If Not ComData.CityMasterRead(Me.dsCity, "City") Then
            Me.Close()
            ComData = Nothing
            Return
        End If
        ' The "all" entry maps to an empty LabelCityCD, which ShowList treats as no municipality
        ' filter.
        Me.ComboCityMei.Items.Add("（すべて）")
        For i = 0 To Me.dsCity.Tables(0).Rows.Count - 1
            Me.ComboCityMei.Items.Add(Me.dsCity.Tables(0).Rows(i).Item("SMeiKanji"))
        Next i
        Me.ComboCityMei.SelectedIndex = 0
        ComData = Nothing

        '初期値の設定
        Me.GcDateSvcFrom.Value = DateSerial(Year(Now) - 1, 1, 1)
        Me.GcDateSvcTo.Value = DateSerial(Year(Now) - 1, 12, 31)
        Me.GcDateHakkouDay.Value = Now

        'グリッドの設定
        Me.FGridList.Rows.Count = 1
        '強調表示スタイルの設定
        Dim styC7 As CellStyle = Me.FGridList.Styles.Add("M")
        styC7.ForeColor = Color.Black
        Dim styC8 As CellStyle = Me.FGridList.Styles.Add("W")
        styC8.ForeColor = Color.Red
        'グリッドに表示
        ShowList(False)

        'フォームのサイズ設定
        Dim ComProc As New DordaVo.ClassComProc
        ComProc.FormSizeInitialize(Me)
        ComProc = Nothing
        ' Cleared last so the date handlers start reacting only after every default is in place.
        EventOff = False
    End Sub

    ''' <summary>
    ''' The combo index is used as the data set row index, and the buttons are disabled until the
    ''' list is shown again.
    ''' </summary>
    Private Sub ComboJigyoMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboJigyoMei.SelectedIndexChanged
        '事業所番号の表示
        LabelJigyoCD.Text = Me.dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex).Item("JgyNo").ToString
        ToolButtonEnabled(False)
    End Sub

    Private Sub ComboCityMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCityMei.SelectedIndexChanged
        ' Covers both the "all" item (0) and no selection (-1); other indexes are shifted by one,
        ' e.g. index 3 reads row 2.
        If ComboCityMei.SelectedIndex < 1 Then
            LabelCityCD.Text = ""
        Else
            LabelCityCD.Text = Me.dsCity.Tables(0).Rows(ComboCityMei.SelectedIndex - 1).Item("ShicyousonCD").ToString
        End If
        ToolButtonEnabled(False)
    End Sub

    Private Sub GcDateSvcFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateSvcFrom.ValueChanged
        'イベント中（初期処理中）なら抜ける
        If EventOff Then
            Return
        End If
        ToolButtonEnabled(False)
        ' Set before writing GcDateSvcTo so its handler returns at once.
        EventOff = True
        ' An empty ToString means the date control is blank; the comparison only runs when both
        ' dates are filled.
        If Me.GcDateSvcFrom.Value.ToString <> "" And Me.GcDateSvcTo.Value.ToString <> "" Then
            ' Moving From past To drags To along, so the period is never reversed.
            If Me.GcDateSvcFrom.Value > Me.GcDateSvcTo.Value Then
                Me.GcDateSvcTo.Value = Me.GcDateSvcFrom.Value
            End If
        End If
        EventOff = False
    End Sub

    Private Sub GcDateSvcTo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcDateSvcTo.ValueChanged
        'イベント中（初期処理中）なら抜ける
        If EventOff Then
            Return
        End If
        ToolButtonEnabled(False)
        EventOff = True
        If Me.GcDateSvcFrom.Value.ToString <> "" And Me.GcDateSvcTo.Value.ToString <> "" Then
            ' Mirror of the From handler: moving To before From drags From back to the same value.
            If Me.GcDateSvcTo.Value < Me.GcDateSvcFrom.Value Then
                Me.GcDateSvcFrom.Value = Me.GcDateSvcTo.Value
            End If
        End If
        EventOff = False
    End Sub

    Private Sub ButtonShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShow.Click
        ShowList()
    End Sub

    Private Sub FGridList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FGridList.DoubleClick
        ' Column 0 is the check box column, so double-clicks there do not open editing; editing
        ' also requires a current list (button enabled).
        If FGridList.Col = 0 Then Exit Sub
        If TButtonChange.Enabled Then
            TButtonChange.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The recipient picker receives the current filters, with dates as yyyyMM strings; Cancel ends
    ''' without opening the editor.
    ''' </summary>
    Private Sub TButtonNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonNew.Click
        '受給者選択フォームオープン
        Dim FormJKS As New FormJkySelect
        With FormJKS
            .SelectJigyoCD = LabelJigyoCD.Text
            .SelectCityCD = LabelCityCD.Text
            .SelectSvcFrom = Format(Me.GcDateSvcFrom.Value, "yyyyMM")
            .SelectSvcTo = Format(Me.GcDateSvcTo.Value, "yyyyMM")
        End With
        If FormJKS.ShowDialog() = DialogResult.Cancel Then
            FormJKS = Nothing
            Exit Sub
        End If
        Dim JkyID As Integer = FormJKS.SelectJkyID
        FormJKS = Nothing

        ' This form stays hidden while the editor is open and is shown again at the end.
        Me.Hide()
        'データ編集用フォームオープン
        Dim FormEdit As New FormEdit
        With FormEdit
            ' Base ID 0 marks a new record; after OK the editor's SelectBaseID is read back to
            ' find the saved row.
            .SelectBaseID = 0
            .SelectJkyID = JkyID
            .SelectJigyoCD = LabelJigyoCD.Text
        End With
        ' After reloading, the loop leaves i at Rows.Count when no row matches, which selects row
        ' 1. Example: 3 data rows (Rows.Count 4) and no match give i = 4, so row 1 is selected.
        If FormEdit.ShowDialog() = DialogResult.OK Then
            ShowList(False)
            If FGridList.Rows.Count > 1 Then
                '選択された基本ＩＤと等しい物があれば選択状態にする
                Dim SelectIryID As Integer = FormEdit.SelectBaseID
                Dim i As Integer

                For i = 1 To FGridList.Rows.Count - 1
                    If FGridList.Item(i, 10) = SelectIryID Then
                        Exit For
                    End If
                Next
                If i < FGridList.Rows.Count Then
                    FGridList.Row = i
                Else
                    FGridList.Row = 1
                End If
            End If
        End If
        FormEdit = Nothing
        Me.Show()
    End Sub

    Private Sub TButtonChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonChange.Click
        '変更時
        If FGridList.Row < 1 Then Exit Sub

        Me.Hide()
        'データ編集用フォームオープン
        Dim FormEdit As New FormEdit
        With FormEdit
            ' Hidden columns filled by ShowList: 10 is the base ID, 11 is the recipient ID.
            .SelectBaseID = FGridList.Item(FGridList.Row, 10)
            .SelectJkyID = FGridList.Item(FGridList.Row, 11)
            .SelectJigyoCD = LabelJigyoCD.Text
        End With
        If FormEdit.ShowDialog() = DialogResult.OK Then
            ShowList(False)
            If FGridList.Rows.Count > 1 Then
                '選択された基本ＩＤと等しい物があれば選択状態にする
                Dim SelectIryID As Integer = FormEdit.SelectBaseID
                Dim i As Integer

                For i = 1 To FGridList.Rows.Count - 1
                    If FGridList.Item(i, 10) = SelectIryID Then
                        Exit For
                    End If
                Next
                If i < FGridList.Rows.Count Then
                    FGridList.Row = i
                Else
                    FGridList.Row = 1
                End If
            End If
        End If
        FormEdit = Nothing
        Me.Show()
    End Sub

    Private Sub TButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click
        Dim DeleteIryID As Integer
        Dim BadFlg As Boolean
        Dim RowPos As Integer
        Dim SqlText As String
        '削除確認メッセージ表示
        If FGridList.Row < 1 Then Exit Sub

        If MsgBox("選択された内容を削除します。" & Chr(13) & Chr(10) & _
                  "よろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, _
                  "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        ' The ID is read before the connection opens; being an Integer, it can only add digits to
        ' the SQL text.
        DeleteIryID = FGridList.Item(FGridList.Row, 10)
        If Not ComDB.OpenConnection() Then
            Exit Sub
        End If
        'トランザクション開始
        ComDB.BeginTransaction()

        '削除処理（T301_IryBas）
        SqlText = "DELETE FROM T301_IryBas"
        SqlText &= " WHERE IryBasID = " & DeleteIryID
        ' BadFlg holds ExecuteSQL's result, and True is treated as success: the detail delete and
        ' the commit run only when it is True.
        BadFlg = ComDB.ExecuteSQL(SqlText, False)
        If BadFlg Then
            '削除処理（T302_IryDtl）
            SqlText = "DELETE FROM T302_IryDtl"
            SqlText &= " WHERE IryBasID = " & DeleteIryID
            BadFlg = ComDB.ExecuteSQL(SqlText, False)
        End If
        If BadFlg Then
            'コミット
            ComDB.Commit()
        Else
            'ロールバック
            ComDB.RollBack()
        End If
        'トランザクション終了
        ComDB.EndTransaction()
        ComDB.CloseConnection()

        ' On failure the grid is left unchanged.
        If Not BadFlg Then
            Exit Sub
        End If

        ' Reposition after removal: with 5 data rows, deleting row 2 keeps row 2 selected (the
        ' next record moved up), while deleting row 5 leaves Rows.Count 5, not above 5, so row 4
        ' is selected.
        RowPos = FGridList.Row
        FGridList.RemoveItem(RowPos)

        If FGridList.Rows.Count = 1 Then
            '削除行後、データがなくなればボタン無効
            ToolButtonEnabled(False)
        ElseIf FGridList.Rows.Count > RowPos Then
            '削除行より下にデータがあれば同じ位置にする
            FGridList.Row = RowPos
        Else
            '削除行より下にデータがなければ最後の行にする
            FGridList.Row = FGridList.Rows.Count - 1
        End If
    End Sub

    ''' <summary>
    ''' Shared by preview and print; the sender decides the preview flag written to the file.
    ''' </summary>
    Private Sub TButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonPreview.Click, TButtonPrint.Click
        '印刷時
        Dim ComProc As New DordaVo.ClassComProc

        '印刷プロセス起動チェック
        If Not ComProc.ReportProcCheck(hPrintProc) Then
            ComProc = Nothing
            Exit Sub
        End If

        Dim Hakkou As String
        If Me.GcDateHakkouDay.Value.ToString = "" Then
            MsgBox("発行年月日を入力してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            '発行年月日に移動
            Me.GcDateHakkouDay.Focus()
        Else
            Hakkou = Format(Me.GcDateHakkouDay.Value, "yyyyMMdd")
            ' Disabled while the files are prepared; ExitSub re-enables the form on every path.
            Me.Enabled = False
            Dim PrintText As String
            Dim FilePath As String
            '事業所情報設定
            If Not SelectJigyoInfoSet() Then
                GoTo ExitSub
            End If
            '選択された基本IDの設定（SelectCountに選択数を設定）
            If Not SelectInfoSet() Then
                GoTo ExitSub
            End If
            ' The print info file has three lines: issue date as yyyyMMdd, the preview flag as
            ' text, and the selected row count.
            PrintText = ""
            PrintText &= Hakkou & Chr(13) & Chr(10)
            If sender Is TButtonPreview Then
                PrintText &= "True" & Chr(13) & Chr(10)
            Else
                PrintText &= "False" & Chr(13) & Chr(10)
            End If
            PrintText &= SelectCount & Chr(13) & Chr(10)

            'データの保存、印刷処理の起動
            '一時印刷情報ファイルパスの設定
            FilePath = TempPath & "YJPrtInfo.txt"
            '印刷情報をファイル出力
            Try
                ' Overwrites any earlier file using the system default encoding.
                My.Computer.FileSystem.WriteAllText(FilePath, PrintText, False, System.Text.Encoding.Default)
            Catch ex As Exception
                My.Application.Log.WriteException(ex)
                GoTo ExitSub
            End Try
            '印刷処理プロセスの起動
            hPrintProc = ComProc.ProcessStart("YJiryk01", My.Application.Info.AssemblyName)
        End If
ExitSub:
        ComProc = Nothing
        Me.Enabled = True
    End Sub

    Private Sub TButtonAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonAllSelect.Click, TButtonAllCancel.Click
        'グリッドの設定
        Dim CheckRange As C1.Win.C1FlexGrid.CellRange = Me.FGridList.GetCellRange(1, 0, FGridList.Rows.Count - 1, 0)
        If sender Is TButtonAllSelect Then
            CheckRange.Data = True
        Else
            CheckRange.Data = False
        End If
    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        '閉じる
        Me.Close()
    End Sub

    ''' <summary>
    ''' New and End are not included and stay usable even when no list is shown.
    ''' </summary>
    Private Sub ToolButtonEnabled(ByVal Status As Boolean)
        '変更、削除、印刷、すべて選択、すべて解除の使用可否を設定する
        TButtonChange.Enabled = Status
        TButtonDelete.Enabled = Status
        TButtonPreview.Enabled = Status
        TButtonPrint.Enabled = Status
        TButtonAllSelect.Enabled = Status
        TButtonAllCancel.Enabled = Status
    End Sub

    ''' <summary>
    ''' Validates both dates, clears the grid, builds one query, and fills a row per record.
    ''' MessageShow only controls the "no recipients" message.
    ''' </summary>
    Private Sub ShowList(Optional ByVal MessageShow As Boolean = True)
        Dim SvcFrom As String
        Dim SvcTo As String
        Dim JgyNo As String
        Dim CityCD As String

        If Me.GcDateSvcFrom.Value.ToString = "" Then
            MsgBox("サービス利用期間を指定してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.GcDateSvcFrom.Focus()
            Exit Sub
        End If
        If Me.GcDateSvcTo.Value.ToString = "" Then
            MsgBox("サービス利用期間を指定してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Me.GcDateSvcTo.Focus()
            Exit Sub
        End If
        '選択条件の設定
        SvcFrom = Format(Me.GcDateSvcFrom.Value, "yyyyMM")
        SvcTo = Format(Me.GcDateSvcTo.Value, "yyyyMM")
        JgyNo = LabelJigyoCD.Text
        CityCD = LabelCityCD.Text

        'グリッドのクリア
        Me.FGridList.Rows.Count = 1
        '使用不可に設定
        ToolButtonEnabled(False)

        'リストデータ検索用SQL文字列の設定（T022から該当レコードを取り出す）
        Dim SqlText As String
        Dim SQLindi As String
        Dim SQLshiki As String
        Dim SelSQL As New IxtaTix.ClassComSQL
        Dim SelWhere As String

        '選択期間SQL文字列（該当するレコードか判定するため）
        SelWhere = " WHERE FromDay <= " & SvcTo & "31"
        SelWhere &= " AND ToDay >= " & SvcFrom & "01"

        'ＤＢの最新レコード取り出しSQL
        SQLindi = "SELECT T022.JkyID,T022.JkySei,T022.JkyNa,T022.JkySeiKana"
        SQLindi &= ",T022.JkyNaKana,T022.JkySex,T022.JkyBirthday,T022.JkyAddress"
        SQLindi &= ",T022.JidouFlg,T022.JidouSei,T022.JidouNa,T022.JidouSeiKana"
        SQLindi &= ",T022.JidouNaKana,T022.JidouSex"
        SQLindi &= " FROM (" & SelSQL.T022NewSQL(SelWhere) & ") AS T022NewID"
        SQLindi &= " INNER JOIN T022_JkyBase AS T022"
        SQLindi &= " ON (T022NewID.JkyID = T022.JkyID"
        SQLindi &= " AND T022NewID.FromDayMax = T022.FromDay)"

        'T024からの最新支給データ取り出しSQL
        SQLshiki = "SELECT T024.FromDay,T024.JkyID,T024.ShicyousonCD,T024.JkyNo"
        SQLshiki &= " FROM ("
        SQLshiki &= " SELECT MAX(FromDay) AS FromDayMax,JkyID,ShicyousonCD"
        SQLshiki &= " FROM T024_Shikyuu"
        SQLshiki &= SelWhere
        SQLshiki &= " GROUP BY JkyID,ShicyousonCD"
        SQLshiki &= " ) AS T024NewID"
        SQLshiki &= " INNER JOIN T024_Shikyuu AS T024"
        SQLshiki &= " ON (T024NewID.FromDayMax = T024.FromDay"
        SQLshiki &= " AND T024NewID.JkyID = T024.JkyID"
        SQLshiki &= " AND T024NewID.ShicyousonCD = T024.ShicyousonCD)"

        ' Joins T301_IryBas to both subqueries on recipient (and municipality for T024), filters
        ' by office, optional municipality and the same period, and sorts by kana names.
        SqlText = "SELECT T022New.JkySei,T022New.JkyNa,T022New.JkySeiKana,T022New.JkyNaKana"
        SqlText &= ",T022New.JkySex,T022New.JkyBirthday,T022New.JkyAddress,T022New.JidouFlg"
        SqlText &= ",T022New.JidouSei,T022New.JidouNa,T022New.JidouSeiKana,T022New.JidouNaKana"
        SqlText &= ",T022New.JidouSex"
        SqlText &= ",T024New.JkyNo"
        SqlText &= ",T301.IryBasID,T301.ShicyousonCD,T301.JkyID,T301.FromDay,T301.ToDay"
        SqlText &= ",T301.RyoFtnSum,T301.MadeTime"
        SqlText &= " FROM (T301_IryBas AS T301"
        SqlText &= " INNER JOIN (" & SQLindi & ") AS T022New"
        SqlText &= " ON (T301.JkyID = T022New.JkyID))"
        SqlText &= " INNER JOIN (" & SQLshiki & ") AS T024New"
        SqlText &= " ON (T301.JkyID = T024New.JkyID"
        SqlText &= " AND T301.ShicyousonCD = T024New.ShicyousonCD)"
        ' Single quotes are doubled so text codes stay inside the SQL literal.
        SqlText &= " WHERE T301.JgyNo = '" & Replace(JgyNo, "'", "''") & "'"
        If CityCD <> "" Then
            SqlText &= " AND T301.ShicyousonCD = '" & Replace(CityCD, "'", "''") & "'"
        End If
        '選択期間
        SqlText &= " AND T301.FromDay <= " & SvcTo & "31"
        SqlText &= " AND T301.ToDay >= " & SvcFrom & "01"
        SqlText &= " ORDER BY T022New.JkySeiKana,T022New.JkyNaKana"
        SelSQL = Nothing
        If Not ComDB.OpenConnection() Then
            Exit Sub
        End If
        'データリーダーの作成
        Dim DRead As OleDb.OleDbDataReader = Nothing
        If Not ComDB.OpenReader(DRead, SqlText) Then
            ComDB.CloseConnection()
            Exit Sub
        End If
        'Utilityクラスのインスタンス作成
        Dim ComProc As New DordaVo.ClassComProc
        Dim i As Integer = 0
        Dim SexStyle As String
        '検索結果をグリッドに表示
        While DRead.Read
            Me.FGridList.Rows.Add()
            i += 1
            Me.FGridList.Item(i, 0) = False
            Me.FGridList.Item(i, 1) = DRead("ShicyousonCD")
            Me.FGridList.Item(i, 2) = DRead("JkyNo")
            Me.FGridList.Item(i, 3) = DRead("JkySei") & "　" & DRead("JkyNa")
            Me.FGridList.Item(i, 4) = DRead("JkySeiKana") & " " & DRead("JkyNaKana")
            ' The style follows the recipient's sex unless JidouFlg is 1; then the child's names
            ' fill columns 5 and 6 and the child's sex picks the style.
            SexStyle = CStr(IIf(DRead("JkySex") = 0, "M", "W"))
            If DRead("JidouFlg") = 1 Then
                Me.FGridList.Item(i, 5) = DRead("JidouSei") & "　" & DRead("JidouNa")
                Me.FGridList.Item(i, 6) = DRead("JidouSeiKana") & " " & DRead("JidouNaKana")
                SexStyle = CStr(IIf(DRead("JidouSex") = 0, "M", "W"))
            End If
            ' Integer division by 100 drops the day digits, turning yyyyMMdd into the yyyyMM value
            ' LongDateToString shows as year and month.
            Me.FGridList.Item(i, 7) = ComProc.LongDateToString(DRead("FromDay") \ 100, DordaVo.ClassComProc.DateFormat.Slash, True, False) & " ～ " & ComProc.LongDateToString(DRead("ToDay") \ 100, DordaVo.ClassComProc.DateFormat.Slash, True, False)
            ' Null amounts are shown as zero.
            Me.FGridList.Item(i, 8) = ComProc.DBNullToZero(DRead("RyoFtnSum"))
            Me.FGridList.Item(i, 9) = DRead("MadeTime")
            '隠し部分
            Me.FGridList.Item(i, 10) = DRead("IryBasID")
            Me.FGridList.Item(i, 11) = DRead("JkyID")
            Me.FGridList.Rows(i).Style = Me.FGridList.Styles(SexStyle)
        End While
        'データリーダーの解放
        DRead.Close()
        DRead = Nothing
        ComDB.CloseConnection()
        ComProc = Nothing
        ' With no rows, the buttons stay disabled from the call made before the query.
        If i = 0 Then
            If MessageShow Then
                MsgBox("対象となる受給者がいません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            End If
        Else
            ToolButtonEnabled(True)
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected office row's fields into ClassComSelJgInfo and returns False when
    ''' OutputJgInfo fails.
    ''' </summary>
    Private Function SelectJigyoInfoSet() As Boolean
        '印刷処理プロセスに渡す事業所情報を出力する
        Dim ComJgInfo As New DordaVo.ClassComSelJgInfo
        With Me.dsJigyo.Tables(0).Rows(ComboJigyoMei.SelectedIndex)
            ComJgInfo.JgyNo = .Item("JgyNo").ToString
            ComJgInfo.JgyMei = .Item("JgyMei").ToString
            ComJgInfo.PostCD = .Item("PostCD").ToString
            ComJgInfo.Address = .Item("Address").ToString
            ComJgInfo.TelNo = .Item("Telephone").ToString
            ComJgInfo.KanriPost = .Item("KanriPost").ToString
            ComJgInfo.KanriMei = .Item("KanriMei").ToString
        End With
        If Not ComJgInfo.OutputJgInfo() Then
            Return False
        End If
        ComJgInfo = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Writes one base ID per checked row to YJJkySel.txt and counts them in SelectCount. With none
    ''' checked, the file is still written empty before the message and False.
    ''' </summary>
    Private Function SelectInfoSet() As Boolean
        '一時選択情報ファイルパスの設定
        Dim ComProc As New DordaVo.ClassComProc
        Dim FilePath As String
        FilePath = TempPath & "YJJkySel.txt"
        Dim fileDat As IO.TextWriter
        Try
            fileDat = My.Computer.FileSystem.OpenTextFileWriter(FilePath, False, System.Text.Encoding.Default)
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイルオープンエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            My.Application.Log.WriteException(ex)
            Return False
        End Try
        Dim StrDat As String
        SelectCount = 0
        ' グリッドのデータを読む
        Try
            Dim i As Integer
            For i = 1 To FGridList.Rows.Count - 1
                ' Column 0 holds the Boolean check box value that ShowList initializes to False.
                If FGridList(i, 0) = True Then
                    StrDat = FGridList(i, 10)
                    fileDat.WriteLine(StrDat)
                    SelectCount += 1
                End If
            Next i
        Catch ex As Exception
            ComProc.SystemErrMsgShow("ファイル書き込みエラー", ex.Message)
            My.Application.Log.WriteException(ex)
            fileDat.Close()
            Return False
        End Try
        fileDat.Close()
        ComProc = Nothing
        ' A zero count stops printing; the caller jumps to ExitSub.
        If SelectCount = 0 Then
            MsgBox("出力する受給者を選択してください。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "ゆう！ケア")
            Return False
        End If
        Return True
    End Function

End Class
