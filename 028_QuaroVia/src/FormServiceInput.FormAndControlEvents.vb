' Runs the life cycle and control events of a service-entry form. On load it binds highlight
' helpers to the input controls, opens the database connections and works out the billing month's
' first and last dates. It then builds a shared WHERE clause and runs the initializers in a fixed
' order behind a progress window. The time combos and date-time editors mirror each other, with
' EventOff stopping the two from feeding back into each other. Calendar clicks select matching
' entry-grid rows, while CalenderSetOn stops the grids' selection handlers from pushing back to
' the calendar. DispMode, set by the radio buttons, decides which grids show, how wide the service
' grid is and which calendar sync runs; a check box adds or removes a linked pair of records
' inside one transaction.
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Calendar
Imports DordaVo
Imports YJComWait
Imports JaldeTro

Partial Public Class FormServiceInput
    Inherits Form

    ''' <summary>
    ''' Releases what the Load handler set up: the two datasets, the service connection and the
    ''' ComEvent helpers. Load calls Me.Close when initialization fails, so this handler also runs
    ''' after a partial load.
    ''' </summary>
    Private Sub FormServiceInput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If dsAddCD IsNot Nothing Then
            dsAddCD.Dispose()
            dsAddCD = Nothing
        End If
        If dsRiyosyaAdd IsNot Nothing Then
            dsRiyosyaAdd.Dispose()
            dsRiyosyaAdd = Nothing
        End If

        ComSvcDB.CloseConnection()

        Dim intCnt As Integer

        ' The loop follows the array's own length, so it clears every slot that Load filled.
        For intCnt = 0 To ComEvent.Length - 1
            ComEvent(intCnt) = Nothing
        Next intCnt

    End Sub

    ' 説　明：ロードイベント
    ' 備　考：
    Private Sub FormServiceInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim strEndDate As String
        Dim intCnt As Integer
        Dim blnResult As Boolean
        Dim objFormWait As FormWait
        Dim strSvcTitle As String

        ' Any service type other than Niccyu gets the second title. The chosen prefix goes in
        ' front of the caption set in the designer.
        If SvcType = ClassSvcInput.ServiceType.Niccyu Then
            strSvcTitle = "日中活動系"
        Else
            strSvcTitle = "居住系"      ' 暫定
        End If
        Me.Text = "ゆう！ケア／支援費・請求　" & strSvcTitle & Me.Text

        ' Every slot gets a fresh helper before binding. Indices 0 through 8 are bound below, so
        ' ComEvent must hold at least nine elements.
        For intCnt = 0 To ComEvent.Length - 1
            ComEvent(intCnt) = New ClassComEvent()
        Next intCnt

        ' The combos and date editors use SandyBrown, while the two check boxes bound at indices 7
        ' and 8 use LightCoral.
        ComEvent(0).BindControl(ComboKeiyaku, Color.SandyBrown)
        ComEvent(1).BindControl(GcDateTimeFrom, Color.SandyBrown)
        ComEvent(2).BindControl(GcDateTimeTo, Color.SandyBrown)

        ComEvent(3).BindControl(ComboTimeFrom, Color.SandyBrown)
        ComEvent(4).BindControl(ComboTimeTo, Color.SandyBrown)

        ComEvent(5).BindControl(ComboSvcJyokyo, Color.SandyBrown)
        ComEvent(6).BindControl(ComboSvcKeitai, Color.SandyBrown)
        ComEvent(7).BindControl(CheckSisetuGai, Color.LightCoral)
        ComEvent(8).BindControl(CheckJougenKanri, Color.LightCoral)

        ' If the main connection cannot be opened, the handler returns before the wait window
        ' exists and without calling Me.Close. The controls stay bound but no data is loaded.
        If ComDB.OpenConnection = False Then

            Exit Sub

        End If

        ' The bar has seven steps, and each stage that succeeds advances it by one. It reaches 7
        ' only on the path that sets blnResult to True.
        objFormWait = New FormWait()
        With objFormWait
            .BarMaxValue = 7
            .BarValue = 0
            .WaitMessage = "サービス入力画面を準備中です..."
        End With
        objFormWait.Show()
        objFormWait.Refresh()

        blnResult = False

        ' If the service connection fails, blnResult stays False and control falls through to
        ' FormLoad_Exit, which closes the form.
        If ComSvcDB.OpenConnection = False Then

        Else

            With New ClassComProc()

                ' 04/03/30 請求対象月編集不具合修正
                ' 月初日、月末日取得
                ' 04/04/27 月末日取得不備
                dteMonth1st = CDate(.LongDateToString(CInt(strCurMonth & "01"), ClassComProc.DateFormat.Seireki, True, False))
                ' strCurMonth is a six-digit year-month string: appending "01" gives the first
                ' day, and appending MonthLastDay as two digits gives the last day. For example, a
                ' month whose MonthLastDay is 30 yields the string with "30" on the end, which
                ' LongDateToString turns into dteMonthEnd.
                strEndDate = strCurMonth & Format(.MonthLastDay(strCurMonth), "00")
                dteMonthEnd = CDate(.LongDateToString(CInt(strEndDate), ClassComProc.DateFormat.Seireki, True, False))

                ' strSQLWhere is shared state that CheckJougenKanri_CheckedChanged reuses to find
                ' the flagged record, so it must be built before any handler queries with it.
                strSQLWhere = " WHERE ShikyuuKanriID = " & strCurShikyuID
                strSQLWhere &= " AND JgySvcKanriID = " & strSelJgSvcID
                strSQLWhere &= " AND Month = " & strCurMonth

                ' Starts True so that selection changes in the entry grids update the calendar.
                ' GcCalendarService_ClickDate clears it only while it is toggling rows.
                CalenderSetOn = True

                objFormWait.BarValue = 1

                ' Each initializer returns False on failure, and the GoTo skips every later stage
                ' with blnResult still False. The add-code master is loaded before InitControl,
                ' then the business, recipient and service data follow before ShowInputData
                ' displays them.
                If GetAddCDMaster() = False Then
                    GoTo FormLoad_Exit
                End If

                Call InitControl()      ' コントロール初期化

                objFormWait.BarValue = 2

                If InitJigyoInfo() = False Then
                    GoTo FormLoad_Exit
                End If

                objFormWait.BarValue = 3

                If InitJyukyusyaInfo() = False Then     ' 04/01/20 ADD 予実対応
                    GoTo FormLoad_Exit
                End If

                objFormWait.BarValue = 4

                If InitService() = False Then
                    GoTo FormLoad_Exit
                End If

                objFormWait.BarValue = 5

                ShowInputData()         ' データセット表示

                objFormWait.BarValue = 6
                ' The form ends in modeOff. The calendar click handler acts only in this mode, and
                ' ComboKeiyaku ignores changes while in it.
                ChangeEditMode(EditType.modeOff)

                objFormWait.BarValue = 7
                blnResult = True

            End With

        End If

FormLoad_Exit:

        ' The main connection is closed on both the success and failure paths. The service
        ' connection stays open until FormClosed.
        ComDB.CloseConnection()

        objFormWait.Close()
        objFormWait = Nothing

        ' 04/04/23 ADD
        ' コントロール初期化発生エラー対応
        ' Form_Loadで初期化エラーの場合、即クローズイベントを発生
        If blnResult = False Then
            ' Closing here raises FormClosed, which disposes whatever had been created before the
            ' failure.
            Me.Close()
            Exit Sub
        End If

        ' 03/03/18
        With New ClassComProc()

            ' Size initialization runs only after a fully successful load.
            Call .FormSizeInitialize(Me)

        End With

    End Sub

    Private Sub FormServiceInput_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove

    End Sub

    ''' <summary>
    ''' The width comes from DispMode through ResizeEntryServiceGrid, and the height is then copied
    ''' from FGridEntryHiyo so the grids line up.
    ''' </summary>
    Private Sub FormServiceInput_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        Call ResizeEntryServiceGrid()

        FGridEntryService.Height = FGridEntryHiyo.Height

    End Sub

    ''' <summary>
    ''' Limits the service calendar to the overlap of the selected contract period and the billing
    ''' month. The combo text is read as a start date in characters 1–10 and an end date from
    ''' character 14 onward. For example, a contract starting mid-month with no end date sets
    ''' MinDate to its start and leaves MaxDate at month end.
    ''' </summary>
    Private Sub ComboKeiyaku_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboKeiyaku.SelectedIndexChanged

        Dim strStDate As String
        Dim strEdDate As String

        If ComboKeiyaku.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' Only reacts while editing. Load leaves the form in modeOff, so the initial fill of the
        ' combo does not move the calendar.
        If EditMode = EditType.modeOff Then
            Exit Sub
        End If

        ' 07/05/14 契約期間が請求月をまたがっている場合に発生する不具合対応
        ' 　　　　 契約期間が請求月をまたいでいる場合、カレンダーが正しく表示されないため、情報を補完する 
        strStDate = Mid(ComboKeiyaku.Text, 1, 10)
        strEdDate = Mid(ComboKeiyaku.Text, 14)

        ' An empty end date is treated as open-ended, so the month-end bound stays in force.
        If strEdDate = "" Then
            strEdDate = "9999/12/31"
        End If

        With GcCalendarService

            ' Resets to the full month first, so a narrower range left by a previously selected
            ' contract does not carry over.
            .MinDate = dteMonth1st
            .MaxDate = dteMonthEnd

            '契約開始日が月初日以降の場合,契約開始日より選択可 
            If CDate(strStDate) > dteMonth1st Then
                .MinDate = CDate(strStDate)
            End If

            If CDate(strEdDate) < dteMonthEnd Then
                .MaxDate = CDate(strEdDate)
            End If

        End With

    End Sub

    ''' <summary>
    ''' Shared by both time combos: it writes the chosen time into the matching date-time editor.
    ''' That editor's ValueChanged writes back to the combo, and the EventOff flag it sets keeps
    ''' this handler from re-entering.
    ''' </summary>
    Private Sub ComboTimeFrom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTimeFrom.SelectedIndexChanged, ComboTimeTo.SelectedIndexChanged

        Dim objGcDate As GrapeCity.Win.Editors.GcDate
        Dim strTime As String

        If EventOff = True Then
            Exit Sub
        End If

        strTime = CType(sender, ComboBox).Text

        If sender Is ComboTimeFrom Then
            objGcDate = Me.GcDateTimeFrom
        Else
            objGcDate = Me.GcDateTimeTo
        End If

        ' An empty combo clears the editor, which in turn blanks the duration label.
        If strTime = "" Then
            objGcDate.Value = Nothing
        Else
            objGcDate.Value = CDate(strTime)
        End If

    End Sub

    ''' <summary>
    ''' Formats the editor's time into its combo, rounding the minutes down to the DefKizami step,
    ''' and then refreshes the duration label.
    ''' </summary>
    Private Sub GcDateFrom_ValueChanged(sender As Object, e As EventArgs) Handles GcDateTimeTo.ValueChanged, GcDateTimeFrom.ValueChanged

        Dim objGcDate As GrapeCity.Win.Editors.GcDate
        Dim objComBox As ComboBox
        Dim intKizami As Integer
        Dim strHour As String
        Dim strMin As String
        Dim intII As Integer

        Dim intTime As Integer

        ' Set so that writing the combo's Text does not loop back through
        ' ComboTimeFrom_SelectedIndexChanged. It is cleared before the duration is worked out.
        EventOff = True

        objGcDate = CType(sender, GrapeCity.Win.Editors.GcDate)

        strHour = Format(objGcDate.Value, "HH")
        strMin = Format(objGcDate.Value, "mm")

        ' The loop finds the first multiple of the step above the minute and takes the one below
        ' it. With DefKizami "15" and minute 37, steps 15 and 30 fail, 37 < 45 matches, and the
        ' result is "30". An empty DefKizami leaves the minutes as they are.
        If DefKizami <> "" Then

            intKizami = CInt(DefKizami)

            For intII = 1 To 60 \ intKizami

                If Val(strMin) < intKizami * intII Then
                    strMin = Format(intKizami * (intII - 1), "00")
                    Exit For
                End If

            Next
        End If

        If sender Is GcDateTimeFrom Then
            objComBox = ComboTimeFrom
        Else
            objComBox = ComboTimeTo
        End If

        ' A cleared editor formats to an empty hour, so the combo is emptied instead of showing
        ' ":".
        If strHour = "" Then
            objComBox.Text = ""
        Else
            objComBox.Text = strHour & ":" & strMin
        End If

        EventOff = False

        ' The duration needs both ends; if either editor is empty, the label is blanked.
        If GcDateTimeFrom.Value.ToString = "" Or GcDateTimeTo.Value.ToString = "" Then

            LabelJikanSu.Text = ""
            Exit Sub
        End If

        intTime = CInt(DateDiff(DateInterval.Minute, CDate(GcDateTimeFrom.Value), CDate(GcDateTimeTo.Value)))

        ' A negative difference is taken as crossing midnight. From 22:00 to 01:30 gives −1230
        ' minutes; adding 1440 gives 210, which is shown as "03:30".
        If intTime < 0 Then
            intTime = intTime + (24 * 60)
        End If


        LabelJikanSu.Text = Format(intTime \ 60, "00") & ":" & Format(intTime Mod 60, "00")

    End Sub

    Private Sub FGridServiceList_BeforeRowColChange(sender As Object, e As RangeEventArgs) Handles FGridServiceList.BeforeRowColChange

        ' Column 1 cannot be the target of a move; the selection goes to column 3 of the same row,
        ' where CellChanged reacts.
        If e.NewRange.c1 = 1 Then

            e.Cancel = True

            FGridServiceList.Select(e.NewRange.r1, 3)

        End If

    End Sub

    Private Sub FGridServiceList_CellChanged(sender As Object, e As RowColEventArgs) Handles FGridServiceList.CellChanged

        Dim intRow As Integer

        If EventOff Then
            Exit Sub
        End If

        If e.Col = 3 Then

            ' The second argument is the position of the chosen item in the combo editor's list,
            ' not a grid row. It is passed along with the edited grid row.
            intRow = FGridServiceList.ComboBoxEditor.SelectedIndex

            Call SelectServiceList(e.Row, intRow)

        End If

    End Sub

    Private Sub FGridServiceList_MouseMove(sender As Object, e As MouseEventArgs) Handles FGridServiceList.MouseMove

    End Sub

    Private Sub FGridServiceList_StartEdit(sender As Object, e As RowColEventArgs) Handles FGridServiceList.StartEdit

        If e.Col = 4 Then

            ' Input in column 4 is limited to six characters.
            CType(FGridServiceList.Editor, TextBox).MaxLength = 6

        End If


    End Sub

    Private Sub TabHiyo_Selecting(sender As Object, e As TabControlCancelEventArgs) Handles TabHiyo.Selecting

        ' When the whole tab control is disabled, nothing is checked. Otherwise a move to a
        ' disabled page is cancelled.
        If TabHiyo.Enabled = False Then
            Exit Sub
        End If

        If e.TabPage.Enabled = False Then
            e.Cancel = True
        End If

    End Sub

    Private Sub FGridHiyoDayList_BeforeRowColChange(sender As Object, e As RangeEventArgs) Handles FGridHiyoDayList.BeforeRowColChange, FGridHiyoMonthList.BeforeRowColChange

        Dim objFgrid As C1FlexGrid

        objFgrid = CType(sender, C1FlexGrid)

        ' Same redirection for both cost grids: column 2 is skipped and the cursor goes to column
        ' 3.
        If e.NewRange.c1 = 2 Then

            e.Cancel = True

            objFgrid.Select(e.NewRange.r1, 3)

        End If

    End Sub

    ''' <summary>
    ''' Recomputes a row's totals when column 3 (service units), 6 (add units) or 7 (quantity)
    ''' changes. Column 8 is service × quantity, 9 is add × quantity and 10 is their sum × quantity.
    ''' Example: 500 units with column 5 at 10 and column 4 nonzero gives column 6 = Int(500×10/100)
    ''' = 50; with quantity 2 that is 1000, 100 and 1100.
    ''' </summary>
    Private Sub FGridHiyoDayList_CellChanged(sender As Object, e As RowColEventArgs) Handles FGridHiyoDayList.CellChanged, FGridHiyoMonthList.CellChanged

        Dim objFgrid As C1FlexGrid
        Dim intServiceTan As Integer
        Dim intAddCDTan As Integer
        Dim objHiyoSumLabel As Label
        Dim intSuuryou As Integer

        If EventOff = True Then
            Exit Sub
        End If

        objFgrid = CType(sender, C1FlexGrid)

        With objFgrid

            Select Case e.Col

                ' Edits to columns 0 and 10 skip the row arithmetic but still fall through to
                ' refresh the sum label. Any other column returns without touching it.
                Case 0, 10

                Case 3, 6, 7

                    intServiceTan = CInt(.Item(e.Row, 3))

                    ' Column 6 is derived from column 5 only when column 3 changes, so a direct
                    ' edit to column 6 is kept. For an Integer, comparing with Nothing means
                    ' comparing with 0.
                    If e.Col = 3 Then

                        ' 単位数
                        Dim intKeikakuTime As Integer
                        Dim intKeikakuTanis As Integer

                        intKeikakuTime = CInt(.Item(e.Row, 4))
                        intKeikakuTanis = CInt(.Item(e.Row, 5))

                        If intKeikakuTime <> Nothing Then
                            ' 消費単位数
                            .Item(e.Row, 6) = Int((intServiceTan * intKeikakuTanis) / 100)
                        End If
                    End If

                    intAddCDTan = CInt(.Item(e.Row, 6))
                    intSuuryou = CInt(.Item(e.Row, 7))

                    ' サービス単位計,加算単位計
                    .Item(e.Row, 8) = intServiceTan * intSuuryou
                    .Item(e.Row, 9) = intAddCDTan * intSuuryou
                    .Item(e.Row, 10) = (intServiceTan + intAddCDTan) * intSuuryou

                Case Else
                    Exit Sub
            End Select

        End With

        ' The label is picked by the sender, so each grid keeps its own total from CalcHiyouSum.
        If sender Is FGridHiyoDayList Then
            objHiyoSumLabel = LabelHiyoDaySum
        Else
            objHiyoSumLabel = LabelHiyoMonthSum
        End If

        objHiyoSumLabel.Text = Format(CalcHiyouSum(objFgrid), "#,##0")

    End Sub

    Private Sub FGridHiyoDayList_StartEdit(sender As Object, e As RowColEventArgs) Handles FGridHiyoDayList.StartEdit, FGridHiyoMonthList.StartEdit

        Dim objFgrid As C1FlexGrid

        objFgrid = CType(sender, C1FlexGrid)

        ' Sets the maximum input length per column; other columns keep whatever limit the editor
        ' already had.
        Select Case e.Col

            Case 3
                CType(objFgrid.Editor, TextBox).MaxLength = 7
            Case 6
                CType(objFgrid.Editor, TextBox).MaxLength = 6
            Case 7
                CType(objFgrid.Editor, TextBox).MaxLength = 3
            Case 10
                CType(objFgrid.Editor, TextBox).MaxLength = 11
        End Select

        objFgrid = Nothing

    End Sub

    ' カレンダータブ        サービス：クリック毎のイベント
    Private Sub GcCalendarService_ClickDate(sender As Object, e As ClickDateEventArgs) Handles GcCalendarService.ClickDate

        ' Mirrors a calendar click into the entry grid. A date not yet in Selections selects every
        ' row carrying that date, and an already selected date deselects them. This runs only in
        ' modeOff.
        Dim booSelect As Boolean
        Dim objFgrid As C1FlexGrid
        Dim intCnt As Integer
        Dim intRtn As Integer
        Dim strSelDate As String

        If EditMode <> EditType.modeOff Then
            Exit Sub
        End If

        booSelect = True

        With GcCalendarService

            For intCnt = 0 To .Selections.Count - 1

                If .Selections(intCnt) = e.Date Then
                    booSelect = False       ' もともと選択済み
                    Exit For
                End If
            Next intCnt

        End With

        ' In HiyoOnly the cost list is the target; in both other modes it is the service list.
        If DispMode = DataType.HiyoOnly Then
            objFgrid = FGridEntryHiyo
        Else
            objFgrid = FGridEntryService
        End If

        ' Cleared while rows are toggled so that the AfterSelChange handlers do not call
        ' SelectCalender* and overwrite the calendar. It is restored at the end.
        CalenderSetOn = False

        With objFgrid

            intRtn = 0

            strSelDate = e.Date.ToString("yyyyMMdd")

            For intCnt = .Rows.Fixed To .Rows.Count - 1

                ' Row user data in column 0 holds a yyyyMMdd string. Every matching row is
                ' toggled, and intRtn remembers the first one.
                If .GetUserData(intCnt, 0) = strSelDate Then
                    .Rows(intCnt).Selected = booSelect
                    If intRtn = 0 Then
                        intRtn = intCnt
                    End If
                End If
            Next

            ' 表示されていない場所が選択されたら、その選択位置にスクロール

            If booSelect And intRtn > 0 Then
                ' Only when selecting and a match exists: the grid gets a cursor row if it has
                ' none and is scrolled to the first match.
                If .Row = -1 Then
                    .Row = intRtn
                End If
                .ShowCell(intRtn, 0)
            End If

        End With

        CalenderSetOn = True

    End Sub

    Private Sub FGridEntryService_AfterSelChange(sender As Object, e As RangeEventArgs) Handles FGridEntryService.AfterSelChange

        ' Returns when the row range is unchanged (moves within a row), when the selection is
        ' cleared to −1, or while EventOff suppresses events. Otherwise it re-highlights both
        ' lists and syncs the calendar unless a calendar click is driving.
        If e.NewRange.r1 = e.OldRange.r1 And e.NewRange.r2 = e.OldRange.r2 Then
            Exit Sub
        End If

        If e.NewRange.r1 = -1 And e.NewRange.r2 = -1 Then
            Exit Sub
        End If

        If EventOff Then
            Exit Sub
        End If

        ' 選択されている行の背景色を通常色に再設定する
        Call ListSelectClear(DataType.SvcAndHiyo)

        ' 選択されている行の背景色を変更する
        Call SelectEntryServiceRow()

        If CalenderSetOn = True Then

            ' 07/03/26 カレンダー項目設定追加
            Call SelectCalenderService()

        End If

    End Sub

	Private Sub FGridEntryHiyo_AfterSelChange(sender As Object, e As RangeEventArgs) Handles FGridEntryHiyo.AfterSelChange

		If e.NewRange.r1 = e.OldRange.r1 And e.NewRange.r2 = e.OldRange.r2 Then
			Exit Sub
		End If

		If e.NewRange.r1 = -1 And e.NewRange.r2 = -1 Then
			Exit Sub
		End If

		If EventOff = True Then
			Exit Sub
		End If

		' In HiyoOnly the service selection is cleared first, under EventOff, so that setting Row
		' to −1 does not run the service grid's own handler.
		If DispMode = DataType.HiyoOnly Then

			'表示モードが費用のみの時にサービス単独の画面上下混在を防ぐ
			'サービス単独の費用の関係上起こる現象
			'費用が選択された場合はサービスの選択を解除
			EventOff = True
			Call ListSelectClear(DataType.SvcOnly)
			FGridEntryService.Row = -1
			EventOff = False

		End If

		' 選択されている行の背景色を通常色に再設定する
		Call ListSelectClear(DataType.HiyoOnly)

		' 選択されている行の背景色を変更する
		Call SelectEntryHiyoRow()

		' The calendar follows the cost list only in HiyoOnly; in the other modes the service list
		' drives it.
		If DispMode = DataType.HiyoOnly Then

			If CalenderSetOn = True Then

				' 07/03/26 カレンダー項目設定追加
				Call SelectCalenderHiyo()

			End If

		End If

	End Sub

    Private Sub RadioServiceHiyou_CheckedChanged(sender As Object, e As EventArgs) Handles RadioHiyou.CheckedChanged, RadioService.CheckedChanged, RadioServiceHiyou.CheckedChanged

        Dim objRadioBtn As RadioButton

        objRadioBtn = CType(sender, RadioButton)

        ' All three radios raise this event. The unchecked one is ignored, so the body runs once
        ' for the newly checked button.
        If objRadioBtn.Checked = False Then
            Exit Sub
        End If

        ' 設定されたラジオボタンにより状態をセットする
        If sender Is RadioServiceHiyou Then
            DispMode = DataType.SvcAndHiyo
        ElseIf sender Is RadioService Then
            DispMode = DataType.SvcOnly
        Else
            DispMode = DataType.HiyoOnly
        End If

        ' ラジオボタンの背景色を他のボダンと同じ色にする
        RadioServiceHiyou.BackColor = ButtonSave.BackColor
        RadioServiceHiyou.ForeColor = ButtonSave.ForeColor

        RadioService.BackColor = ButtonSave.BackColor
        RadioService.ForeColor = ButtonSave.ForeColor

        RadioHiyou.BackColor = ButtonSave.BackColor
        RadioHiyou.ForeColor = ButtonSave.ForeColor

        ' クリックされたラジオボタンの背景色を設定
        objRadioBtn.BackColor = System.Drawing.Color.LightCoral
        objRadioBtn.ForeColor = System.Drawing.Color.Blue

        ' 設定により、非表示の場所を消す
        If DispMode = DataType.SvcAndHiyo Then
            FGridEntryHiyoDay.Visible = True
        Else
            FGridEntryHiyoDay.Visible = False
        End If

        If DispMode = DataType.HiyoOnly Then
            FGridEntryHiyo.Visible = True
        Else
            FGridEntryHiyo.Visible = False
        End If

        Call ResizeEntryServiceGrid()


        If DispMode = DataType.HiyoOnly Then

            ButtonBikou.Enabled = False
            FGridEntryService.Enabled = False

            ' With exactly one cost row selected, its column 5 gives the tab to open.
            If FGridEntryHiyo.Rows.Selected.Count = 1 Then

                With FGridEntryHiyo.Rows.Selected.Item(0)       ' 選択されている行
                    TabHiyo.SelectedIndex = CInt(.Item(5))
                End With

            End If

            Call SelectCalenderHiyo()

        Else

            ButtonBikou.Enabled = True
            FGridEntryService.Enabled = True

            TabHiyo.SelectedIndex = 0       ' サービスタブ選択

            Call SelectCalenderService()

        End If

    End Sub

    ''' <summary>
    ''' Sizes the service grid against the other grids' positions: 16 pixels short of
    ''' FGridEntryHiyoDay in SvcAndHiyo, out to FGridEntryHiyo's right edge minus 10 in SvcOnly, and
    ''' 16 short of FGridEntryHiyo in HiyoOnly.
    ''' </summary>
    Private Sub ResizeEntryServiceGrid()

        With FGridEntryService

            Select Case DispMode

                Case DataType.SvcAndHiyo
                    .Width = FGridEntryHiyoDay.Left - 16

                Case DataType.SvcOnly
                    .Width = FGridEntryHiyo.Right - 10

                Case Else
                    .Width = FGridEntryHiyo.Left - 16

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Checking inserts a parent row into OyaSvcTable and a child row into KoSvcTable under a new
    ''' shared OyaID. Unchecking looks up the flagged parent and deletes both rows. Both paths share
    ''' one transaction, and SaveSyoguKaizen and CalcMonthGoukei run only after a commit.
    ''' </summary>
    Private Sub CheckJougenKanri_CheckedChanged(sender As Object, e As EventArgs) Handles CheckJougenKanri.CheckedChanged

        Dim intOyaID As Integer
        Dim objParam As Object
        Dim booResult As Boolean
        Dim strSQL As String
        Dim intRow As Integer

        If EventOff = True Then
            Exit Sub
        End If

        If ComDB.OpenConnection = False Then
            Exit Sub
        End If

        intOyaID = 0
        objParam = New Object()
        booResult = False

        If CheckJougenKanri.Checked = True Then

            ' A negative result aborts with booResult False. Otherwise the highest ID plus one
            ' becomes the new ID.
            intOyaID = GetMaxOyaID(False)
            If intOyaID < 0 Then
                GoTo ChkJgnKanri_Exit
            End If

            ' 07/02/06
            ' IDは利用分と上限管理分で統一するため追加
            intOyaID += 1

        Else

            ' 既に管理している場合は削除
            ' 対象のOyaIDを求める
            strSQL = "SELECT " & OyaIDField & " FROM " & OyaSvcTable
            strSQL &= strSQLWhere
            strSQL &= " AND JougenKanri = True"

            ' If the query returns nothing or DBNull, intOyaID stays 0 and the deletes below use 0
            ' as the key.
            If ComDB.GetScalar(strSQL, objParam, False) = False Then
                GoTo ChkJgnKanri_Exit
            Else
                If objParam IsNot Nothing Then
                    If IsDBNull(objParam) = False Then
                        intOyaID = CInt(objParam)
                    End If
                End If
            End If

        End If

        ' トランザクション開始
        ComDB.BeginTransaction()

        If CheckJougenKanri.Checked = True Then

            Dim strSvcCd As String
            Dim strSvcMei As String
            Dim strEndDate As String
            Dim intSuuryou As Integer

            strSvcCd = ""       ' 加算サービスコード
            strSvcMei = ""      ' サービス名
            intSuuryou = 0      ' 数量

            ' 確定しようとするときに、一覧に上限管理のレコードがあるかを確認する

            intRow = FGridServiceList.Rows.Count - 1
            ' The add-code row is expected to be the last row of FGridServiceList, marked by −1 in
            ' column 6. If only the fixed row exists or the mark is missing, a message is shown
            ' and booResult stays False, so the transaction is rolled back.
            If intRow = 0 OrElse FGridServiceList.Item(intRow, 6) <> -1 Then

                MsgBox("上限管理加算コードが取得できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")

            Else

                With FGridServiceList
                    ' Column 1 holds the code, column 3 the name and column 4 the quantity. The
                    ' quantity is also kept in the check box's Tag.
                    strSvcCd = CStr(.Item(intRow, 1))
                    strSvcMei = CStr(.Item(intRow, 3))
                    intSuuryou = CInt(.Item(intRow, 4))
                    '
                    CheckJougenKanri.Tag = CStr(intSuuryou)
                End With

                ' SvcDay is stored as the month's last day in yyyyMMdd form.
                strEndDate = dteMonthEnd.ToString("yyyyMMdd")

                '上限管理レコード作成
                strSQL = "INSERT INTO " & OyaSvcTable
                strSQL &= " (" & OyaIDField
                strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
                strSQL &= ", JgyNo, SvcSyuruiCD"
                strSQL &= ", SvcDay, JougenKanri"     ' 03/03/26
                strSQL &= ", KhTanisuu, KsTanisuu"
                strSQL &= ", NyuuryokuTime"          ' 03/05/11
                strSQL &= ") VALUES ("
                strSQL &= intOyaID
                strSQL &= ", " & strCurShikyuID
                strSQL &= ", " & strSelJgSvcID
                strSQL &= ", " & strCurMonth
                strSQL &= ", '" & Replace(SelJigyoCD, "'", "''") & "'"
                strSQL &= ", '" & Replace(SelSvcSyuruiCD, "'", "''") & "'"
                strSQL &= ", " & strEndDate
                strSQL &= ", True"           ' 03/03/26
                ' In the parent row, KhTanisuu is 0 and KsTanisuu takes the quantity read from the
                ' list.
                strSQL &= ", 0"
                strSQL &= ", " & intSuuryou
                strSQL &= ", NOW"
                strSQL &= ")"

                booResult = ComDB.ExecuteSQL(strSQL, False)

                If booResult = True Then

                    strSQL = "INSERT INTO " & KoSvcTable
                    strSQL &= " (RecordKbn, " & OyaIDField
                    strSQL &= ", ShikyuuKanriID, JgySvcKanriID, [Month]"
                    strSQL &= ", JgyNo, SvcDay, AddNo, SvcCD, SvcSyuruiCD"
                    strSQL &= ", SvcNx1CD, SvcNx2CD, SvcNx1ACD, SvcMei"
                    strSQL &= ", Tanisuu, Suuryou, TanisuuSum, NyuuryokuTime"    ' 03/05/11
                    strSQL &= ") VALUES ("

                    ' 上限管理レコード
                    strSQL &= "1"
                    strSQL &= ", " & intOyaID
                    strSQL &= ", " & strCurShikyuID
                    strSQL &= ", " & strSelJgSvcID
                    strSQL &= ", " & strCurMonth
                    strSQL &= ", '" & Replace(SelJigyoCD, "'", "''") & "'"
                    strSQL &= ", " & strEndDate
                    strSQL &= ", 'A027'"                        ' AddNo
                    strSQL &= ", '" & Replace(strSvcCd, "'", "''") & "'"            ' サービスコード
                    strSQL &= ", '" & Replace(SelSvcSyuruiCD, "'", "''") & "'"
                    ' The three code fields are substrings of the service code: characters 3–4,
                    ' 5–6 and 3. For example, "ABCDEF" gives "CD", "EF" and "C".
                    strSQL &= ", '" & Replace(Mid(strSvcCd, 3, 2), "'", "''") & "'"     ' SvcNx1CD
                    strSQL &= ", '" & Replace(Mid(strSvcCd, 5, 2), "'", "''") & "'"     ' SvcNx2CD
                    strSQL &= ", '" & Replace(Mid(strSvcCd, 3, 1), "'", "''") & "'"     ' SvcNx1ACD
                    strSQL &= ", '" & Replace(strSvcMei, "'", "''") & "'"             ' サービス名
                    ' Tanisuu and TanisuuSum both take the list quantity, with Suuryou fixed at 1,
                    ' so the sum equals the units.
                    strSQL &= ", " & intSuuryou                 ' 単位数
                    strSQL &= ", 1"                             ' 数量
                    strSQL &= ", " & intSuuryou
                    strSQL &= ", NOW"                       ' 03/05/11
                    strSQL &= ")"

                    booResult = ComDB.ExecuteSQL(strSQL, False)

                End If

                If booResult = True Then

                    ResultEdit = EditResultType.Update

                End If

            End If

        Else    ' Unchecked

            ' Tag goes back to "0", matching the removed record.
            CheckJougenKanri.Tag = "0"

            ' The parent is deleted first, and the child is deleted only if that succeeded.
            strSQL = "DELETE FROM " & OyaSvcTable
            strSQL &= " WHERE " & OyaIDField & " = " & intOyaID
            booResult = ComDB.ExecuteSQL(strSQL, False)
            '
            ' 下位レコード削除
            If booResult = True Then

                strSQL = "DELETE FROM " & KoSvcTable
                strSQL &= " WHERE " & OyaIDField & " = " & intOyaID
                booResult = ComDB.ExecuteSQL(strSQL, False)

            End If

            If booResult = True Then

                ResultEdit = EditResultType.Delete

            End If

        End If
        '
        If booResult = True Then

            ComDB.Commit()

        Else

            ComDB.RollBack()

        End If

        ComDB.EndTransaction()

        If booResult = True Then

            ' Runs only after a commit, and its result then decides whether the monthly totals are
            ' recalculated.
            booResult = SaveSyoguKaizen()

        End If

ChkJgnKanri_Exit:

        ' The early aborts jump here as well, so the connection opened above is closed on every
        ' path that got past OpenConnection.
        ComDB.CloseConnection()

        If booResult = True Then
            CalcMonthGoukei()
        End If

    End Sub

    ' 説　明：新規登録モードにする
    ' 備　考：
    Private Sub ButtonNew_Click(sender As Object, e As EventArgs) Handles ButtonNew.Click

        ' Only switches the edit mode; ChangeEditMode does the work of preparing the controls.
        ChangeEditMode(EditType.modeNew)

    End Sub

End Class
