' Handles the service input form's lifecycle and input events. On load it opens a connection,
' derives the first and last day of the current month, and builds the shared WHERE clause. It then
' runs the initialisation steps behind a progress dialog and closes the connection whether or not
' those steps succeed. Choosing a service fills the detail labels and, in edit mode, limits the
' calendar to the days where the month and the service's validity period overlap. The time combos
' and date-time pickers update each other, and the EventOff flag stops that from looping; the
' duration label is recalculated on every picker change.
Imports GrapeCity.Win.Editors
Imports JaldeTro.ClassComEvent
Imports DordaVo
Imports YJcsvn00.ModuleYJcsvn00
Imports YJComWait


Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form


    '--------------------------------------------------------------------------------
    '   フォームクロ－ズ処理
    '
    '   引数    : sender : 呼び出し元のオブジェクト名
    '           : e      : フォームクロージングイベント
    '--------------------------------------------------------------------------------
    Private Sub FormServiceInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '----- サービスコード用ＤＳ　破棄
        If Not (dsSvcCD) Is Nothing Then
            ' The service-code dataset is created elsewhere and released here; clearing the
            ' reference leaves no disposed object reachable.
            dsSvcCD.Dispose()
            dsSvcCD = Nothing
        End If

        Dim i As Integer

        ' Releases every event helper that the load handler created, one per array slot.
        For i = 0 To UBound(ComEvent)
            ComEvent(i) = Nothing
        Next
    End Sub

#Region "   フォームロード"
    '--------------------------------------------------------------------------------
    '   フォームロード処理
    '
    '   引数    : sender : 呼び出し元のオブジェクト名
    '           : e      : イベント
    '--------------------------------------------------------------------------------
    Private Sub FormServiceInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim objServiceInput As ClassComProc     'DordaVo
        Dim objWait As FormWait                 'YJComWait
        Dim fOK As Boolean

        Me.Text = "ゆう！ケア／支援費・請求　地域生活支援" & Me.Text
        '----- イベントデータ初期化
        For i = 0 To UBound(ComEvent)
            ' Every slot must hold a new helper before BindControl is called; indexes 0 to 4 are
            ' used below, so the array needs at least five slots.
            ComEvent(i) = New JaldeTro.ClassComEvent
        Next

        '----- イベントデータ設定
        ComEvent(0).BindControl(ComboServiceMei, Color.SandyBrown)
        ComEvent(1).BindControl(GcDateTimeFrom, Color.SandyBrown)
        ComEvent(2).BindControl(GcDateTimeTo, Color.SandyBrown)
        ComEvent(3).BindControl(ComboTimeFrom, Color.SandyBrown)
        ComEvent(4).BindControl(ComboTimeTo, Color.SandyBrown)

        ' If the connection fails, the form closes before the wait dialog exists and nothing else
        ' in this handler runs.
        If ComDB.OpenConnection() = False Then
            Me.Close()
            Exit Sub
        End If

        objWait = New FormWait
        With objWait
            ' The maximum of 7 matches the seven BarValue updates below, so the bar fills only
            ' when every step has finished.
            .BarMaxValue = 7
            .BarValue = 0
            .WaitMessage = "サービス入力画面を準備中です..."
        End With
        objWait.Show()
        objWait.Refresh()


        fOK = False
        objServiceInput = New ClassComProc

        ' strCurMonth is expected as yyyyMM; appending "01" gives a yyyyMMdd integer, which is
        ' converted to a slash-separated string and then parsed as the month's first day.
        dteMonth1st = CDate(objServiceInput.LongDateToString(CInt(strCurMonth & "01"), ClassComProc.DateFormat.Slash, True, False))
        ' The last-day number is padded to two digits so that strMonthEnd is also a full yyyyMMdd
        ' value.
        Dim strMonthEnd As String = strCurMonth & Format(objServiceInput.MonthLastDay(strCurMonth), "00")
        dteMonthEnd = CDate(objServiceInput.LongDateToString(CInt(strMonthEnd), ClassComProc.DateFormat.Slash, True, False))

        '----- SQL文ワーク作成
        strSQLWhere = " WHERE JgyNo = '" & SelJigyoCD & "'"
        ' ShikyuuKanriID and Month are appended without quotes, so they must be numeric text; only
        ' JgyNo is quoted.
        strSQLWhere = strSQLWhere & " AND ShikyuuKanriID = " & strCurShikyuID
        strSQLWhere = strSQLWhere & " AND Month = " & strCurMonth

        '----- 月変わりのコンボボックスセット作成OFF(Trueの時はコンボボックスは作成しない)
        CalenderSetOn = True

        '----- コントロール初期化
        objWait.BarValue = 1
        InitControl()
        objWait.BarValue = 2

        ' Any initialiser that returns False jumps to LOADERR, which skips the remaining steps and
        ' leaves fOK False.
        If InitJigyoInfo() = False Then
            GoTo LOADERR
        End If
        objWait.BarValue = 3

        If InitJyukyusyaInfo() = False Then
            GoTo LOADERR
        End If
        objWait.BarValue = 4

        If InitService() = False Then
            GoTo LOADERR
        End If
        objWait.BarValue = 5

        ShowInputData()
        objWait.BarValue = 6

        ChangeEditMode(EditType.modeOff)
        objWait.BarValue = 7

        fOK = True

        objServiceInput = Nothing
