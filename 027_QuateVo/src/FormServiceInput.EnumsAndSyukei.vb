' Merges several entry-grid rows that share a calendar date and a headcount code into one combined
' service record, then writes it to the database. The enums give the edit mode, the data kind and
' the edit result, and ServiceStruct holds the running totals for one merged group. JoinService12
' opens the connection and reads the next parent ID. It starts one transaction and, for each
' selected date and code, gathers matching rows and derives service codes and units through
' GetServiceCD. It saves the parent, detail and cost records, then commits or rolls back. The two
' time helpers convert between "hh:mm" text and decimal hours.
Option Explicit On

Imports JaldeTro
Imports DordaVo
Imports YJComWait
Imports IxtaTix
Imports GrapeCity.Win.Calendar

Partial Public Class FormServiceInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 編集モード
    ''' </summary>
    Private Enum EditType
        modeOff '入力中
        modeNew '新規作成中
        modeEdit '編集中
    End Enum

    ''' <summary>
    ''' データ種別
    ''' </summary>
    Private Enum DataType
        SvcAndHiyo '両方のデータ
        SvcOnly 'サービスのみのデータ
        HiyoOnly '費用のみのデータ
    End Enum

    ''' <summary>
    ''' 編集処理の結果種別
    ''' </summary>
    Private Enum EditResultType
        None
        Update
        Delete
        AllDelete
    End Enum

    ''' <summary>
    ''' サービス集計用の内容
    ''' </summary>
    Private Structure ServiceStruct
        ''' <summary>
        ''' Filled once per date/code group. JikanSu sums the column 9 durations in hours,
        ''' IdouJikanSu sums the column 5 user data, and the three unit fields are rebuilt from the
        ''' looked-up service codes before the parent record is saved.
        ''' </summary>
        Public SvcNx1ACD As String
        Public SvcNx1AMei As String
        Public NinMe As Integer
        Public HelpType As Integer
        Public HelperID As Integer
        Public FukusuNinzu As Integer
        Public JikanSu As Decimal
        Public IdouJikanSu As Decimal
        Public KihonTaniToday As Integer
        Public KihonTaniNext As Integer
        Public KasanTani As Integer
    End Structure

    ''' <summary>
    ''' 11 期間指定によるサービス項目データの集計処理
    ''' </summary>
    Private Sub JoinService12()

        ' tmpSD keeps the first selected date so the grid can scroll back to it after redisplay.
        Dim tmpSD As Date
        Dim tmpSvcTS1 As ZoneTimeStruct
        Dim tmpSvcTS2 As ZoneTimeStruct

        '集計する日付の範囲を決定する
        If GcCalendarService.Selections.Count = 0 Then
            ' With no dates selected the routine stops before any connection is opened.
            MsgBox("集計する日付を選択してください。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Exit Sub
        End If

        If MsgBox("選択されたサービスを日ごとに集計します。" & ControlChars.CrLf & ControlChars.CrLf & _
                    "よろしいですか？", MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "ゆう！ケア") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        'サービスデータの集計は、先にデータベースにつながないと行えない
        If ComDB.OpenConnection() = False Then Exit Sub

        '追加予定の番号を求める
        Dim tmpMaxOyaID As Integer
        tmpMaxOyaID = GetMaxOyaID(False)
        ' A negative result signals an error, so the routine closes the connection and quits
        ' before the wait dialog or the transaction exist.
        If tmpMaxOyaID < 0 Then
            'エラーが発生した？
            Call ComDB.CloseConnection()
            Exit Sub
        End If

        '集計実行中の表示作成
        Dim dlgW As New FormWait
        With dlgW
            .BarMaxValue = GcCalendarService.Selections.Count
            .BarValue = 0
            .WaitMessage = "集計中です..."
        End With
        dlgW.Show()
        dlgW.Refresh()

        '処理の開始
        ComDB.BeginTransaction()

        Dim res As Boolean = True
        Dim HiyoList As String = ""
        Dim tmpSvcRow(0) As Integer
        Dim SvcTime(0) As SvcTimeStruct
        Dim IdouTime(0) As SvcTimeStruct
        Dim FindService As Boolean = False
        Dim SvcCD(0) As ServiceCDStruct
        Dim KasanCD(18) As ServiceCDStruct
        ' The inner loop's upper bound of 2 is hard-coded to match this array, so adding a code
        ' means changing both.
        Dim UseNinzu() As Integer = New Integer() {6, 7, 3}

        '集計範囲を集計単位で処理
        For dtIdx As Integer = 0 To GcCalendarService.Selections.Count - 1

            Dim tmpDate As Date
            tmpDate = GcCalendarService.Selections.Item(dtIdx)
            If dtIdx = 0 Then tmpSD = tmpDate

            '集計は人数単位で行う
            For useIdx As Integer = 0 To 2    '2 = UBound(UseNinzu)

                Dim SvcRowCount As Integer
                Dim IdouTimeCount As Integer

                Dim Service As ServiceStruct

                ' The arrays below are not cleared per group. ReDim Preserve on each match resizes
                ' them, so after the scan their length matches this group's row or movement count
                ' whenever they are used.
                SvcRowCount = 0
                IdouTimeCount = 0

                Service.SvcNx1ACD = ""
                Service.SvcNx1AMei = ""
                Service.JikanSu = 0
                Service.IdouJikanSu = 0
                HiyoList = ""

                '該当のサービスと人数を保持している行を探す（複数行の場合もある）
                With FGridEntryService
                    For rowIdx As Integer = .Rows.Fixed To .Rows.Count - 1
                        ' A row joins the group when column 0 equals the date and column 10 equals
                        ' the current code. Several rows may match, and the last one supplies the
                        ' code, name and help type.
                        If .Item(rowIdx, 0) = tmpDate _
                                And .Item(rowIdx, 10) = UseNinzu(useIdx) Then

                            'サービスが入力されている行
                            ReDim Preserve tmpSvcRow(SvcRowCount)
                            tmpSvcRow(SvcRowCount) = rowIdx
                            Service.SvcNx1ACD = .GetUserData(rowIdx, 3)
                            Service.SvcNx1AMei = .Item(rowIdx, 3)
                            Service.NinMe = UseNinzu(useIdx)
                            Service.HelpType = .Item(rowIdx, 8)

                            '時間の累計を求める
                            ReDim Preserve SvcTime(SvcRowCount)
                            SvcTime(SvcRowCount).TimeFrom = .Item(rowIdx, 1)
                            SvcTime(SvcRowCount).TimeTo = .Item(rowIdx, 2)
                            ' Durations are read as "hh:mm" through TimeToNumber, so rows "01:30"
                            ' and "00:45" give JikanSu 2.25.
                            Service.JikanSu = Service.JikanSu + TimeToNumber(.Item(rowIdx, 9))

                            If .Item(rowIdx, 5) <> "" Then '定形以外の移動がある
                                ReDim Preserve IdouTime(IdouTimeCount)
                                IdouTime(IdouTimeCount).TimeFrom = .Item(rowIdx, 6)
                                IdouTime(IdouTimeCount).TimeTo = .Item(rowIdx, 7)
                                Service.IdouJikanSu = Service.IdouJikanSu + .GetUserData(rowIdx, 5)
                                IdouTimeCount = IdouTimeCount + 1
                            End If

                            ' Each row's UserData is appended to a comma-separated list that later
                            ' drives cost saving and old-data deletion.
                            If HiyoList <> "" Then HiyoList = HiyoList & ","
                            HiyoList = HiyoList & CType(.Rows(rowIdx).UserData, String)
                            SvcRowCount = SvcRowCount + 1
                        End If
                    Next
                End With

                '２つ以上のデータが集計された時
                If SvcRowCount > 1 Then

                    'サービス内容を決定する
                    FindService = True    '見つかった？
                    ReDim SvcCD(0)
                    SvcCD(0).SvcCD = ""

                    Dim KaigoType As Integer
                    KaigoType = 0
                    ' Code 7 uses KaigoType 1 on the first lookup. Code 3 gets a second base
                    ' lookup with KaigoType 1 in step 3.
                    If UseNinzu(useIdx) = 7 Then KaigoType = 1

                    '１）基本単位を求める
                    res = GetServiceCD(SvcTime, Service.SvcNx1ACD, False, Service.HelpType, KaigoType, SvcCD, tmpSvcTS1)
                    If res = False Then GoTo JoinExit

                    Service.KihonTaniToday = 0
                    Service.KihonTaniNext = 0
                    Service.KasanTani = 0

                    '当日サービスか翌日サービスか
                    For svcIdx As Integer = 0 To SvcCD.Length - 1
                        If SvcCD(svcIdx).NextDay = True Then
                            Service.KihonTaniNext = Service.KihonTaniNext + SvcCD(svcIdx).Tanisu * SvcCD(svcIdx).Kaisu
                        Else
                            Service.KihonTaniToday = Service.KihonTaniToday + SvcCD(svcIdx).Tanisu * SvcCD(svcIdx).Kaisu
                        End If
                    Next

                    '２）加算単位を求める
                    Dim FindCount As Integer
                    ' FindCount marks how many entries exist before the next lookup. The loops
                    ' that follow read only from FindCount onward, so earlier base entries are not
                    ' counted twice.
                    FindCount = SvcCD.Length

                    If Service.IdouJikanSu > 0 Then
                        '加算がある場合
                        res = GetServiceCD(IdouTime, Service.SvcNx1ACD, True, Service.HelpType, KaigoType, SvcCD, tmpSvcTS2)
                        If res = False Then GoTo JoinExit
                        For svcIdx As Integer = FindCount To SvcCD.Length - 1
                            ' Movement additions are summed as Tanisu alone, without Kaisu.
                            Service.KasanTani = Service.KasanTani + SvcCD(svcIdx).Tanisu
                        Next
                        FindCount = SvcCD.Length
                    End If

                    '３）３人介護の場合は、人数を変えてもう一度基本単位を求める
                    If Service.NinMe = 3 Then
                        KaigoType = 1
                        res = GetServiceCD(SvcTime, Service.SvcNx1ACD, False, Service.HelpType, KaigoType, SvcCD, tmpSvcTS1)
                        If res = False Then GoTo JoinExit

                        '当日サービスか翌日サービスか
                        For svcIdx As Integer = FindCount To SvcCD.Length - 1
                            If SvcCD(svcIdx).NextDay = True Then
                                Service.KihonTaniNext = Service.KihonTaniNext + SvcCD(svcIdx).Tanisu * SvcCD(svcIdx).Kaisu
                            Else
                                Service.KihonTaniToday = Service.KihonTaniToday + SvcCD(svcIdx).Tanisu * SvcCD(svcIdx).Kaisu
                            End If
                        Next
                        FindCount = SvcCD.Length

                        ' The second movement addition for code 3 applies only when strCurMonth,
                        ' read as a yyyyMM number, is at or past the threshold month.
                        If (Service.IdouJikanSu > 0) And (CInt(strCurMonth) >= 200904) Then
                            '加算がある場合(200904以降は加算適用になった)
                            res = GetServiceCD(IdouTime, Service.SvcNx1ACD, True, Service.HelpType, KaigoType, SvcCD, tmpSvcTS2)
                            If res = False Then GoTo JoinExit
                            For svcIdx As Integer = FindCount To SvcCD.Length - 1
                                Service.KasanTani = Service.KasanTani + SvcCD(svcIdx).Tanisu
                            Next
                        End If
                    End If

                    '４）加算（集計）項目の内容を求める
                    KasanServiceCollect(tmpSvcRow, KasanCD)
                    ' Addition items with AddNo B001, A039 or B014 are excluded here and again
                    ' when details are saved, so totals and saved rows stay consistent.
                    For entIdx As EntrySvcCol = EntrySvcCol.AddStart To EntrySvcCol.AddEnd
                        If KasanCD(entIdx).AddNo <> "B001" _
                                And KasanCD(entIdx).AddNo <> "A039" And KasanCD(entIdx).AddNo <> "B014" Then
                            Service.KasanTani = Service.KasanTani + KasanCD(entIdx).Tanisu * KasanCD(entIdx).Kaisu
                        End If
                    Next

                    '登録する
                    '処理日付　※　親データの日付に影響する
                    Dim tmpDateS As String
                    tmpDateS = Format(tmpDate, "yyyyMMdd")

                    '１．親データの作成
                    tmpMaxOyaID = tmpMaxOyaID + 1
                    res = SaveServiceOyaData(EditType.modeNew, tmpMaxOyaID, tmpDateS, Service, tmpSvcTS1, KasanCD, True)
                    If res = False Then GoTo JoinExit

                    '２．子データ（基本サービス）の作成
                    '当日と翌日のサービス項目と単位・回数を求める
                    For svcIdx As Integer = 0 To SvcCD.Length - 1
                        If SvcCD(svcIdx).NextDay = True Then
                            ' Next-day entries are saved under the following date, and DateAdd
                            ' carries over month ends.
                            tmpDateS = Format(DateAdd(DateInterval.Day, 1, tmpDate), "yyyyMMdd")
                        Else
                            tmpDateS = Format(tmpDate, "yyyyMMdd")
                        End If
                        res = SaveServiceMeisaiData(tmpMaxOyaID, tmpDateS, SvcCD(svcIdx), Service.SvcNx1ACD)
                        If res = False Then GoTo JoinExit
                    Next

                    '３．子データ（加算サービス）の作成
                    tmpDateS = Format(tmpDate, "yyyyMMdd")
                    For entIdx As EntrySvcCol = EntrySvcCol.AddStart To EntrySvcCol.AddEnd
                        ' Empty SvcCD slots in KasanCD are skipped, so only filled addition items
                        ' become detail rows.
                        If KasanCD(entIdx).SvcCD <> "" _
                                And KasanCD(entIdx).AddNo <> "B001" _
                                And KasanCD(entIdx).AddNo <> "A039" And KasanCD(entIdx).AddNo <> "B014" Then
                            res = SaveServiceMeisaiData(tmpMaxOyaID, tmpDateS, KasanCD(entIdx), Service.SvcNx1ACD)
                            If res = False Then GoTo JoinExit
                        End If
                    Next

                    '４．費用の作成
                    res = SaveHiyoCollect(HiyoList, tmpMaxOyaID)
                    If res = False Then GoTo JoinExit

                    ' This runs last in the group, so a failure here also rolls back that group's
                    ' parent, details and cost.
                    res = DeleteChangeOldData(HiyoList, tmpMaxOyaID)
                    If res = False Then GoTo JoinExit

                End If

            Next

            ' The progress bar advances once per date, matching BarMaxValue set to the selection
            ' count.
            dlgW.BarValue = dtIdx + 1

        Next

' Reached both by normal loop end and by GoTo on any failed step. res decides commit or rollback,
' and the wait dialog is closed either way.
JoinExit:
        '処理の終了
        If res = True Then
            ComDB.Commit()
        Else
            ComDB.RollBack()
        End If
        ComDB.EndTransaction()
        dlgW.Close()
        dlgW = Nothing

        ' If no group had two or more rows, res is forced False so nothing is redisplayed and the
        ' routine exits after closing the connection.
        If FindService = False Then
            MsgBox("集計できるデータがありませんでした。", MsgBoxStyle.Information, "ゆう！ケア")

            res = False

        End If

        If res = True Then
            Call SaveMonthKasanService()

            ' EventOff is True while the selection and grid rows are reset in code, then lowered
            ' before ShowInputData.
            EventOff = True
            GcCalendarService.Selections.Clear()
            FGridEntryService.Row = -1
            FGridEntryHiyo.Row = -1
            EventOff = False

            '表示しなおす
            ShowInputData()

        End If

        Call ComDB.CloseConnection()

        If res = False Then
            Exit Sub
        End If

        '選択していた日付へスクロール
        With FGridEntryService
            For rowIdx As Integer = .Rows.Fixed To .Rows.Count - 1
                ' The search runs on the redisplayed grid, scrolling to the first row dated with
                ' the first selected date.
                If .Item(rowIdx, 0) = tmpSD Then
                    .ShowCell(rowIdx, 0)
                    Exit For
                End If
            Next
        End With

        MsgBox("集計が完了しました。", MsgBoxStyle.Information, "ゆう！ケア")

        ' ResultEdit is set to Update only on the successful path.
        ResultEdit = EditResultType.Update
    End Sub


    ''' <summary>
    ''' 時刻（文字）から数値時間（小数）を作成する
    ''' </summary>
    ''' <param name="strTime">時:分の文字</param>
    ''' <returns>数値（小数時間）</returns>
    Private Function TimeToNumber(ByVal strTime As String) As Decimal
        ' Only exactly two digits, a colon and two digits pass. "1:30" or an empty cell gives 0.
        If strTime Like "##:##" = False Then
            TimeToNumber = 0
            Exit Function
        End If

        Dim tmpSplit() As String
        tmpSplit = Split(strTime, ":")
        ' "01:30" becomes 1 + 30/60 = 1.5.
        TimeToNumber = CType(CType(tmpSplit(0), Long) + CType(tmpSplit(1), Long) / 60, Decimal)
    End Function

    ''' <summary>
    ''' 数値時間（小数）から時刻（文字）を作成する
    ''' </summary>
    ''' <param name="NumTime">時刻（小数）</param>
    ''' <returns>時:分の文字</returns>
    Private Function NumTimeToString(ByVal NumTime As Decimal, Optional ByVal ZeroPadding As Boolean = False) As String
        Dim strTime As String
        Dim strMinute As String

        ' The whole hours come from Fix and the remainder becomes rounded minutes. For example,
        ' 1.5 gives "1:30".
        strTime = Fix(NumTime)
        strMinute = Format(CInt((NumTime - CType(strTime, Decimal)) * 60), "00")
        ' Rounding can reach 60, as with 1.999 giving 59.94 and then 60. The hour is then carried,
        ' giving "2:00".
        If strMinute = "60" Then
            strTime = CType(strTime, Integer) + 1
            strMinute = "00"
        End If

        If ZeroPadding = True Then
            ' With ZeroPadding the hour gets two digits, so 2 becomes "02:00". Without it the hour
            ' is left as is.
            strTime = Format(CType(strTime, Integer), "00")
        End If

        NumTimeToString = strTime & ":" & strMinute
    End Function

End Class
