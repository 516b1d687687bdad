' Shows and edits the 支給 records of the recipient selected in FGridJukyu: it loads that
' recipient's history into FGridRireki, resets the entry controls and two sub-grids (利用者負担額
' FGridRiyoFtn and 補足 FGridHosoku), switches controls between browse and input mode, and copies
' entry-control values into the current sub-grid row. EventFlg is set False while grid row counts
' and some control values are changed in code, and is set back to True afterwards. ControlClear
' and ControlEnabled each pass their argument on to the RiyoFtn and Hosoku versions, and
' TButtonEnabled sets the toolbar buttons from a numbered pattern.
Imports System.Math
Imports OleDb
Imports IxtaTix
Imports JaldeTro
Imports DordaVo

Partial Public Class FormSikyuJouhou
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' False only while code changes grids or controls; each method here that clears it sets it
    ''' back to True before continuing.
    ''' </summary>
    Private EventFlg As Boolean
    ''' <summary>
    ''' Filled by RirekiItiranShow; its Tables(0) row order matches FGridRireki rows 1 onward.
    ''' </summary>
    Private dsSikyu As DataSet

    Friend WithEvents NumUDJoseiRitu As System.Windows.Forms.NumericUpDown
    Friend WithEvents GcNumberJougenGaku As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents CheckJosei As System.Windows.Forms.CheckBox
    Friend WithEvents ComboJougenGaku As System.Windows.Forms.ComboBox
    Friend WithEvents GcNumberHosokuGaku As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcDateHosokuTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents GcDateHosokuFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents CheckAGenmen As System.Windows.Forms.CheckBox
    Friend WithEvents FGridRiyoFtn As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents GcDateRiyoFtnTo As GrapeCity.Win.Editors.GcDate
    Friend WithEvents GcDateRiyoFtnFrom As GrapeCity.Win.Editors.GcDate
    Friend WithEvents ButtonRiyoFtnDel As System.Windows.Forms.Button
    Friend WithEvents ButtonRiyoFtnAdd As System.Windows.Forms.Button
    Friend WithEvents ComboSyotoku As System.Windows.Forms.ComboBox
    Friend WithEvents FGridHosoku As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents ButtonHosokuDel As System.Windows.Forms.Button
    Friend WithEvents ButtonHosokuAdd As System.Windows.Forms.Button

#Region "支給情報函数"
    ''' <summary>
    ''' Returns True only when DataFill succeeds; the grid is first cut back to its header row, so a
    ''' failed fill leaves the history empty.
    ''' </summary>
    Private Function RirekiItiranShow() As Boolean
        Dim RetBool As Boolean = False
        EventFlg = False
        FGridRireki.Rows.Count = 1
        EventFlg = True

        Dim SQL As String = "SELECT T024.*,T011.SMeiKanji"
        SQL = SQL & " FROM T024_Shikyuu AS T024"
        SQL = SQL & " LEFT JOIN T011_Shicyouson AS T011"
        SQL = SQL & " ON (T024.ShicyousonCD = T011.ShicyousonCD"
        ' LEFT JOIN limited to FukushiCD '0': a record with no matching city still appears, with
        ' an empty city name.
        SQL = SQL & " AND T011.FukushiCD = '0')"
        ' The recipient ID comes from hidden column 7 of the selected FGridJukyu row; CInt fails
        ' if that cell is not numeric.
        SQL = SQL & " WHERE T024.JkyID = " & CInt(FGridJukyu(SelectJukyuRowNo, 7))
        ' Newest period first, so grid row 1 is the latest record.
        SQL = SQL & " ORDER BY T024.FromDay DESC"

        If ComDB.DataFill(dsSikyu, SQL, "T024", True) Then
            EventFlg = False
            ' One grid row per data row, plus the header row 0.
            FGridRireki.Rows.Count = dsSikyu.Tables(0).Rows.Count + 1
            EventFlg = True
            Dim ComClass = New ClassComProc
            Dim FGridColNo As Integer = 0

            For i As Integer = 0 To dsSikyu.Tables(0).Rows.Count - 1
                Dim dRow As DataRow = dsSikyu.Tables(0).Rows(i)

                FGridRireki(i + 1, 0) = dRow("SMeiKanji").ToString
                FGridRireki(i + 1, 1) = dRow("JkyNo").ToString
                FGridRireki(i + 1, 2) = ComClass.LongDateToString(CInt(dRow("FromDay")), ClassComProc.DateFormat.WaReki, True, False)
                FGridRireki(i + 1, 3) = ComClass.LongDateToString(CInt(dRow("ToDay")), ClassComProc.DateFormat.WaReki, True, False)

                ' String range: a value such as "3" is shown as 区分３ (StrConv widens the digit); an
                ' empty or null value falls to 区分なし.
                Select Case dRow("SyougaiKbnN").ToString
                    Case "1" To "6"
                        FGridRireki(i + 1, 4) = "区分" & StrConv(dRow("SyougaiKbnN").ToString, VbStrConv.Wide)
                    Case Else
                        FGridRireki(i + 1, 4) = "区分なし"
                End Select

                ' Codes 1 to 3 get their own labels; any other result, including 0, is shown as
                ' 償還払い.
                Select Case ComClass.DBNullToZero(dRow("ShiharaiHouhou"))
                    Case 1
                        FGridRireki(i + 1, 5) = "口座振替"
                    Case 2
                        FGridRireki(i + 1, 5) = "納付書"
                    Case 3
                        FGridRireki(i + 1, 5) = "不払い"
                    Case Else
                        FGridRireki(i + 1, 5) = "償還払い"
                End Select

                Select Case ComClass.DBNullToZero(dRow("KanriHyouFlg"))
                    Case 1
                        FGridRireki(i + 1, 6) = "他社"
                    Case 2
                        FGridRireki(i + 1, 6) = "自社"
                    Case Else
                        FGridRireki(i + 1, 6) = "なし"
                End Select

                ' Hidden column 7 keeps the data-row index i, so a grid row maps back to
                ' dsSikyu.Tables(0).Rows(i).
                FGridRireki(i + 1, 7) = i

                dRow = Nothing
            Next
            ComClass = Nothing
            FGridRireki.AutoSizeCols()
            RetBool = True
        End If

        Return RetBool

    End Function
#End Region

#Region "窓口函数"
    ''' <summary>
    ''' With DefaultShow False every field is blanked; with True it fills new-entry defaults (first
    ''' of this month, first city, first 障害 item, 支払 index 1) and then clears the two sub-areas the
    ''' same way.
    ''' </summary>
    Private Sub ControlClear(Optional ByVal DefaultShow As Boolean = False)
        '支給情報コントロールクリア
        EventFlg = False

        GcDateFrom.Value = Nothing
        If DefaultShow = True Then
            ' Today's date is formatted with the day forced to 01 and parsed back, e.g. any day in
            ' March gives 1 March of the same year.
            GcDateFrom.Value = CDate(Now().ToString("yyyy/MM/01"))
        End If
        EventFlg = True

        CheckTo.Checked = False
        GcDateTo.Value = Nothing

        LabelCityCD.Text = ""
        ComboCityName.SelectedIndex = -1

        If DefaultShow = True Then
            ' Index 0 is set only when the city list has items, because an empty combo cannot take
            ' index 0.
            If ComboCityName.Items.Count > 0 Then
                ComboCityName.SelectedIndex = 0
            Else
                ComboCityName.SelectedIndex = -1
            End If
        End If

        GcTextJukyuNo.Text = ""

        ComboSyougai.SelectedIndex = -1
        If DefaultShow = True Then
            ComboSyougai.SelectedIndex = 0
        End If

        ComboSiharai.SelectedIndex = -1
        If DefaultShow = True Then
            ComboSiharai.SelectedIndex = 1
        End If

        ' The radio change is made with EventFlg False, so it is marked as programmatic.
        EventFlg = False
        RadioJougenNone.Checked = True
        EventFlg = True

        LabelJougenJigyoNo.Text = ""
        ComboJougenJigyoName.SelectedIndex = -1
        FGridJigyo.Rows.Count = 1

        ' The sub-areas are cleared last, after the main fields and the 事業所 grid.
        RiyoFtnControlClear(DefaultShow)
        HosokuControlClear(DefaultShow)

    End Sub

    ''' <summary>
    ''' Empties the 利用者負担額 grid and fields; with DefaultShow True it adds one row and sets defaults
    ''' of 所得 index 2 and 上限額 9300.
    ''' </summary>
    Private Sub RiyoFtnControlClear(Optional ByVal DefaultShow As Boolean = False)
        EventFlg = False

        GcDateRiyoFtnFrom.Value = Nothing
        If DefaultShow = True Then
            GcDateRiyoFtnFrom.Value = CDate(Now().ToString("yyyy/MM/01"))
        End If

        GcDateRiyoFtnTo.Value = Nothing
        FGridRiyoFtn.Rows.Count = 1
        ' EventFlg is already True again before the default row is added, so only the date and
        ' grid reset are marked as programmatic.
        EventFlg = True

        If DefaultShow = True Then
            '利用者負担額テーブルに１行追加
            FGridRiyoFtnRowAdd()
        End If

        ComboSyotoku.SelectedIndex = -1
        If DefaultShow = True Then
            ComboSyotoku.SelectedIndex = 2
        End If

        GcNumberJougenGaku.Value = 0
        If DefaultShow = True Then
            GcNumberJougenGaku.Value = 9300
        End If
        CheckAGenmen.Checked = False
        CheckJosei.Checked = False
        ' 助成 is unchecked and its rate zeroed in both modes.
        NumUDJoseiRitu.Value = 0
    End Sub

    ''' <summary>
    ''' Same pattern as RiyoFtnControlClear, but no default row is added; only the start date gets a
    ''' default.
    ''' </summary>
    Private Sub HosokuControlClear(Optional ByVal DefaultShow As Boolean = False)
        EventFlg = False

        GcDateHosokuFrom.Value = Nothing
        If DefaultShow = True Then
            GcDateHosokuFrom.Value = CDate(Now().ToString("yyyy/MM/01"))
        End If

        GcDateHosokuTo.Value = Nothing
        FGridHosoku.Rows.Count = 1
        EventFlg = True

        GcNumberHosokuGaku.Value = 0
    End Sub


    ''' <summary>
    ''' Writes the entry fields into row RowNo only if RiyoHosokuInputCheck(0) passes; the row's
    ''' start date is read from the user data of column 0 as a yyyyMMdd integer.
    ''' </summary>
    Private Function RiyoFtnItiranSet(ByVal RowNo As Integer) As Boolean
        If RiyoHosokuInputCheck(0) = False Then
            Return False
        End If

        Dim FromDay As Integer = CInt(FGridRiyoFtn.GetUserData(RowNo, 0))
        ' For periods starting on or after 20100401, indices 0 and 1 are stored as they are and
        ' higher indices are shifted up by one (index 2 stores 3); earlier periods store the index
        ' unchanged.
        If FromDay >= 20100401 Then
            Select Case ComboSyotoku.SelectedIndex
                Case 0, 1
                    FGridRiyoFtn(RowNo, 3) = ComboSyotoku.SelectedIndex
                Case Else
                    FGridRiyoFtn(RowNo, 3) = (ComboSyotoku.SelectedIndex + 1)
            End Select
        Else
            FGridRiyoFtn(RowNo, 3) = ComboSyotoku.SelectedIndex
        End If
        FGridRiyoFtn(RowNo, 4) = GcNumberJougenGaku.Value
        ' CheckState is 0 when unchecked and 1 when checked, so column 5 gets 1 or 2 while column
        ' 6 gets 0 or 1.
        FGridRiyoFtn(RowNo, 5) = CheckAGenmen.CheckState + 1
        FGridRiyoFtn(RowNo, 6) = CheckJosei.CheckState
        ' The 助成 rate is kept only while 助成 is checked; otherwise 0 is stored whatever the spinner
        ' shows.
        If CheckJosei.Checked = True Then
            FGridRiyoFtn(RowNo, 7) = NumUDJoseiRitu.Value
        Else
            FGridRiyoFtn(RowNo, 7) = 0
        End If
        Return True

    End Function

    ''' <summary>
    ''' Uses check mode 1 and writes only the amount into column 3.
    ''' </summary>
    Private Function HosokuItiranSet(ByVal RowNo As Integer) As Boolean
        If RiyoHosokuInputCheck(1) = False Then
            Return False
        End If
        FGridHosoku(RowNo, 3) = GcNumberHosokuGaku.Value
        Return True
    End Function

    ''' <summary>
    ''' True means input mode: the list grids are locked and the entry controls opened; False
    ''' reverses this and returns focus to FGridJukyu.
    ''' </summary>
    Private Sub ControlEnabled(ByVal EnabledValue As Boolean)
        FGridJukyu.Enabled = Not EnabledValue
        FGridRireki.Enabled = Not EnabledValue
        If FGridJukyu.Enabled = True Then
            FGridJukyu.Focus()
        End If
        GcDateFrom.Enabled = EnabledValue
        CheckTo.Enabled = EnabledValue
        ' The end date can be edited only when its checkbox is ticked.
        GcDateTo.Enabled = EnabledValue And CheckTo.Checked
        ComboCityName.Enabled = EnabledValue
        GcTextJukyuNo.Enabled = EnabledValue
        ComboSyougai.Enabled = EnabledValue
        ComboSiharai.Enabled = EnabledValue

        ButtonRiyoFtnAdd.Enabled = EnabledValue
        ButtonRiyoFtnDel.Enabled = EnabledValue
        ButtonHosokuAdd.Enabled = EnabledValue
        ButtonHosokuDel.Enabled = EnabledValue

        RadioJougenNone.Enabled = EnabledValue
        RadioJougenOther.Enabled = EnabledValue
        RadioJougenOwn.Enabled = EnabledValue
        ' The 事業所 combo needs input mode, a 上限管理 choice other than none, and at least one item.
        ComboJougenJigyoName.Enabled = EnabledValue And Not RadioJougenNone.Checked _
                                        And ComboJougenJigyoName.Items.Count > 0
        ' Adding or deleting 事業所 rows is allowed only for 自社 上限管理.
        ButtonJigyoAdd.Enabled = EnabledValue And RadioJougenOwn.Checked
        ButtonJigyoDelete.Enabled = EnabledValue And RadioJougenOwn.Checked

        RiyoFtnControlEnabled(EnabledValue)
        HosokuControlEnabled(EnabledValue)

    End Sub

    Private Sub RiyoFtnControlEnabled(ByVal EnabledValue As Boolean)
        ' Input is allowed only when the grid has a data row beyond the header.
        EnabledValue = EnabledValue And FGridRiyoFtn.Rows.Count > 1

        GcDateRiyoFtnFrom.Enabled = EnabledValue
        GcDateRiyoFtnTo.Enabled = EnabledValue
        ComboSyotoku.Enabled = EnabledValue
        GcNumberJougenGaku.Enabled = EnabledValue
        ComboJougenGaku.Enabled = EnabledValue
        CheckAGenmen.Enabled = EnabledValue
        CheckJosei.Enabled = EnabledValue
        ' The rate spinner also needs 助成 ticked.
        NumUDJoseiRitu.Enabled = EnabledValue And CheckJosei.Checked
        ButtonJosei.Enabled = EnabledValue
    End Sub

    Private Sub HosokuControlEnabled(ByVal EnabledValue As Boolean)
        ' Same header-only rule as the 利用者負担額 area.
        EnabledValue = EnabledValue And FGridHosoku.Rows.Count > 1

        GcDateHosokuFrom.Enabled = EnabledValue
        GcDateHosokuTo.Enabled = EnabledValue
        GcNumberHosokuGaku.Enabled = EnabledValue

    End Sub

    ''' <summary>
    ''' Pattern 3 enables only Save and Cancel, 1 enables every button except those two, 2 leaves
    ''' only New, and any other value, including the default 0, disables all.
    ''' </summary>
    Private Sub TButtonEnabled(Optional ByVal Pattern As Integer = 0)
        Select Case Pattern
            Case 1      '支給情報単体表示
                TButtonNew.Enabled = True
                TButtonAdd.Enabled = True
                TButtonCorrect.Enabled = True
                TButtonDelete.Enabled = True
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
            Case 2      '支給申請中でない場合
                TButtonNew.Enabled = True
                TButtonAdd.Enabled = False
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
            Case 3      '入力中
                TButtonNew.Enabled = False
                TButtonAdd.Enabled = False
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonSave.Enabled = True
                TButtonCancel.Enabled = True
            Case Else       '支給情報リストが無い場合
                TButtonNew.Enabled = False
                TButtonAdd.Enabled = False
                TButtonCorrect.Enabled = False
                TButtonDelete.Enabled = False
                TButtonSave.Enabled = False
                TButtonCancel.Enabled = False
        End Select
    End Sub

#End Region

End Class
