Option Explicit On
Option Strict Off

Imports DordaVo.ClassComProc

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormSikyuNaiyou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent のみ。コントロールを触るのは Load 以降。
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

#Region "変数宣言"
    ''' <summary>
    ''' Set to True only by the screen-switch toolbar handler. FormClosing reads it: True saves the
    ''' person grid to the temp file, and False marks the screen mode as ended.
    ''' </summary>
    Private ScreenFlg As Boolean = False
    Private dsSikyu As New DataSet                      '支給決定（T024）
    Private dsNaiyou As New DataSet                     '支給内容（T025＋T052）
#End Region

#Region "画面の開閉"
    '-------------------------------------------------------------------------------
    '　画面が最初に開かれた時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormSikyuNaiyou_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "ゆう！ケア／支援費・請求　支給内容"
        ' Start in view mode. FormClosing asks about unsaved data only when EditMode is not
        ' TYPE_OFF.
        EditMode = EditType.TYPE_OFF
        EventFlg = True

        'サービスコードDB
        ComDBSvc = New IxtaTix.ClassComDB
        ' The service-code database object is created here, before anything reads service names or
        ' codes from it. FormClosed releases it.
        ComDBSvc.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbSvcCD, "", "", "")

        '障害程度区分（A,B,C の順：SikyuSave と同じ）
        ComboSyougai.Items.Clear()
        ' The order of these three items matters. SikyuDataShow maps index 0, 1 and 2 to the
        ' stored letters A, B and C by using Chr(Asc("A") + i).
        ComboSyougai.Items.Add("区分A")
        ComboSyougai.Items.Add("区分B")
        ComboSyougai.Items.Add("区分C")

        Dim cs, csWh As C1.Win.C1FlexGrid.CellStyle
        cs = Me.FGridJukyu.Styles.Add("M")
        cs.ForeColor = Color.Black
        csWh = Me.FGridJukyu.Styles.Add("W")
        csWh.ForeColor = Color.Red

        ' EventFlg is lowered around every programmatic grid change. The BeforeRowColChange
        ' handlers test it, so no list reload starts while a grid is being reset.
        EventFlg = False
        Me.FGridRireki.Rows.Count = 1
        Me.FGridSikyu.Rows.Count = 1
        EventFlg = True
        ControlClear()
        HeaderClear()

        ' If a previous visit wrote the person list to the temp file, it is reloaded here. Row is
        ' then set to -1 so that the next selection below counts as a real row change.
        If My.Computer.FileSystem.FileExists(TempPath & GRIDFILENAME) Then
            EventFlg = False
            Me.FGridJukyu.ReadXml(TempPath & GRIDFILENAME)
            Me.FGridJukyu.Row = -1
            EventFlg = True
        Else
            EventFlg = False
            Me.FGridJukyu.Rows.Count = 1
            EventFlg = True
        End If
        ' Selecting the remembered person row with EventFlg True fires
        ' FGridJukyu_BeforeRowColChange. That handler loads the decision list and then the content
        ' list. Out-of-range values leave nothing selected.
        If SelectJukyuRowNo > 0 And SelectJukyuRowNo < Me.FGridJukyu.Rows.Count Then
            Me.FGridJukyu.Row = SelectJukyuRowNo
        End If

        ' The form opens with the detail inputs locked and the three grids usable.
        ControlEnabled(False)
        TButtonSStateSet()

        Dim frmProc As New DordaVo.ClassComProc
        frmProc.FormSizeInitialize(Me)
        frmProc = Nothing

    End Sub

    '-------------------------------------------------------------------------------
    '　画面が閉じられる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormSikyuNaiyou_FormClosing(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim result As MsgBoxResult

        ' The choices work as follows. Yes saves, and a failed SikyuSave keeps the form open. No
        ' discards the edits. Cancel or closing the dialog cancels the close.
        If EditMode <> EditType.TYPE_OFF Then
            result = MsgBox("現在編集中のデータがあります。" & vbCrLf & "保存しますか？", MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "ゆう！ケア")
            Select Case result
                Case MsgBoxResult.Yes
                    If SikyuSave() = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Case MsgBoxResult.No
                Case Else
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        ' When the user moves to another screen, the person grid is written back to the temp file.
        ' Load restores the list and the remembered row from that file on the next visit. The old
        ' file is deleted first so that WriteXml creates a fresh one.
        If ScreenFlg = False Then
            ScreenMode = ScreenType.TYPE_END
        Else
            If My.Computer.FileSystem.FileExists(TempPath & GRIDFILENAME) Then
                My.Computer.FileSystem.DeleteFile(TempPath & GRIDFILENAME)
            End If
            Me.FGridJukyu.WriteXml(TempPath & GRIDFILENAME)
        End If

    End Sub

    Private Sub FormSikyuNaiyou_FormClosed(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        dsSikyu.Dispose()
        dsNaiyou.Dispose()
        ComDBSvc = Nothing
    End Sub
#End Region

#Region "一覧"
    '-------------------------------------------------------------------------------
    '　受給者一覧の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridJukyu_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridJukyu.BeforeRowColChange

        ' The handler ignores moves that only change the column, and changes made while events are
        ' suppressed.
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub

        ' The remembered decision-list row is reset only when a different person is chosen.
        If SelectJukyuRowNo <> e.NewRange.r1 Then
            SelKRirekiRowNo = 0
        End If
        SelectJukyuRowNo = e.NewRange.r1

        EventFlg = False
        Me.FGridSikyu.Rows.Count = 1
        EventFlg = True
        ControlClear()
        HeaderClear()

        ' Row 0 is the header and -1 means no row. For these, the decision list is emptied instead
        ' of being queried.
        If e.NewRange.r1 < 1 Then
            EventFlg = False
            Me.FGridRireki.Rows.Count = 1
            EventFlg = True
        Else
            ' Column 0 of the person grid fills the name label and column 2 fills the other name
            ' label. Column 7 holds the JkyID that RirekiItiranShow queries by.
            LabelJukyuName.Text = Me.FGridJukyu(e.NewRange.r1, 0)
            LabelJidouName.Text = Me.FGridJukyu(e.NewRange.r1, 2)
            If RirekiItiranShow() = False Then Exit Sub
            EventFlg = False
            ' Setting Row to -1 and then to 1 guarantees a real row change. This makes the
            ' decision handler fire and load the contents, even when row 1 was already selected.
            Me.FGridRireki.Row = -1
            EventFlg = True
            If Me.FGridRireki.Rows.Count > 1 Then
                Me.FGridRireki.Row = 1
            End If
        End If
        TButtonSStateSet()

    End Sub

    '-------------------------------------------------------------------------------
    '　支給決定一覧の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridRireki_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridRireki.BeforeRowColChange

        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub

        ControlClear()
        HeaderClear()
        ' Without a selected decision, the contents list is emptied and the toolbar falls back to
        ' pattern 0.
        If e.NewRange.r1 < 1 Then
            EventFlg = False
            Me.FGridSikyu.Rows.Count = 1
            EventFlg = True
            TButtonSStateSet()
            Exit Sub
        End If

        '支給決定の市町村・受給者証番号
        For Each dr As DataRow In dsSikyu.Tables(0).Rows
            ' Column 7 holds ShikyuuKanriID. The matching row in dsSikyu, which RirekiItiranShow
            ' filled for the current person, supplies the city code, city name and certificate
            ' number for the header.
            If dr("ShikyuuKanriID").ToString = Me.FGridRireki(e.NewRange.r1, 7).ToString Then
                LabelCityCD.Text = dr("ShicyousonCD").ToString
                LabelCityName.Text = dr("SMeiKanji").ToString
                LabelJukyuNo.Text = dr("JkyNo").ToString
                Exit For
            End If
        Next

        ' 列7（ShikyuuKanriID）で支給内容を読み込む
        If SikyuItiranShow(CInt(Me.FGridRireki(e.NewRange.r1, 7))) = True Then
            EventFlg = False
            ' The same -1 then 1 step forces FGridSikyu_BeforeRowColChange, so the first content
            ' row is shown in the input fields.
            Me.FGridSikyu.Row = -1
            EventFlg = True
            If Me.FGridSikyu.Rows.Count > 1 Then
                Me.FGridSikyu.Row = 1
            End If
        End If
        TButtonSStateSet()

    End Sub

    '-------------------------------------------------------------------------------
    '　支給内容一覧の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridSikyu_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridSikyu.BeforeRowColChange

        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub

        ' SikyuRowNo tracks the selected content row for editing, deleting and cancelling. It is
        ' updated even when no row is selected, so values below 1 disable Correct and Delete.
        SikyuRowNo = e.NewRange.r1
        If e.NewRange.r1 < 1 Then
            ControlClear()
        Else
            SikyuDataShow(e.NewRange.r1)
        End If
        TButtonSStateSet()

    End Sub

    ''' <summary>
    ''' 受給者の支給決定（T024）を一覧に表示する（列7：ShikyuuKanriID）
    ''' </summary>
    Private Function RirekiItiranShow() As Boolean
        Dim SQL As String
        Dim cm As New DordaVo.ClassComProc

        EventFlg = False
        FGridRireki.Rows.Count = 1
        EventFlg = True

        SQL = "SELECT T024.*,T011.SMeiKanji"
        SQL = SQL & " FROM T024_Shikyuu AS T024"
        ' The FukushiCD condition is in the ON clause, not in WHERE. A decision whose city has no
        ' matching T011 row is therefore still listed, with a blank city name.
        SQL = SQL & " LEFT JOIN T011_Shicyouson AS T011"
        SQL = SQL & " ON (T024.ShicyousonCD = T011.ShicyousonCD"
        SQL = SQL & " AND T011.FukushiCD = '0')"
        SQL = SQL & " WHERE T024.JkyID = ?"
        ' Decisions are sorted newest first, so the automatic selection of row 1 picks the latest
        ' decision.
        SQL = SQL & " ORDER BY T024.FromDay DESC"
        ' The person's JkyID comes from column 7 of the selected person row. A failed query leaves
        ' the decision list empty.
        If ParamFill(ComDB, dsSikyu, SQL, "T024", CInt(FGridJukyu(SelectJukyuRowNo, 7))) = False Then Return False

        EventFlg = False
        FGridRireki.Rows.Count = dsSikyu.Tables(0).Rows.Count + 1
        EventFlg = True
        For i As Integer = 0 To dsSikyu.Tables(0).Rows.Count - 1
            With dsSikyu.Tables(0).Rows(i)
                FGridRireki(i + 1, 0) = .Item("SMeiKanji").ToString
                FGridRireki(i + 1, 1) = .Item("JkyNo").ToString
                ' FromDay and ToDay are stored as yyyymmdd integers. Columns 2 and 3 show them as
                ' Japanese-era text, while columns 5 and 6 keep the raw integers for TButtonSNew.
                FGridRireki(i + 1, 2) = cm.LongDateToString(CInt(.Item("FromDay")), DateFormat.WaReki, True, False)
                FGridRireki(i + 1, 3) = cm.LongDateToString(CInt(.Item("ToDay")), DateFormat.WaReki, True, False)
                Select Case .Item("SyougaiKbnN").ToString
                    ' This is a string comparison. For example, "3" becomes "区分３" using the
                    ' full-width digit, and anything outside "1" to "6", including an empty value,
                    ' becomes "区分なし".
                    Case "1" To "6"
                        FGridRireki(i + 1, 4) = "区分" & StrConv(.Item("SyougaiKbnN").ToString, VbStrConv.Wide)
                    Case Else
                        FGridRireki(i + 1, 4) = "区分なし"
                End Select
                FGridRireki(i + 1, 5) = .Item("FromDay")
                FGridRireki(i + 1, 6) = .Item("ToDay")
                FGridRireki(i + 1, 7) = .Item("ShikyuuKanriID")
            End With
        Next
        FGridRireki.AutoSizeCols()
        cm = Nothing
        Return True
    End Function

    ''' <summary>
    ''' 支給決定の支給内容（T025、移動介護は T052）を一覧に表示する（列は SikyuSave と同じ）
    ''' </summary>
    Private Function SikyuItiranShow(ByVal ShikyuuKanriID As Integer) As Boolean
        Dim SQL As String
        Dim cm As New DordaVo.ClassComProc
        Dim ds As New DataSet

        EventFlg = False
        FGridSikyu.Rows.Count = 1
        EventFlg = True

        ' The LEFT JOIN brings the additional amount from T052 into each T025 row as IdouRyou. The
        ' value is null when no T052 row exists.
        SQL = "SELECT T025.*,T052.ShikyuuRyou AS IdouRyou"
        SQL = SQL & " FROM T025_JkySkyNx AS T025"
        SQL = SQL & " LEFT JOIN T052_AddSkyNx AS T052"
        SQL = SQL & " ON T025.JkySkyNxID = T052.JkySkyNxID"
        SQL = SQL & " WHERE T025.ShikyuuKanriID = ?"
        ' The order is start date, then service type, then content code. This order is the row
        ' order of the contents grid that SikyuDataShow and the delete handler index into.
        SQL = SQL & " ORDER BY T025.FromDay,T025.SvcSyuruiCD,T025.SvcNx1CD"
        If ParamFill(ComDB, dsNaiyou, SQL, "T025", ShikyuuKanriID) = False Then Return False

        '名称（M902）
        SQL = "SELECT SvcSyuruiCD,SvcSyuruiMei,SvcNx1CD,SvcNx1Mei,FromDay,ToDay FROM M902_ShikyuCDList"
        ' The whole M902 name table is read once per load. Names are then matched in memory for
        ' each content row.
        If ComDBSvc.DataFill(ds, SQL, "M902", True) = False Then Return False

        EventFlg = False
        FGridSikyu.Rows.Count = dsNaiyou.Tables(0).Rows.Count + 1
        EventFlg = True
        For i As Integer = 0 To dsNaiyou.Tables(0).Rows.Count - 1
            With dsNaiyou.Tables(0).Rows(i)
                Dim SvcMei As String = ""
                Dim Nx1Mei As String = ""
                ' The service type name is taken from any row with the same type code. The content
                ' name is overwritten by each row that matches both codes. The loop stops early
                ' only on a row whose period contains the content's FromDay; otherwise the last
                ' matching row's names remain.
                For Each dr As DataRow In ds.Tables(0).Rows
                    If dr("SvcSyuruiCD").ToString = .Item("SvcSyuruiCD").ToString Then
                        SvcMei = dr("SvcSyuruiMei").ToString
                        If dr("SvcNx1CD").ToString = .Item("SvcNx1CD").ToString Then
                            Nx1Mei = dr("SvcNx1Mei").ToString
                            If CInt(dr("FromDay")) <= CInt(.Item("FromDay")) And CInt(dr("ToDay")) >= CInt(.Item("FromDay")) Then Exit For
                        End If
                    End If
                Next
                Dim ryou As Double = CDbl(cm.DBNullToZero(.Item("ShikyuuRyou")))
                FGridSikyu(i + 1, 0) = .Item("SvcSyuruiCD").ToString
                ' User data holds the raw values behind the displayed text: the cost-type code,
                ' the content code, the numeric amount, and the integer dates. SikyuDataShow and
                ' the delete check read these raw values.
                FGridSikyu.SetUserData(i + 1, 0, .Item("HiyouSyuruiCD").ToString)
                FGridSikyu(i + 1, 1) = SvcMei
                FGridSikyu(i + 1, 2) = Nx1Mei
                FGridSikyu.SetUserData(i + 1, 2, .Item("SvcNx1CD").ToString)
                ' The amount text depends on the codes. For example, cost type "1", service "11",
                ' content "50" and amount 3 give "3回".
                FGridSikyu(i + 1, 3) = RyouText(.Item("HiyouSyuruiCD").ToString, .Item("SvcSyuruiCD").ToString, .Item("SvcNx1CD").ToString, ryou)
                FGridSikyu.SetUserData(i + 1, 3, ryou)
                FGridSikyu(i + 1, 4) = cm.LongDateToString(CInt(.Item("FromDay")), DateFormat.WaReki, True, False)
                FGridSikyu.SetUserData(i + 1, 4, .Item("FromDay").ToString)
                FGridSikyu(i + 1, 5) = cm.LongDateToString(CInt(.Item("ToDay")), DateFormat.WaReki, True, False)
                FGridSikyu.SetUserData(i + 1, 5, .Item("ToDay").ToString)
                FGridSikyu(i + 1, 6) = .Item("SyougaiKbnA").ToString
                ' A missing T052 row gives 0 here, so column 7 always holds a number for
                ' SikyuDataShow.
                FGridSikyu(i + 1, 7) = CDbl(cm.DBNullToZero(.Item("IdouRyou")))
                FGridSikyu(i + 1, 8) = .Item("JkySkyNxID")
                ' Column 9 joins the two codes. For example, "11" and "50" become "1150".
                FGridSikyu(i + 1, 9) = .Item("SvcSyuruiCD").ToString & .Item("SvcNx1CD").ToString
            End With
        Next
        FGridSikyu.AutoSizeCols()
        ds.Dispose()
        cm = Nothing
        Return True
    End Function

    ''' <summary>
    ''' 数量の表示（SikyuSave の一覧表示と同じ規則）
    ''' </summary>
    Private Function RyouText(ByVal Hiyou As String, ByVal SvcCD As String, ByVal Nx1 As String, ByVal Ryou As Double) As String
        ' The unit follows the same code rules that PanelSet uses to pick the input panel. For
        ' example, service "12" with 2.5 gives "2.5時間", and service "11" with content "50" gives a
        ' count such as "3回". Cost type "3" or an unknown type gives empty text.
        Select Case Hiyou
            Case "1"
                If SvcCD = "11" Then
                    If Nx1 = "50" Then
                        Return CStr(Ryou) & "回"
                    Else
                        Return Format(Ryou, "##0.0時間")
                    End If
                ElseIf SvcCD = "12" Or SvcCD = "13" Or SvcCD = "15" Then
                    Return Format(Ryou, "##0.0時間")
                Else
                    Return CStr(Ryou) & "日"
                End If
            Case "2"
                If SvcCD = "33" And Nx1 = "08" Then
                    Return Format(Ryou, "##0.0時間")
                Else
                    Return CStr(Ryou) & "日"
                End If
            Case "4"
                Return CStr(Ryou) & "日"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' 一覧の行を入力項目に表示する
    ''' </summary>
    Private Sub SikyuDataShow(ByVal RowNo As Integer)
        Dim i As Integer
        Dim ryou As Double

        EventFlg = False
        ' A raw date such as 20240401 is formatted as "2024/04/01" and then converted with CDate.
        GcDateFrom.Value = CDate(Format(CInt(FGridSikyu.GetUserData(RowNo, 4)), "####/##/##"))
        ' A stored ToDay of 99999999 leaves the end date empty instead of being converted to a
        ' date.
        If CInt(FGridSikyu.GetUserData(RowNo, 5)) = 99999999 Then
            GcDateTo.Value = Nothing
        Else
            GcDateTo.Value = CDate(Format(CInt(FGridSikyu.GetUserData(RowNo, 5)), "####/##/##"))
        End If
        EventFlg = True

        '費用種類（選ぶとサービス種類が読み込まれる）
        Select Case FGridSikyu.GetUserData(RowNo, 0).ToString
            Case "1"
                RadioKaigo.Checked = True
            Case "2"
                RadioKunren.Checked = True
            Case "3"
                RadioRiyou.Checked = True
            Case "4"
                RadioKyuuhou.Checked = True
        End Select
        SvcSyuruiComboSet(HiyouSyuruiCDGet())

        ' The combo items start with the two-digit code. The service type is matched by its code
        ' in column 0, and the content by the code kept in user data.
        ComboSelect(ComboSvcSyurui, FGridSikyu(RowNo, 0).ToString)
        ComboSelect(ComboSvcNaiyou, FGridSikyu.GetUserData(RowNo, 2).ToString)

        ryou = CDbl(FGridSikyu.GetUserData(RowNo, 3))
        EventFlg = False
        ' A decimal hour amount is split into hours and minutes. For example, 1.5 gives H=1 and
        ' M=round(0.5×60)=30. The count and day fields receive the whole value.
        GcNumberSikyuuH.Value = Int(ryou)
        GcNumberSikyuuM.Value = Math.Round((ryou - Int(ryou)) * 60)
        GcNumberSikyuuC.Value = ryou
        GcNumberSikyuuD.Value = ryou
        ryou = CDbl(FGridSikyu(RowNo, 7))
        GcNumberIdouH.Value = Int(ryou)
        GcNumberIdouM.Value = Math.Round((ryou - Int(ryou)) * 60)
        ComboSyougai.SelectedIndex = -1
        For i = 0 To 2
            ' Stored letters "A" to "C" select items 0 to 2. Any other value leaves ComboSyougai
            ' with no selection.
            If FGridSikyu(RowNo, 6).ToString = Chr(Asc("A") + i) Then ComboSyougai.SelectedIndex = i
        Next
        EventFlg = True
    End Sub

    ''' <summary>
    ''' "コード:名称" のコンボでコードが一致する項目を選ぶ
    ''' </summary>
    Private Sub ComboSelect(ByVal cmb As ComboBox, ByVal Code As String)
        For i As Integer = 0 To cmb.Items.Count - 1
            ' Only the first two characters are compared, so codes are expected to be exactly two
            ' characters. When nothing matches, the selection is cleared.
            If Mid(cmb.Items(i).ToString, 1, 2) = Code Then
                cmb.SelectedIndex = i
                Exit Sub
            End If
        Next
        cmb.SelectedIndex = -1
    End Sub
#End Region

#Region "サービス種類・内容"
    Private Function HiyouSyuruiCDGet() As String
        ' The first checked radio decides the cost type. With none checked, the result is an empty
        ' string, and SvcSyuruiComboSet then leaves the lists empty.
        If RadioKaigo.Checked = True Then Return "1"
        If RadioKunren.Checked = True Then Return "2"
        If RadioRiyou.Checked = True Then Return "3"
        If RadioKyuuhou.Checked = True Then Return "4"
        Return ""
    End Function

    ''' <summary>
    ''' サービス種類コードの費用種類（1:介護給付 11～32, 2:訓練等給付 33～4x, 3:利用計画作成 5x, 4:旧法施設支援 6x～9x）
    ''' </summary>
    Private Function SvcHiyouSyurui(ByVal SvcCD As String) As String
        ' The first digit decides the result, and "31" and "32" are the only exceptions inside the
        ' 3 range. Codes shorter than two characters give an empty string.
        If SvcCD.Length < 2 Then Return ""
        Select Case SvcCD.Substring(0, 1)
            Case "1", "2"
                Return "1"
            Case "3"
                If SvcCD = "31" Or SvcCD = "32" Then Return "1"
                Return "2"
            Case "4"
                Return "2"
            Case "5"
                Return "3"
            Case "6", "7", "8", "9"
                Return "4"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' 費用種類のサービス種類を支給内容コード（M902）から読み込む（開始月に有効なもの）
    ''' </summary>
    Private Sub SvcSyuruiComboSet(ByVal Hiyou As String)
        Dim OleDbReader As OleDb.OleDbDataReader
        Dim strSQL As String
        Dim NenGetu As String
        ' The current service type code is captured before the lists are cleared, so that the same
        ' type can be reselected afterwards.
        Dim Before As String = Mid(ComboSvcSyurui.Text, 1, 2)

        EventFlg = False
        ComboSvcSyurui.Items.Clear()
        ComboSvcNaiyou.Items.Clear()
        EventFlg = True
        If Hiyou = "" Then Exit Sub

        ' The month comes from the start date, or from the current month when no start date is
        ' set.
        NenGetu = IIf(GcDateFrom.Value.HasValue, Format(GcDateFrom.Value, "yyyyMM"), Now.ToString("yyyyMM"))
        If ComDBSvc.OpenConnection() = False Then Exit Sub
        strSQL = "SELECT SvcSyuruiCD,MAX(SvcSyuruiMei) AS SvcMei"
        strSQL = strSQL & " FROM M902_ShikyuCDList"
        strSQL = strSQL & " WHERE FromDay <= ?"
        strSQL = strSQL & " AND ToDay >= ?"
        strSQL = strSQL & " GROUP BY SvcSyuruiCD"
        strSQL = strSQL & " ORDER BY SvcSyuruiCD"
        OleDbReader = Nothing
        EventFlg = False
        ' For month 202404, the parameters are 20240431 and 20240401. This keeps every code whose
        ' period overlaps any day of that month. Day 31 is an upper bound and works even for
        ' shorter months.
        If ComDBSvc.OpenReader(OleDbReader, strSQL, New Object() {CInt(NenGetu) * 100 + 31, CInt(NenGetu) * 100 + 1}) = True Then
            Do Until OleDbReader.Read = False
                ' The query returns every service type for the month. Only those whose first-digit
                ' rule gives the requested cost type are added.
                If SvcHiyouSyurui(OleDbReader("SvcSyuruiCD").ToString) = Hiyou Then
                    ComboSvcSyurui.Items.Add(OleDbReader("SvcSyuruiCD").ToString & ":" & OleDbReader("SvcMei").ToString)
                End If
            Loop
            OleDbReader.Close()
        End If
        ComDBSvc.CloseConnection()
        EventFlg = True

        '前の選択を残す
        If Before <> "" Then
            ComboSelect(ComboSvcSyurui, Before)
        End If
    End Sub

    Private Sub RadioHiyou_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles RadioKaigo.CheckedChanged, RadioKunren.CheckedChanged, RadioRiyou.CheckedChanged, RadioKyuuhou.CheckedChanged
        If EventFlg = False Then Exit Sub
        ' Switching radios raises CheckedChanged on both the old and the new button, so only the
        ' newly checked one reloads. In view mode, nothing is reloaded.
        If DirectCast(sender, RadioButton).Checked = False Then Exit Sub
        If EditMode = EditType.TYPE_OFF Then Exit Sub
        SvcSyuruiComboSet(HiyouSyuruiCDGet())
        PanelSet()
    End Sub

    Private Sub ComboSvcSyurui_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboSvcSyurui.SelectedIndexChanged
        If EventFlg = False Then Exit Sub
        If ComboSvcSyurui.SelectedIndex < 0 Then
            ComboSvcNaiyou.Items.Clear()
        Else
            ' The content list is loaded for the chosen type and for the start month, or for the
            ' current month when no start date is set.
            SvcNaiyouComboSet(Mid(ComboSvcSyurui.Text, 1, 2), _
                IIf(GcDateFrom.Value.HasValue, Format(GcDateFrom.Value, "yyyyMM"), Now.ToString("yyyyMM")))
        End If
        PanelSet()
    End Sub

    Private Sub ComboSvcNaiyou_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboSvcNaiyou.SelectedIndexChanged
        PanelSet()
    End Sub

    '-------------------------------------------------------------------------------
    '　支給開始日が変わればサービス内容を開始月のものに読み直す
    '-------------------------------------------------------------------------------
    Private Sub GcDateFrom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcDateFrom.ValueChanged
        ' In view mode and during programmatic changes this does nothing. A cleared date or an
        ' unchosen service type also skips the reload.
        If EventFlg = False Or EditMode = EditType.TYPE_OFF Then Exit Sub
        If GcDateFrom.Value.HasValue = False Then Exit Sub
        If ComboSvcSyurui.SelectedIndex < 0 Then Exit Sub
        ' The current content code is remembered so that it can be reselected if it is still valid
        ' in the new month.
        Dim Before As String = Mid(ComboSvcNaiyou.Text, 1, 2)
        SvcNaiyouComboSet(Mid(ComboSvcSyurui.Text, 1, 2), Format(GcDateFrom.Value, "yyyyMM"))
        If Before <> "" Then ComboSelect(ComboSvcNaiyou, Before)
    End Sub

    Private Sub GcDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
                Handles GcDateTo.Validating
        If GcDateTo.Value.HasValue = False Then
            GcDateTo.Value = Nothing
        End If
    End Sub

    ''' <summary>
    ''' 費用種類・サービスに応じて支給量・移動介護・障害程度区分の欄を表示する
    ''' </summary>
    Private Sub PanelSet()
        Dim Hiyou As String = HiyouSyuruiCDGet()
        Dim SvcCD As String = Mid(ComboSvcSyurui.Text, 1, 2)
        Dim Nx1 As String = Mid(ComboSvcNaiyou.Text, 1, 2)
        ' All amount panels are hidden first, so that at most one of them is shown. With no
        ' service type selected, none is shown.
        PanelSikyuuTime.Visible = False
        PanelSikyuuCount.Visible = False
        PanelSikyuuDay.Visible = False
        If ComboSvcSyurui.SelectedIndex >= 0 Then
            Select Case Hiyou
                Case "1"
                    ' This is the same rule as RyouText. For example, service "11" with content
                    ' "50" shows the count panel, while "11" with any other content shows the time
                    ' panel.
                    If SvcCD = "11" And Nx1 = "50" Then
                        PanelSikyuuCount.Visible = True
                    ElseIf SvcCD = "11" Or SvcCD = "12" Or SvcCD = "13" Or SvcCD = "15" Then
                        PanelSikyuuTime.Visible = True
                    Else
                        PanelSikyuuDay.Visible = True
                    End If
                Case "2"
                    If SvcCD = "33" And Nx1 = "08" Then
                        PanelSikyuuTime.Visible = True
                    Else
                        PanelSikyuuDay.Visible = True
                    End If
                ' Cost type "3" shows no amount panel.
                Case "4"
                    PanelSikyuuDay.Visible = True
            End Select
        End If
        '重度訪問介護の移動介護（T052）
        PanelIdou.Visible = (SvcCD = "12")
        '旧法施設支援・児童デイサービスは障害程度区分（A～C）
        PanelSyougai.Visible = (Hiyou = "4" Or SvcCD = "21") And ComboSvcSyurui.SelectedIndex >= 0
    End Sub
#End Region

#Region "入力項目の制御"
    ''' <summary>
    ''' The person name labels are kept while a person row is selected, because only the
    ''' decision-specific header fields change between decisions.
    ''' </summary>
    Private Sub HeaderClear()
        LabelCityCD.Text = ""
        LabelCityName.Text = ""
        LabelJukyuNo.Text = ""
        If SelectJukyuRowNo < 1 Then
            LabelJukyuName.Text = ""
            LabelJidouName.Text = ""
        End If
    End Sub

    Private Sub ControlClear()
        ' Events are suppressed while clearing, so that clearing the radios and combos does not
        ' trigger reloads. PanelSet then hides all panels, because no service type remains
        ' selected.
        EventFlg = False
        GcDateFrom.Value = Nothing
        GcDateTo.Value = Nothing
        RadioKaigo.Checked = False
        RadioKunren.Checked = False
        RadioRiyou.Checked = False
        RadioKyuuhou.Checked = False
        ComboSvcSyurui.Items.Clear()
        ComboSvcNaiyou.Items.Clear()
        GcNumberSikyuuH.Value = 0
        GcNumberSikyuuM.Value = 0
        GcNumberSikyuuC.Value = 0
        GcNumberSikyuuD.Value = 0
        GcNumberIdouH.Value = 0
        GcNumberIdouM.Value = 0
        ComboSyougai.SelectedIndex = -1
        EventFlg = True
        PanelSet()
    End Sub

    ''' <summary>
    ''' 支給内容詳細の使用可否
    ''' </summary>
    Private Sub ControlEnabled(ByVal EnabledValue As Boolean)
        ' The grids and the input fields are switched in opposite directions. While editing, the
        ' lists cannot change the selection under the form.
        FGridJukyu.Enabled = Not EnabledValue
        FGridRireki.Enabled = Not EnabledValue
        FGridSikyu.Enabled = Not EnabledValue
        If FGridJukyu.Enabled = True Then
            FGridJukyu.Focus()
        End If
        GcDateFrom.Enabled = EnabledValue
        GcDateTo.Enabled = EnabledValue
        RadioKaigo.Enabled = EnabledValue
        RadioKunren.Enabled = EnabledValue
        RadioRiyou.Enabled = EnabledValue
        RadioKyuuhou.Enabled = EnabledValue
        ComboSvcSyurui.Enabled = EnabledValue
        ComboSvcNaiyou.Enabled = EnabledValue
        GcNumberSikyuuH.Enabled = EnabledValue
        GcNumberSikyuuM.Enabled = EnabledValue
        GcNumberSikyuuC.Enabled = EnabledValue
        GcNumberSikyuuD.Enabled = EnabledValue
        GcNumberIdouH.Enabled = EnabledValue
        GcNumberIdouM.Enabled = EnabledValue
        ComboSyougai.Enabled = EnabledValue
    End Sub

    ''' <summary>
    ''' 支給内容ツールバーの使用可否
    ''' 0:全て不可, 1:支給内容選択時, 2:支給内容なし, 3:編集中
    ''' </summary>
    Private Sub TButtonSEnabled(Optional ByVal Pattern As Integer = 0)
        ' Pattern 1 allows new, correct and delete. Pattern 2 allows only new. Pattern 3 allows
        ' only save and cancel. Any other value disables all five buttons.
        Select Case Pattern
            Case 1
                TButtonSNew.Enabled = True
                TButtonSCorrect.Enabled = True
                TButtonSDelete.Enabled = True
                TButtonSSave.Enabled = False
                TButtonSCancel.Enabled = False
            Case 2
                TButtonSNew.Enabled = True
                TButtonSCorrect.Enabled = False
                TButtonSDelete.Enabled = False
                TButtonSSave.Enabled = False
                TButtonSCancel.Enabled = False
            Case 3
                TButtonSNew.Enabled = False
                TButtonSCorrect.Enabled = False
                TButtonSDelete.Enabled = False
                TButtonSSave.Enabled = True
                TButtonSCancel.Enabled = True
            Case Else
                TButtonSNew.Enabled = False
                TButtonSCorrect.Enabled = False
                TButtonSDelete.Enabled = False
                TButtonSSave.Enabled = False
                TButtonSCancel.Enabled = False
        End Select
    End Sub

    Private Sub TButtonSStateSet()
        ' Without a selected decision, every button is disabled. With a decision but no content
        ' row, only New is available.
        If FGridRireki.Row < 1 Or FGridRireki.Rows.Count <= 1 Then
            TButtonSEnabled(0)
        ElseIf SikyuRowNo < 1 Or FGridSikyu.Rows.Count <= 1 Then
            TButtonSEnabled(2)
        Else
            TButtonSEnabled(1)
        End If
    End Sub
#End Region

#Region "ツールバー"
    Private Sub TButtonSNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSNew.Click
        ' A new content row needs a selected decision, whose dates become the default period.
        If FGridRireki.Row < 1 Then Exit Sub
        EditMode = EditType.TYPE_NEW
        ControlClear()
        ControlEnabled(True)
        EventFlg = False
        '支給決定の開始日を初期値とする
        GcDateFrom.Value = CDate(Format(CInt(FGridRireki(FGridRireki.Row, 5)), "####/##/##"))
        If CInt(FGridRireki(FGridRireki.Row, 6)) <> 99999999 Then
            GcDateTo.Value = CDate(Format(CInt(FGridRireki(FGridRireki.Row, 6)), "####/##/##"))
        End If
        ' The radio is set with events suppressed, so SvcSyuruiComboSet("1") is called explicitly
        ' afterwards to fill the list for the new start month.
        RadioKaigo.Checked = True
        EventFlg = True
        SvcSyuruiComboSet("1")
        PanelSet()
        TButtonSEnabled(3)
        GcDateFrom.Focus()
    End Sub

    Private Sub TButtonSCorrect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSCorrect.Click
        ' Correct edits the values already shown by SikyuDataShow, so nothing is reloaded here.
        If SikyuRowNo < 1 Then Exit Sub
        EditMode = EditType.TYPE_CORRECT
        ControlEnabled(True)
        TButtonSEnabled(3)
        GcDateFrom.Focus()
    End Sub

    Private Sub TButtonSSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSSave.Click
        SikyuSave()
    End Sub

    Private Sub TButtonSCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSCancel.Click
        If MsgBox("入力した内容は消去されます。" + vbCrLf + _
                  "キャンセルしてもよろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        EditMode = EditType.TYPE_OFF
        ' Cancel redisplays the last selected row from the grid if it still exists. Otherwise, the
        ' inputs are emptied.
        If SikyuRowNo >= 1 And SikyuRowNo < FGridSikyu.Rows.Count Then
            SikyuDataShow(SikyuRowNo)
        Else
            ControlClear()
        End If
        ControlEnabled(False)
        TButtonSStateSet()
    End Sub

    '-------------------------------------------------------------------------------
    '　支給内容の削除（契約のあるものは削除できない）
    '-------------------------------------------------------------------------------
    Private Sub TButtonSDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSDelete.Click
        Dim SQL As String
        Dim obj As Object
        Dim flg As Boolean
        Dim row As Integer

        If SikyuRowNo < 1 Then Exit Sub

        ' This counts contracts for the same decision, service type and content whose period
        ' overlaps the row's period. The row's ToDay is compared with FromDay, and its FromDay
        ' with ToDay.
        SQL = "SELECT COUNT(*) FROM T026_Keiyaku"
        SQL = SQL & " WHERE ShikyuuKanriID = ?"
        SQL = SQL & " AND SvcSyuruiCD = ?"
        SQL = SQL & " AND SvcNx1CD = ?"
        SQL = SQL & " AND FromDay <= ?"
        SQL = SQL & " AND ToDay >= ?"
        obj = New Object
        If ParamScalar(ComDB, SQL, obj, CInt(FGridRireki(FGridRireki.Row, 7)), FGridSikyu(SikyuRowNo, 0).ToString, _
                       FGridSikyu.GetUserData(SikyuRowNo, 2).ToString, CInt(FGridSikyu.GetUserData(SikyuRowNo, 5)), _
                       CInt(FGridSikyu.GetUserData(SikyuRowNo, 4))) = False Then Exit Sub
        ' If any overlapping contract exists, the deletion is refused.
        If CInt(obj) > 0 Then
            MsgBox("このサービスは契約情報作成済みです。" & vbCrLf & _
                   "削除する場合は、先に" & vbCrLf & _
                   "契約情報を削除してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If MsgBox(FGridSikyu(SikyuRowNo, 1).ToString & "　" & FGridSikyu(SikyuRowNo, 2).ToString & vbCrLf & vbCrLf & _
                  "を削除します。よろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        If ComDB.OpenConnection() = False Then Exit Sub
        ' The T025 row and its T052 row are deleted in one transaction. If either statement fails,
        ' both are rolled back, and the grid is left unchanged.
        ComDB.BeginTransaction()
        SQL = "DELETE FROM T025_JkySkyNx WHERE JkySkyNxID = ?"
        ' Column 8 holds JkySkyNxID, which is the key shared by T025 and T052.
        flg = ComDB.ExecuteSQL(SQL, New Object() {CInt(FGridSikyu(SikyuRowNo, 8))})
        If flg = True Then
            SQL = "DELETE FROM T052_AddSkyNx WHERE JkySkyNxID = ?"
            flg = ComDB.ExecuteSQL(SQL, New Object() {CInt(FGridSikyu(SikyuRowNo, 8))})
        End If
        If flg = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()
        ComDB.CloseConnection()
        If flg = False Then Exit Sub

        row = SikyuRowNo
        EventFlg = False
        ' The grid row is removed under suppressed events, and Row is set to -1. The following
        ' assignment then fires the row handler, which shows the row that took the deleted row's
        ' place, or the new last row.
        FGridSikyu.RemoveItem(row)
        FGridSikyu.Row = -1
        EventFlg = True
        If FGridSikyu.Rows.Count > 1 Then
            If row >= FGridSikyu.Rows.Count Then row = FGridSikyu.Rows.Count - 1
            FGridSikyu.Row = row
        Else
            ' When no rows remain, SikyuRowNo is reset so that the toolbar offers only New.
            SikyuRowNo = 0
            ControlClear()
        End If
        TButtonSStateSet()
    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        ' Ending sets the mode before closing. ScreenFlg stays False, so FormClosing does not save
        ' the grid file.
        ScreenMode = ScreenType.TYPE_END
        Me.Close()
    End Sub

    Private Sub TButtonScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles TButtonKihon.Click, TButtonSikyuJou.Click, TButtonKeiyaku.Click
        If sender Is TButtonKihon Then
            ScreenMode = ScreenType.TYPE_KIHON
        ElseIf sender Is TButtonSikyuJou Then
            ScreenMode = ScreenType.TYPE_SIKYUINFO
        ElseIf sender Is TButtonKeiyaku Then
            ScreenMode = ScreenType.TYPE_KEIYAKU
        End If
        ' ScreenFlg tells FormClosing to keep the current mode and to save the person grid for the
        ' next screen visit.
        ScreenFlg = True
        Me.Close()
    End Sub
#End Region

End Class
