''' <summary>
''' Turns one or more service time spans into service-code entries by matching rows of
''' dsSvcCD.Tables(0). GetServiceCD is the entry point. For travel (Idou), kinds 13 and 33, and kind
''' 11 with SvcNx1ACD "5", it builds one set of zone minutes and does a single lookup. In every
''' other case, DivideTimeUnit cuts the spans into billing units and GetTimeZone2 tags each unit
''' with a zone; GetServiceCD11 (kinds 11 and 15) or GetServiceCD12 (all other kinds) then groups
''' the units and calls ReadServiceMaster once per group, which appends every matching row to the
''' caller's ServiceCD array. The code reads the shared values SelSvcSyuruiCD, strCurMonth and
''' dsSvcCD, and numbers the zones 1 to 5 for the clock ranges 0:00–6:00, 6:00–8:00, 8:00–18:00,
''' 18:00–22:00 and 22:00–24:00.
''' </summary>
Module ModuleMakeService


    ''' <summary>
    ''' One service span. A TimeTo at or before TimeFrom is read as ending on the next day:
    ''' DivideTimeUnit adds 24 hours, and GetServiceCD adds 1440 minutes.
    ''' </summary>
    Public Structure SvcTimeStruct
        Dim TimeFrom As Date
        Dim TimeTo As Date
    End Structure

    ''' <summary>
    ''' One billing unit made by DivideTimeUnit. TimeZone is the zone that holds most of the unit's
    ''' minutes, and JikanSu is the unit's real length, which is shorter than the cut length when
    ''' the spans run out.
    ''' </summary>
    Private Structure UnitTimeStruct
        Dim TimeZone As Integer '時間帯区分(1～5)
        Dim JikanSu As Integer  '時間帯区分、開始時刻からの時間数
    End Structure

    ''' <summary>
    ''' Minutes per zone, used both as a running tally and as the lookup key in ReadServiceMaster.
    ''' There, zones 1 and 5 are summed before they are matched against ShinyaMin/ShinyaMax.
    ''' </summary>
    Public Structure ZoneTimeStruct
        Dim Sinya1Jikansu As Integer        '深夜時間数
        Dim SoucyoJikansu As Integer        '早朝時間数
        Dim NiccyuJikansu As Integer        '日中時間数
        Dim YakanJikansu As Integer     '夜間時間数
        Dim Sinya2Jikansu As Integer        '深夜時間数
        ''' <summary>
        ''' Set only by GetServiceCD11 when a block runs into zone 1. It then holds the zone 4 plus
        ''' zone 5 minutes of the block before, and ReadServiceMaster matches it against
        ''' ShinyaMinHm/ShinyaMaxHm.
        ''' </summary>
        Dim HimatagiMaeJikan As Integer     '日跨ぎの前日分時間数
    End Structure

    ''' <summary>
    ''' One entry per matched master row. Kaisu takes the SvcCount of the lookup, and JikanSu takes
    ''' the sum of the five zone buckets at lookup time.
    ''' </summary>
    Public Structure ServiceCDStruct
        Dim SvcCD As String             'サービスコード
        Dim SvcMei As String               'サービス名
        Dim Tanisu As Integer              '基本単位数
        Dim Kaisu As Integer               '算定回数
        Dim JikanSu As Integer          '時間数
        Dim NextDay As Boolean          'その日の行為終わりの場合-False　次の日にかかる行為はすべてTrue
        Dim AddNo As String             'A006など
    End Structure

    ''' <summary>
    ''' ServiceCD must already hold at least one element, because ReadServiceMaster reads
    ''' ServiceCD(0). The function returns False at the first lookup that finds no row; entries
    ''' appended before that stay in ServiceCD.
    ''' </summary>
    Public Function GetServiceCD(ByVal SvcJikan() As SvcTimeStruct, ByVal SvcNx1ACD As String, ByVal Idou As Boolean, ByVal HelpType As Integer, ByVal NinMeFlg As Integer, ByRef ServiceCD() As ServiceCDStruct, ByRef ZoneTime As ZoneTimeStruct) As Boolean
        Dim i As Integer
        Dim SvcTime As Integer

        With ZoneTime
            .Sinya1Jikansu = 0
            .SoucyoJikansu = 0
            .NiccyuJikansu = 0
            .YakanJikansu = 0
            .Sinya2Jikansu = 0
            .HimatagiMaeJikan = 0
        End With

        ' For kind 33, every lookup matches FutariHaken = 0 whatever the caller passed.
        If SelSvcSyuruiCD = "33" Then
            NinMeFlg = 0
        End If

        ' These cases skip unit division and fall through to the single lookup further down.
        If Idou Or SelSvcSyuruiCD = "13" Or SelSvcSyuruiCD = "33" Or (SelSvcSyuruiCD = "11" And SvcNx1ACD = "5") Then
            '移動、個室間の時は１件のみ
        Else
            '開始時刻と終了時刻を時間帯区分ごとに分割し、各時間帯区分の開始時刻からの経過時間を求める
            Dim TimeUnit(0) As UnitTimeStruct
            ' Spans whose end is not after their start get 24 hours added to TimeTo. Arrays are
            ' passed as references, so the caller's SvcJikan elements see this change.
            Call DivideTimeUnit(SvcJikan, SvcNx1ACD, HelpType, TimeUnit)

            If SelSvcSyuruiCD = "11" Or SelSvcSyuruiCD = "15" Then
                If Not GetServiceCD11(TimeUnit, SvcNx1ACD, HelpType, NinMeFlg, ServiceCD) Then
                    Return False
                End If
            Else
                If Not GetServiceCD12(TimeUnit, SvcNx1ACD, HelpType, NinMeFlg, ServiceCD) Then
                    Return False
                End If
            End If


            ' On this path the returned ZoneTime is only a per-zone total over all units. The
            ' group lookups above have already been done with their own tallies.
            For i = 0 To TimeUnit.Length - 1
                Select Case TimeUnit(i).TimeZone
                    Case 1
                        ZoneTime.Sinya1Jikansu += TimeUnit(i).JikanSu
                    Case 2
                        ZoneTime.SoucyoJikansu += TimeUnit(i).JikanSu
                    Case 3
                        ZoneTime.NiccyuJikansu += TimeUnit(i).JikanSu
                    Case 4
                        ZoneTime.YakanJikansu += TimeUnit(i).JikanSu
                    Case 5
                        ZoneTime.Sinya2Jikansu += TimeUnit(i).JikanSu
                End Select
            Next

            Return True
        End If


        '総時間数を求める
        SvcTime = 0
        ' Total minutes over all spans. A span ending at or before its start counts as crossing
        ' midnight: 23:00 to 01:00 gives -1320 + 1440 = 120, and equal times give a full 1440.
        For i = 0 To SvcJikan.Length - 1
            '実績開始時刻と実績時刻の差分を取る
            Dim Minutes As Integer
            Minutes = DateDiff(DateInterval.Minute, SvcJikan(i).TimeFrom, SvcJikan(i).TimeTo)
            If Minutes <= 0 Then
                Minutes += 1440
            End If
            SvcTime += Minutes
        Next


        ' Travel and kinds 13 and 33 put the whole total into zone 3 whatever the clock time. Kind
        ' 11 with SvcNx1ACD "5" puts a fixed 30 into the zone of the first span's first half hour;
        ' for example, a 05:50 start probes 06:04 and gets zone 2.
        If Idou Or SelSvcSyuruiCD = "13" Or SelSvcSyuruiCD = "33" Then
            ZoneTime.NiccyuJikansu = SvcTime
        Else
            '開始時刻から30分間の時間が時間帯区分の何処にあるかを調べる
            Dim StartTime30 As DateTime
            StartTime30 = DateAdd(DateInterval.Minute, 30, SvcJikan(0).TimeFrom)
            Select Case GetTimeZone(SvcJikan(0).TimeFrom, StartTime30)
                Case 1
                    ZoneTime.Sinya1Jikansu = 30
                Case 2
                    ZoneTime.SoucyoJikansu = 30
                Case 3
                    ZoneTime.NiccyuJikansu = 30
                Case 4
                    ZoneTime.YakanJikansu = 30
                Case 5
                    ZoneTime.Sinya2Jikansu = 30
            End Select
        End If

        ' For travel while strCurMonth is below 200904, the lookup matches FutariHaken = 0.
        If CInt(strCurMonth) < 200904 And Idou Then
            NinMeFlg = 0
        End If

        ' A single lookup with the default SvcCount 1 and NextDay False.
        If Not ReadServiceMaster(SvcNx1ACD, Idou, HelpType, NinMeFlg, ZoneTime, ServiceCD) Then
            Return False
        End If


        Return True

    End Function

    ''' <summary>
    ''' TimeUnit must arrive with one element; ReDim Preserve at Kaisu 0 keeps it, and with no spans
    ''' it stays at zone 0 and 0 minutes. A unit cut short by the end of a span is completed from
    ''' the next span, because WorkTime2 carries the missing minutes across the For loop. Example
    ''' with 30-minute cuts and spans 9:00–9:20 and 10:00–10:40: unit 0 gets 20 minutes, then 10
    ''' from 10:00–10:10, and unit 1 is 10:10–10:40.
    ''' </summary>
    Private Sub DivideTimeUnit(ByVal SvcJikan() As SvcTimeStruct, ByVal SvcNx1ACD As String, ByVal HelpType As Integer, ByRef TimeUnit() As UnitTimeStruct)
        '開始時刻と終了時刻を時間帯区分ごとに分割し、各時間帯区分の開始時刻からの経過時間を求める

        Dim i As Integer
        Dim wTimeZone As Integer
        Dim StartTime As Date
        Dim EndTime As Date
        Dim YakanFlg As Boolean
        Dim YakanTime As Date
        Dim DivideTime As Integer
        Dim Minutes As Integer
        Dim TimeZone As Integer
        Dim TimeZone2 As Integer
        Dim WorkTime As Integer
        Dim WorkTime2 As Integer
        Dim Kensu As Integer
        Dim Kaisu As Integer
        Dim ZoneTime As ZoneTimeStruct

        WorkTime = 0
        WorkTime2 = 0
        Kensu = 0
        Kaisu = 0
        For i = 0 To SvcJikan.Length - 1
            ' This changes the array element in place, so the Do loop below compares against the
            ' shifted end time.
            If SvcJikan(i).TimeFrom >= SvcJikan(i).TimeTo Then
                SvcJikan(i).TimeTo = DateAdd(DateInterval.Hour, 24, SvcJikan(i).TimeTo)
            End If
            StartTime = SvcJikan(i).TimeFrom
            Do While StartTime < SvcJikan(i).TimeTo
                If WorkTime2 > 0 Then
                    '区切り時間の残りがある場合
                    WorkTime = WorkTime2

                Else
                    ' A cut length is chosen only when a new unit starts, and And binds tighter
                    ' than Or. Kind 12 cuts 60 when strCurMonth is below 200904 or for the first
                    ' unit. Kind 11 with HelpType 2 and SvcNx1ACD 1 or 3 cuts 60 for the first
                    ' unit, or, below 200904, while fewer than 180 minutes have been cut. Kind 11
                    ' with SvcNx1ACD 2 cuts 15 after the first unit from 201204 on. Everything
                    ' else cuts 30.
                    If SelSvcSyuruiCD = "12" And (CInt(strCurMonth) < 200904 Or Kaisu = 0) Then
                        '夜間看護Ⅱ
                        DivideTime = 60
                    ElseIf SelSvcSyuruiCD = "11" And HelpType = 2 And (SvcNx1ACD = "1" Or SvcNx1ACD = "3") And (CInt(strCurMonth) < 200904 And Kensu < 180 Or Kaisu = 0) Then
                        '身体1,2(未満)
                        DivideTime = 60
                    ElseIf SelSvcSyuruiCD = "11" And SvcNx1ACD = "2" And CInt(strCurMonth) >= 201204 And Kaisu > 0 Then
                        DivideTime = 15
                    Else
                        DivideTime = 30
                    End If
                    WorkTime = DivideTime
                End If
                EndTime = DateAdd(DateInterval.Minute, WorkTime, StartTime)
                ' The cut is clipped to the span's end and WorkTime is reset to the real minutes,
                ' so JikanSu and Kensu count only time inside spans.
                If EndTime > SvcJikan(i).TimeTo Then
                    EndTime = SvcJikan(i).TimeTo
                    WorkTime = DateDiff(DateInterval.Minute, StartTime, EndTime)
                End If

                ' When a short unit is being finished, the minutes go to the last unit and the gap
                ' shrinks. DivideTime keeps the value it had when that unit started.
                If WorkTime2 > 0 Then
                    '区切り時間の残りに加算
                    TimeUnit(Kaisu - 1).JikanSu += WorkTime
                    WorkTime2 -= WorkTime
                Else
                    '開始時刻からの差分
                    ReDim Preserve TimeUnit(Kaisu)
                    TimeUnit(Kaisu).JikanSu = WorkTime
                    Kaisu += 1
                    With ZoneTime
                        .Sinya1Jikansu = 0
                        .SoucyoJikansu = 0
                        .NiccyuJikansu = 0
                        .YakanJikansu = 0
                        .Sinya2Jikansu = 0
                    End With
                    ' This is non-zero only when the unit was clipped; for example, DivideTime 30
                    ' with 20 minutes left in the span leaves 10 to take from the next span.
                    WorkTime2 = DivideTime - WorkTime
                End If

                '何時間帯区分に含まれているか検索
                TimeUnit(Kaisu - 1).TimeZone = GetTimeZone2(StartTime, EndTime, ZoneTime, Kaisu - 1)

                ' The unit's zone was just recomputed from ZoneTime, which sums every piece of the
                ' unit. A unit split over two spans therefore takes the zone holding most of its
                ' total minutes.
                StartTime = EndTime
                ' Kensu is the running minute count over all units, read only by the 180-minute
                ' rule above.
                Kensu += WorkTime
            Loop
        Next

        Return

    End Sub

    ''' <summary>
    ''' A start at or after 22:00 goes straight to zone 5. Any other span is classed by the minute
    ''' of day of its midpoint.
    ''' </summary>
    Private Function GetTimeZone(ByVal StartTime As Date, ByVal EndTime As Date) As Integer
        Dim DivHour As Integer
        Dim DivTime As DateTime
        Dim MinteTotal As Integer
        Dim MinutesStart As Integer

        '開始時刻が夜間である。
        MinutesStart = DateAndTime.Hour(StartTime) * 60 + DateAndTime.Minute(StartTime)
        If MinutesStart >= (22 * 60) Then
            Return 5
        End If

        '実績開始時刻と実績時刻に・・・
        DivHour = CInt(DateDiff(DateInterval.Minute, StartTime, EndTime) / 2)
        If DivHour = 0 Then
            DivHour = 1
        End If
        '中間の時間を求める
        DivTime = DateAdd(DateInterval.Minute, DivHour - 1, StartTime)
        MinteTotal = DateAndTime.Hour(DivTime) * 60 + DateAndTime.Minute(DivTime)

        '午前0時から午前6時の間である。
        '午前6時から午前8時の間である。
        '午前8時から午後6時の間である。
        '午後6時から午後10時の間である。
        '午後10時から翌日（24時）の間である。
        Select Case MinteTotal
            Case Is < 360
                Return 1
            Case Is < 480
                Return 2
            Case Is < 1080
                Return 3
            Case Is < (22 * 60)
                Return 4
            Case Else
                Return 5
        End Select

    End Function
    ''' <summary>
    ''' Splits one piece at zone boundaries and adds each part to the ByRef ZoneTime. It returns the
    ''' zone with the largest total so far; because the test is strictly greater-than, a tie goes to
    ''' the lower zone number. Seconds are ignored.
    ''' </summary>
    Private Function GetTimeZone2(ByVal StartTime As DateTime, ByVal EndTime As DateTime, ByRef ZoneTime As ZoneTimeStruct, ByVal UnitNo As Integer) As Integer
        '開始時刻から時間帯区分の終了時間が求められるため、時間数を求められる

        Dim TZone As Integer
        Dim TZoneEnd As Integer
        Dim JikanSu As Integer
        Dim MinutesStart As Integer
        Dim MinutesEnd As Integer


        MinutesStart = DateAndTime.Hour(StartTime) * 60 + DateAndTime.Minute(StartTime)
        MinutesEnd = DateAndTime.Hour(EndTime) * 60 + DateAndTime.Minute(EndTime)
        ' If the end's minute of day is at or before the start's, the piece crosses midnight.
        If MinutesEnd <= MinutesStart Then
            MinutesEnd += 1440
        End If

        Do While MinutesStart < MinutesEnd
            ' Once past midnight, both values are shifted back so the Select works on the range
            ' 0–1439.
            If MinutesStart >= (24 * 60) Then
                MinutesStart -= (24 * 60)
                MinutesEnd -= (24 * 60)
            End If
            Select Case MinutesStart
                Case Is < (6 * 60)
                    TZone = 1
                    TZoneEnd = 6 * 60
                Case Is < (8 * 60)
                    TZone = 2
                    TZoneEnd = 8 * 60
                Case Is < (18 * 60)
                    TZone = 3
                    TZoneEnd = 18 * 60
                Case Is < (22 * 60)
                    TZone = 4
                    TZoneEnd = 22 * 60
                Case Else
                    TZone = 5
                    ' In unit 0, zone 5 runs to the piece's end, so its minutes after midnight
                    ' still count as zone 5. Later units stop zone 5 at 24:00. For 23:45–00:15,
                    ' unit 0 gets 30 minutes in zone 5; a later unit gets 15 and 15, and the tie
                    ' returns zone 1.
                    If UnitNo = 0 Then
                        TZoneEnd = MinutesEnd
                    Else
                        TZoneEnd = 24 * 60
                    End If
            End Select

            '開始時間から時間帯区分の終了時刻を算出し、時間数を求める
            If TZoneEnd > MinutesEnd Then
                TZoneEnd = MinutesEnd
            End If
            JikanSu = TZoneEnd - MinutesStart
            Select Case TZone
                Case 1
                    ZoneTime.Sinya1Jikansu += JikanSu
                Case 2
                    ZoneTime.SoucyoJikansu += JikanSu
                Case 3
                    ZoneTime.NiccyuJikansu += JikanSu
                Case 4
                    ZoneTime.YakanJikansu += JikanSu
                Case Else
                    ZoneTime.Sinya2Jikansu += JikanSu
            End Select

            MinutesStart = TZoneEnd
        Loop

        '最も時間の多い時間帯区分を求める
        JikanSu = 0
        If ZoneTime.Sinya1Jikansu > JikanSu Then
            TZone = 1
            JikanSu = ZoneTime.Sinya1Jikansu
        End If
        If ZoneTime.SoucyoJikansu > JikanSu Then
            TZone = 2
            JikanSu = ZoneTime.SoucyoJikansu
        End If
        If ZoneTime.NiccyuJikansu > JikanSu Then
            TZone = 3
            JikanSu = ZoneTime.NiccyuJikansu
        End If
        If ZoneTime.YakanJikansu > JikanSu Then
            TZone = 4
            JikanSu = ZoneTime.YakanJikansu
        End If
        If ZoneTime.Sinya2Jikansu > JikanSu Then
            TZone = 5
            JikanSu = ZoneTime.Sinya2Jikansu
        End If

        Return TZone

    End Function

    ''' <summary>
    ''' Issues a first-block lookup (CDType 1 or 2), an optional next-day lookup (CDType 4), then
    ''' one CDType 3 lookup per run of equal zone among the remaining units. The limit is 180
    ''' minutes for SvcNx1ACD 1 or 3 and 90 otherwise.
    ''' </summary>
    Private Function GetServiceCD11(ByVal TimeUnit() As UnitTimeStruct, ByVal SvcNx1ACD As String, ByVal HelpType As Integer, ByVal NinMeFlg As Integer, ByRef ServiceCD() As ServiceCDStruct) As Boolean
        Dim Max_KaisuTani As Integer
        Dim Total_Jikansu As Integer
        Dim Himatagi_Jikansu As Integer
        Dim Himatagi_Flg As Boolean
        Dim TimeZone_Before As Integer
        Dim SvcCDWhere As String
        Dim i As Integer
        Dim iTimeZone As Integer
        Dim Zen_Jikan As Integer

        Dim ZoneTime As ZoneTimeStruct
        With ZoneTime
            .Sinya1Jikansu = 0
            .SoucyoJikansu = 0
            .NiccyuJikansu = 0
            .YakanJikansu = 0
            .Sinya2Jikansu = 0
            .HimatagiMaeJikan = 0
        End With

        Select Case SvcNx1ACD
            Case "1", "3"
                Max_KaisuTani = 180
            Case Else
                Max_KaisuTani = 90
        End Select

        TimeZone_Before = 0
        Himatagi_Flg = False
        ' Each unit is compared only with the first unit's zone. The first block therefore grows
        ' across zone changes until a change comes at or past the limit, or a change lands in zone
        ' 1.
        TimeZone_Before = TimeUnit(0).TimeZone
        ' Example with 30-minute units from 16:00 to 19:00 and limit 90: units 0–3 total 120
        ' minutes in zone 3. Unit 4 is zone 4 and 120 ≥ 90, so i stops at 4, and units 4–5 later
        ' form a single 60-minute zone 4 group. When the loop runs to the end, i equals
        ' TimeUnit.Length and neither follow-up runs.
        For i = 0 To TimeUnit.Length - 1
            If TimeZone_Before <> TimeUnit(i).TimeZone Then
                '時間帯区分が変わった時
                If Total_Jikansu >= Max_KaisuTani Then
                    Exit For
                Else
                    If TimeUnit(i).TimeZone = 1 Then
                        '②：短い間隔の停止：（例）5：50～6：20  (100分+30分間隔)
                        Himatagi_Flg = True
                        Exit For
                    End If
                End If
            End If
            Total_Jikansu += TimeUnit(i).JikanSu
            Select Case TimeUnit(i).TimeZone
                Case 1
                    ZoneTime.Sinya1Jikansu += TimeUnit(i).JikanSu
                Case 2
                    ZoneTime.SoucyoJikansu += TimeUnit(i).JikanSu
                Case 3
                    ZoneTime.NiccyuJikansu += TimeUnit(i).JikanSu
                Case 4
                    ZoneTime.YakanJikansu += TimeUnit(i).JikanSu
                Case 5
                    ZoneTime.Sinya2Jikansu += TimeUnit(i).JikanSu
            End Select
        Next


        '30分間隔(初回)-------------------------------------------------------
        SvcCDWhere = " AND (CDType = 1 OR CDType = 2)" '30分・前9分の初回の時に検索
        If Not ReadServiceMaster(SvcNx1ACD, False, HelpType, NinMeFlg, ZoneTime, ServiceCD, SvcCDWhere) Then
            Return False
        End If

        Zen_Jikan = 0
        ' Keeps taking units of any zone until the total reaches the limit. Their minutes are sent
        ' as zone 1, with NextDay True.
        If Himatagi_Flg Then
            '前日分があった場合の２段目の検索
            Do While i < TimeUnit.Length
                If Total_Jikansu >= Max_KaisuTani Then
                    Exit Do
                End If
                Zen_Jikan += TimeUnit(i).JikanSu
                Total_Jikansu += TimeUnit(i).JikanSu
                i += 1
            Loop

            ' ZoneTime still holds the first block's tallies at this point, so this captures its
            ' zone 4 and 5 minutes.
            ZoneTime.HimatagiMaeJikan = ZoneTime.Sinya2Jikansu + ZoneTime.YakanJikansu

            ZoneTime.Sinya1Jikansu = Zen_Jikan
            ZoneTime.SoucyoJikansu = 0
            ZoneTime.NiccyuJikansu = 0
            ZoneTime.YakanJikansu = 0
            ZoneTime.Sinya2Jikansu = 0
            SvcCDWhere = " AND CDType = 4"
            If Not ReadServiceMaster(SvcNx1ACD, False, HelpType, NinMeFlg, ZoneTime, ServiceCD, SvcCDWhere, 1, True) Then
                Return False
            End If
        End If
        ' Himatagi_Flg never resets. A group is marked NextDay once a zone 1 unit has been seen in
        ' the tail, counting that group itself, or once the next-day block has run.
        If i < TimeUnit.Length Then
            '30分・前9分の日跨ぎ検索
            SvcCDWhere = " AND CDType = 3"

            ZoneTime.Sinya1Jikansu = 0
            ZoneTime.SoucyoJikansu = 0
            ZoneTime.NiccyuJikansu = 0
            ZoneTime.YakanJikansu = 0
            ZoneTime.Sinya2Jikansu = 0
            ZoneTime.HimatagiMaeJikan = 0
            TimeZone_Before = 0
            For iTimeZone = i To TimeUnit.Length - 1
                ' TimeZone_Before starts at 0, so the first tail unit never closes a group.
                If TimeZone_Before > 0 And TimeZone_Before <> TimeUnit(iTimeZone).TimeZone Then
                    '時間帯区分が変わった時
                    If Not ReadServiceMaster(SvcNx1ACD, False, HelpType, NinMeFlg, ZoneTime, ServiceCD, SvcCDWhere, 1, Himatagi_Flg) Then
                        Return False
                    End If
                    ZoneTime.Sinya1Jikansu = 0
                    ZoneTime.SoucyoJikansu = 0
                    ZoneTime.NiccyuJikansu = 0
                    ZoneTime.YakanJikansu = 0
                    ZoneTime.Sinya2Jikansu = 0
                    ZoneTime.HimatagiMaeJikan = 0
                End If
                If TimeUnit(iTimeZone).TimeZone = 1 Then
                    '前日からあるもの
                    Himatagi_Flg = True
                End If
                TimeZone_Before = TimeUnit(iTimeZone).TimeZone

                Total_Jikansu += TimeUnit(iTimeZone).JikanSu
                Select Case TimeUnit(iTimeZone).TimeZone
                    Case 1
                        ZoneTime.Sinya1Jikansu += TimeUnit(iTimeZone).JikanSu
                    Case 2
                        ZoneTime.SoucyoJikansu += TimeUnit(iTimeZone).JikanSu
                    Case 3
                        ZoneTime.NiccyuJikansu += TimeUnit(iTimeZone).JikanSu
                    Case 4
                        ZoneTime.YakanJikansu += TimeUnit(iTimeZone).JikanSu
                    Case 5
                        ZoneTime.Sinya2Jikansu += TimeUnit(iTimeZone).JikanSu
                End Select
            Next
            If Not ReadServiceMaster(SvcNx1ACD, False, HelpType, NinMeFlg, ZoneTime, ServiceCD, SvcCDWhere, 1, Himatagi_Flg) Then
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' A group closes when the zone changes or when the running total from the first unit equals
    ''' DivJikan exactly. Each group is one lookup on JikantaiKbn, with SvcCount set to the group's
    ''' unit count.
    ''' </summary>
    Private Function GetServiceCD12(ByVal TimeUnit() As UnitTimeStruct, ByVal SvcNx1ACD As String, ByVal HelpType As Integer, ByVal NinMeFlg As Integer, ByRef ServiceCD() As ServiceCDStruct) As Boolean
        Dim Jikantai_Kubun As Integer
        Dim Jikantai_Kaisu As Integer
        Dim SvcCDWhere As String
        Dim i As Integer
        Dim Jikantai_Jikan As Integer
        Dim Jikantai_Kensu As Integer
        Dim TimeZone_Before As Integer

        '時間帯の開始時刻からの累計数がこの数になる場合前に区切る・・・・・・最短
        Dim DivJikan As Integer

        Jikantai_Kubun = 1
        If CInt(strCurMonth) >= 200904 Then
            DivJikan = 60
        Else
            DivJikan = 240
        End If

        Dim ZoneTime As ZoneTimeStruct
        With ZoneTime
            .Sinya1Jikansu = 0
            .SoucyoJikansu = 0
            .NiccyuJikansu = 0
            .YakanJikansu = 0
            .Sinya2Jikansu = 0
            .HimatagiMaeJikan = 0
        End With
        TimeZone_Before = 0
        For i = 0 To TimeUnit.Length - 1
            If (TimeZone_Before > 0 And TimeZone_Before <> TimeUnit(i).TimeZone) Or Jikantai_Jikan = DivJikan Then
                SvcCDWhere = " AND JikantaiKbn = " & Jikantai_Kubun
                If Not ReadServiceMaster(SvcNx1ACD, False, HelpType, NinMeFlg, ZoneTime, ServiceCD, SvcCDWhere, Jikantai_Kensu) Then
                    Return False
                End If
                ZoneTime.Sinya1Jikansu = 0
                ZoneTime.SoucyoJikansu = 0
                ZoneTime.NiccyuJikansu = 0
                ZoneTime.YakanJikansu = 0
                ZoneTime.Sinya2Jikansu = 0
                ZoneTime.HimatagiMaeJikan = 0
                Jikantai_Kensu = 0

                ' Only time-based closes move the band. From 201204 on, with a 60-minute first
                ' unit and 30-minute units after it, bands close at 60, 90, 120, up to 240, then
                ' 480. From 200904 they close at 60, 240, 480; before that at 240, 480.
                If Jikantai_Jikan = DivJikan Then
                    If CInt(strCurMonth) >= 201204 And DivJikan < 240 Then
                        DivJikan += 30
                    ElseIf CInt(strCurMonth) >= 200904 And Jikantai_Kubun = 1 Then
                        DivJikan = 240
                    Else
                        DivJikan += 240
                    End If
                    Jikantai_Kubun += 1
                End If
            End If
            TimeZone_Before = TimeUnit(i).TimeZone

            Jikantai_Jikan += TimeUnit(i).JikanSu
            ' The buckets are assigned, not added, so each holds the minutes of the latest unit in
            ' that zone; the group's size reaches the lookup through Jikantai_Kensu.
            Select Case TimeUnit(i).TimeZone
                Case 1
                    ZoneTime.Sinya1Jikansu = TimeUnit(i).JikanSu
                Case 2
                    ZoneTime.SoucyoJikansu = TimeUnit(i).JikanSu
                Case 3
                    ZoneTime.NiccyuJikansu = TimeUnit(i).JikanSu
                Case 4
                    ZoneTime.YakanJikansu = TimeUnit(i).JikanSu
                Case 5
                    ZoneTime.Sinya2Jikansu = TimeUnit(i).JikanSu
            End Select
            Jikantai_Kensu += 1
        Next

        ' This is the last open group. The loop always runs at least once, so there is always one.
        SvcCDWhere = " AND JikantaiKbn = " & Jikantai_Kubun
        If Not ReadServiceMaster(SvcNx1ACD, False, HelpType, NinMeFlg, ZoneTime, ServiceCD, SvcCDWhere, Jikantai_Kensu) Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds a DataView row filter in which each zone tally must fall inside the row's min/max
    ''' columns. Every matching row is appended to ServiceCD.
    ''' </summary>
    Private Function ReadServiceMaster(ByVal SvcNx1ACD As String, ByVal Idou As Boolean, ByVal HelpType As Integer, ByVal NinMeFlg As Integer, ByVal ZoneTime As ZoneTimeStruct, ByRef ServiceCD() As ServiceCDStruct, Optional ByVal strWhere As String = "", Optional ByVal SvcCount As Integer = 1, Optional ByVal NextDay As Boolean = False) As Boolean
        Dim strSql As String
        Dim dv As DataView
        Dim i As Integer
        Dim TotalJikan As Integer

        strSql = "SvcSyuruiCD = '" & SelSvcSyuruiCD & "'"
        ' Travel requires IdouKasan = 1. Neither travel nor kinds 13 and 33 filter on SvcNx1ACD.
        If Idou Then
            strSql &= " AND IdouKasan = 1"
        Else
            If SelSvcSyuruiCD <> "13" And SelSvcSyuruiCD <> "33" Then
                strSql &= " AND SvcNx1ACD = '" & SvcNx1ACD & "'"
            End If
        End If

        strSql &= " AND HlpType = " & HelpType
        strSql &= " AND FutariHaken = " & NinMeFlg
        strSql &= " AND ShinyaMin <= " & ZoneTime.Sinya1Jikansu + ZoneTime.Sinya2Jikansu
        strSql &= " AND ShinyaMax >= " & ZoneTime.Sinya1Jikansu + ZoneTime.Sinya2Jikansu
        strSql &= " AND SoucyouMin <= " & ZoneTime.SoucyoJikansu
        strSql &= " AND SoucyouMax >= " & ZoneTime.SoucyoJikansu
        strSql &= " AND NiccyuuMin <= " & ZoneTime.NiccyuJikansu
        strSql &= " AND NiccyuuMax >= " & ZoneTime.NiccyuJikansu
        strSql &= " AND YakanMin <= " & ZoneTime.YakanJikansu
        strSql &= " AND YakanMax >= " & ZoneTime.YakanJikansu
        strSql &= " AND ShinyaMinHm <= " & ZoneTime.HimatagiMaeJikan
        strSql &= " AND ShinyaMaxHm >= " & ZoneTime.HimatagiMaeJikan
        ' strWhere is concatenated as is, so it must begin with " AND".
        strSql &= strWhere

        dv = New DataView(dsSvcCD.Tables(0), strSql, "", DataViewRowState.CurrentRows)

        i = 0
        TotalJikan = 0
        ' TotalJikan leaves out HimatagiMaeJikan.
        TotalJikan = ZoneTime.Sinya1Jikansu + ZoneTime.SoucyoJikansu + ZoneTime.NiccyuJikansu + ZoneTime.YakanJikansu + ZoneTime.Sinya2Jikansu
        For i = 0 To dv.Count - 1
            ' The first slot is filled in place while its SvcCD is empty. Each later row grows the
            ' array by one, so successive calls append in order.
            If ServiceCD(0).SvcCD <> "" Then
                ReDim Preserve ServiceCD(ServiceCD.Length)
            End If
            With ServiceCD(ServiceCD.Length - 1)
                .SvcCD = dv.Item(i)("SvcCD")
                .SvcMei = dv.Item(i)("SvcMei")
                .Tanisu = dv.Item(i)("Tanisu")
                .Kaisu = SvcCount
                .JikanSu = TotalJikan
                .NextDay = NextDay
                .AddNo = IIf(Idou, "A035", "")
            End With
        Next
        dv.Dispose()
        dv = Nothing

        ' After the loop, i is 0 when no row matched and dv.Count otherwise. Each failed lookup
        ' shows its own message box, and every caller stops at the first False.
        If i = 0 Then
            'サービスコードを生成できません。
            MsgBox("サービスコードを生成できません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            Return False
        End If

        Return True
    End Function

End Module
