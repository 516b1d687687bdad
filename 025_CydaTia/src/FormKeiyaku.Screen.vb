Option Explicit On
Option Strict Off

Imports DordaVo.ClassComProc
Imports GrapeCity.Win.Editors

Partial Public Class FormKeiyaku
    Inherits System.Windows.Forms.Form

#Region "列挙体・変数宣言"
    ''' <summary>
    ''' 編集モード（TYPE_FROM:新規契約, TYPE_TO:契約終了, TYPE_CORRECT:変更, TYPE_OFF:編集なし）
    ''' </summary>
    Private Enum EditType
        ''' <summary>
        ''' The numeric values matter only as identities; code compares EditMode against the named
        ''' members and never stores them.
        ''' </summary>
        TYPE_FROM = 0
        TYPE_TO = 1
        TYPE_CORRECT = 2
        TYPE_OFF = 3
    End Enum

    ''' <summary>
    ''' Every mode other than TYPE_OFF makes FormClosing ask to save. Only TYPE_FROM and
    ''' TYPE_CORRECT unlock the supplementary benefit inputs, through the calls to
    ''' HosokuControlEnabled.
    ''' </summary>
    Private EditMode As EditType = EditType.TYPE_OFF
    ''' <summary>
    ''' Set True only by TButtonScreen_Click just before Close, so FormClosing can tell a move to
    ''' another screen from an ordinary close.
    ''' </summary>
    Private ScreenFlg As Boolean = False
    ''' <summary>
    ''' Cleared around programmatic changes to grids, combos, dates and numbers. Each event handler
    ''' that checks it exits at once, so filling or resetting controls does not run selection logic
    ''' or write values back into the grids.
    ''' </summary>
    Private EventFlg As Boolean = True
    ''' <summary>
    ''' Holds a row number of FGridRireki, not of dsKeiyaku; column 7 of that grid row holds the
    ''' data row index. A value below 1 means no contract is selected.
    ''' </summary>
    Private RirekiRowNo As Integer = 0                  '表示中の契約行番号
    ''' <summary>
    ''' Written by HosokuRowShow. The supplementary date ValueChanged handlers use it to know which
    ''' grid row to update.
    ''' </summary>
    Private HosokuRowNo As Integer = 0                  '表示中の補足給付行番号

    ''' <summary>
    ''' Table 0 is replaced on every load by DoubleColumnSet, so it has to be fetched again through
    ''' Tables(0) rather than kept in a variable.
    ''' </summary>
    Private dsKeiyaku As New DataSet                    '契約（T026＋名称）
    ''' <summary>
    ''' Row order equals the item order of ComboService, so ComboService.SelectedIndex is used
    ''' directly as a row index here.
    ''' </summary>
    Private dsService As New DataSet                    '契約できる支給内容（T025＋名称）
    ''' <summary>
    ''' Row order equals the item order of ComboJigyo, so the combo index picks the provider row.
    ''' Refilled each time a service is chosen.
    ''' </summary>
    Private dsSvcJigyo As New DataSet                   'サービス事業者（T003）
    Private dsSikyu As New DataSet                      '支給決定（T024）
    ''' <summary>
    ''' Holds the whole M902 list, read through ComDBSvc, so SvcNx1MeiGet can look names up in
    ''' memory for every service and contract row.
    ''' </summary>
    Private dsSvcMei As New DataSet                     'サービス内容名称（M902）

    ''' <summary>
    ''' M902 reads go through this object; the other tables are read and written through ComDB.
    ''' </summary>
    Private ComDBSvc As IxtaTix.ClassComDB              'サービスコードDB
#End Region

