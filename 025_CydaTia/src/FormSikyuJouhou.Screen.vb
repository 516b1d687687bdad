Option Explicit On
Option Strict Off

Imports DordaVo.ClassComProc

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormSikyuJouhou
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
        ' Try/Finally ensures the base form is disposed even if disposing the component container
        ' throws.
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

    Friend WithEvents DropDownButton3 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents DropDownButton4 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents DropDownButton5 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents DropDownButton6 As GrapeCity.Win.Editors.DropDownButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoukan As System.Windows.Forms.Label

#Region "変数宣言"
    ''' <summary>
    ''' Set to True only by TButtonScreen_Click; FormClosing reads it to choose between ending the
    ''' program flow and saving the receiver grid to the temp file for the next screen.
    ''' </summary>
    Private ScreenFlg As Boolean = False
#End Region

#Region "画面の開閉"
    '-------------------------------------------------------------------------------
    '　画面が最初に開かれた時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormSikyuJouhou_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "ゆう！ケア／支援費・請求　支給情報"
        ' The form opens in view mode. EditMode is read later by the closing prompt and by the
        ' row-change handlers, which write input values back into the grids only while editing.
        EditMode = EditType.TYPE_OFF
        EventFlg = True
        ' SikyuDataShow reads rows of this DataSet's first table by the index stored in column 7
        ' of the history grid. FormClosed disposes it.
        dsSikyu = New DataSet

        '障害支援区分（区分１～６、SikyuSave は番号＋1 を保存）
        ComboSyougai.Items.Clear()
        ' Builds six items from "区分" plus the full-width digit; for example, i = 3 gives 区分３. The
        ' extra item appended next lands at index 6, which SikyuDataShow uses as the fallback for
        ' out-of-range values.
        For i As Integer = 1 To 6
            ComboSyougai.Items.Add("区分" & StrConv(i.ToString, VbStrConv.Wide))
        Next
        ComboSyougai.Items.Add("区分なし")
        '支払方法（番号をそのまま保存、RirekiItiranShow と同じ並び）
        ComboSiharai.Items.Clear()
        ' The order matters: the item index equals the stored ShiharaiHouhou value. Index 0 is the
        ' item for which ComboSiharai_SelectedIndexChanged shows LabelSyoukan.
        ComboSiharai.Items.Add("償還払い")
        ComboSiharai.Items.Add("口座振替")
        ComboSiharai.Items.Add("納付書")
        ComboSiharai.Items.Add("不払い")
        '市町村（ClassCydaTia が読み込んだ市町村マスター）
        ComboCityName.Items.Clear()
        ' Items are added in the same order as the rows of dsCity table 0, so combo index i is
        ' data row i. ComboCityName_SelectedIndexChanged and SikyuDataShow both depend on this
        ' alignment. If dsCity is empty, the combo stays empty.
        If dsCity IsNot Nothing AndAlso dsCity.Tables.Count > 0 Then
            For Each dr As DataRow In dsCity.Tables(0).Rows
                ComboCityName.Items.Add(dr("SMeiKanji").ToString)
            Next
        End If
        '利用者負担の選択肢（今月の区分）
        RiyoFtnComboSet(CInt(Now.ToString("yyyyMMdd")))

        ' Registers two named cell styles on the receiver grid, black text as "M" and red text as
        ' "W", so other code can apply them by name.
        Dim cs, csWh As C1.Win.C1FlexGrid.CellStyle
        cs = Me.FGridJukyu.Styles.Add("M")
        cs.ForeColor = Color.Black
        csWh = Me.FGridJukyu.Styles.Add("W")
        csWh.ForeColor = Color.Red

        ' EventFlg is cleared so that trimming the history grid to its header row does not run
        ' FGridRireki_BeforeRowColChange.
        EventFlg = False
        Me.FGridRireki.Rows.Count = 1
        EventFlg = True
        ControlClear()

        ' The receiver list is restored from the XML file that FormClosing writes when the user
        ' leaves for another screen. Row = -1 leaves nothing selected until the previous selection
        ' is restored below.
        If My.Computer.FileSystem.FileExists(TempPath & GRIDFILENAME) Then
            EventFlg = False
            Me.FGridJukyu.ReadXml(TempPath & GRIDFILENAME)
            Me.FGridJukyu.Row = -1
            EventFlg = True
        Else
            ' With no saved file, the receiver grid keeps only its header row.
            EventFlg = False
            Me.FGridJukyu.Rows.Count = 1
            EventFlg = True
        End If
        ' Reselects the receiver chosen before the screen switch, if it is still in range.
        ' EventFlg is True here, so the row-change handler fires and loads that receiver's
        ' history.
        If SelectJukyuRowNo > 0 And SelectJukyuRowNo < Me.FGridJukyu.Rows.Count Then
            Me.FGridJukyu.Row = SelectJukyuRowNo
        End If

        ' Starts in view mode with the inputs disabled, then sets the toolbar from the selection
        ' state that was just restored.
        ControlEnabled(False)
        TButtonStateSet()

        Dim frmProc As New DordaVo.ClassComProc
        frmProc.FormSizeInitialize(Me)
        frmProc = Nothing

    End Sub

    '-------------------------------------------------------------------------------
    '　画面が閉じられる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FormSikyuJouhou_FormClosing(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim result As MsgBoxResult

        ' Closing while editing asks Yes/No/Cancel. Yes saves and keeps the form open if the save
        ' fails. No discards the edits and closes. Cancel, or dismissing the dialog, keeps the
        ' form open.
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

        ' A plain close marks the end of the screen flow. A switch to another screen instead
        ' rewrites the temp file with the current receiver grid so the next Load can restore it.
        If ScreenFlg = False Then
            ScreenMode = ScreenType.TYPE_END
        Else
            ' The old file is deleted before writing, so the file holds only the current grid
            ' contents.
            If My.Computer.FileSystem.FileExists(TempPath & GRIDFILENAME) Then
                My.Computer.FileSystem.DeleteFile(TempPath & GRIDFILENAME)
            End If
            Me.FGridJukyu.WriteXml(TempPath & GRIDFILENAME)
        End If

    End Sub

    Private Sub FormSikyuJouhou_FormClosed(ByVal sender As Object, _
                    ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If dsSikyu IsNot Nothing Then
            dsSikyu.Dispose()
        End If
    End Sub
#End Region

#Region "一覧"
    '-------------------------------------------------------------------------------
    '　受給者一覧の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridJukyu_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridJukyu.BeforeRowColChange

        ' BeforeRowColChange also fires on column moves. Moves within the same row are ignored, as
        ' are changes made by code while EventFlg is False.
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub

        ' Choosing a different receiver resets SelKRirekiRowNo to 0.
        If SelectJukyuRowNo <> e.NewRange.r1 Then
            SelKRirekiRowNo = 0
        End If
        SelectJukyuRowNo = e.NewRange.r1

        ' A row below 1 means the header row or no selection (-1), so the history grid, the name
        ' labels and the inputs are all cleared.
        If e.NewRange.r1 < 1 Then
            EventFlg = False
            Me.FGridRireki.Rows.Count = 1
            EventFlg = True
            LabelJukyuName.Text = ""
            LabelJidouName.Text = ""
            ControlClear()
        Else
            ' Columns 0 and 2 of the receiver grid supply the two names shown in the labels.
            LabelJukyuName.Text = Me.FGridJukyu(e.NewRange.r1, 0)
            LabelJidouName.Text = Me.FGridJukyu(e.NewRange.r1, 2)
            ' RirekiItiranShow fills FGridRireki for the new receiver. If it returns False, the
            ' handler stops without updating the toolbar.
            If RirekiItiranShow() = False Then Exit Sub
            ' Row is reset to -1 silently so that setting it to 1 is always a real change. Without
            ' this, FGridRireki_BeforeRowColChange would exit on "same row" when row 1 was already
            ' selected, and the inputs would keep the previous receiver's data.
            EventFlg = False
            Me.FGridRireki.Row = -1
            EventFlg = True
            If Me.FGridRireki.Rows.Count > 1 Then
                Me.FGridRireki.Row = 1
            Else
                ' The receiver has no history, so the current-history index is cleared along with
                ' the inputs.
                RirekiRowNo = 0
                ControlClear()
            End If
        End If
        TButtonStateSet()

    End Sub

    '-------------------------------------------------------------------------------
    '　支給決定の履歴の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridRireki_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridRireki.BeforeRowColChange

        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub

        ' RirekiRowNo is recorded even for the header row, so the toolbar handlers see a value
        ' below 1 and do nothing.
        RirekiRowNo = e.NewRange.r1
        If e.NewRange.r1 < 1 Then Exit Sub

        ' Column 7 holds the row index into dsSikyu.Tables(0), not a database key.
        SikyuDataShow(CInt(Me.FGridRireki(e.NewRange.r1, 7)))
        TButtonStateSet()

    End Sub

    ''' <summary>
    ''' 支給決定（dsSikyu の行）と事業所・利用者負担・補足給付を入力項目に表示する
    ''' </summary>
    Private Sub SikyuDataShow(ByVal RowIndex As Integer)
        ' RowIndex must be a valid index into dsSikyu table 0. The value comes from column 7 of
        ' the history grid.
        Dim dr As DataRow = dsSikyu.Tables(0).Rows(RowIndex)
        Dim cm As New DordaVo.ClassComProc
        Dim ds As New DataSet
        Dim SQL As String
        Dim i As Integer

        ' Clearing first means any field not set below keeps its default, rather than a value left
        ' over from the previous row.
        ControlClear()

        EventFlg = False
        ' Format with "####/##/##" turns the stored eight-digit integer into slash-separated text,
        ' which CDate then parses.
        GcDateFrom.Value = CDate(Format(dr("FromDay"), "####/##/##"))
        EventFlg = True
        ' 99999999 is the stored value for "no end day". Changing CheckTo fires its handler, which
        ' sets or clears GcDateTo. The assignment right after then sets the final value.
        If CInt(dr("ToDay")) = 99999999 Then
            CheckTo.Checked = False
            GcDateTo.Value = Nothing
        Else
            CheckTo.Checked = True
            GcDateTo.Value = CDate(Format(dr("ToDay"), "####/##/##"))
        End If

        '市町村
        ComboCityName.SelectedIndex = -1
        For i = 0 To ComboCityName.Items.Count - 1
            If dsCity.Tables(0).Rows(i)("ShicyousonCD").ToString = dr("ShicyousonCD").ToString Then
                ComboCityName.SelectedIndex = i
                Exit For
            End If
        Next
        LabelCityCD.Text = dr("ShicyousonCD").ToString
        GcTextJukyuNo.Text = dr("JkyNo").ToString

        ' DBNullToZero turns null into 0. Stored 1–6 map to indexes 0–5; for example, 3 selects
        ' 区分３. Null, 0, 7 or any other value selects index 6, 区分なし.
        i = CInt(cm.DBNullToZero(dr("SyougaiKbnN")))
        ComboSyougai.SelectedIndex = IIf(i >= 1 And i <= 6, i - 1, 6)
        ' Values 0–3 select the same index. Null or any other value falls back to index 0, which
        ' also makes LabelSyoukan visible through the change handler.
        i = CInt(cm.DBNullToZero(dr("ShiharaiHouhou")))
        ComboSiharai.SelectedIndex = IIf(i >= 0 And i <= 3, i, 0)

        '上限額管理
        Select Case CInt(cm.DBNullToZero(dr("KanriHyouFlg")))
            Case 1
                RadioJougenOther.Checked = True
            Case 2
                RadioJougenOwn.Checked = True
            Case Else
                RadioJougenNone.Checked = True
        End Select
        JougenJigyoComboSet()
        LabelJougenJigyoNo.Text = dr("JK_JgyNo").ToString
        ' Looks up the stored office number in the rebuilt list. If it is not found, the combo
        ' stays unselected and only the label shows the number.
        For i = 0 To ComboJougenJigyoName.Items.Count - 1
            If JougenJigyoNo(i) = dr("JK_JgyNo").ToString Then
                ComboJougenJigyoName.SelectedIndex = i
                Exit For
            End If
        Next

        '上限額管理の対象事業所（T037）
        SQL = "SELECT T037.JgyNo,T071.JgyMei FROM T037_JgkSvcJgy AS T037"
        SQL = SQL & " LEFT JOIN T071_OtherJgy AS T071 ON T037.JgyNo = T071.JgyNo"
        SQL = SQL & " WHERE T037.ShikyuuKanriID = ?"
        SQL = SQL & " AND T037.FromDay = ?"
        SQL = SQL & " ORDER BY T037.JgyNo"
        ' The ? placeholders are filled in order: ShikyuuKanriID, then FromDay. The LEFT JOIN
        ' keeps offices missing from T071, whose name then prints as empty. The grid gets one row
        ' per result plus the header row.
        If ParamFill(ComDB, ds, SQL, "T037", dr("ShikyuuKanriID"), dr("FromDay")) = True Then
            FGridJigyo.Rows.Count = ds.Tables("T037").Rows.Count + 1
            For i = 0 To ds.Tables("T037").Rows.Count - 1
                FGridJigyo(i + 1, 0) = ds.Tables("T037").Rows(i)("JgyNo").ToString
                FGridJigyo(i + 1, 1) = ds.Tables("T037").Rows(i)("JgyMei").ToString
            Next
        End If

        '利用者負担額（T039）
        SQL = "SELECT * FROM T039_RyoFtn"
        SQL = SQL & " WHERE ShikyuuKanriID = ?"
        SQL = SQL & " ORDER BY FromDay DESC"
        ' Filtered only by ShikyuuKanriID, not by period, so every decision period with the same
        ' ID shows the same burden rows. Newest first, so row 1 is the latest.
        If ParamFill(ComDB, ds, SQL, "T039", dr("ShikyuuKanriID")) = True Then
            EventFlg = False
            FGridRiyoFtn.Rows.Count = ds.Tables("T039").Rows.Count + 1
            For i = 0 To ds.Tables("T039").Rows.Count - 1
                With ds.Tables("T039").Rows(i)
                    ' Cells show the era-style date text. The raw yyyyMMdd integer goes into
                    ' UserData of columns 0 and 2, which RiyoFtnRowShow and PeriodCellSet read and
                    ' write.
                    FGridRiyoFtn(i + 1, 0) = cm.LongDateToString(CInt(.Item("FromDay")), DateFormat.WaReki, True, False)
                    FGridRiyoFtn.SetUserData(i + 1, 0, CInt(.Item("FromDay")))
                    FGridRiyoFtn(i + 1, 1) = "～"
                    FGridRiyoFtn(i + 1, 2) = cm.LongDateToString(CInt(.Item("ToDay")), DateFormat.WaReki, True, False)
                    FGridRiyoFtn.SetUserData(i + 1, 2, CInt(.Item("ToDay")))
                    FGridRiyoFtn(i + 1, 3) = cm.DBNullToZero(.Item("SyotokuKbn"))
                    FGridRiyoFtn(i + 1, 4) = cm.DBNullToZero(.Item("JougenGaku"))
                    FGridRiyoFtn(i + 1, 5) = cm.DBNullToZero(.Item("AtpGen"))
                    FGridRiyoFtn(i + 1, 6) = cm.DBNullToZero(.Item("JoseiFlg"))
                    FGridRiyoFtn(i + 1, 7) = cm.DBNullToZero(.Item("JoseiRitsu"))
                End With
            Next
            ' Row is reset to -1 silently, then set to 1 with events on, so the row handler fires
            ' and loads row 1 into the inputs.
            FGridRiyoFtn.Row = -1
            EventFlg = True
            FGridRiyoFtn.AutoSizeCols()
            If FGridRiyoFtn.Rows.Count > 1 Then FGridRiyoFtn.Row = 1
        End If

        '補足給付額（T040）
        SQL = "SELECT * FROM T040_HskKyfGaku"
        SQL = SQL & " WHERE ShikyuuKanriID = ?"
        SQL = SQL & " ORDER BY FromDay DESC"
        ' Same pattern as the burden grid: one row per T040 record, newest start day first, dates
        ' in both display text and UserData.
        If ParamFill(ComDB, ds, SQL, "T040", dr("ShikyuuKanriID")) = True Then
            EventFlg = False
            FGridHosoku.Rows.Count = ds.Tables("T040").Rows.Count + 1
            For i = 0 To ds.Tables("T040").Rows.Count - 1
                With ds.Tables("T040").Rows(i)
                    FGridHosoku(i + 1, 0) = cm.LongDateToString(CInt(.Item("FromDay")), DateFormat.WaReki, True, False)
                    FGridHosoku.SetUserData(i + 1, 0, CInt(.Item("FromDay")))
                    FGridHosoku(i + 1, 1) = "～"
                    FGridHosoku(i + 1, 2) = cm.LongDateToString(CInt(.Item("ToDay")), DateFormat.WaReki, True, False)
                    FGridHosoku.SetUserData(i + 1, 2, CInt(.Item("ToDay")))
                    FGridHosoku(i + 1, 3) = cm.DBNullToZero(.Item("HskKyfGak"))
                End With
            Next
            ' Resetting to -1 before selecting row 1 forces the handler to run and show the first
            ' row.
            FGridHosoku.Row = -1
            EventFlg = True
            FGridHosoku.AutoSizeCols()
            If FGridHosoku.Rows.Count > 1 Then FGridHosoku.Row = 1
        End If

        ' ds was reused for three queries; each filled its own named table.
        ds.Dispose()
        cm = Nothing
    End Sub

    '-------------------------------------------------------------------------------
    '　利用者負担額の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridRiyoFtn_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridRiyoFtn.BeforeRowColChange
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub
        ' When leaving a valid row while editing, RiyoFtnItiranSet writes the inputs back into
        ' that row. If it returns False, the move is cancelled and the user stays on the row. With
        ' OldRange -1 (after a silent reset), nothing is written back.
        If EditMode <> EditType.TYPE_OFF And e.OldRange.r1 >= 1 And e.OldRange.r1 < FGridRiyoFtn.Rows.Count Then
            If RiyoFtnItiranSet(e.OldRange.r1) = False Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        RiyoFtnRowShow(e.NewRange.r1)
    End Sub

    Private Sub RiyoFtnRowShow(ByVal RowNo As Integer)
        Dim cm As New DordaVo.ClassComProc
        Dim FromDay As Integer
        Dim kbn As Integer
        ' Header or out-of-range rows are ignored, leaving the inputs as they were.
        If RowNo < 1 Or RowNo >= FGridRiyoFtn.Rows.Count Then Exit Sub
        EventFlg = False
        ' UserData column 0 holds the start day as a yyyyMMdd integer; column 2 holds the end day,
        ' or 99999999 when there is none.
        FromDay = CInt(FGridRiyoFtn.GetUserData(RowNo, 0))
        GcDateRiyoFtnFrom.Value = CDate(Format(FromDay, "####/##/##"))
        If CInt(FGridRiyoFtn.GetUserData(RowNo, 2)) = 99999999 Then
            GcDateRiyoFtnTo.Value = Nothing
        Else
            GcDateRiyoFtnTo.Value = CDate(Format(CInt(FGridRiyoFtn.GetUserData(RowNo, 2)), "####/##/##"))
        End If
        ' The income choices depend on the start day, so they are rebuilt before the index is
        ' chosen.
        RiyoFtnComboSet(FromDay)
        '所得区分（RiyoFtnItiranSet の逆）
        kbn = CInt(cm.DBNullToZero(FGridRiyoFtn(RowNo, 3)))
        ' For start days at or after the cut-off in this line, stored class values from 2 up are
        ' one above the combo index. For example, a stored 3 selects index 2, while 0 and 1 are
        ' used as they are.
        If FromDay >= 20100401 And kbn >= 2 Then kbn = Math.Max(kbn - 1, 1)
        ' An index beyond the rebuilt choices leaves the selection unchanged.
        If kbn < ComboSyotoku.Items.Count Then ComboSyotoku.SelectedIndex = kbn
        GcNumberJougenGaku.Value = CDec(cm.DBNullToZero(FGridRiyoFtn(RowNo, 4)))
        ' AtpGen 2 ticks the reduction box and JoseiFlg 1 ticks the subsidy box; any other value
        ' leaves them unticked.
        CheckAGenmen.Checked = (CInt(cm.DBNullToZero(FGridRiyoFtn(RowNo, 5))) = 2)
        CheckJosei.Checked = (CInt(cm.DBNullToZero(FGridRiyoFtn(RowNo, 6))) = 1)
        NumUDJoseiRitu.Value = CDec(cm.DBNullToZero(FGridRiyoFtn(RowNo, 7)))
        EventFlg = True
        ' Set after EventFlg is restored. The rate is editable only while editing and only when
        ' the subsidy box is ticked.
        NumUDJoseiRitu.Enabled = EditMode <> EditType.TYPE_OFF And CheckJosei.Checked
        cm = Nothing
    End Sub

    '-------------------------------------------------------------------------------
    '　補足給付額の行が変わる時の処理
    '-------------------------------------------------------------------------------
    Private Sub FGridHosoku_BeforeRowColChange(ByVal sender As Object, _
            ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridHosoku.BeforeRowColChange
        If e.NewRange.r1 = e.OldRange.r1 Then Exit Sub
        If EventFlg = False Then Exit Sub
        ' Same write-back-or-cancel rule as the burden grid, using HosokuItiranSet for the row
        ' being left.
        If EditMode <> EditType.TYPE_OFF And e.OldRange.r1 >= 1 And e.OldRange.r1 < FGridHosoku.Rows.Count Then
            If HosokuItiranSet(e.OldRange.r1) = False Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        HosokuRowShow(e.NewRange.r1)
    End Sub

    Private Sub HosokuRowShow(ByVal RowNo As Integer)
        Dim cm As New DordaVo.ClassComProc
        ' Ignores the header row and out-of-range rows.
        If RowNo < 1 Or RowNo >= FGridHosoku.Rows.Count Then Exit Sub
        EventFlg = False
        GcDateHosokuFrom.Value = CDate(Format(CInt(FGridHosoku.GetUserData(RowNo, 0)), "####/##/##"))
        ' A 99999999 end day shows as an empty date.
        If CInt(FGridHosoku.GetUserData(RowNo, 2)) = 99999999 Then
            GcDateHosokuTo.Value = Nothing
        Else
            GcDateHosokuTo.Value = CDate(Format(CInt(FGridHosoku.GetUserData(RowNo, 2)), "####/##/##"))
        End If
        GcNumberHosokuGaku.Value = CDec(cm.DBNullToZero(FGridHosoku(RowNo, 3)))
        EventFlg = True
        cm = Nothing
    End Sub
#End Region

#Region "入力項目のイベント"
    Private Sub CheckTo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles CheckTo.CheckedChanged
        ' Skipped while code fills the inputs. Ticking the box seeds today's date, and the date is
        ' editable only in edit mode. Unticking clears it, meaning no end day.
        If EventFlg = False Then Exit Sub
        If CheckTo.Checked Then
            GcDateTo.Enabled = (EditMode <> EditType.TYPE_OFF)
            GcDateTo.Value = CDate(Now.ToString("yyyy/MM/dd"))
        Else
            GcDateTo.Enabled = False
            GcDateTo.Value = Nothing
        End If
    End Sub

    Private Sub ComboCityName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboCityName.SelectedIndexChanged
        ' Uses the combo/dsCity row alignment set up in Load. No selection clears the code label.
        If ComboCityName.SelectedIndex < 0 Then
            LabelCityCD.Text = ""
        Else
            LabelCityCD.Text = dsCity.Tables(0).Rows(ComboCityName.SelectedIndex)("ShicyousonCD").ToString
        End If
    End Sub

    Private Sub ComboSiharai_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboSiharai.SelectedIndexChanged
        '償還払いは市町村への請求対象外
        LabelSyoukan.Visible = (ComboSiharai.SelectedIndex = 0)
    End Sub

    '-------------------------------------------------------------------------------
    '　上限額管理（なし・他社・自社）
    '-------------------------------------------------------------------------------
    Private Sub RadioJougen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles RadioJougenNone.CheckedChanged, RadioJougenOther.CheckedChanged, RadioJougenOwn.CheckedChanged
        If EventFlg = False Then Exit Sub
        ' CheckedChanged fires both for the radio being unchecked and for the one being checked.
        ' Only the newly checked one proceeds, so the rebuild runs once per switch.
        If DirectCast(sender, RadioButton).Checked = False Then Exit Sub
        JougenJigyoComboSet()
        LabelJougenJigyoNo.Text = ""
        ' Only the own-office mode keeps the list of target offices; the other two modes empty it
        ' down to the header row.
        If RadioJougenOwn.Checked = False Then
            FGridJigyo.Rows.Count = 1
        End If
        ' In the "other" and "own" modes, the first office is preselected when the list has any
        ' entries. The "none" mode leaves the combo empty.
        If ComboJougenJigyoName.Items.Count > 0 And RadioJougenNone.Checked = False Then
            ComboJougenJigyoName.SelectedIndex = 0
        End If
        Dim editing As Boolean = (EditMode <> EditType.TYPE_OFF)
        ' The office combo is usable only while editing, with a non-"none" mode and at least one
        ' choice. Adding and removing target offices is allowed only in own mode.
        ComboJougenJigyoName.Enabled = editing And Not RadioJougenNone.Checked And ComboJougenJigyoName.Items.Count > 0
        ButtonJigyoAdd.Enabled = editing And RadioJougenOwn.Checked
        ButtonJigyoDelete.Enabled = editing And RadioJougenOwn.Checked
    End Sub

    ''' <summary>
    ''' 上限額管理事業所の選択肢（他社：その他事業所 T071、自社：事業所 T001）
    ''' </summary>
    Private Sub JougenJigyoComboSet()
        ' "Other" reads dsOther and "own" reads dsJigyo. With "none", ds stays Nothing and the
        ' combo stays empty. EventFlg is off so that clearing the items does not reset the office
        ' label.
        Dim ds As DataSet = Nothing
        EventFlg = False
        ComboJougenJigyoName.Items.Clear()
        If RadioJougenOther.Checked = True Then
            ds = dsOther
        ElseIf RadioJougenOwn.Checked = True Then
            ds = dsJigyo
        End If
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            For Each dr As DataRow In ds.Tables(0).Rows
                ComboJougenJigyoName.Items.Add(dr("JgyMei").ToString)
            Next
        End If
        EventFlg = True
    End Sub

    ''' <summary>
    ''' Index must follow the combo order, which JougenJigyoComboSet built from the same table's row
    ''' order. Returns "" in "none" mode.
    ''' </summary>
    Private Function JougenJigyoNo(ByVal Index As Integer) As String
        If RadioJougenOther.Checked = True Then
            Return dsOther.Tables(0).Rows(Index)("JgyNo").ToString
        ElseIf RadioJougenOwn.Checked = True Then
            Return dsJigyo.Tables(0).Rows(Index)("JgyNo").ToString
        End If
        Return ""
    End Function

    Private Sub ComboJougenJigyoName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboJougenJigyoName.SelectedIndexChanged
        ' Ignored while JougenJigyoComboSet or the display code is filling the combo.
        If EventFlg = False Then Exit Sub
        If ComboJougenJigyoName.SelectedIndex < 0 Then
            LabelJougenJigyoNo.Text = ""
        Else
            LabelJougenJigyoNo.Text = JougenJigyoNo(ComboJougenJigyoName.SelectedIndex)
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '　上限額管理の対象事業所の追加・削除（FormServiceJigyo）
    '-------------------------------------------------------------------------------
    Private Sub ButtonJigyoAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonJigyoAdd.Click
        ' The dialog returns office numbers and names as parallel comma-separated strings. Split
        ' breaks them into matching arrays, so index i of each refers to the same office.
        Dim JgyNo() As String
        Dim JgyMei() As String
        Dim i As Integer, j As Integer
        Dim found As Boolean
        Using frm As New FormServiceJigyo
            ' A cancelled dialog or an empty number list changes nothing. Using disposes the
            ' dialog once its values are read.
            If frm.ShowDialog() <> DialogResult.OK Then Exit Sub
            If CStr(frm.JigyoNo) = "" Then Exit Sub
            JgyNo = Split(CStr(frm.JigyoNo), ",")
            JgyMei = Split(CStr(frm.JigyoName), ",")
        End Using
        ' Each returned number is checked against column 0; numbers already listed are skipped.
        ' The name comes from the same position and is empty if the name list is shorter.
        For i = 0 To JgyNo.Length - 1
            found = False
            For j = 1 To FGridJigyo.Rows.Count - 1
                If FGridJigyo(j, 0).ToString = JgyNo(i) Then found = True
            Next
            If found = False Then
                FGridJigyo.Rows.Add()
                FGridJigyo(FGridJigyo.Rows.Count - 1, 0) = JgyNo(i)
                FGridJigyo(FGridJigyo.Rows.Count - 1, 1) = IIf(i < JgyMei.Length, JgyMei(i), "")
            End If
        Next
        FGridJigyo.AutoSizeCols()
    End Sub

    Private Sub ButtonJigyoDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonJigyoDelete.Click
        ' Needs at least one data row and a selected data row.
        If FGridJigyo.Rows.Count <= 1 Or FGridJigyo.Row < 1 Then Exit Sub
        FGridJigyo.RemoveItem(FGridJigyo.Row)
    End Sub

    '-------------------------------------------------------------------------------
    '　利用者負担額
    '-------------------------------------------------------------------------------
    Private Sub ButtonRiyoFtnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRiyoFtnAdd.Click
        ' FGridRiyoFtnRowAdd leaves the new row selected, and RiyoFtnRowShow then loads it into
        ' the inputs.
        FGridRiyoFtnRowAdd()
        RiyoFtnRowShow(FGridRiyoFtn.Row)
    End Sub

    Private Sub ButtonRiyoFtnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRiyoFtnDel.Click
        If FGridRiyoFtn.Rows.Count <= 1 Or FGridRiyoFtn.Row < 1 Then Exit Sub
        ' The removal is silent, and Row is reset to -1 before row 1 is selected. Because OldRange
        ' is then -1, the row handler writes nothing back, so the deleted row's inputs never
        ' overwrite another row.
        EventFlg = False
        FGridRiyoFtn.RemoveItem(FGridRiyoFtn.Row)
        FGridRiyoFtn.Row = -1
        EventFlg = True
        If FGridRiyoFtn.Rows.Count > 1 Then FGridRiyoFtn.Row = 1
        RiyoFtnControlEnabled(EditMode <> EditType.TYPE_OFF)
    End Sub

    ''' <summary>
    ''' Writes the changed date into the selected row: column 0 for the start day, column 2 for the
    ''' end day. A new start day also rebuilds the income choices.
    ''' </summary>
    Private Sub GcDateRiyoFtn_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcDateRiyoFtnFrom.ValueChanged, GcDateRiyoFtnTo.ValueChanged
        If EventFlg = False Then Exit Sub
        PeriodCellSet(FGridRiyoFtn, DirectCast(sender, GrapeCity.Win.Editors.GcDate), IIf(sender Is GcDateRiyoFtnFrom, 0, 2))
        If sender Is GcDateRiyoFtnFrom And GcDateRiyoFtnFrom.Value.HasValue Then
            RiyoFtnComboSet(CInt(Format(GcDateRiyoFtnFrom.Value, "yyyyMMdd")))
        End If
    End Sub

    Private Sub GcDateHosoku_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles GcDateHosokuFrom.ValueChanged, GcDateHosokuTo.ValueChanged
        If EventFlg = False Then Exit Sub
        PeriodCellSet(FGridHosoku, DirectCast(sender, GrapeCity.Win.Editors.GcDate), IIf(sender Is GcDateHosokuFrom, 0, 2))
    End Sub

    ''' <summary>
    ''' 期間の日付を選択行の表示と UserData（yyyyMMdd、空は99999999）に書く
    ''' </summary>
    Private Sub PeriodCellSet(ByVal fgrid As C1.Win.C1FlexGrid.C1FlexGrid, ByVal dt As GrapeCity.Win.Editors.GcDate, ByVal Col As Integer)
        Dim cm As New DordaVo.ClassComProc
        ' Does nothing unless a data row is selected.
        If fgrid.Row < 1 Or fgrid.Row >= fgrid.Rows.Count Then Exit Sub
        ' A set date is stored as a yyyyMMdd integer and shown as an era-style date. An empty date
        ' stores 99999999 and shows blank for the start column or "無期限" for the end column.
        If dt.Value.HasValue Then
            fgrid.SetUserData(fgrid.Row, Col, CInt(Format(dt.Value, "yyyyMMdd")))
            fgrid(fgrid.Row, Col) = cm.LongDateToString(CInt(Format(dt.Value, "yyyyMMdd")), DateFormat.WaReki, True, False)
        Else
            fgrid.SetUserData(fgrid.Row, Col, 99999999)
            fgrid(fgrid.Row, Col) = IIf(Col = 0, "", "無期限")
        End If
        cm = Nothing
    End Sub

    Private Sub ComboSyotoku_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboSyotoku.SelectedIndexChanged
        ' Skipped while code fills the inputs. Both combos are in the same order, so picking an
        ' income class selects the matching monthly limit by index.
        If EventFlg = False Then Exit Sub
        '所得区分と負担上限月額の選択肢は同じ並び
        If ComboSyotoku.SelectedIndex >= 0 And ComboSyotoku.SelectedIndex < ComboJougenGaku.Items.Count Then
            ComboJougenGaku.SelectedIndex = ComboSyotoku.SelectedIndex
        End If
    End Sub

    Private Sub ComboJougenGaku_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles ComboJougenGaku.SelectedIndexChanged
        If ComboJougenGaku.SelectedIndex < 0 Then Exit Sub
        ' Commas are removed before Val, so "9,300" becomes 9300. Val stops at the first character
        ' it cannot read, so trailing text is ignored.
        GcNumberJougenGaku.Value = CDec(Val(Replace(ComboJougenGaku.Text, ",", "")))
    End Sub

    Private Sub CheckJosei_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles CheckJosei.CheckedChanged
        ' The rate is enabled only while editing, with the box ticked and at least one burden row.
        NumUDJoseiRitu.Enabled = (EditMode <> EditType.TYPE_OFF) And CheckJosei.Checked And FGridRiyoFtn.Rows.Count > 1
    End Sub

    '-------------------------------------------------------------------------------
    '　助成基準値（助成率を基準の100％に戻す）
    '-------------------------------------------------------------------------------
    Private Sub ButtonJosei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonJosei.Click
        ' Ticking the box fires CheckJosei_CheckedChanged, which updates whether the rate control
        ' is enabled.
        CheckJosei.Checked = True
        NumUDJoseiRitu.Value = 100
    End Sub

    '-------------------------------------------------------------------------------
    '　補足給付額
    '-------------------------------------------------------------------------------
    Private Sub ButtonHosokuAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHosokuAdd.Click
        Dim WorkFrom As Integer
        Dim RowNo As Integer
        Dim cm As New DordaVo.ClassComProc

        ' With existing rows, the selected row is written back first. Row 1, the newest, must have
        ' an end day, and the new start is the day after it; DateAdd handles month and year
        ' rollover.
        If FGridHosoku.Rows.Count > 1 Then
            If HosokuItiranSet(FGridHosoku.Row) = False Then Exit Sub
            If CInt(FGridHosoku.GetUserData(1, 2)) = 99999999 Then
                MsgBox("最新の履歴の終了日を入力してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
                GcDateHosokuTo.Focus()
                Exit Sub
            End If
            WorkFrom = CInt(Format(DateAdd(DateInterval.Day, 1, CDate(Format(CInt(FGridHosoku.GetUserData(1, 2)), "####/##/##"))), "yyyyMMdd"))
        ElseIf GcDateFrom.Value.HasValue Then
            WorkFrom = CInt(Format(GcDateFrom.Value, "yyyyMMdd"))
        Else
            WorkFrom = CInt(Format(Now, "yyyyMM01"))
        End If

        EventFlg = False
        ' The new row is appended at the bottom, then swapped upward row by row to keep
        ' newest-first order. With three existing rows, it goes in at row 4 and swaps 4↔3, 3↔2,
        ' 2↔1. Text cells 0–3 and the UserData of columns 0 and 2 move together.
        FGridHosoku.Rows.Add()
        RowNo = FGridHosoku.Rows.Count - 1
        FGridHosoku(RowNo, 0) = cm.LongDateToString(WorkFrom, DateFormat.WaReki, True, False)
        FGridHosoku.SetUserData(RowNo, 0, WorkFrom)
        FGridHosoku(RowNo, 1) = "～"
        FGridHosoku(RowNo, 2) = "無期限"
        FGridHosoku.SetUserData(RowNo, 2, 99999999)
        FGridHosoku(RowNo, 3) = 0
        '開始日の降順（新しい行を先頭へ）
        For r As Integer = RowNo To 2 Step -1
            For c As Integer = 0 To 3
                Dim v As Object = FGridHosoku(r, c)
                FGridHosoku(r, c) = FGridHosoku(r - 1, c)
                FGridHosoku(r - 1, c) = v
            Next
            For Each c As Integer In New Integer() {0, 2}
                Dim v As Object = FGridHosoku.GetUserData(r, c)
                FGridHosoku.SetUserData(r, c, FGridHosoku.GetUserData(r - 1, c))
                FGridHosoku.SetUserData(r - 1, c, v)
            Next
        Next
        ' Resetting to -1 before selecting row 1 makes the handler run without writing back, so
        ' the new row is shown in the inputs.
        FGridHosoku.Row = -1
        EventFlg = True
        FGridHosoku.AutoSizeCols()
        FGridHosoku.Row = 1
        HosokuControlEnabled(True)
        cm = Nothing
    End Sub

    Private Sub ButtonHosokuDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonHosokuDel.Click
        ' Same silent-remove-and-reselect pattern as the burden delete, so no write-back happens
        ' into a surviving row.
        If FGridHosoku.Rows.Count <= 1 Or FGridHosoku.Row < 1 Then Exit Sub
        EventFlg = False
        FGridHosoku.RemoveItem(FGridHosoku.Row)
        FGridHosoku.Row = -1
        EventFlg = True
        If FGridHosoku.Rows.Count > 1 Then FGridHosoku.Row = 1
        HosokuControlEnabled(EditMode <> EditType.TYPE_OFF)
    End Sub
#End Region

#Region "ツールバー"
    Private Sub TButtonStateSet()
        ' Toolbar state 0 means no receiver, 2 means a receiver with no history, and 1 means a
        ' receiver with history. The edit buttons use state 3.
        If SelectJukyuRowNo < 1 Or FGridJukyu.Rows.Count <= 1 Then
            TButtonEnabled(0)
        ElseIf FGridRireki.Rows.Count <= 1 Then
            TButtonEnabled(2)
        Else
            TButtonEnabled(1)
        End If
    End Sub

    Private Sub TButtonNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonNew.Click
        ' A new decision requires a selected receiver. Its inputs start from ControlClear(True).
        If SelectJukyuRowNo < 1 Then Exit Sub
        EditMode = EditType.TYPE_NEW
        ControlClear(True)
        ControlEnabled(True)
        TButtonEnabled(3)
        GcDateFrom.Focus()
    End Sub

    '-------------------------------------------------------------------------------
    '　履歴追加（最新の支給決定の翌日から、内容を引き継ぐ）
    '-------------------------------------------------------------------------------
    Private Sub TButtonAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonAdd.Click
        ' Selecting row 1 loads it through the history handler. If row 1 is already selected, the
        ' inputs already show it. A row whose end day is open cannot be followed by a new period.
        FGridRireki.Row = 1
        If GcDateTo.Value.HasValue = False Then
            MsgBox("最新の履歴で有効期間の終了日が設定されていません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If
        EditMode = EditType.TYPE_ADD
        EventFlg = False
        ' The new start is the old end day plus one. Unticking CheckTo fires its handler with
        ' events on, which also clears the end day.
        GcDateFrom.Value = DateAdd("d", 1, GcDateTo.Value)
        EventFlg = True
        CheckTo.Checked = False
        GcDateTo.Value = Nothing
        ControlEnabled(True)
        TButtonEnabled(3)
        GcDateFrom.Focus()
    End Sub

    Private Sub TButtonCorrect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonCorrect.Click
        ' Correction requires a selected history row.
        If RirekiRowNo < 1 Then Exit Sub
        EditMode = EditType.TYPE_CORRECT
        ControlEnabled(True)
        TButtonEnabled(3)
        GcDateFrom.Focus()
    End Sub

    Private Sub TButtonSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonSave.Click
        ' Saving is done entirely by SikyuSave; its result is not used here.
        SikyuSave()
    End Sub

    Private Sub TButtonCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonCancel.Click
        If MsgBox("入力した内容は消去されます。" + vbCrLf + _
                  "キャンセルしてもよろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        EditMode = EditType.TYPE_OFF
        ' Reloads the stored data of the current history row, discarding the edits. With no valid
        ' row, the inputs are cleared.
        If RirekiRowNo >= 1 And RirekiRowNo < FGridRireki.Rows.Count Then
            SikyuDataShow(CInt(FGridRireki(RirekiRowNo, 7)))
        Else
            ControlClear()
        End If
        ControlEnabled(False)
        TButtonStateSet()
    End Sub

    '-------------------------------------------------------------------------------
    '　支給決定の削除（支給内容・契約がある場合は削除できない）
    '-------------------------------------------------------------------------------
    Private Sub TButtonDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonDelete.Click
        Dim dr As DataRow
        Dim SQL As String
        Dim obj As Object
        Dim flg As Boolean
        Dim row As Integer

        If RirekiRowNo < 1 Then Exit Sub
        dr = dsSikyu.Tables(0).Rows(CInt(FGridRireki(RirekiRowNo, 7)))

        '期間内の契約があれば削除しない
        SQL = "SELECT COUNT(*) FROM T026_Keiyaku"
        SQL = SQL & " WHERE ShikyuuKanriID = ?"
        SQL = SQL & " AND FromDay <= ?"
        SQL = SQL & " AND ToDay >= ?"
        obj = New Object
        ' If the count query fails, the delete stops without a message here.
        If ParamScalar(ComDB, SQL, obj, dr("ShikyuuKanriID"), dr("ToDay"), dr("FromDay")) = False Then Exit Sub
        If CInt(obj) > 0 Then
            MsgBox("この支給決定期間には契約情報があります。" & vbCrLf & _
                   "削除する場合は、先に" & vbCrLf & _
                   "契約情報を削除してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If MsgBox("有効期間：" & FGridRireki(RirekiRowNo, 2).ToString & "～" & FGridRireki(RirekiRowNo, 3).ToString & vbCrLf & vbCrLf & _
                  "の支給情報を削除します。よろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "ゆう！ケア") <> MsgBoxResult.Ok Then
            Exit Sub
        End If

        ' Every delete runs in one transaction. The T024 and T037 rows for this exact period go
        ' first. Any failure rolls back everything, so either all rows go or none do.
        If ComDB.OpenConnection() = False Then Exit Sub
        ComDB.BeginTransaction()
        SQL = "DELETE FROM T024_Shikyuu"
        SQL = SQL & " WHERE ShikyuuKanriID = ?"
        SQL = SQL & " AND FromDay = ?"
        flg = ComDB.ExecuteSQL(SQL, New Object() {dr("ShikyuuKanriID"), dr("FromDay")})
        If flg = True Then
            SQL = "DELETE FROM T037_JgkSvcJgy"
            SQL = SQL & " WHERE ShikyuuKanriID = ?"
            SQL = SQL & " AND FromDay = ?"
            flg = ComDB.ExecuteSQL(SQL, New Object() {dr("ShikyuuKanriID"), dr("FromDay")})
        End If
        '同じ支給IDの期間がほかに無ければ、利用者負担・補足給付・支給内容も削除
        If flg = True Then
            obj = New Object
            ' Counted inside the same transaction, so the period just deleted is already excluded.
            ' Only when no period is left for the ID are the ID-wide tables deleted too.
            SQL = "SELECT COUNT(*) FROM T024_Shikyuu WHERE ShikyuuKanriID = ?"
            flg = ComDB.GetScalar(SQL, obj, New Object() {dr("ShikyuuKanriID")})
            If flg = True AndAlso CInt(obj) = 0 Then
                For Each tbl As String In New String() {"T039_RyoFtn", "T040_HskKyfGaku", "T025_JkySkyNx", "T052_AddSkyNx"}
                    SQL = "DELETE FROM " & tbl & " WHERE ShikyuuKanriID = ?"
                    flg = ComDB.ExecuteSQL(SQL, New Object() {dr("ShikyuuKanriID")})
                    ' Stops at the first failed delete; flg False then leads to a rollback.
                    If flg = False Then Exit For
                Next
            End If
        End If
        If flg = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ' EndTransaction and CloseConnection run whether the work was committed or rolled back.
        ComDB.EndTransaction()
        ComDB.CloseConnection()
        If flg = False Then Exit Sub

        ' The same index is kept, or the last row if the removed row was at the end. For example,
        ' removing row 3 of three data rows selects row 2. dsSikyu is left untouched, so column 7
        ' indexes in the remaining rows still point at the right DataRows.
        row = RirekiRowNo
        EventFlg = False
        FGridRireki.RemoveItem(row)
        FGridRireki.Row = -1
        EventFlg = True
        If FGridRireki.Rows.Count > 1 Then
            If row >= FGridRireki.Rows.Count Then row = FGridRireki.Rows.Count - 1
            FGridRireki.Row = row
        Else
            RirekiRowNo = 0
            ControlClear()
        End If
        TButtonStateSet()
    End Sub

    Private Sub TButtonEnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TButtonEnd.Click
        ' FormClosing may still prompt to save. Because ScreenFlg stays False, it also sets the
        ' end mode.
        ScreenMode = ScreenType.TYPE_END
        Me.Close()
    End Sub

    Private Sub TButtonScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles TButtonKihon.Click, TButtonSikyuNai.Click, TButtonKeiyaku.Click
        ' Records which screen to open next. ScreenFlg makes FormClosing save the receiver grid to
        ' the temp file instead of ending the flow.
        If sender Is TButtonKihon Then
            ScreenMode = ScreenType.TYPE_KIHON
        ElseIf sender Is TButtonSikyuNai Then
            ScreenMode = ScreenType.TYPE_SIKYUCONT
        ElseIf sender Is TButtonKeiyaku Then
            ScreenMode = ScreenType.TYPE_KEIYAKU
        End If
        ScreenFlg = True
        Me.Close()
    End Sub
#End Region

End Class
