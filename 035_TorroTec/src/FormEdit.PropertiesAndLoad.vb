' Handles the load and close life cycle of the editing form, plus write-only flags that the caller
' sets before showing it. Load wires ten input controls to ComEvent handlers, fills the
' service-kind list, and clears and initialises the screen. It then opens the database and reads
' data in a chain in which each read runs only if the previous one succeeded, and any failure
' closes the form. Depending on the flags, it offers to import earlier results. Closing asks
' whether to save pending edits, and closed releases every DataSet and DataView and closes the
' shared connection.
Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports JaldeTro.ClassComEvent
Imports DordaVo.ClassComProc

Partial Public Class FormEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load reads this flag, so it must be set before the form is shown; when True, Load may offer
    ''' to fetch results instead of imported service data.
    ''' </summary>
    Public WriteOnly Property SeikyuDataInput() As Boolean
        Set(ByVal value As Boolean)
            SeikyuInput = value
        End Set
    End Property

    Public WriteOnly Property JogenKanriInput() As Boolean
        Set(ByVal value As Boolean)
            JogenInput = value
        End Set
    End Property

    ''' <summary>
    ''' Load prompts to read the results only while this is False, so a caller that already holds
    ''' them can set it True to skip the prompt.
    ''' </summary>
    Public Property JogenKekkaGet() As Boolean
        Get
            Return KekkaGet
        End Get
        Set(ByVal value As Boolean)
            KekkaGet = value
        End Set
    End Property

    Public WriteOnly Property JogenKanriHeaderID() As Integer
        Set(ByVal value As Integer)
            JogenHeaderID = value
        End Set
    End Property

    ''' <summary>
    ''' Releases each held DataSet and DataView and resets it to Nothing, so a repeated call finds
    ''' nothing left to dispose. The ComEvent slots are cleared, but the array keeps its length.
    ''' </summary>
    Private Sub FormEdit_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim I As Integer

        If dvNissu IsNot Nothing Then
            dvNissu.Dispose()
            dvNissu = Nothing
        End If

        If dvMeisai IsNot Nothing Then
            dvMeisai.Dispose()
            dvMeisai = Nothing
        End If

        If dvSyukei IsNot Nothing Then
            dvSyukei.Dispose()
            dvSyukei = Nothing
        End If


        If dsSvcSyurui IsNot Nothing Then
            dsSvcSyurui.Dispose()
            dsSvcSyurui = Nothing
        End If

        If dsJogenJigyo IsNot Nothing Then
            dsJogenJigyo.Dispose()
            dsJogenJigyo = Nothing
        End If

        If dsNiccyuJigyo IsNot Nothing Then
            dsNiccyuJigyo.Dispose()
            dsNiccyuJigyo = Nothing
        End If

        If dsGetService IsNot Nothing Then
            dsGetService.Dispose()
            dsGetService = Nothing
        End If

        If Not dsSeikyu Is Nothing Then
            dsSeikyu.Dispose()
            dsSeikyu = Nothing
        End If
        'DBClose
        ComDB.CloseConnection()

        'イベント終了
        For I = 0 To ComEvent.Length - 1
            ComEvent(I) = Nothing
        Next I

    End Sub

    ''' <summary>
    ''' CloseCancel is a one-shot flag: it blocks exactly one close request and then resets itself.
    ''' </summary>
    Private Sub FormEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If CloseCancel = True Then
            e.Cancel = True
            CloseCancel = False
            Exit Sub
        End If

        ' Asks only when there are edits and OverFlow is False. Yes saves, and if the save fails
        ' the close is cancelled. No closes without saving and leaves DialogResult unchanged.
        If OverFlow = False And EditOn = True Then
            '現在編集中の内容が保存されていません。
            '保存しますか？
            Select Case MsgBox("現在編集中の内容が保存されていません。" & vbCrLf & "保存しますか？", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "ゆう！ケア")

                Case MsgBoxResult.Cancel
                    e.Cancel = True
                    Exit Sub

                Case MsgBoxResult.Yes

                    If SaveData() = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    ' The caller can tell from this result that the data was saved while closing.
                    Me.DialogResult = System.Windows.Forms.DialogResult.Yes
            End Select
        End If

    End Sub
    Private Sub FormEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strMonth As String
        Dim ComProc As DordaVo.ClassComProc
        Dim blnRet As Boolean
        Dim SQL As String
        Dim I As Integer
        Dim MyRow As System.Data.DataRow
        Dim rangeT As CellRange


        'タイトル
        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        'イベント定義
        For I = 0 To ComEvent.Length - 1
            ' A handler is created for every slot, but only slots 0 to 9 are bound below, so the
            ' array needs at least ten elements.
            ComEvent(I) = New JaldeTro.ClassComEvent
        Next I

        ComEvent(0).BindControl(GcTextJoseiCD, Color.SandyBrown)
        ComEvent(1).BindControl(NumUpDownJoseiRitu, Color.SandyBrown)
        ComEvent(2).BindControl(GcNumberJogenGaku, Color.SandyBrown)
        ComEvent(3).BindControl(GcTextJogenJigyoCD, Color.SandyBrown)
        ComEvent(4).BindControl(ComboJogenJigyoMei, Color.SandyBrown)
        ComEvent(5).BindControl(ComboKanriKekka, Color.SandyBrown)
        ComEvent(6).BindControl(GcNumberKekkaGaku, Color.SandyBrown)
        ComEvent(7).BindControl(GcTextNiccyuJigyoCD, Color.SandyBrown)
        ComEvent(8).BindControl(ComboNiccyuJigyoMei, Color.SandyBrown)
        ComEvent(9).BindControl(GcNumberTusyoNissu, Color.SandyBrown)

        '年月（サービス提供分・請求分）
        ComProc = New DordaVo.ClassComProc
        ' strCurMonth must convert cleanly with CInt; the result is turned into full-width
        ' characters for the label.
        strMonth = ComProc.LongDateToString(CInt(strCurMonth), DordaVo.ClassComProc.DateFormat.SeiReki, False, False)
        LabelSvcMonth.Text = StrConv(strMonth, VbStrConv.Wide)    '利用年月

        'コンボボックスに設定
        If Yoshiki <> "99" Then
            SQL = "SELECT SvcSyuruiCD, SvcSyuruiRyakusyou AS SvcSyuruiMei"
            SQL = SQL & " FROM T902_SvcSyuruiList"
            SQL = SQL & " WHERE " & WhereSvcSyurui
            SQL = SQL & " ORDER BY SvcSyuruiCD"

        Else
            SQL = "SELECT SvcSyuruiCD, SvcMei AS SvcSyuruiMei, FutanKbn, KyufuRitu"
            SQL = SQL & " FROM T062_ChiikiSvcCD"
            SQL = SQL & " WHERE SvcNxCD = '*'"
            SQL = SQL & " AND FromDay <= " & strCurMonth & "31"
            SQL = SQL & " AND ToDay >= " & strCurMonth & "01"
            SQL = SQL & " ORDER BY SvcSyuruiCD"
        End If

        dsSvcSyurui = New DataSet()
        blnRet = ComDB.DataFill(dsSvcSyurui, SQL, "SvcSyurui", False)
        ' If the list cannot be read, the form closes before any control is initialised or the
        ' connection is opened.
        If blnRet = False Then
            Me.Close()
            Exit Sub
        End If

        SvcSyuruiList = "　"
        For I = 0 To dsSvcSyurui.Tables(0).Rows.Count - 1
            SvcSyuruiList = SvcSyuruiList & "|"
            MyRow = dsSvcSyurui.Tables(0).Rows(I)
            SvcSyuruiList = SvcSyuruiList & MyRow.Item("SvcSyuruiCD")
            MyRow = Nothing
        Next I

        '共同項目クリア
        GcTextJoseiCD.Text = ""
        NumUpDownJoseiRitu.Value = 0.0
        GcNumberJogenGaku.Value = 0.0
        GcTextJogenJigyoCD.Text = ""
        ComboKanriKekka.SelectedIndex = 0
        GcNumberKekkaGaku.Value = 0.0
        GcTextNiccyuJigyoCD.Text = ""
        GcNumberTusyoNissu.Value = 0.0

        'ｸﾞﾘｯﾄﾞ初期化
        InitGrid()

        '画面表示初期化
        InitDispControl()

        ' This shared filter on office, month and supply ID is built before the reads below, which
        ' may depend on it.
        SQLComWhere = " WHERE JgyNo = '" & SelJigyoCD & "'"
        SQLComWhere = SQLComWhere & " AND Month = " & strCurMonth
        SQLComWhere = SQLComWhere & " AND ShikyuuKanriID = " & strCurShikyuID

        'DBOpen
        If ComDB.OpenConnection = False Then
            Me.Close()
            Exit Sub
        End If

        '事業所データ読込み
        blnRet = ReadJigyoData()

        ' Each read runs only if the previous one succeeded, so a single failure stops the chain
        ' and closes the form.
        If blnRet = True Then
            '受給者台帳
            blnRet = ReadJyukyusyaData()
        End If

        'AGen
        If Mid(LabelJigyoAGen.Text, 1, 1) = "2" And Mid(LabelJyukyuAGen.Text, 1, 1) = "2" And PanelAGen.Visible = True Then
            'A特定入所者・A補足給付
            AGenAri = True
        End If

        If blnRet = True Then
            '介護報酬請求書データ読込み
            blnRet = ReadSeikyuData()
        End If

        If blnRet = False Then
            Me.Close()
            Exit Sub
        End If

        '画面サイズ制約定義
        Call ComProc.FormSizeInitialize(Me)

        If SeikyuInput = True Then

            If JogenInput = True And KekkaGet = False Then
                If MsgBox("この利用者は上限額管理が行われています。" & vbCrLf & vbCrLf & "管理結果を読み込みますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ゆう！ケア") = MsgBoxResult.Yes Then
                    GetJogenKekka()
                End If
            End If
        Else
            ' Here the import offer depends on dsGetService having rows. Its first table is also
            ' used unguarded near the end of Load, so it must exist by then.
            If dsGetService.Tables(0).Rows.Count > 0 Then
                If MsgBox("サービス入力画面で入力されたデータを取込みますか？", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ゆう！ケア") = MsgBoxResult.Yes Then
                    GetInputService()
                End If
            End If
        End If

        '月表示（サービス提供分／請求分）
        CurPage = 1
        Call ShowPage()

        ' Without AGenAri, rows 11 and 12 of both grids are restyled and made read-only.
        ' FGridSyuukei keeps column 0 untouched, while FGridGoukei is restyled from column 0.
        If AGenAri = False Then
            'A特定入所者・A補足給付
            With FGridSyuukei
                rangeT = .GetCellRange(11, 1, 12, .Cols.Count - 1)
                rangeT.Style = .Styles("TaniMidashi")
                .Rows(11).AllowEditing = False
                .Rows(12).AllowEditing = False
            End With

            With FGridGoukei
                rangeT = .GetCellRange(11, 0, 12, .Cols.Count - 1)
                rangeT.Style = .Styles("TaniMidashi")
                .Rows(11).AllowEditing = False
                .Rows(12).AllowEditing = False
            End With
        End If

        If JogenInput = False Then
            '上限管理結果票ボタン
            ButtonGetJogenKekka.Enabled = False
        End If

        If CInt(dsGetService.Tables(0).Rows.Count) = 0 Then
            '連絡帳
            ButtonGetSvcData.Enabled = False
        End If


        '集計ボタンにフォーカス
        ButtonTotal.Focus()

        ComProc = Nothing

    End Sub

    ''' <summary>
    ''' Selects the whole text of the second child control, cast as a TextBox, so that typing
    ''' replaces the current rate.
    ''' </summary>
    Private Sub NumUpDownJoseiRitu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumUpDownJoseiRitu.GotFocus

        'テキスト選択
        CType(NumUpDownJoseiRitu.Controls(1), System.Windows.Forms.TextBox).SelectAll()

    End Sub

    ''' <summary>
    ''' Suppressing Delete keeps the rate from being erased to an empty value.
    ''' </summary>
    Private Sub NumUpDownJoseiRitu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumUpDownJoseiRitu.KeyDown
        If (e.KeyCode = Keys.Delete) Then
            e.SuppressKeyPress = True
        End If

    End Sub

    ''' <summary>
    ''' The combo index is used directly as a row index into the first table, so the combo items
    ''' must be in the same order as the rows. An index of -1 (no selection) is ignored.
    ''' </summary>
    Private Sub ComboJogenJigyoMei_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboJogenJigyoMei.SelectedIndexChanged

        If ComboJogenJigyoMei.SelectedIndex >= 0 Then
            GcTextJogenJigyoCD.Text = dsJogenJigyo.Tables(0).Rows(ComboJogenJigyoMei.SelectedIndex).Item("JgyNo")
        End If
    End Sub

    ''' <summary>
    ''' This is the reverse direction of the combo handler: leaving the code box syncs the name from
    ''' the typed code.
    ''' </summary>
    Private Sub GcTextJogenJigyoCD_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcTextJogenJigyoCD.LostFocus
        Call JogenJigyoMeiSet()
    End Sub

    Private Sub ComboNiccyuJigyoMei_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboNiccyuJigyoMei.SelectedIndexChanged

        ' Uses the same index-to-row mapping as the other combo, here against dsNiccyuJigyo.
        If ComboNiccyuJigyoMei.SelectedIndex >= 0 Then
            GcTextNiccyuJigyoCD.Text = dsNiccyuJigyo.Tables(0).Rows(ComboNiccyuJigyoMei.SelectedIndex).Item("JgyNo")
        End If
    End Sub

    Private Sub GcTextNiccyuJigyoCD_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GcTextNiccyuJigyoCD.LostFocus
        Call NiccyuJigyoMeiSet()
    End Sub

End Class