#Region "画面の開閉"
    '-------------------------------------------------------------------------------
    '　画面が最初に開かれた時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormKeiyaku_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Caption shown in the title bar.
        Me.Text = "ゆう！ケア／支援費・請求　契約情報"
        ' Load starts in view mode, with no edit in progress, so closing straight away does not
        ' ask to save.
        EditMode = EditType.TYPE_OFF

        ' The service code connection has to exist before anything reads M902. Selecting a
        ' recipient row further down loads the contracts, and that load uses it.
        ComDBSvc = New IxtaTix.ClassComDB
        ComDBSvc.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbSvcCD, "", "", "")

        '契約理由・終了理由・記入欄番号
        ComboKeiyakuRiyuu.Items.Clear()
        ' Item positions are tied to stored codes in KeiyakuDataShow: the first contract reason is
        ' code 1 and the second code 3; the first end reason is code 2 and the second code 4.
        ComboKeiyakuRiyuu.Items.Add("紹介・空き等")
        ComboKeiyakuRiyuu.Items.Add("区分変更")
        ComboSyuuryouRiyuu.Items.Clear()
        ComboSyuuryouRiyuu.Items.Add("解約")
        ComboSyuuryouRiyuu.Items.Add("区分変更")
        ' Items are the numbers 1 to 10 in order, so an entry number n sits at index n - 1.
        ' KeiyakuDataShow relies on this when it selects, for example, number 3 at index 2.
        ComboKinyuuNo.Items.Clear()
        For i As Integer = 1 To 10
            ComboKinyuuNo.Items.Add(i.ToString)
        Next

        '受給者データ一覧フレックスのスタイルを設定
        Dim cs, csWh As C1.Win.C1FlexGrid.CellStyle
        ' Two named cell styles are added to the recipient grid: M with black text and W with red
        ' text.
        cs = Me.FGridJukyu.Styles.Add("M")
        cs.ForeColor = Color.Black
        csWh = Me.FGridJukyu.Styles.Add("W")
        csWh.ForeColor = Color.Red

        ' The contract and supplementary grids are cut back to their header rows with events off,
        ' so no row-change handler runs on the way.
        EventFlg = False
        Me.FGridRireki.Rows.Count = 1
        Me.FGridHosoku.Rows.Count = 1
        EventFlg = True
        ' Resets every input, hides the quantity and facility panels, and empties the
        ' supplementary inputs before any recipient is shown.
        ControlClear()

        '基本情報画面で保存された受給者一覧を読み込む
        If My.Computer.FileSystem.FileExists(TempPath & GRIDFILENAME) Then
            ' The recipient list comes from the temporary XML that the basic information screen
            ' saved. Row is set to -1 so that selecting the remembered row below counts as a row
            ' change.
            EventFlg = False
            Me.FGridJukyu.ReadXml(TempPath & GRIDFILENAME)
            Me.FGridJukyu.Row = -1
            EventFlg = True
        Else
            EventFlg = False
            ' With no saved list there are no recipients, and only the header row stays.
            Me.FGridJukyu.Rows.Count = 1
            EventFlg = True
        End If
        ' Row 0 is the header, so only an index from 1 to the last row is selected. Setting Row
        ' runs FGridJukyu_BeforeRowColChange, which loads and shows this recipient's contracts.
        If SelectJukyuRowNo > 0 And SelectJukyuRowNo < Me.FGridJukyu.Rows.Count Then
            ' 選択中の受給者の契約一覧を読み込む（BeforeRowColChange）
            Me.FGridJukyu.Row = SelectJukyuRowNo
        End If

        ' Grids are enabled and inputs disabled, because Load always ends in view mode.
        ControlEnabled(False)
        ' Sets the toolbar from whatever recipient and contract the row selection above left
        ' selected.
        TButtonStateSet()

        '画面サイズの初期化
        Dim frmProc As New DordaVo.ClassComProc
        ' Resizes and lays out the form through the shared helper once the controls are filled.
        frmProc.FormSizeInitialize(Me)
        frmProc = Nothing

    End Sub

    '-------------------------------------------------------------------------------
    '　画面が閉じられる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormKeiyaku_FormClosing(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Holds the answer to the save question, which offers Yes, No and Cancel.
        Dim result As MsgBoxResult

        '編集中状態なら保存確認
        If EditMode <> EditType.TYPE_OFF Then
            result = MsgBox("現在編集中のデータがあります。" & vbCrLf & "保存しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "ゆう！ケア")
            Select Case result
                Case MsgBoxResult.Yes
                    ' Yes saves first. If the save fails, the close is cancelled so the input is
                    ' not lost.
                    If KeiyakuSave() = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                ' No closes without saving and goes on to the screen handling below.
                Case MsgBoxResult.No
                ' Cancel, or dismissing the box, keeps the form open in its current edit mode.
                Case Else
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        ' An ordinary close tells the caller to end. A move to another screen leaves ScreenMode as
        ' TButtonScreen_Click set it.
        If ScreenFlg = False Then
            ScreenMode = ScreenType.TYPE_END
        Else
            ' For a move to another screen, the recipient grid is written back to the temporary
            ' file so the next screen can read the same list. Any old file is deleted first so the
            ' write starts from nothing.
            If My.Computer.FileSystem.FileExists(TempPath & GRIDFILENAME) Then
                My.Computer.FileSystem.DeleteFile(TempPath & GRIDFILENAME)
            End If
            Me.FGridJukyu.WriteXml(TempPath & GRIDFILENAME)
        End If

    End Sub

    '-------------------------------------------------------------------------------
    '　画面が閉じられた時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormKeiyaku_FormClosed(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Each data set was created with the form and is disposed only here, once the form has
        ' closed.
        dsKeiyaku.Dispose()
        dsService.Dispose()
        dsSvcJigyo.Dispose()
        dsSikyu.Dispose()
        dsSvcMei.Dispose()
        ' Drops the reference to the service code database object.
        ComDBSvc = Nothing
    End Sub
#End Region

#Region "一覧"
    '-------------------------------------------------------------------------------
    '　受給者一覧の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridJukyu_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridJukyu.BeforeRowColChange

        ' A move that stays on the same row, such as a column change, does nothing.
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        ' Programmatic row changes made with EventFlg off are ignored.
        If EventFlg = False Then Exit Sub

        ' The basic information screen's history row goes back to the top only when the recipient
        ' really changes. During Load the remembered row is selected again, so its history row is
        ' kept.
        If SelectJukyuRowNo <> e.NewRange.r1 Then
            '受給者が変われば基本情報画面の履歴行も先頭に戻す
            SelKRirekiRowNo = 0
        End If
        ' Remembers the selected recipient row for the other screens and for TButtonStateSet.
        SelectJukyuRowNo = e.NewRange.r1

        ' No recipient is selected, as with Row = -1: the contract list and inputs are emptied.
        ' HeaderShow(-1) shows the newest decision still held in dsSikyu, if there is one.
        If e.NewRange.r1 < 1 Then
            EventFlg = False
            Me.FGridRireki.Rows.Count = 1
            EventFlg = True
            ControlClear()
            HeaderShow(-1)
        Else
            ' Column 0 of the recipient grid goes to LabelJukyuName and column 2 to
            ' LabelJidouName. Column 7 holds the recipient ID used to load the contracts.
            LabelJukyuName.Text = Me.FGridJukyu(e.NewRange.r1, 0)
            LabelJidouName.Text = Me.FGridJukyu(e.NewRange.r1, 2)
            ' If any read fails, the handler stops here and leaves the toolbar as it was.
            If KeiyakuItiranShow(CInt(Me.FGridJukyu(e.NewRange.r1, 7))) = False Then Exit Sub

            ' Row is moved to -1 with events off, so setting it to 1 always counts as a change and
            ' shows that contract through FGridRireki_BeforeRowColChange.
            EventFlg = False
            Me.FGridRireki.Row = -1
            EventFlg = True
            If Me.FGridRireki.Rows.Count > 1 Then
                Me.FGridRireki.Row = 1
            Else
                ' A recipient with no contracts: the selection is reset and the header shows the
                ' newest decision.
                RirekiRowNo = 0
                ControlClear()
                HeaderShow(-1)
            End If
        End If
        ' The toolbar follows the new recipient and contract selection.
        TButtonStateSet()

    End Sub

    '-------------------------------------------------------------------------------
    '　契約一覧の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridRireki_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridRireki.BeforeRowColChange

        ' Same guards as in the recipient grid: a move that stays on the same row, or one made
        ' with events off, does nothing.
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub

        ' Stored before the range check, so a move to -1 leaves RirekiRowNo at -1, which
        ' TButtonStateSet treats as no contract.
        RirekiRowNo = e.NewRange.r1
        If e.NewRange.r1 < 1 Then Exit Sub

        ' Column 7 holds the dsKeiyaku row index, so the contract is shown from the data set, not
        ' from the grid text.
        KeiyakuDataShow(CInt(Me.FGridRireki(e.NewRange.r1, 7)))
        TButtonStateSet()

    End Sub

    ''' <summary>
    ''' 受給者の支給決定・支給内容・契約を読み込み、契約一覧に表示する
    ''' </summary>
    Private Function KeiyakuItiranShow(ByVal JkyID As Integer) As Boolean

        ' Runs three loads in order: decisions, then services that can be contracted, then
        ' contracts. It returns False as soon as one read fails, leaving later data sets as they
        ' were.
        Dim SQL As String
        Dim cm As New DordaVo.ClassComProc

        ' The contract grid is emptied first, so a failed read leaves no rows from the previous
        ' recipient.
        EventFlg = False
        FGridRireki.Rows.Count = 1
        EventFlg = True

        '支給決定
        SQL = "SELECT T024.*,T011.SMeiKanji"
        SQL = SQL & " FROM T024_Shikyuu AS T024"
        SQL = SQL & " LEFT JOIN T011_Shicyouson AS T011"
        SQL = SQL & " ON (T024.ShicyousonCD = T011.ShicyousonCD"
        SQL = SQL & " AND T011.FukushiCD = '0')"
        SQL = SQL & " WHERE T024.JkyID = ?"
        SQL = SQL & " ORDER BY T024.FromDay DESC"
        If ParamFill(ComDB, dsSikyu, SQL, "T024", JkyID) = False Then Return False

        '契約できるサービス（支給内容）
        SQL = "SELECT T025.ShikyuuKanriID,T025.FromDay,T025.ToDay,T025.HiyouSyuruiCD"
        SQL = SQL & ",T025.SvcSyuruiCD,T025.SvcNx1CD,T025.SvcNx2CD,T025.ShikyuuRyou"
        SQL = SQL & ",T902.SvcSyuruiRyakusyou"
        SQL = SQL & " FROM T025_JkySkyNx AS T025"
        SQL = SQL & " LEFT JOIN T902_SvcSyuruiList AS T902"
        SQL = SQL & " ON T025.SvcSyuruiCD = T902.SvcSyuruiCD"
        SQL = SQL & " WHERE T025.JkyID = ?"
        SQL = SQL & " ORDER BY T025.FromDay DESC,T025.SvcSyuruiCD,T025.SvcNx1CD"
        If ParamFill(ComDB, dsService, SQL, "T025", JkyID) = False Then Return False

        'サービス内容名称
        SQL = "SELECT SvcSyuruiCD,SvcNx1CD,SvcNx1Mei,FromDay,ToDay FROM M902_ShikyuCDList"
        ' The full M902 name list is read on every call, so SvcNx1MeiGet works from current data.
        If ComDBSvc.DataFill(dsSvcMei, SQL, "M902", True) = False Then Return False

        ' The Contains checks let this run again on a table that already has the two added
        ' columns.
        With dsService.Tables(0)
            If .Columns.Contains("HiyouSyuruiRyakusyou") = False Then .Columns.Add("HiyouSyuruiRyakusyou", GetType(String))
            If .Columns.Contains("SvcNx1Mei") = False Then .Columns.Add("SvcNx1Mei", GetType(String))
            For Each dr As DataRow In .Rows
                ' Fills the two added columns in memory: the cost type short name from its code,
                ' and the service content name valid at the row's start date.
                dr("HiyouSyuruiRyakusyou") = HiyouSyuruiRyakusyouGet(dr("HiyouSyuruiCD").ToString)
                dr("SvcNx1Mei") = SvcNx1MeiGet(dr("SvcSyuruiCD").ToString, dr("SvcNx1CD").ToString, CInt(dr("FromDay")))
            Next
            ' Marks the filled values as unchanged, so the rows do not count as edited.
            .AcceptChanges()
        End With

        ' Items are added with events off so filling the combo does not run
        ' ComboService_SelectedIndexChanged. Each item reads as short name・content name followed
        ' by the start date in Japanese era form.
        EventFlg = False
        ComboService.Items.Clear()
        For Each dr As DataRow In dsService.Tables(0).Rows
            ComboService.Items.Add(dr("SvcSyuruiRyakusyou").ToString & "・" & dr("SvcNx1Mei").ToString & _
                "（" & cm.LongDateToString(CInt(dr("FromDay")), DateFormat.WaReki, True, False) & "～）")
        Next
        EventFlg = True

        '契約
        SQL = "SELECT T026.*,T025.HiyouSyuruiCD,T902.SvcSyuruiRyakusyou,T003.SvcJgyMei"
        SQL = SQL & ",T051.KeiyakuRyou AS AddKeiyakuRyou"
        SQL = SQL & " FROM (((T026_Keiyaku AS T026"
        SQL = SQL & " LEFT JOIN T025_JkySkyNx AS T025"
        SQL = SQL & " ON (T026.ShikyuuKanriID = T025.ShikyuuKanriID"
        SQL = SQL & " AND T026.SvcSyuruiCD = T025.SvcSyuruiCD"
        SQL = SQL & " AND T026.SvcNx1CD = T025.SvcNx1CD"
        SQL = SQL & " AND T026.SvcNx2CD = T025.SvcNx2CD))"
        SQL = SQL & " LEFT JOIN T902_SvcSyuruiList AS T902"
        SQL = SQL & " ON T026.SvcSyuruiCD = T902.SvcSyuruiCD)"
        SQL = SQL & " LEFT JOIN (" & T003NewSQL() & ") AS T003"
        SQL = SQL & " ON T026.JgySvcKanriID = T003.JgySvcKanriID)"
        SQL = SQL & " LEFT JOIN T051_AddKeiyaku AS T051"
        SQL = SQL & " ON T026.KeiyakuID = T051.KeiyakuID"
        SQL = SQL & " WHERE T026.JkyID = ?"
        SQL = SQL & " ORDER BY T026.FromDay,T026.SvcSyuruiCD,T026.SvcNx1CD"
        If ParamFill(ComDB, dsKeiyaku, SQL, "T026", JkyID) = False Then Return False

        '数量は時間（2.5時間など）を持つため実数の列にする
        DoubleColumnSet(dsKeiyaku, "KeiyakuRyou", "AddKeiyakuRyou")
        With dsKeiyaku.Tables(0)
            If .Columns.Contains("HiyouSyuruiRyakusyou") = False Then .Columns.Add("HiyouSyuruiRyakusyou", GetType(String))
            If .Columns.Contains("SvcNx1Mei") = False Then .Columns.Add("SvcNx1Mei", GetType(String))
            ' Every column is made writable so the loop below, and later edits, can set any field,
            ' including those from joins.
            For Each col As DataColumn In .Columns
                col.ReadOnly = False
            Next
            For Each dr As DataRow In .Rows
                dr("HiyouSyuruiRyakusyou") = HiyouSyuruiRyakusyouGet(dr("HiyouSyuruiCD").ToString)
                dr("SvcNx1Mei") = SvcNx1MeiGet(dr("SvcSyuruiCD").ToString, dr("SvcNx1CD").ToString, CInt(dr("FromDay")))
                ' A contract with no T051 row gets 0 for the travel amount instead of null.
                If dr("AddKeiyakuRyou") Is DBNull.Value Then dr("AddKeiyakuRyou") = 0
            Next
            .AcceptChanges()
        End With

        ' Grid row i + 1 shows data row i; row 0 is the header.
        EventFlg = False
        FGridRireki.Rows.Count = dsKeiyaku.Tables(0).Rows.Count + 1
        EventFlg = True
        For i As Integer = 0 To dsKeiyaku.Tables(0).Rows.Count - 1
            KeiyakuRowShow(i + 1, i)
        Next
        ' Column widths fit the new text.
        FGridRireki.AutoSizeCols()
        cm = Nothing

        Return True

    End Function

    ''' <summary>
    ''' データセットの先頭テーブルの指定列を実数（Double）の列に置き換える
    ''' </summary>
    Private Sub DoubleColumnSet(ByVal ds As DataSet, ByVal ParamArray names() As String)
        ' The column types of a table cannot be changed while it holds rows, so the change is made
        ' on an empty clone, and the rows are copied in after.
        Dim src As DataTable = ds.Tables(0)
        ' Clone copies the columns and the table name but no rows.
        Dim dst As DataTable = src.Clone()
        For Each n As String In names
            If dst.Columns.Contains(n) Then
                dst.Columns(n).ReadOnly = False
                ' Only names that exist are changed, so passing a name that is not there does
                ' nothing.
                dst.Columns(n).DataType = GetType(Double)
            End If
        Next
        For Each dr As DataRow In src.Rows
            ' ImportRow converts each value to the new column type; a stored 3 becomes 3.0 and a
            ' stored 2.5 stays 2.5.
            dst.ImportRow(dr)
        Next
        ' The imported rows keep their old row state; AcceptChanges leaves them all unchanged.
        dst.AcceptChanges()
        ' The old table is removed before the clone is added because both share one name, and the
        ' data set does not allow two tables of the same name.
        ds.Tables.Remove(src)
        ds.Tables.Add(dst)
    End Sub

    ''' <summary>
    ''' 契約データ1件を一覧の1行に表示する（列は KeiyakuSave の画面反映と同じ）
    ''' </summary>
    Private Sub KeiyakuRowShow(ByVal RowNo As Integer, ByVal rec_no As Integer)
        Dim cm As New DordaVo.ClassComProc
        With dsKeiyaku.Tables(0).Rows(rec_no)
            ' Column 0 shows "*" when YobiranFlg is 1, followed by the entry number passed through
            ' ZeroToBlank. A null number is first turned into 0.
            FGridRireki(RowNo, 0) = IIf(cm.DBNullToZero(.Item("YobiranFlg")) = 1, "*", "") & cm.ZeroToBlank(cm.DBNullToZero(.Item("JgyKinyuuranNo")))
            FGridRireki(RowNo, 1) = .Item("HiyouSyuruiRyakusyou").ToString
            ' Column 2 is the service type code, a colon, then short name・content name.
            FGridRireki(RowNo, 2) = .Item("SvcSyuruiCD").ToString & ":" & .Item("SvcSyuruiRyakusyou").ToString & "・" & .Item("SvcNx1Mei").ToString
            ' The amount text follows the same unit rules as the quantity panels in
            ' ServicePanelSet.
            FGridRireki(RowNo, 3) = RyouText(.Item("HiyouSyuruiCD").ToString, .Item("SvcSyuruiCD").ToString, .Item("SvcNx1CD").ToString, cm.DBNullToZero(.Item("KeiyakuRyou")))
            FGridRireki(RowNo, 4) = cm.LongDateToString(CInt(.Item("FromDay")), DateFormat.WaReki, True, False)
            FGridRireki(RowNo, 5) = cm.LongDateToString(CInt(.Item("ToDay")), DateFormat.WaReki, True, False)
            FGridRireki(RowNo, 6) = .Item("SvcJgyMei").ToString
            ' Column 7 keeps the data row index so handlers can go back to dsKeiyaku; column 8
            ' joins the service type and content codes, for example "11" and "50" give "1150".
            FGridRireki(RowNo, 7) = rec_no
            FGridRireki(RowNo, 8) = .Item("SvcSyuruiCD").ToString & .Item("SvcNx1CD").ToString
        End With
        cm = Nothing
    End Sub

    ''' <summary>
    ''' 数量を費用種類・サービス種類より編集する（KeiyakuSave の一覧表示と同じ規則）
    ''' </summary>
    Private Function RyouText(ByVal Hiyou As String, ByVal SvcCD As String, ByVal Nx1 As String, ByVal Ryou As Double) As String
        ' Units by cost type: type 1 counts for 11/50, hours for 11, 12, 13 and 15, days
        ' otherwise; type 2 hours only for 33/08; type 4 always days. Any other type, including 3,
        ' gives an empty string. For example type 1, code 12 and 2.5 give "2.5時間", and type 1,
        ' code 24 and 20 give "20日".
        Select Case Hiyou
            Case "1"
                If SvcCD = "11" Then
                    If Nx1 = "50" Then
                        Return Ryou.ToString & "回"
                    Else
                        ' The "##0.0" part always shows one decimal, so 3 hours is written as
                        ' "3.0時間".
                        Return Format(Ryou, "##0.0時間")
                    End If
                ElseIf SvcCD = "12" Or SvcCD = "13" Or SvcCD = "15" Then
                    Return Format(Ryou, "##0.0時間")
                Else
                    Return Ryou.ToString & "日"
                End If
            Case "2"
                If SvcCD = "33" And Nx1 = "08" Then
                    Return Format(Ryou, "##0.0時間")
                Else
                    Return Ryou.ToString & "日"
                End If
            Case "4"
                Return Ryou.ToString & "日"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' 費用種類の略称（FormSikyuNaiyou の選択肢と同じ並び：1介護給付,2訓練等給付,3利用計画作成,4旧法施設支援）
    ''' </summary>
    Private Function HiyouSyuruiRyakusyouGet(ByVal Hiyou As String) As String
        ' An unknown or empty code gives an empty name.
        Select Case Hiyou
            Case "1"
                Return "介護"
            Case "2"
                Return "訓練"
            Case "3"
                Return "計画"
            Case "4"
                Return "旧法"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' サービス内容名称を M902 より求める（開始日時点のもの、無ければ最新）
    ''' </summary>
    Private Function SvcNx1MeiGet(ByVal SvcCD As String, ByVal Nx1 As String, ByVal FromDay As Integer) As String
        ' Returns the name of the first row whose period covers FromDay. If none covers it, the
        ' row with the greatest FromDay wins, and with no matching row at all the result is empty.
        ' For example, with rows ending and starting around a change of name, a FromDay before
        ' both periods still gets the newer name.
        Dim Mei As String = ""
        ' Starting at -1 lets the first matching row always take the fallback, since stored
        ' FromDay values are yyyyMMdd integers.
        Dim MeiFrom As Integer = -1
        For Each dr As DataRow In dsSvcMei.Tables(0).Rows
            If dr("SvcSyuruiCD").ToString = SvcCD And dr("SvcNx1CD").ToString = Nx1 Then
                ' yyyyMMdd integers sort in date order, so plain integer comparison checks whether
                ' the day falls inside the period.
                If CInt(dr("FromDay")) <= FromDay And CInt(dr("ToDay")) >= FromDay Then
                    Return dr("SvcNx1Mei").ToString
                End If
                If CInt(dr("FromDay")) > MeiFrom Then
                    MeiFrom = CInt(dr("FromDay"))
                    Mei = dr("SvcNx1Mei").ToString
                End If
            End If
        Next
        Return Mei
    End Function

    ''' <summary>
    ''' 事業所サービスの最新履歴を取得するSQL
    ''' </summary>
    Private Function T003NewSQL() As String
        Dim SQL As String
        ' For each JgySvcKanriID, the inner query finds the greatest FromDay, and the join keeps
        ' only the history row with that start, so each provider service shows its current name
        ' and amounts.
        SQL = "SELECT T003A.* FROM T003_JgySvc AS T003A"
        SQL = SQL & " INNER JOIN (SELECT JgySvcKanriID,MAX(FromDay) AS FromDayMax"
        SQL = SQL & " FROM T003_JgySvc GROUP BY JgySvcKanriID) AS T003M"
        SQL = SQL & " ON (T003A.JgySvcKanriID = T003M.JgySvcKanriID"
        SQL = SQL & " AND T003A.FromDay = T003M.FromDayMax)"
        Return SQL
    End Function

    ''' <summary>
    ''' 選択されたサービスを提供する事業者を読み込み、事業者コンボに設定する
    ''' </summary>
    Private Sub SvcJigyoComboSet(ByVal SvcCD As String)
        Dim SQL As String
        ' Providers are limited to the chosen service type and listed by provider number, then ID.
        SQL = "SELECT * FROM (" & T003NewSQL() & ") AS T003"
        SQL = SQL & " WHERE T003.SvcSyuruiCD = ?"
        SQL = SQL & " ORDER BY T003.JgyNo,T003.JgySvcKanriID"
        ' Events are off so clearing and deselecting do not run ComboJigyo_SelectedIndexChanged;
        ' the labels are cleared by hand below instead.
        EventFlg = False
        ComboJigyo.Items.Clear()
        ' If the read fails, the combo stays empty; ComboJigyo items and dsSvcJigyo rows stay in
        ' the same order.
        If ParamFill(ComDB, dsSvcJigyo, SQL, "T003", SvcCD) = True Then
            For Each dr As DataRow In dsSvcJigyo.Tables(0).Rows
                ComboJigyo.Items.Add(dr("JgyNo").ToString & ":" & dr("SvcJgyMei").ToString)
            Next
        End If
        ' No provider is preselected, even when only one is listed.
        ComboJigyo.SelectedIndex = -1
        EventFlg = True
        LabelJigyoFrom.Text = ""
        LabelJigyoTo.Text = ""
    End Sub

    ''' <summary>
    ''' 支給決定情報（市町村・受給者証番号）を表示する
    ''' </summary>
    Private Sub HeaderShow(ByVal ShikyuuKanriID As Integer)
        ' The labels are cleared first, so no match leaves them blank.
        LabelCityCD.Text = ""
        LabelCityName.Text = ""
        LabelJukyuNo.Text = ""
        ' Before the first recipient is loaded, dsSikyu has no table.
        If dsSikyu.Tables.Count = 0 Then Exit Sub
        For Each dr As DataRow In dsSikyu.Tables(0).Rows
            ' 指定が無ければ最新の支給決定
            If ShikyuuKanriID < 0 Or CInt(dr("ShikyuuKanriID")) = ShikyuuKanriID Then
                LabelCityCD.Text = dr("ShicyousonCD").ToString
                LabelCityName.Text = dr("SMeiKanji").ToString
                LabelJukyuNo.Text = dr("JkyNo").ToString
                Exit For
            End If
        Next
    End Sub
#End Region

#Region "契約の表示"
    ''' <summary>
    ''' 契約データを入力項目に表示する
    ''' </summary>
    Private Sub KeiyakuDataShow(ByVal rec_no As Integer)
        Dim i As Integer
        Dim ryou As Double
        Dim cm As New DordaVo.ClassComProc

        ' Clears first, so fields the contract does not set stay empty, and the provider combo
        ' starts without items.
        ControlClear()

        With dsKeiyaku.Tables(0).Rows(rec_no)
            ' The header shows the decision this contract belongs to.
            HeaderShow(CInt(.Item("ShikyuuKanriID")))

            'サービス（支給内容）
            For i = 0 To dsService.Tables(0).Rows.Count - 1
                If dsService.Tables(0).Rows(i)("ShikyuuKanriID").ToString = .Item("ShikyuuKanriID").ToString _
                    And dsService.Tables(0).Rows(i)("SvcSyuruiCD").ToString = .Item("SvcSyuruiCD").ToString _
                    And dsService.Tables(0).Rows(i)("SvcNx1CD").ToString = .Item("SvcNx1CD").ToString _
                    And dsService.Tables(0).Rows(i)("SvcNx2CD").ToString = .Item("SvcNx2CD").ToString Then
                    ' Events are on here, so ComboService_SelectedIndexChanged runs. It sets the
                    ' quantity panels and reloads dsSvcJigyo for this service, which the provider
                    ' loop below needs.
                    ComboService.SelectedIndex = i
                    Exit For
                End If
            Next
            '事業者
            For i = 0 To dsSvcJigyo.Tables(0).Rows.Count - 1
                If dsSvcJigyo.Tables(0).Rows(i)("JgySvcKanriID").ToString = .Item("JgySvcKanriID").ToString Then
                    ' Also runs ComboJigyo_SelectedIndexChanged, which fills the provider period
                    ' labels.
                    ComboJigyo.SelectedIndex = i
                    Exit For
                End If
            Next

            ' Events stay off from here on, so showing the dates does not copy them into the
            ' supplementary rows.
            EventFlg = False
            ' The yyyyMMdd integer gets slashes in the yyyy/MM/dd pattern so CDate can parse it.
            GcDateFrom.Value = CDate(Format(.Item("FromDay"), "####/##/##"))
            ' 99999999 marks an open-ended contract, which shows as an empty end date.
            If CInt(.Item("ToDay")) = 99999999 Then
                GcDateTo.Value = Nothing
            Else
                GcDateTo.Value = CDate(Format(.Item("ToDay"), "####/##/##"))
            End If

            '数量
            ryou = cm.DBNullToZero(.Item("KeiyakuRyou"))
            ' A negative stored amount is shown as 0.
            If ryou < 0 Then ryou = 0
            ' Only the panel that ServicePanelSet made visible is filled. Hours are split into
            ' whole hours and minutes: 2.5 gives 2 hours and 30 minutes.
            If PanelSikyuuTime.Visible = True Then
                GcNumberSikyuuH.Value = Int(ryou)
                GcNumberSikyuuM.Value = Math.Round((ryou - Int(ryou)) * 60)
            End If
            If PanelSikyuuCount.Visible = True Then GcNumberSikyuuC.Value = ryou
            If PanelSikyuuDay.Visible = True Then GcNumberSikyuuD.Value = ryou
            ' The travel amount for service 12 is split the same way: 1.25 gives 1 hour and 15
            ' minutes.
            If PanelIdou.Visible = True Then
                ryou = cm.DBNullToZero(.Item("AddKeiyakuRyou"))
                GcNumberIdouH.Value = Int(ryou)
                GcNumberIdouM.Value = Math.Round((ryou - Int(ryou)) * 60)
            End If

            '入所日・退所日
            If cm.DBNullToZero(.Item("Nyusyobi")) = 0 Or cm.DBNullToZero(.Item("Nyusyobi")) = 99999999 Then
                GcDateIn.Value = Nothing
            Else
                GcDateIn.Value = CDate(Format(.Item("Nyusyobi"), "####/##/##"))
            End If
            If cm.DBNullToZero(.Item("Taisyobi")) = 0 Or cm.DBNullToZero(.Item("Taisyobi")) = 99999999 Then
                GcDateOut.Value = Nothing
            Else
                GcDateOut.Value = CDate(Format(.Item("Taisyobi"), "####/##/##"))
            End If

            '契約理由・終了理由・記入欄番号・予備欄（KeiyakuSave の逆）
            Select Case cm.DBNullToZero(.Item("KeiyakuRiyuu"))
                ' Reverses the codes that the reason combos stand for: code 1 to the first item
                ' and code 3 to the second. Any other code clears the choice.
                Case 1
                    ComboKeiyakuRiyuu.SelectedIndex = 0
                Case 3
                    ComboKeiyakuRiyuu.SelectedIndex = 1
                Case Else
                    ComboKeiyakuRiyuu.SelectedIndex = -1
            End Select
            Select Case cm.DBNullToZero(.Item("SyuuryouRiyuu"))
                Case 2
                    ComboSyuuryouRiyuu.SelectedIndex = 0
                Case 4
                    ComboSyuuryouRiyuu.SelectedIndex = 1
                Case Else
                    ComboSyuuryouRiyuu.SelectedIndex = -1
            End Select
            ' Entry number n selects index n - 1; a number of 0 or null gives -1, no selection. A
            ' number above 10 also gives -1.
            i = cm.DBNullToZero(.Item("JgyKinyuuranNo")) - 1
            If i >= ComboKinyuuNo.Items.Count Then i = -1
            ComboKinyuuNo.SelectedIndex = i
            CheckYobi.Checked = (cm.DBNullToZero(.Item("YobiranFlg")) = 1)
            EventFlg = True

            '補足給付
            HosokuItiranShow(CInt(.Item("ShikyuuKanriID")), CInt(.Item("JgySvcKanriID")))
        End With
        cm = Nothing
    End Sub

    ''' <summary>
    ''' 補足給付（T030）を一覧に表示する
    ''' </summary>
    Private Sub HosokuItiranShow(ByVal ShikyuuKanriID As Integer, ByVal JgySvcKanriID As Integer)
        Dim SQL As String
        Dim ds As New DataSet
        Dim cm As New DordaVo.ClassComProc

        ' The grid is emptied first, so a hidden group or a failed read leaves no old rows.
        EventFlg = False
        FGridHosoku.Rows.Count = 1
        EventFlg = True
        If GroupHosoku.Visible = False Then Exit Sub

        ' Newest period first; the period check in HosokuItiranSet walks this order from the
        ' bottom.
        SQL = "SELECT * FROM T030_HosokuKyufu"
        SQL = SQL & " WHERE ShikyuuKanriID = ?"
        SQL = SQL & " AND JgySvcKanriID = ?"
        SQL = SQL & " ORDER BY FromDay DESC"
        If ParamFill(ComDB, ds, SQL, "T030", ShikyuuKanriID, JgySvcKanriID) = True Then
            EventFlg = False
            FGridHosoku.Rows.Count = ds.Tables(0).Rows.Count + 1
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                With ds.Tables(0).Rows(i)
                    ' The cell holds the era text, while UserData keeps the raw yyyyMMdd integer.
                    ' HosokuRowShow, the period check and the row order all use the UserData
                    ' value.
                    FGridHosoku(i + 1, 0) = cm.LongDateToString(CInt(.Item("FromDay")), DateFormat.WaReki, True, False)
                    FGridHosoku.SetUserData(i + 1, 0, CInt(.Item("FromDay")))
                    FGridHosoku(i + 1, 1) = "～"
                    FGridHosoku(i + 1, 2) = cm.LongDateToString(CInt(.Item("ToDay")), DateFormat.WaReki, True, False)
                    FGridHosoku.SetUserData(i + 1, 2, CInt(.Item("ToDay")))
                    ' Columns 3 to 11 hold the amounts and flags in a fixed order, which
                    ' HosokuRowShow, HosokuItiranSet and ButtonHosokuAdd all use.
                    FGridHosoku(i + 1, 3) = cm.DBNullToZero(.Item("Hkf_SyhFlg"))
                    FGridHosoku(i + 1, 4) = cm.DBNullToZero(.Item("Hkf_Syh_Brf"))
                    FGridHosoku(i + 1, 5) = cm.DBNullToZero(.Item("Hkf_Syh_Lnc"))
                    FGridHosoku(i + 1, 6) = cm.DBNullToZero(.Item("Hkf_Syh_Spr"))
                    FGridHosoku(i + 1, 7) = cm.DBNullToZero(.Item("Hkf_Syh_Day"))
                    FGridHosoku(i + 1, 8) = cm.DBNullToZero(.Item("Hkf_KnsFlg"))
                    FGridHosoku(i + 1, 9) = cm.DBNullToZero(.Item("Hkf_Kns_Day"))
                    FGridHosoku(i + 1, 10) = cm.DBNullToZero(.Item("Hkf_Kns_Month"))
                    FGridHosoku(i + 1, 11) = cm.DBNullToZero(.Item("Hkf_Rent"))
                End With
            Next
            ' Row goes to -1 with events off, then events are turned on before Row = 1, so the row
            ' change handler runs and HosokuRowShow shows the newest period.
            FGridHosoku.Row = -1
            EventFlg = True
            If FGridHosoku.Rows.Count > 1 Then
                FGridHosoku.Row = 1
            End If
        End If
        ' The grid keeps its own copies of the values, so the local data set can be disposed.
        ds.Dispose()
        cm = Nothing
    End Sub

    ''' <summary>
    ''' 補足給付の1行を入力項目に表示する
    ''' </summary>
    Private Sub HosokuRowShow(ByVal RowNo As Integer)
        Dim cm As New DordaVo.ClassComProc
        ' Events are off while the inputs are filled, so the date ValueChanged handlers do not
        ' write the values back into the row.
        EventFlg = False
        ' Stored even when out of range; the date handlers then skip any write.
        HosokuRowNo = RowNo
        ' Row 0, a missing row or an empty grid gives defaults: food per day, utilities per month,
        ' and all amounts 0.
        If RowNo < 1 Or RowNo >= FGridHosoku.Rows.Count Then
            GcDateHosokuFrom.Value = Nothing
            GcDateHosokuTo.Value = Nothing
            RadioFoodDay.Checked = True
            GcNumberBreakfast.Value = 0
            GcNumberLunch.Value = 0
            GcNumberSupper.Value = 0
            GcNumberFoodDay.Value = 0
            RadioLightMonth.Checked = True
            GcNumberLightDay.Value = 0
            GcNumberLightMonth.Value = 0
            GcNumberRent.Value = 0
        Else
            GcDateHosokuFrom.Value = CDate(Format(CInt(FGridHosoku.GetUserData(RowNo, 0)), "####/##/##"))
            If CInt(FGridHosoku.GetUserData(RowNo, 2)) = 99999999 Then
                GcDateHosokuTo.Value = Nothing
            Else
                GcDateHosokuTo.Value = CDate(Format(CInt(FGridHosoku.GetUserData(RowNo, 2)), "####/##/##"))
            End If
            ' Flag 1 in column 3 means per meal, anything else per day. In column 8, 1 means per
            ' day, anything else per month. These match the 1 and 2 that HosokuItiranSet writes.
            If cm.DBNullToZero(FGridHosoku(RowNo, 3)) = 1 Then
                RadioFoodMeal.Checked = True
            Else
                RadioFoodDay.Checked = True
            End If
            GcNumberBreakfast.Value = CDec(cm.DBNullToZero(FGridHosoku(RowNo, 4)))
            GcNumberLunch.Value = CDec(cm.DBNullToZero(FGridHosoku(RowNo, 5)))
            GcNumberSupper.Value = CDec(cm.DBNullToZero(FGridHosoku(RowNo, 6)))
            GcNumberFoodDay.Value = CDec(cm.DBNullToZero(FGridHosoku(RowNo, 7)))
            If cm.DBNullToZero(FGridHosoku(RowNo, 8)) = 1 Then
                RadioLightDay.Checked = True
            Else
                RadioLightMonth.Checked = True
            End If
            GcNumberLightDay.Value = CDec(cm.DBNullToZero(FGridHosoku(RowNo, 9)))
            GcNumberLightMonth.Value = CDec(cm.DBNullToZero(FGridHosoku(RowNo, 10)))
            GcNumberRent.Value = CDec(cm.DBNullToZero(FGridHosoku(RowNo, 11)))
        End If
        EventFlg = True
        ' Inputs can be edited only while a contract is being added or changed, and only when the
        ' grid has a row.
        HosokuControlEnabled(EditMode = EditType.TYPE_FROM Or EditMode = EditType.TYPE_CORRECT)
        cm = Nothing
    End Sub

    ''' <summary>
    ''' 入力中の補足給付を一覧の行に書き戻す（列3～11：Hkf_SyhFlg～Hkf_Rent、UserData 0/2：期間）
    ''' 期間の入力チェックに失敗した時は False
    ''' </summary>
    Private Function HosokuItiranSet(ByVal RowNo As Integer) As Boolean
        Dim i As Integer
        Dim StDate As Integer, FnDate As Integer
        Dim PStDate As Integer = 0, PFnDate As Integer = 0

        ' An out-of-range row writes nothing and counts as valid.
        If RowNo < 1 Or RowNo >= FGridHosoku.Rows.Count Then Return True

        ' Dates are not written here; the date ValueChanged handlers already keep UserData up to
        ' date. The radios are stored as 1 or 2.
        FGridHosoku(RowNo, 3) = IIf(RadioFoodMeal.Checked, 1, 2)
        ' NumValue turns an empty input into 0 and rounds to a whole number.
        FGridHosoku(RowNo, 4) = NumValue(GcNumberBreakfast)
        FGridHosoku(RowNo, 5) = NumValue(GcNumberLunch)
        FGridHosoku(RowNo, 6) = NumValue(GcNumberSupper)
        FGridHosoku(RowNo, 7) = NumValue(GcNumberFoodDay)
        FGridHosoku(RowNo, 8) = IIf(RadioLightDay.Checked, 1, 2)
        FGridHosoku(RowNo, 9) = NumValue(GcNumberLightDay)
        FGridHosoku(RowNo, 10) = NumValue(GcNumberLightMonth)
        FGridHosoku(RowNo, 11) = NumValue(GcNumberRent)

        '期間のチェック（一覧は開始日の降順）
        For i = FGridHosoku.Rows.Count - 1 To 1 Step -1
            StDate = CInt(FGridHosoku.GetUserData(i, 0))
            FnDate = CInt(FGridHosoku.GetUserData(i, 2))
            ' A cleared start date is stored as 99999999 by GcDateHosokuFrom_ValueChanged, so both
            ' 0 and 99999999 count as missing.
            If StDate = 0 Or StDate = 99999999 Then
                MsgBox("補足給付の開始日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateHosokuFrom.Focus()
                Return False
            ElseIf StDate > FnDate Then
                MsgBox("補足給付の開始日と終了日が逆転しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateHosokuFrom.Focus()
                Return False
            ElseIf i < FGridHosoku.Rows.Count - 1 And StDate <= PFnDate Then
                MsgBox("補足給付に期間が重複する履歴があります。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateHosokuFrom.Focus()
                Return False
            End If
            PStDate = StDate : PFnDate = FnDate
        Next
        Return True
    End Function

    Private Function NumValue(ByVal num As GcNumber) As Integer
        ' An empty input counts as 0.
        If num.Value.HasValue = False Then Return 0
        ' CInt rounds half to even, so 2.5 gives 2 and 3.5 gives 4.
        Return CInt(num.Value)
    End Function
#End Region

#Region "入力チェック"
    ''' <summary>
    ''' 契約の入力チェック
    ''' </summary>
    Private Function InputCheck() As Boolean
        Dim iFrom As Integer
        Dim iTo As Integer
        Dim svc As DataRow
        Dim ryou As Double
        Dim i As Integer

        ' The checks run in order: service, provider, start, end, order of dates, decision period,
        ' overlap, amount. The first failure shows its message, focuses the control and returns
        ' False.
        If ComboService.SelectedIndex < 0 Then
            MsgBox("サービス内容を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            ComboService.Focus()
            Return False
        End If
        If ComboJigyo.SelectedIndex < 0 Then
            MsgBox("サービス事業者を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            ComboJigyo.Focus()
            Return False
        End If
        If GcDateFrom.Value.HasValue = False Then
            MsgBox("契約開始日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateFrom.Focus()
            Return False
        End If
        ' An end date is required only when ending a contract; otherwise an empty end means
        ' open-ended.
        If EditMode = EditType.TYPE_TO And GcDateTo.Value.HasValue = False Then
            MsgBox("契約終了日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateTo.Focus()
            Return False
        End If
        iFrom = CInt(Format(GcDateFrom.Value, "yyyyMMdd"))
        ' An empty end becomes 99999999, so an open-ended contract passes the decision period
        ' check only when the service row's ToDay is also 99999999.
        iTo = If(GcDateTo.Value.HasValue, CInt(Format(GcDateTo.Value, "yyyyMMdd")), 99999999)
        If iFrom > iTo Then
            MsgBox("契約開始日と契約終了日が逆転しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateTo.Focus()
            Return False
        End If

        '支給決定期間内であること
        svc = dsService.Tables(0).Rows(ComboService.SelectedIndex)
        If iFrom < CInt(svc("FromDay")) Or iTo > CInt(svc("ToDay")) Then
            MsgBox("契約期間が支給内容の期間外です。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcDateFrom.Focus()
            Return False
        End If

        '同一サービス・同一事業者の契約期間の重複
        For i = 1 To FGridRireki.Rows.Count - 1
            ' When ending or changing, the contract being edited is skipped so it does not clash
            ' with itself. A new contract is compared with every row.
            If Not ((EditMode = EditType.TYPE_TO Or EditMode = EditType.TYPE_CORRECT) And i = RirekiRowNo) Then
                With dsKeiyaku.Tables(0).Rows(CInt(FGridRireki(i, 7)))
                    ' Two periods overlap when each starts on or before the other's end. Only
                    ' decision, service type, content code and provider are compared.
                    If .Item("ShikyuuKanriID").ToString = svc("ShikyuuKanriID").ToString _
                        And .Item("SvcSyuruiCD").ToString = svc("SvcSyuruiCD").ToString _
                        And .Item("SvcNx1CD").ToString = svc("SvcNx1CD").ToString _
                        And .Item("JgySvcKanriID").ToString = dsSvcJigyo.Tables(0).Rows(ComboJigyo.SelectedIndex)("JgySvcKanriID").ToString _
                        And CInt(.Item("FromDay")) <= iTo And CInt(.Item("ToDay")) >= iFrom Then
                        MsgBox("同じサービス・事業者の契約と期間が重複しています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                        GcDateFrom.Focus()
                        Return False
                    End If
                End With
            End If
        Next

        '契約支給量は支給量を超えない
        ryou = -1
        ' Hours and minutes become decimal hours: 2 hours 30 minutes give 2 + 30/60 = 2.5.
        If PanelSikyuuTime.Visible = True Then ryou = NumValue(GcNumberSikyuuH) + NumValue(GcNumberSikyuuM) / 60
        If PanelSikyuuCount.Visible = True Then ryou = NumValue(GcNumberSikyuuC)
        If PanelSikyuuDay.Visible = True Then ryou = NumValue(GcNumberSikyuuD)
        ' A service with a null amount has no upper limit.
        If ryou >= 0 And svc("ShikyuuRyou") IsNot DBNull.Value Then
            If ryou > CDbl(svc("ShikyuuRyou")) Then
                MsgBox("契約支給量が支給量を超えています。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' 地域生活のＣＳＶ項目（居宅介護計画単位数）の対象かどうか。
    ''' 居宅介護（11）・重度訪問介護（12）・行動援護（13）・同行援護（15）・生活介護（24）の、
    ''' 開始月に有効な支給内容コード（M902）があるものを対象とし、その単位区分（SKTani）を返す。
    ''' </summary>
    Private Function KeiyakuRecKbnGet(ByVal svsyu As String, ByVal nx1 As String, ByVal yyyyMM As String) As Integer
        Dim obj As Object = New Object
        Dim SQL As String
        ' Only service types 11, 12, 13, 15 and 24 are looked up; any other type returns 0 without
        ' a query.
        Select Case svsyu
            Case "11", "12", "13", "15", "24"
            Case Else
                Return 0
        End Select
        ' Counts M902 rows for the service and content whose period overlaps the month. Day 01 and
        ' day 31 bound the month; since dates are compared as integers, day 31 works for shorter
        ' months too.
        SQL = "SELECT COUNT(*) FROM M902_ShikyuCDList"
        SQL = SQL & " WHERE SvcSyuruiCD = ?"
        SQL = SQL & " AND SvcNx1CD = ?"
        SQL = SQL & " AND FromDay <= ?"
        SQL = SQL & " AND ToDay >= ?"
        ' A failed query returns 0. Otherwise the result is the row count, not a single column
        ' value.
        If ParamScalar(ComDBSvc, SQL, obj, svsyu, nx1, CInt(yyyyMM) * 100 + 31, CInt(yyyyMM) * 100 + 1) = False Then Return 0
        Return CInt(obj)
    End Function
#End Region

#Region "入力項目の制御"
    ''' <summary>
    ''' 入力項目をクリアする
    ''' </summary>
    Private Sub ControlClear()
        ' Events are off while every input is reset, so no handler reacts to the cleared values.
        EventFlg = False
        ComboService.SelectedIndex = -1
        ' Only the provider combo loses its items; the service combo keeps its list and just loses
        ' its selection.
        ComboJigyo.Items.Clear()
        ComboJigyo.SelectedIndex = -1
        GcDateFrom.Value = Nothing
        GcDateTo.Value = Nothing
        GcDateIn.Value = Nothing
        GcDateOut.Value = Nothing
        GcNumberSikyuuH.Value = 0
        GcNumberSikyuuM.Value = 0
        GcNumberSikyuuC.Value = 0
        GcNumberSikyuuD.Value = 0
        GcNumberIdouH.Value = 0
        GcNumberIdouM.Value = 0
        ComboKeiyakuRiyuu.SelectedIndex = -1
        ComboSyuuryouRiyuu.SelectedIndex = -1
        ComboKinyuuNo.SelectedIndex = -1
        CheckYobi.Checked = False
        LabelServiceFrom.Text = ""
        LabelServiceTo.Text = ""
        LabelJigyoFrom.Text = ""
        LabelJigyoTo.Text = ""
        LabelSikyuuRyou.Text = ""
        ' The supplementary grid drops to its header row.
        FGridHosoku.Rows.Count = 1
        EventFlg = True
        ' With empty codes, every quantity panel, the travel panel, the facility panels and the
        ' reason panel are hidden.
        ServicePanelSet("", "", "")
        ' Row 0 resets the supplementary inputs and, with no rows, disables them.
        HosokuRowShow(0)
    End Sub

    ''' <summary>
    ''' サービスに応じて数量・移動介護・入退所日・理由・補足給付の欄を表示する
    ''' </summary>
    Private Sub ServicePanelSet(ByVal Hiyou As String, ByVal SvcCD As String, ByVal Nx1 As String)
        ' All three quantity panels are hidden first, then at most one is shown. Cost type 3, or
        ' an unknown one, leaves none visible.
        PanelSikyuuTime.Visible = False
        PanelSikyuuCount.Visible = False
        PanelSikyuuDay.Visible = False
        Select Case Hiyou
            Case "1"
                ' These branches match the unit rules in RyouText: 11/50 is a count, home-visit
                ' types are hours, and the rest are days.
                If SvcCD = "11" And Nx1 = "50" Then
                    PanelSikyuuCount.Visible = True
                ElseIf SvcCD = "11" Or SvcCD = "12" Or SvcCD = "13" Or SvcCD = "15" Then
                    PanelSikyuuTime.Visible = True
                Else
                    PanelSikyuuDay.Visible = True
                End If
            Case "2"
                ' Type 2 with service 33 and content 08 is entered in hours; every other type 2
                ' service is entered in days.
                If SvcCD = "33" And Nx1 = "08" Then
                    PanelSikyuuTime.Visible = True
                Else
                    PanelSikyuuDay.Visible = True
                End If
            Case "4"
                PanelSikyuuDay.Visible = True
        End Select
        '重度訪問介護の移動介護（T051 の 120901）
        PanelIdou.Visible = (SvcCD = "12")
        '入所系サービスは入退所日と補足給付
        PanelInOut.Visible = EndButtonUse(SvcCD, Nx1)
        ' The supplementary group follows the same rule as the move-in and move-out panel.
        GroupHosoku.Visible = EndButtonUse(SvcCD, Nx1)
        ' Reasons and entry number are hidden when no service is selected and for cost type 3.
        PanelRiyuuAndNo.Visible = (Hiyou <> "" And Hiyou <> "3")
    End Sub

    ''' <summary>
    ''' 契約終了ボタンを使うサービス（入所系）かどうか（KeiyakuSave のボタン制御と同じ規則）
    ''' </summary>
    Private Function EndButtonUse(ByVal jcd As String, ByVal nx1 As String) As Boolean
        ' An empty code means no service is selected.
        If jcd = "" Then Return False
        ' Codes are compared as two-digit strings, so the range check takes 31, 32, 33 and 34.
        If (jcd >= "31" And jcd <= "34") _
            Or jcd = "81" _
            Or jcd = "83" _
            Or jcd = "85" _
            Or jcd = "91" _
            Or jcd = "93" _
            Or jcd = "95" Then
            ' Service 33 with content 08 is excluded even though 33 is in the range; RyouText and
            ' ServicePanelSet also treat that pair as hours.
            Return Not (jcd = "33" And nx1 = "08")
        End If
        Return False
    End Function

    ''' <summary>
    ''' 入力項目の使用可否
    ''' </summary>
    Private Sub ControlEnabled(ByVal EnabledValue As Boolean)
        ' Grids and inputs are always in opposite states, so the selected recipient and contract
        ' cannot change while inputs are open.
        FGridJukyu.Enabled = Not EnabledValue
        FGridRireki.Enabled = Not EnabledValue
        If FGridJukyu.Enabled = True Then
            FGridJukyu.Focus()
        End If
        ComboService.Enabled = EnabledValue
        ComboJigyo.Enabled = EnabledValue
        GcDateFrom.Enabled = EnabledValue
        GcDateTo.Enabled = EnabledValue
        GcNumberSikyuuH.Enabled = EnabledValue
        GcNumberSikyuuM.Enabled = EnabledValue
        GcNumberSikyuuC.Enabled = EnabledValue
        GcNumberSikyuuD.Enabled = EnabledValue
        GcNumberIdouH.Enabled = EnabledValue
        GcNumberIdouM.Enabled = EnabledValue
        GcDateIn.Enabled = EnabledValue
        GcDateOut.Enabled = EnabledValue
        ComboKeiyakuRiyuu.Enabled = EnabledValue
        ComboSyuuryouRiyuu.Enabled = EnabledValue
        ComboKinyuuNo.Enabled = EnabledValue
        CheckYobi.Enabled = EnabledValue
        ButtonHosokuAdd.Enabled = EnabledValue
        ButtonHosokuDelete.Enabled = EnabledValue
        ' The supplementary inputs also need at least one row, and each amount needs its unit
        ' radio.
        HosokuControlEnabled(EnabledValue)
    End Sub

    Private Sub HosokuControlEnabled(ByVal EnabledValue As Boolean)
        ' With no supplementary row, every input is disabled whatever the caller asks.
        EnabledValue = EnabledValue And FGridHosoku.Rows.Count > 1
        GcDateHosokuFrom.Enabled = EnabledValue
        GcDateHosokuTo.Enabled = EnabledValue
        RadioFoodDay.Enabled = EnabledValue
        RadioFoodMeal.Enabled = EnabledValue
        ' Only the amounts that match the chosen unit are open: per meal opens breakfast, lunch
        ' and supper; per day opens the daily amount.
        GcNumberBreakfast.Enabled = EnabledValue And RadioFoodMeal.Checked
        GcNumberLunch.Enabled = EnabledValue And RadioFoodMeal.Checked
        GcNumberSupper.Enabled = EnabledValue And RadioFoodMeal.Checked
        GcNumberFoodDay.Enabled = EnabledValue And RadioFoodDay.Checked
        RadioLightDay.Enabled = EnabledValue
        RadioLightMonth.Enabled = EnabledValue
        GcNumberLightDay.Enabled = EnabledValue And RadioLightDay.Checked
        GcNumberLightMonth.Enabled = EnabledValue And RadioLightMonth.Checked
        GcNumberRent.Enabled = EnabledValue
    End Sub

    ''' <summary>
    ''' ツールバーの使用可否
    ''' 0:全て不可, 1:契約中（終了可）, 2:契約なし, 3:編集中, 4:終了済み（終了可のサービス）,
    ''' 5:契約中（終了ボタンを使わないサービス）, 6:終了済み（終了ボタンを使わないサービス）
    ''' </summary>
    Private Sub TButtonEnabled(Optional ByVal Pattern As Integer = 0)
        ' A new contract can start only when the recipient has at least one service that can be
        ' contracted.
        Dim canNew As Boolean = (dsService.Tables.Count > 0 AndAlso dsService.Tables(0).Rows.Count > 0)
        Select Case Pattern
            ' Pattern 1 is the only one that enables the end button: an open-ended contract whose
            ' service uses it.
            Case 1
                TButtonFrom.Enabled = canNew
                TButtonTo.Enabled = True
                TButtonCorrect.Enabled = True
                TButtonDelete.Enabled = True
                TButtonAdd.Enabled = True
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
            Case 2
                TButtonFrom.Enabled = canNew
                TButtonTo.Enabled = False
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonAdd.Enabled = False
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
            ' Pattern 3 is editing: only save and cancel are open.
            Case 3
                TButtonFrom.Enabled = False
                TButtonTo.Enabled = False
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonAdd.Enabled = False
                TButtonSave.Enabled = True
                TButtonCancel.Enabled = True
            ' Ended contracts, and open ones whose service does not use the end button, can still
            ' be changed, deleted or given additions, but not ended.
            Case 4, 5, 6
                TButtonFrom.Enabled = canNew
                TButtonTo.Enabled = False
                TButtonCorrect.Enabled = True
                TButtonDelete.Enabled = True
                TButtonAdd.Enabled = True
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
            Case Else
                TButtonFrom.Enabled = False
                TButtonTo.Enabled = False
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonAdd.Enabled = False
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' 選択中の契約に応じてツールバーを設定する
    ''' </summary>
    Private Sub TButtonStateSet()
        ' No recipient gives pattern 0. A recipient without a selected contract gives 2. Otherwise
        ' the choice follows the contract's end and its service: an open contract for 32 gives 1,
        ' an open one for 11 gives 5, and an ended one for 32 gives 4.
        If SelectJukyuRowNo < 1 Or FGridJukyu.Rows.Count <= 1 Then
            TButtonEnabled(0)
        ElseIf RirekiRowNo < 1 Or FGridRireki.Rows.Count <= 1 Then
            TButtonEnabled(2)
        Else
            With dsKeiyaku.Tables(0).Rows(CInt(FGridRireki(RirekiRowNo, 7)))
                If CInt(.Item("ToDay")) = 99999999 Then
                    TButtonEnabled(IIf(EndButtonUse(.Item("SvcSyuruiCD").ToString, .Item("SvcNx1CD").ToString), 1, 5))
                Else
                    TButtonEnabled(IIf(EndButtonUse(.Item("SvcSyuruiCD").ToString, .Item("SvcNx1CD").ToString), 4, 6))
                End If
            End With
        End If
    End Sub
#End Region

#Region "コントロールのイベント"
    '-------------------------------------------------------------------------------
    '　サービス内容が選ばれた時の処理
    '-------------------------------------------------------------------------------
    Private Sub ComboService_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboService.SelectedIndexChanged
        ' Runs only on user choice or on the explicit selection in KeiyakuDataShow.
        If EventFlg = False Then Exit Sub
        Dim cm As New DordaVo.ClassComProc
        ' No service: panels hidden, labels cleared, and the provider list emptied.
        If ComboService.SelectedIndex < 0 Then
            ServicePanelSet("", "", "")
            LabelServiceFrom.Text = ""
            LabelServiceTo.Text = ""
            LabelSikyuuRyou.Text = ""
            ComboJigyo.Items.Clear()
        Else
            With dsService.Tables(0).Rows(ComboService.SelectedIndex)
                ' Panels, period labels, amount text and header follow the chosen service.
                ' Reloading the providers always clears the provider choice, so changing the
                ' service means choosing the provider again.
                ServicePanelSet(.Item("HiyouSyuruiCD").ToString, .Item("SvcSyuruiCD").ToString, .Item("SvcNx1CD").ToString)
                LabelServiceFrom.Text = cm.LongDateToString(CInt(.Item("FromDay")), DateFormat.WaReki, True, False)
                LabelServiceTo.Text = cm.LongDateToString(CInt(.Item("ToDay")), DateFormat.WaReki, True, False)
                LabelSikyuuRyou.Text = RyouText(.Item("HiyouSyuruiCD").ToString, .Item("SvcSyuruiCD").ToString, .Item("SvcNx1CD").ToString, cm.DBNullToZero(.Item("ShikyuuRyou")))
                HeaderShow(CInt(.Item("ShikyuuKanriID")))
                SvcJigyoComboSet(.Item("SvcSyuruiCD").ToString)
            End With
        End If
        ' Applies the supplementary input state again for the current mode.
        HosokuControlEnabled(EditMode = EditType.TYPE_FROM Or EditMode = EditType.TYPE_CORRECT)
        cm = Nothing
    End Sub

    '-------------------------------------------------------------------------------
    '　サービス事業者が選ばれた時の処理
    '-------------------------------------------------------------------------------
    Private Sub ComboJigyo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboJigyo.SelectedIndexChanged
        If EventFlg = False Then Exit Sub
        Dim cm As New DordaVo.ClassComProc
        ' The period labels show the provider service's own period, from the row at the same
        ' index.
        If ComboJigyo.SelectedIndex < 0 Then
            LabelJigyoFrom.Text = ""
            LabelJigyoTo.Text = ""
        Else
            With dsSvcJigyo.Tables(0).Rows(ComboJigyo.SelectedIndex)
                LabelJigyoFrom.Text = cm.LongDateToString(CInt(.Item("FromDay")), DateFormat.WaReki, True, False)
                LabelJigyoTo.Text = cm.LongDateToString(CInt(.Item("ToDay")), DateFormat.WaReki, True, False)
            End With
        End If
        cm = Nothing
    End Sub

    '-------------------------------------------------------------------------------
    '　契約開始日・終了日が変わった時の処理（補足給付が１期間なら期間を合わせる）
    '-------------------------------------------------------------------------------
    Private Sub GcDateFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcDateFrom.ValueChanged
        ' Acts only on user edits while a contract is being edited.
        If EventFlg = False Or EditMode = EditType.TYPE_OFF Then Exit Sub
        ' Only when there is exactly one supplementary period is its start synced. Setting Row = 1
        ' first lets the row change handler save and show that row; setting the date then runs
        ' GcDateHosokuFrom_ValueChanged, which updates its UserData.
        If FGridHosoku.Rows.Count = 2 And GcDateFrom.Value.HasValue Then
            FGridHosoku.Row = 1
            GcDateHosokuFrom.Value = GcDateFrom.Value
        End If
    End Sub

    Private Sub GcDateTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcDateTo.ValueChanged
        If EventFlg = False Or EditMode = EditType.TYPE_OFF Then Exit Sub
        ' An empty end date is copied too, and the supplementary handler stores it as 99999999,
        ' shown as open-ended.
        If FGridHosoku.Rows.Count = 2 Then
            FGridHosoku.Row = 1
            GcDateHosokuTo.Value = GcDateTo.Value
        End If
    End Sub

    ''' <summary>
    ''' Covers the end, move-in, move-out and supplementary end dates, but not the two start date
    ''' inputs.
    ''' </summary>
    Private Sub GcDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
                Handles GcDateTo.Validating, GcDateIn.Validating, GcDateOut.Validating, GcDateHosokuTo.Validating
        With DirectCast(sender, GcDate)
            If .Value.HasValue = False Then
                .Value = Nothing
            End If
        End With
    End Sub

    '-------------------------------------------------------------------------------
    '　分が60以上なら時間に繰り上げる
    '-------------------------------------------------------------------------------
    Private Sub GcNumberSikyuuM_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcNumberSikyuuM.ValueChanged
        ' Carries minutes over 59 into hours while the user types.
        If EventFlg = False Then Exit Sub
        MinuteCarry(GcNumberSikyuuH, GcNumberSikyuuM)
    End Sub

    Private Sub GcNumberIdouM_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcNumberIdouM.ValueChanged
        If EventFlg = False Then Exit Sub
        MinuteCarry(GcNumberIdouH, GcNumberIdouM)
    End Sub

    Private Sub MinuteCarry(ByVal numH As GcNumber, ByVal numM As GcNumber)
        ' Values under 60 are left alone. Otherwise 90 minutes add 1 hour and leave 30, and 150
        ' add 2 and leave 30.
        Dim m As Integer = NumValue(numM)
        If m < 60 Then Exit Sub
        ' Events are off so setting the minutes does not run this handler again.
        EventFlg = False
        numH.Value = NumValue(numH) + (m \ 60)
        numM.Value = m Mod 60
        EventFlg = True
    End Sub

    '-------------------------------------------------------------------------------
    '　食費・光熱水費の単位が変わった時の処理（WelriNex FormService と同じ）
    '-------------------------------------------------------------------------------
    Private Sub RadioFood_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
                Handles RadioFoodDay.CheckedChanged, RadioFoodMeal.CheckedChanged
        ' Runs for both the radio being checked and the one being unchecked, with no EventFlg
        ' check, so the colours follow programmatic changes too: the checked radio turns light
        ' cyan, the other takes back the group colour.
        With DirectCast(sender, RadioButton)
            If .Checked Then
                .BackColor = Color.FromArgb(192, 255, 255)
            Else
                .BackColor = Me.GroupFood.BackColor
            End If
        End With
        ' Opens or closes the amount inputs to match the new unit.
        HosokuControlEnabled(EditMode = EditType.TYPE_FROM Or EditMode = EditType.TYPE_CORRECT)
    End Sub

    ''' <summary>
    ''' Same colour and enable rules as the food radios, using the utilities group colour.
    ''' </summary>
    Private Sub RadioLight_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
                Handles RadioLightDay.CheckedChanged, RadioLightMonth.CheckedChanged
        With DirectCast(sender, RadioButton)
            If .Checked Then
                .BackColor = Color.FromArgb(192, 255, 255)
            Else
                .BackColor = Me.GroupLight.BackColor
            End If
        End With
        HosokuControlEnabled(EditMode = EditType.TYPE_FROM Or EditMode = EditType.TYPE_CORRECT)
    End Sub
#End Region

#Region "補足給付"
    '-------------------------------------------------------------------------------
    '　補足給付一覧の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridHosoku_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridHosoku.BeforeRowColChange
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub
        ' While adding or changing, the row being left is written back and every period is
        ' checked. A failure cancels the move, so the user stays on the bad row.
        If EditMode = EditType.TYPE_FROM Or EditMode = EditType.TYPE_CORRECT Then
            If e.OldRange.r1 >= 1 And e.OldRange.r1 < FGridHosoku.Rows.Count Then
                If HosokuItiranSet(e.OldRange.r1) = False Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        End If
        ' In view or end mode the new row is only shown, never saved back.
        HosokuRowShow(e.NewRange.r1)
    End Sub

    '-------------------------------------------------------------------------------
    '　補足給付の期間を追加する
    '-------------------------------------------------------------------------------
    Private Sub ButtonHosokuAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ButtonHosokuAdd.Click
        Dim WorkFrom As Integer
        Dim RowNo As Integer
        Dim cm As New DordaVo.ClassComProc

        ' With rows present, the current row is saved first, and the newest period (row 1, the
        ' top) must have an end before a new one can follow it.
        If FGridHosoku.Rows.Count > 1 Then
            If HosokuItiranSet(FGridHosoku.Row) = False Then Exit Sub
            '最新（先頭）の期間は終了していること
            If CInt(FGridHosoku.GetUserData(1, 2)) = 99999999 Then
                MsgBox("最新の履歴の終了日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                FGridHosoku.Row = 1
                GcDateHosokuTo.Focus()
                Exit Sub
            End If
            ' The new start is the day after the newest end, so ending on a month's last day
            ' starts the new period on the next month's first day.
            WorkFrom = CInt(Format(DateAdd(DateInterval.Day, 1, CDate(Format(CInt(FGridHosoku.GetUserData(1, 2)), "####/##/##"))), "yyyyMMdd"))
        ElseIf GcDateFrom.Value.HasValue Then
            ' With no rows, the period starts with the contract; with no contract start either, it
            ' starts on the first day of this month.
            WorkFrom = CInt(Format(GcDateFrom.Value, "yyyyMMdd"))
        Else
            WorkFrom = CInt(Format(Now, "yyyyMM01"))
        End If

        EventFlg = False
        ' The new row is added at the bottom with events off, then moved to the top below.
        FGridHosoku.Rows.Add()
        RowNo = FGridHosoku.Rows.Count - 1
        FGridHosoku(RowNo, 0) = cm.LongDateToString(WorkFrom, DateFormat.WaReki, True, False)
        FGridHosoku.SetUserData(RowNo, 0, WorkFrom)
        FGridHosoku(RowNo, 1) = "～"
        FGridHosoku(RowNo, 2) = "無期限"
        FGridHosoku.SetUserData(RowNo, 2, 99999999)
        '事業者サービスに登録された額を初期値とする
        Dim j As Integer
        ' Columns 3 to 11 start at 0, with both unit flags at 2: food per day and utilities per
        ' month.
        For j = 3 To 11
            FGridHosoku(RowNo, j) = 0
        Next
        FGridHosoku(RowNo, 3) = 2
        FGridHosoku(RowNo, 8) = 2
        ' When a provider is chosen, its registered values replace the defaults. names(j) goes to
        ' column j + 3, and null or missing columns keep the defaults.
        If ComboJigyo.SelectedIndex >= 0 Then
            With dsSvcJigyo.Tables(0).Rows(ComboJigyo.SelectedIndex)
                Dim names() As String = {"Hkf_SyhFlg", "Hkf_Syh_Brf", "Hkf_Syh_Lnc", "Hkf_Syh_Spr", "Hkf_Syh_Day", _
                                         "Hkf_KnsFlg", "Hkf_Kns_Day", "Hkf_Kns_Month", "Hkf_Rent"}
                For j = 0 To names.Length - 1
                    If .Table.Columns.Contains(names(j)) AndAlso .Item(names(j)) IsNot DBNull.Value Then
                        FGridHosoku(RowNo, j + 3) = CInt(.Item(names(j)))
                    End If
                Next
            End With
        End If
        '開始日の降順
        For j = RowNo To 2 Step -1
            HosokuRowSwap(j, j - 1)
        Next
        ' The current row was saved above, so moving to -1 with events off skips a second save.
        ' Turning events on before Row = 1 makes HosokuRowShow show the new period.
        FGridHosoku.Row = -1
        EventFlg = True
        FGridHosoku.AutoSizeCols()
        FGridHosoku.Row = 1
        ' Edits are allowed straight away; the add button itself is usable only while inputs are
        ' open.
        HosokuControlEnabled(True)
        cm = Nothing
    End Sub

    Private Sub HosokuRowSwap(ByVal r1 As Integer, ByVal r2 As Integer)
        Dim v As Object
        ' Swaps the cell text of every column, then the UserData of columns 0 and 2, which hold
        ' the real dates.
        For c As Integer = 0 To FGridHosoku.Cols.Count - 1
            v = FGridHosoku(r1, c)
            FGridHosoku(r1, c) = FGridHosoku(r2, c)
            FGridHosoku(r2, c) = v
        Next
        For Each c As Integer In New Integer() {0, 2}
            v = FGridHosoku.GetUserData(r1, c)
            FGridHosoku.SetUserData(r1, c, FGridHosoku.GetUserData(r2, c))
            FGridHosoku.SetUserData(r2, c, v)
        Next
    End Sub

    '-------------------------------------------------------------------------------
    '　補足給付の期間を削除する
    '-------------------------------------------------------------------------------
    Private Sub ButtonHosokuDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ButtonHosokuDelete.Click
        ' Nothing happens when there is no row or no row is selected.
        If FGridHosoku.Rows.Count <= 1 Or FGridHosoku.Row < 1 Then Exit Sub
        EventFlg = False
        ' Events are off so removing the row does not save its inputs back into a row.
        FGridHosoku.RemoveItem(FGridHosoku.Row)
        FGridHosoku.Row = -1
        EventFlg = True
        ' Row 1 is selected with events on, so the newest remaining period is shown; with no rows
        ' left, the inputs are reset and disabled.
        If FGridHosoku.Rows.Count > 1 Then
            FGridHosoku.Row = 1
        Else
            HosokuRowShow(0)
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '　補足給付の期間が変わった時の処理（行の表示と UserData を更新）
    '-------------------------------------------------------------------------------
    Private Sub GcDateHosokuFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcDateHosokuFrom.ValueChanged
        ' Skipped while HosokuRowShow fills the inputs, so only user edits reach the grid.
        If EventFlg = False Then Exit Sub
        If HosokuRowNo < 1 Or HosokuRowNo >= FGridHosoku.Rows.Count Then Exit Sub
        Dim cm As New DordaVo.ClassComProc
        ' The grid cell and its UserData are kept in step. A cleared start is stored as 99999999
        ' with blank text, which HosokuItiranSet then reports as missing.
        If GcDateHosokuFrom.Value.HasValue Then
            FGridHosoku.SetUserData(HosokuRowNo, 0, CInt(Format(GcDateHosokuFrom.Value, "yyyyMMdd")))
            FGridHosoku(HosokuRowNo, 0) = cm.LongDateToString(CInt(Format(GcDateHosokuFrom.Value, "yyyyMMdd")), DateFormat.WaReki, True, False)
        Else
            FGridHosoku.SetUserData(HosokuRowNo, 0, 99999999)
            FGridHosoku(HosokuRowNo, 0) = ""
        End If
        cm = Nothing
    End Sub

    Private Sub GcDateHosokuTo_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcDateHosokuTo.ValueChanged
        If EventFlg = False Then Exit Sub
        If HosokuRowNo < 1 Or HosokuRowNo >= FGridHosoku.Rows.Count Then Exit Sub
        Dim cm As New DordaVo.ClassComProc
        ' A cleared end is stored as 99999999 and shown as 無期限, meaning open-ended.
        If GcDateHosokuTo.Value.HasValue Then
            FGridHosoku.SetUserData(HosokuRowNo, 2, CInt(Format(GcDateHosokuTo.Value, "yyyyMMdd")))
            FGridHosoku(HosokuRowNo, 2) = cm.LongDateToString(CInt(Format(GcDateHosokuTo.Value, "yyyyMMdd")), DateFormat.WaReki, True, False)
        Else
            FGridHosoku.SetUserData(HosokuRowNo, 2, 99999999)
            FGridHosoku(HosokuRowNo, 2) = "無期限"
        End If
        cm = Nothing
    End Sub
#End Region

#Region "ツールバー"
    '-------------------------------------------------------------------------------
    '　新規契約
    '-------------------------------------------------------------------------------
    Private Sub TButtonFrom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonFrom.Click
        ' Without any service there is nothing to contract, so edit mode is not entered.
        If ComboService.Items.Count = 0 Then
            MsgBox("支給内容が登録されていません。" & vbCrLf & "先に支給内容を登録してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        ' The mode is set before the inputs are cleared and opened, so the handlers that check
        ' EditMode already see the new mode.
        EditMode = EditType.TYPE_FROM
        ControlClear()
        ControlEnabled(True)
        EventFlg = False
        ' The start defaults to the first day of this month, set with events off.
        GcDateFrom.Value = CDate(Now.ToString("yyyy/MM/01"))
        EventFlg = True
        TButtonEnabled(3)
        ComboService.Focus()
    End Sub

    '-------------------------------------------------------------------------------
    '　契約終了（終了日・終了理由・退所日のみ入力）
    '-------------------------------------------------------------------------------
    Private Sub TButtonTo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonTo.Click
        ' Needs a selected contract.
        If RirekiRowNo < 1 Then Exit Sub
        EditMode = EditType.TYPE_TO
        ' Everything is closed first, then only the end date, move-out date and end reason are
        ' opened. The grids are disabled by hand because ControlEnabled(False) enables them.
        ControlEnabled(False)
        FGridJukyu.Enabled = False
        FGridRireki.Enabled = False
        GcDateTo.Enabled = True
        GcDateOut.Enabled = True
        ComboSyuuryouRiyuu.Enabled = True
        ' An empty end date defaults to today. Events are on, so a single supplementary period
        ' gets the same end.
        If GcDateTo.Value.HasValue = False Then
            GcDateTo.Value = CDate(Now.ToString("yyyy/MM/dd"))
        End If
        TButtonEnabled(3)
        GcDateTo.Focus()
    End Sub

    '-------------------------------------------------------------------------------
    '　変更
    '-------------------------------------------------------------------------------
    Private Sub TButtonCorrect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonCorrect.Click
        ' Needs a selected contract; all inputs open, including the service and provider.
        If RirekiRowNo < 1 Then Exit Sub
        EditMode = EditType.TYPE_CORRECT
        ControlEnabled(True)
        TButtonEnabled(3)
        ComboService.Focus()
    End Sub

    '-------------------------------------------------------------------------------
    '　削除（契約・移動介護・補足給付・加算）
    '-------------------------------------------------------------------------------
    Private Sub TButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click
        Dim SQL As String
        Dim flg As Boolean
        Dim obj As Object
        Dim rec_no As Integer
        Dim row As Integer

        ' Needs a selected contract.
        If RirekiRowNo < 1 Then Exit Sub
        rec_no = CInt(FGridRireki(RirekiRowNo, 7))

        If MsgBox(FGridRireki(RirekiRowNo, 2).ToString & vbCrLf & _
                  "（" & FGridRireki(RirekiRowNo, 6).ToString & "）" & vbCrLf & vbCrLf & _
                  "の契約を削除します。よろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        With dsKeiyaku.Tables(0).Rows(rec_no)
            '同じ支給決定・事業者の契約がほかに無い時だけ、補足給付・加算も削除する
            obj = New Object
            SQL = "SELECT COUNT(*) FROM T026_Keiyaku"
            SQL = SQL & " WHERE ShikyuuKanriID = ?"
            SQL = SQL & " AND JgySvcKanriID = ?"
            SQL = SQL & " AND KeiyakuID <> ?"
            ' If the count cannot be read, nothing is deleted.
            If ParamScalar(ComDB, SQL, obj, .Item("ShikyuuKanriID"), .Item("JgySvcKanriID"), .Item("KeiyakuID")) = False Then Exit Sub

            If ComDB.OpenConnection() = False Then Exit Sub
            ' Every delete runs in one transaction, and each one runs only when the one before
            ' succeeded. Any failure rolls all of them back.
            ComDB.BeginTransaction()

            SQL = "DELETE FROM T026_Keiyaku WHERE KeiyakuID = ?"
            flg = ComDB.ExecuteSQL(SQL, New Object() {.Item("KeiyakuID")})
            If flg = True Then
                SQL = "DELETE FROM T051_AddKeiyaku WHERE KeiyakuID = ?"
                flg = ComDB.ExecuteSQL(SQL, New Object() {.Item("KeiyakuID")})
            End If
            If flg = True And CInt(obj) = 0 Then
                SQL = "DELETE FROM T030_HosokuKyufu"
                SQL = SQL & " WHERE ShikyuuKanriID = ?"
                SQL = SQL & " AND JgySvcKanriID = ?"
                flg = ComDB.ExecuteSQL(SQL, New Object() {.Item("ShikyuuKanriID"), .Item("JgySvcKanriID")})
                If flg = True Then
                    SQL = "DELETE FROM T038_JkyAdd"
                    SQL = SQL & " WHERE SKanriID = ?"
                    SQL = SQL & " AND SvcSyuruiCD = ?"
                    SQL = SQL & " AND JgySvcKanriID = ?"
                    ' Additions are keyed by decision, service type and provider service, so only
                    ' this service's additions are removed.
                    flg = ComDB.ExecuteSQL(SQL, New Object() {.Item("ShikyuuKanriID"), .Item("SvcSyuruiCD").ToString, .Item("JgySvcKanriID")})
                End If
            End If

            If flg = True Then
                ComDB.Commit()
            Else
                ComDB.RollBack()
            End If
            ComDB.EndTransaction()
            ComDB.CloseConnection()
        End With
        ' After a failure the grid and selection stay as they were.
        If flg = False Then Exit Sub

        row = RirekiRowNo
        EventFlg = False
        ' Only the grid row is removed. dsKeiyaku keeps its rows, so the data row indexes in
        ' column 7 of the other grid rows stay valid.
        FGridRireki.RemoveItem(row)
        FGridRireki.Row = -1
        EventFlg = True
        If FGridRireki.Rows.Count > 1 Then
            ' Keeps the same position where possible. Deleting the last of three rows selects the
            ' new last row, row 2, and setting Row shows that contract.
            If row >= FGridRireki.Rows.Count Then row = FGridRireki.Rows.Count - 1
            FGridRireki.Row = row
        Else
            ' With no contracts left, nothing is selected and the inputs are cleared.
            RirekiRowNo = 0
            ControlClear()
        End If
        TButtonStateSet()
    End Sub

    '-------------------------------------------------------------------------------
    '　加算選択（FormKasan）
    '-------------------------------------------------------------------------------
    Private Sub TButtonAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonAdd.Click
        If RirekiRowNo < 1 Then Exit Sub
        ' Passes the contract's decision ID, service type and provider service ID to the addition
        ' form. The form is shown modally and disposed once it closes.
        With dsKeiyaku.Tables(0).Rows(CInt(FGridRireki(RirekiRowNo, 7)))
            Using frm As New FormKasan
                frm.AddSikyuID = CInt(.Item("ShikyuuKanriID"))
                frm.AddService = .Item("SvcSyuruiCD").ToString
                frm.AddJigyoSvcID = CInt(.Item("JgySvcKanriID"))
                frm.ShowDialog()
            End Using
        End With
    End Sub

    '-------------------------------------------------------------------------------
    '　保存
    '-------------------------------------------------------------------------------
    Private Sub TButtonSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSave.Click
        ' The result is not used here; FormClosing is the caller that acts on it.
        KeiyakuSave()
    End Sub

    '-------------------------------------------------------------------------------
    '　取消
    '-------------------------------------------------------------------------------
    Private Sub TButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click
        ' Cancel in the box keeps editing.
        If MsgBox("入力した内容は消去されます。" + vbCrLf + _
                  "キャンセルしてもよろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' The mode goes back to view before the contract is shown again, so input handlers that
        ' check EditMode ignore the refill.
        EditMode = EditType.TYPE_OFF
        If RirekiRowNo >= 1 And RirekiRowNo < FGridRireki.Rows.Count Then
            ' Shows the stored contract again from dsKeiyaku and reloads its supplementary periods
            ' from the database, dropping any unsaved input.
            KeiyakuDataShow(CInt(FGridRireki(RirekiRowNo, 7)))
        Else
            ControlClear()
        End If
        ControlEnabled(False)
        TButtonStateSet()
    End Sub

    '-------------------------------------------------------------------------------
    '　戻る
    '-------------------------------------------------------------------------------
    Private Sub TButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        ' Also set by FormClosing when ScreenFlg is False; closing can still be stopped by the
        ' save question.
        ScreenMode = ScreenType.TYPE_END
        Me.Close()
    End Sub

    '-------------------------------------------------------------------------------
    '　画面遷移
    '-------------------------------------------------------------------------------
    Private Sub TButtonScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles TButtonKihon.Click, TButtonSikyuJou.Click, TButtonSikyuNai.Click
        ' Records which screen to open next.
        If sender Is TButtonKihon Then
            ScreenMode = ScreenType.TYPE_KIHON
        ElseIf sender Is TButtonSikyuJou Then
            ScreenMode = ScreenType.TYPE_SIKYUINFO
        ElseIf sender Is TButtonSikyuNai Then
            ScreenMode = ScreenType.TYPE_SIKYUCONT
        End If
        ' Tells FormClosing to keep ScreenMode and to save the recipient grid for the next screen.
        ScreenFlg = True
        Me.Close()
    End Sub
#End Region

End Class
