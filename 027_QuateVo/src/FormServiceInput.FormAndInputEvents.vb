' Event handlers for a service-entry form. On load, each ComEvent slot gets a new object bound to
' one input control and a color; the handler then opens ComDB and ComSvcDB and derives the month's
' first and last day and a WHERE clause from the current IDs. It then runs the master, office,
' contract and service setup steps in a fixed order behind a seven-step progress window. The input
' handlers keep the time combos and date-time pickers in step, using the shared EventOff flag to
' stop them re-triggering each other, and call CalcJikanSu or CalcTanisu after each change. On
' closing, the user is warned if any grid row is styled "Over"; once closed, the datasets and the
' service connection are released.
Option Strict On
Imports GrapeCity.Win.Calendar
Imports GrapeCity.Win.Editors
Imports JaldeTro.ClassComEvent
Imports YJComWait.FormWait
Imports DordaVo.ClassComProc

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each dataset is disposed only if present and then set to Nothing, so the handler copes with
    ''' a load that failed before the datasets were filled. ComSvcDB is closed here because Load
    ''' leaves it open; Load closes only ComDB.
    ''' </summary>
    Private Sub FormServiceInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If dsAddCD IsNot Nothing Then
            dsAddCD.Dispose()
            dsAddCD = Nothing
        End If
        If dsSvcCD IsNot Nothing Then
            dsSvcCD.Dispose()
            dsSvcCD = Nothing
        End If
        If dsRiyosyaAdd IsNot Nothing Then
            dsRiyosyaAdd.Dispose()
            dsRiyosyaAdd = Nothing
        End If
        If dsKeiyaku IsNot Nothing Then
            dsKeiyaku.Dispose()
            dsKeiyaku = Nothing
        End If

        ComSvcDB.CloseConnection()

        Dim ComEveCounter As Integer
        ' Clearing the slots drops the objects that Load created and bound to the controls.
        For ComEveCounter = 0 To ComEvent.Length - 1
            ComEvent(ComEveCounter) = Nothing
        Next
    End Sub
    ''' <summary>
    ''' Scans column 1 from the last row up to the first non-fixed row and stops at the first cell
    ''' whose display style is named "Over". Choosing Cancel in the prompt sets e.Cancel, which
    ''' keeps the form open. A grid with only fixed rows skips the loop, so no prompt appears.
    ''' </summary>
    Private Sub FormServiceInput_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim OverFlag As Boolean = False
        Dim cl As C1.Win.C1FlexGrid.CellRange
        Dim nRow As Integer

        With FGridEntryService
            For nRow = .Rows.Count - 1 To .Rows.Fixed Step -1
                cl = .GetCellRange(nRow, 1)
                If cl.StyleDisplay.Name = "Over" Then
                    OverFlag = True
                    Exit For
                End If
            Next
        End With

        If OverFlag = True Then
            If MsgBox("契約支給量を超えています。" & ControlChars.CrLf & _
                      "このまま終了してもよろしいですか？", _
                      MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, _
                      "ゆう！ケア") = MsgBoxResult.Cancel Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub FormServiceInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "ゆう！ケア／支援費・請求　居宅介護系" & Me.Text

        'コントロールイベントの初期化

        Dim loopCounter As Integer
        ' Every slot must hold an object before the BindControl calls below index into ComEvent by
        ' EventIndex.
        For loopCounter = 0 To ComEvent.Length - 1
            ComEvent(loopCounter) = New JaldeTro.ClassComEvent
        Next

        ComEvent(EventIndex.ComboKeiyakuValue).BindControl( _
        Me.ComboKeiyaku, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.GcDateFromValue).BindControl( _
        Me.GcDateTimeFrom, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.GcDateToValue).BindControl( _
        Me.GcDateTimeTo, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.ComboTimeFromValue).BindControl( _
        Me.ComboTimeFrom, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.ComboTimeToValue).BindControl( _
        Me.ComboTimeTo, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.ComboNinmeValue).BindControl( _
        Me.ComboNinMe, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.ComboHelperTypeMeiValue).BindControl( _
        Me.ComboHelperType, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.ComboHelperMeiValue).BindControl( _
        Me.ComboHelperMei, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.CheckIdouValue).BindControl( _
        Me.CheckIdou, System.Drawing.Color.LightCoral)
        ComEvent(EventIndex.GcDateIdouFromValue).BindControl( _
        Me.GcDateIdouFrom, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.GcDateIdouToValue).BindControl( _
        Me.GcDateIdouTo, System.Drawing.Color.SandyBrown)
        ComEvent(EventIndex.CheckJougenValue).BindControl( _
        Me.CheckJougenKanri, System.Drawing.Color.LightCoral)
        ComEvent(EventIndex.CheckPreChangeValue).BindControl( _
        Me.CheckPreChange, System.Drawing.Color.LightCoral)
        ComEvent(EventIndex.GcNumFukusuValue).BindControl( _
        Me.GcNumberFukusu, System.Drawing.Color.SandyBrown)


        'DBに接続
        If ComDB.OpenConnection = False Then
            ' Returns before the wait window exists, so the LoadEnd cleanup below does not apply
            ' here.
            Me.Close()
            Exit Sub
        End If

        'インスタンス作成
        Dim comWait As YJComWait.FormWait = New YJComWait.FormWait
        'コントロールプロパティの設定
        With comWait
            ' The maximum of 7 matches the seven BarValue updates that follow, one per completed
            ' step.
            .BarMaxValue = 7
            .BarValue = 0
            .WaitMessage = "サービス入力画面を準備中です..."
        End With
        comWait.Show()
        comWait.Refresh()

        Dim ret As Boolean = False
        If ComSvcDB.OpenConnection = False Then
            ' Each GoTo LoadEnd skips the remaining steps with ret still False. ComDB is then
            ' closed, the wait window is closed and the form closes.
            GoTo LoadEnd
        End If


        Dim comProc As DordaVo.ClassComProc = New DordaVo.ClassComProc


        ' strCurMonth must be all digits, because "01" is appended and the result goes through
        ' CInt. LongDateToString's output is then parsed by CDate.
        dteMonth1st = CDate(comProc.LongDateToString(CInt(strCurMonth & "01")))

        Dim strMonthLast As String
        ' The month's last day is formatted as two digits and appended to the month, giving the
        ' same numeric form as the first-day value above.
        strMonthLast = strCurMonth & Format(comProc.MonthLastDay(strCurMonth), "00")
        dteMonthEnd = CDate(comProc.LongDateToString(CInt(strMonthLast)))

        '対象月データを取り出すWhere句を指定
        strSQLWhere = " WHERE ShikyuuKanriID = " & _
                       strCurShikyuID
        ' The IDs and the month are concatenated into the SQL text without quotes, so each must
        ' already be numeric text.
        strSQLWhere &= " AND JgySvcKanriID = " & strSelJgSvcID
        strSQLWhere &= " AND Month = " & strCurMonth


        'カレンダーは「コントロール非表示」に対応するのに必要になるかも知れない！
        'GrapeCity_Keep用
        CalenderSetOn = True
        comWait.BarValue = 1

        ' サービスコード種類マスタ
        If GetSvcCDMaster() = False Then
            GoTo LoadEnd
        End If


        'コントロールの初期化
        InitControl()
        comWait.BarValue = 2

        ' 基本情報（事業所情報）
        If InitJigyoInfo() = False Then
            GoTo LoadEnd
        End If
        comWait.BarValue = 3

        ' 契約情報（利用者情報）
        If InitJyukyusyaInfo() = False Then
            GoTo LoadEnd
        End If
        comWait.BarValue = 4

        ' サービス情報
        If InitService() = False Then
            GoTo LoadEnd
        End If
        comWait.BarValue = 5

        ' 表示
        ShowInputData()

        comWait.BarValue = 6

        'コントロールの状態を初期化する
        '１：表示モード
        ChangeEditMode(EditType.modeOff)
        comWait.BarValue = 7

        ' ret becomes True only when every step above has succeeded. Only then does the form stay
        ' open and get its size initialized.
        ret = True
        comProc = Nothing