' Both the success and failure paths reach this point, so the connection and the wait dialog are
' closed in every case; only after that does a failed load close the form.
LOADERR:
        '----- オープンしていたコネクションを閉じる
        Call ComDB.CloseConnection()
        Call objWait.Close()
        objWait = Nothing
        If fOK = False Then
            Me.Close()
            Exit Sub
        End If

        '----- コントロールサイズの初期化（サイズ及び位置の保持）
        Dim objComProc As ClassComProc
        objComProc = New ClassComProc
        ' Form-size initialisation runs only after a successful load, once every control has been
        ' populated.
        objComProc.FormSizeInitialize(Me)
        objComProc = Nothing
    End Sub
#End Region

#Region "   リサイズ処理"
    '--------------------------------------------------------------------------------
    '   フォームリサイズ
    '
    '   引数    : sender : 呼び出し元のオブジェクト名
    '           : e      : イベント
    '--------------------------------------------------------------------------------
    Private Sub FormServiceInput_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The entry grid is resized first, and its height is then copied from the cost grid so the
        ' two stay the same height.
        ResizeEntryServiceGrid()
        '----- サービスと費用グリッドは常に同じサイズにする
        FGridEntryService.Height = FGridEntryHiyo.Height
    End Sub
#End Region

    Private Sub ComboServiceMei_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboServiceMei.SelectedIndexChanged
        If ComboServiceMei.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' The combo index is used directly as a row index, so the combo items must be in the same
        ' order as the rows of dsSvcCD.Tables(0).
        Dim dr As DataRow = dsSvcCD.Tables(0).Rows(ComboServiceMei.SelectedIndex)
        Dim objComProc As ClassComProc = New ClassComProc

        LabelServiceCD.Text = CStr(dr("SvcSyuruiCD") & dr("SvcNxCD"))
        LabelTanisu.Text = Format(dr("Tanisuu"), "#,##0")
        Dim RiyoFutan As Integer = 0
        Dim strTani As String
        ' FutanKbn 1 means a percentage burden, shown as 100 minus KyufuRitu (for example, a
        ' KyufuRitu of 90 shows 10 ％). Otherwise it is a fixed yen amount. The Tags keep the raw
        ' rate or amount and the kind.
        If dr("FutanKbn") = 1 Then
            strTani = "％"
            RiyoFutan = CInt(100 - dr("KyufuRitu"))
            LabelRiyoFutan.Tag = dr("KyufuRitu")
        Else
            strTani = "円"
            RiyoFutan = CInt(dr("FutanGaku"))
            LabelRiyoFutan.Tag = dr("FutanGaku")
        End If
        LabelRiyoFutan.Text = Format(RiyoFutan, "#,##0")
        LabelFutanTani.Text = strTani
        LabelFutanTani.Tag = dr("FutanKbn")

        Dim strSTime, strETime As String
        strSTime = objComProc.LongDateToString(CInt(dr("FromDay")), ClassComProc.DateFormat.Slash, True, False)
        ' The value 99999999 marks an open-ended service; mapping it to the far-future end means
        ' the MaxDate check below never narrows the range.
        If dr("ToDay") = 99999999 Then
            strETime = "9999/12/31"
        Else
            strETime = objComProc.LongDateToString(CInt(dr("ToDay")), ClassComProc.DateFormat.Slash, True, False)
        End If
        dr = Nothing
        objComProc = Nothing

        '----- 編集モードの時だけ入力日付を制限する
        If EditMode = EditType.modeOff Then
            Exit Sub
        End If
        With GcCalendarService
            ' The range starts as the whole month and is then narrowed. MinDate becomes the later
            ' of the month start and the service start; MaxDate becomes the earlier of the month
            ' end and the service end.
            .MinDate = dteMonth1st
            .MaxDate = dteMonthEnd
            If CDate(strSTime) > dteMonth1st Then
                .MinDate = CDate(strSTime)
            End If
            If CDate(strETime) < dteMonthEnd Then
                .MaxDate = CDate(strETime)
            End If
        End With
    End Sub

    '--------------------------------------------------------------------------------
    '   時刻コンボボックス値変更
    '
    '   引数    : sender       : オブジェクト名
    '           : e            : イベント
    '--------------------------------------------------------------------------------
    Private Sub ComboTimeFrom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboTimeTo.SelectedIndexChanged, ComboTimeFrom.SelectedIndexChanged
        ' EventOff is True while GcDateTime_ValueChanged writes the combo text, so this handler
        ' does not push the value back into the picker.
        If EventOff = True Then
            Exit Sub
        End If

        Dim strTime As String
        Dim GcDateTime As GcDate
        Dim objCombo As ComboBox = CType(sender, ComboBox)

        strTime = objCombo.Text
        If sender Is ComboTimeFrom Then
            GcDateTime = GcDateTimeFrom
        Else
            GcDateTime = GcDateTimeTo
        End If

        ' Empty text clears the picker; otherwise the "HH:mm" text is parsed with CDate.
        If strTime = "" Then
            GcDateTime.Value = Nothing
        Else
            GcDateTime.Value = CDate(strTime)
        End If
    End Sub

    Private Sub GcDateTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateTimeFrom.ValueChanged, GcDateTimeTo.ValueChanged
        ' The flag is raised before the combo text is written, so the combo's change event is
        ' ignored.
        EventOff = True

        Dim objGcDate As GcDate = CType(sender, GcDate)
        Dim strH As String = Format(objGcDate.Value, "HH")
        Dim strM As String = Format(objGcDate.Value, "mm")
        Dim iKizami As Integer
        Dim i As Integer

        ' The minute is rounded down to the DefKizami step, and only for the combo text, not the
        ' picker value. With a step of 15 and a minute of 37, the loop checks 15, 30 and 45 and
        ' stops at i=3, giving "30". If no step boundary exceeds the minute, it is left unchanged.
        If DefKizami <> "" Then
            iKizami = CInt(DefKizami)
            For i = 1 To 60 \ iKizami
                If Val(strM) < iKizami * i Then
                    strM = Format(iKizami * (i - 1), "00")
                    Exit For
                End If
            Next
        End If

        Dim cbObject As ComboBox
        If sender Is GcDateTimeFrom Then
            cbObject = ComboTimeFrom
        Else
            cbObject = ComboTimeTo
        End If

        ' An empty picker value formats "HH" as an empty string, so the combo is cleared.
        If strH = "" Then
            cbObject.Text = ""
        Else
            cbObject.Text = strH & ":" & strM
        End If

        ' The flag is reset before the duration is calculated, so later combo edits reach the
        ' pickers again.
        EventOff = False

        '----- 時間数計算
        Dim strTime As String
        ' Both pickers must hold a value; otherwise the duration label is cleared.
        If GcDateTimeFrom.Value.ToString = "" Or GcDateTimeTo.Value.ToString = "" Then
            LabelJikanSu.Text = ""
            Exit Sub
        End If

        Dim intMinites As Integer = CInt(DateDiff(DateInterval.Minute, CDate(GcDateTimeFrom.Value), CDate(GcDateTimeTo.Value)))
        ' A zero or negative difference is treated as crossing midnight. A start of 22:00 and an
        ' end of 01:30 give -1230 + 1440 = 210 minutes, shown as "03:30". Equal times give
        ' "24:00".
        If intMinites <= 0 Then intMinites += (60 * 24)
        strTime = Format(intMinites \ 60, "00") & ":" & Format(intMinites Mod 60, "00")
        LabelJikanSu.Text = strTime
    End Sub

    '--------------------------------------------------------------------------------
    '   タブ選択のキャンセル
    '
    '   引数    : sender       : オブジェクト名
    '           : e            : イベント
    '--------------------------------------------------------------------------------
    Private Sub TabHiyo_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabHiyo.Selecting
        '----- 編集モードがON（費用登録モード）でなければ処理を行わない
        If TabHiyo.Enabled = False Then
            Exit Sub
        End If

        '----- 選択されたタブが費用のタブならキャンセル
        If e.TabPage.Enabled = False Then
            ' Disabled pages cannot be selected while the tab control is enabled; when the whole
            ' control is disabled the handler returns earlier and does nothing.
            e.Cancel = True
        End If
    End Sub

    Private Sub FGridHiyoDayList_BeforeRowColChange(ByVal sender As Object, ByVal e As C1.Win.C1FlexGrid.RangeEventArgs) Handles FGridHiyoDayList.BeforeRowColChange, FGridHiyoMonthList.BeforeRowColChange
        Dim fgrid As C1.Win.C1FlexGrid.C1FlexGrid = CType(sender, C1.Win.C1FlexGrid.C1FlexGrid)

        '----- 2列目を選択した時は3列目を選択する
        If e.NewRange.c1 = 2 Then
            ' Column 2 is skipped in both list grids: the move is cancelled and column 3 of the
            ' same row is selected. That selection raises this event again with column 3, which is
            ' allowed through.
            Dim r1 As Integer = e.NewRange.r1
            '※フォーカス遷移停止
            e.Cancel = True
            fgrid.Select(r1, 3)
        End If
    End Sub
End Class