' Reached on both success and failure. ComDB is only needed while loading, whereas ComSvcDB stays
' open until FormClosed.
LoadEnd:
        'DBをクローズ
        ComDB.CloseConnection()

        comWait.Close()
        comWait = Nothing

        If ret = False Then
            Me.Close()
            Exit Sub
        End If

        Dim comFrm As DordaVo.ClassComProc
        comFrm = New DordaVo.ClassComProc
        comFrm.FormSizeInitialize(Me)
        comFrm = Nothing

    End Sub
    Private Sub FormServiceInput_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ResizeEntryServiceGrid()
        ' After the entry grid is resized, its height is set to match FGridEntryHiyo.
        FGridEntryService.Height = FGridEntryHiyo.Height
    End Sub

    ''' <summary>
    ''' SelectedIndex is used directly as a row index into dsKeiyaku's first table, so the combo
    ''' items must be in the same order as those rows.
    ''' </summary>
    Private Sub ComboKeiyaku_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboKeiyaku.SelectedIndexChanged

        If ComboKeiyaku.SelectedIndex < 0 Then Exit Sub

        Dim strMinDate As String
        Dim strMaxDate As String

        'フィルタされた物からにする
        With dsKeiyaku.Tables(0).Rows(ComboKeiyaku.SelectedIndex)
            ' Tag holds the first character of SvcNx1CD, or the second character when the service
            ' type is "33". For example, a code starting "AB" gives "A", or "B" for type "33".
            ComboKeiyaku.Tag = Mid(CStr(.Item("SvcNx1CD")), 1, 1)
            If SelSvcSyuruiCD = "33" Then
                ComboKeiyaku.Tag = Mid(CStr(.Item("SvcNx1CD")), 2, 1)
            End If
            LabelKeiyakuKikan.Text = CStr(.Item("KeiyakuKikan"))
            LabelKeiyakuRyou.Tag = .Item("KeiyakuRyou")
        End With

        CalcKieyakuRyo()

        'ヘルパー種別一覧の生成
        MakeHelperTypeList() '#ComboHelperTypeに使う

        'カレンダー範囲の設定
        If EditMode <> EditType.modeOff Then
            ' KeiyakuKikan is read as a 10-character start date, a separator, and an end date from
            ' character 14 onward. An empty end date is treated as open-ended.
            strMinDate = Mid(LabelKeiyakuKikan.Text, 1, 10)
            strMaxDate = Mid(LabelKeiyakuKikan.Text, 14)
            If strMaxDate = "" Then
                strMaxDate = "9999/12/31"
            End If

            ' The calendar is limited to the overlap of the current month and the contract period.
            ' Each bound narrows only when the contract date lies inside the month.
            With Me.GcCalendarService
                .MinDate = dteMonth1st
                .MaxDate = dteMonthEnd
                If CDate(strMinDate) > dteMonth1st Then
                    .MinDate = CDate(strMinDate)
                End If
                If CDate(strMaxDate) < dteMonthEnd Then
                    .MaxDate = CDate(strMaxDate)
                End If
            End With

            '種類どれであっても関わる時は、種類で時間数を計算及び表示の決定を行う
            CalcTanisu()
        End If

    End Sub

    ''' <summary>
    ''' One handler serves both time combos, each mirroring into its own GcDate; empty text clears
    ''' the picker. It returns while EventOff is set, so combo text written by
    ''' GcDateTime_ValueChanged does not loop back.
    ''' </summary>
    Private Sub ComboTimeFrom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboTimeTo.SelectedIndexChanged, ComboTimeFrom.SelectedIndexChanged

        If EventOff Then Exit Sub

        Dim strCurValue As String
        Dim ctrlGcDate As GcDate

        strCurValue = CType(sender, System.Windows.Forms.ComboBox).Text

        If sender Is ComboTimeFrom Then
            ctrlGcDate = GcDateTimeFrom
        Else
            ctrlGcDate = GcDateTimeTo
        End If

        If strCurValue = "" Then
            ctrlGcDate.Value = Nothing
        Else
            ctrlGcDate.Value = CDate(strCurValue)
        End If


    End Sub

    Private Sub GcDateTime_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateTimeTo.ValueChanged, GcDateTimeFrom.ValueChanged
        If EventOff Then Exit Sub
        ' EventOff stays set while the combo and travel pickers are written, which suppresses the
        ' combo handler.
        EventOff = True

        Dim ctrlGcDate As GcDate
        ctrlGcDate = CType(sender, GcDate)

        Dim strCurHou As String
        Dim strCurMin As String

        strCurHou = Format(ctrlGcDate.Value, "HH")
        strCurMin = Format(ctrlGcDate.Value, "mm")

        Dim intKizami As Integer
        Dim nLoop As Integer

        Dim intFromTime As Long
        Dim strToTime As String

        If DefKizami <> "" Then
            intKizami = CInt(DefKizami)

            ' Rounds the minutes down to a multiple of DefKizami. With a step of 15 and 37
            ' minutes, the loop tests 15, then 30, then 45; it stops at 45 and sets "30". If the
            ' step does not divide 60, minutes past the last multiple are unchanged: with a step
            ' of 25, 55 stays "55".
            For nLoop = 1 To 60 \ intKizami
                If Val(strCurMin) < (intKizami * nLoop) Then
                    strCurMin = Format(intKizami * (nLoop - 1), "00")
                    Exit For
                End If
            Next
        End If

        Dim ctrlCombo As System.Windows.Forms.ComboBox

        If sender Is GcDateTimeFrom Then
            ctrlCombo = ComboTimeFrom
        Else
            ctrlCombo = ComboTimeTo
        End If

        ctrlCombo.Text = strCurHou & ":" & strCurMin


        ' While CheckIdou is checked, the travel pickers follow the main From/To values.
        If CheckIdou.Checked = True Then
            If sender Is GcDateTimeFrom Then
                GcDateIdouFrom.Value = ctrlGcDate.Value
            Else
                GcDateIdouTo.Value = ctrlGcDate.Value
            End If
        End If

        ' Cleared before GcDateTimeTo is set below, so that nested ValueChanged call runs fully
        ' and updates ComboTimeTo.
        EventOff = False

        '在宅
        If sender Is GcDateTimeFrom _
     And Not ctrlGcDate.Value.ToString = "" Then
            '時間によって連動更新

            intFromTime = DateDiff(DateInterval.Minute, _
                  CDate(DefStartTime), CDate(DefEndTime))

            ' The end time is the new start time plus the default duration. For example, defaults
            ' of 09:00 to 10:30 give 90 minutes, so a start of 13:15 sets the end to 14:45.
            strToTime = Format(DateAdd(DateInterval.Minute, _
                  intFromTime, CDate(ctrlGcDate.Value)), "HH:mm:ss")


            GcDateTimeTo.Value = CDate(strToTime)

        End If

        ' When setting GcDateTimeTo above changed its value, the nested call has already run
        ' CalcJikanSu once as well.
        CalcJikanSu()

    End Sub

    ''' <summary>
    ''' Checking the box copies the main times into the travel pickers. Unchecking it clears them
    ''' with a null value and blanks the travel label, then recalculates units if a total time is
    ''' already shown.
    ''' </summary>
    Private Sub CheckIdou_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckIdou.CheckedChanged
        Dim dteNull As Nullable(Of DateTime)


        If CheckIdou.Checked = True Then
            '外出時間を表示

            GcDateIdouFrom.Value = GcDateTimeFrom.Value
            GcDateIdouTo.Value = GcDateTimeTo.Value


        Else
            '非表示の時に計算する
            '非表示にするときクリアーがあれば再計算

            GcDateIdouFrom.Value = dteNull
            GcDateIdouTo.Value = dteNull

            LabelIdouJikanSu.Text = ""
            If LabelJikanSu.Text <> "" Then
                CalcTanisu()
            End If


        End If

    End Sub

    Private Sub GcDateIdou_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcDateIdouTo.ValueChanged, GcDateIdouFrom.ValueChanged
        Dim intMin As Integer
        Dim tfTime As Boolean

        ' The label is blanked if either travel time is empty.
        If GcDateIdouFrom.Value.ToString = "" Or GcDateIdouTo.Value.ToString = "" Then
            LabelIdouJikanSu.Text = ""
            Exit Sub
        End If


        intMin = CInt(DateDiff(DateInterval.Minute, _
                 CDate(GcDateIdouFrom.Value), CDate(GcDateIdouTo.Value)))

        tfTime = False
        If GcDateIdouFrom.Value >= GcDateIdouTo.Value Then
            tfTime = True
        End If

        '行動援護の場合「時間まを跨ぐ場合」は不可
        If SelSvcSyuruiCD <> "12" Then
            tfTime = False
        End If

        Dim tfIdou As Boolean = False
        If Hour(CDate(GcDateIdouTo.Value)) >= 1 Then
            tfIdou = tfTime
        End If

        If tfIdou Then
            LabelIdouJikanSu.Text = ""
            Exit Sub
        End If

        '計算
        If intMin <= 0 Then
            intMin += (24 * 60)
        End If

        LabelIdouJikanSu.Text = Format(intMin \ 60, "00") & _
                     ":" & Format(intMin Mod 60, "00")

        '外出時間の設定に伴い合計時間の再計算必要

        If LabelJikanSu.Text <> "" Then
            ' Units are recalculated only once a total time is shown.
            CalcTanisu()
        End If


    End Sub

    Private Sub ComboNinMe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboNinMe.SelectedIndexChanged
        '人数だけ変えるので再計算
        CalcTanisu()

    End Sub

    'ヘルパー名
    Private Sub ComboHelperMei_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboHelperMei.SelectedIndexChanged
        '連動
        ComboHelperID.SelectedIndex = ComboHelperMei.SelectedIndex
    End Sub

    'ヘルパー種類
    Private Sub ComboHelperType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboHelperType.SelectedIndexChanged
        '連動
        ComboHelperTypeCD.SelectedIndex = ComboHelperType.SelectedIndex
        ' ComboHelperTypeCD is kept at the same index as the type names, so the two lists must
        ' stay in parallel order.
        CalcTanisu()
    End Sub


    Private Sub GcNumberFukusu_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GcNumberFukusu.ValueChanged

        If EventOff Then Exit Sub

        ' Val turns a blank value into 0, so both blank and 0 are replaced by 1. Negative values
        ' are left as they are.
        If Val(GcNumberFukusu.Value.ToString) = 0 Then
            GcNumberFukusu.Value = 1
        End If

        CalcJikanSu()

    End Sub


End Class
