Imports System.IO
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Calendar

''' <summary>
''' 017 YJcsvn00 地域生活支援: the menu's FormSelect lists the recipients of an office and month,
''' and its input screen FormServiceInput records a month of services (T131_CksOyaSvc) and costs
''' (T133_CksKoHiyou). Each test opens FormSelect modally as the menu does, shows the list, opens
''' the input screen for one recipient and works it through its controls; the message boxes are
''' answered OK by YJKit.Driver and their texts checked.
''' </summary>
Public Class YJcsvn00Test

    Private Const Jgy As String = "1310000001"
    ''' <summary>The list row of 山田 (ID 11); the list is sorted by kana, so 佐藤 (ID 12) is row 1.</summary>
    Private Const RowYamada As Integer = 2

    Private Shared Function Sql(ByVal env As TestEnv, ByVal text As String) As String
        Return YJKit.Sql(env, "YJMain", text).Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' An office, two recipients of a welfare municipality (and one of another that the list
    ''' leaves out), two regional services (91: 10% by rate 90, 92: 500 yen) and a daily and a
    ''' monthly cost.
    ''' </summary>
    Private Shared Sub Seed(ByVal env As TestEnv)
        Sql(env,
            "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, KyuuchiKbn, JgyMei) VALUES ('" & Jgy & "', 20070401, 99999999, '03', '地域支援センター');" &
            "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji) VALUES ('131016', '0', '千代田区'), ('131024', '1', '中央区');" &
            "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, JkySei, JkyNa, JkySeiKana, JkyNaKana, JkySex, JkyBirthday, JidouFlg) VALUES " &
            "(1, 20070401, 99999999, '山田', '太郎', 'ﾔﾏﾀﾞ', 'ﾀﾛｳ', 0, 19800101, 0)," &
            "(2, 20070401, 99999999, '佐藤', '花子', 'ｻﾄｳ', 'ﾊﾅｺ', 1, 19900101, 0)," &
            "(3, 20070401, 99999999, '鈴木', '一郎', 'ｽｽﾞｷ', 'ｲﾁﾛｳ', 0, 19700101, 0);" &
            "INSERT INTO T024_Shikyuu (ShikyuuKanriID, FromDay, ToDay, JkyID, ShicyousonCD, JkyNo, SyougaiKbnN) VALUES " &
            "(11, 20070401, 99999999, 1, '131016', '1000000001', '3'), (12, 20070401, 99999999, 2, '131016', '1000000002', '0')," &
            "(13, 20070401, 99999999, 3, '131024', '1000000003', '2');" &
            "INSERT INTO T062_ChiikiSvcCD (SvcSyuruiCD, SvcNxCD, FromDay, ToDay, SvcMei, Tanisuu, FutanKbn, KyufuRitu, FutanGaku) VALUES " &
            "('91', '*', 20070401, 99999999, '移動支援', 0, 1, 90, 0), ('91', '1001', 20070401, 99999999, '移動支援（身体介護あり）', 1000, 0, 0, 0)," &
            "('92', '*', 20070401, 99999999, '日中一時支援', 0, 0, 0, 0), ('92', '2001', 20070401, 99999999, '日中一時支援（４時間）', 300, 0, 0, 500);" &
            "INSERT INTO T005_Hiyou (JgyNo, HiyouCD, FromDay, ToDay, TaisyouTani, HiyouMei, SellTani, ZeiRitsu, ZeiKbn, ZeinukiTanka, ZeiGaku, DefaultFlg) VALUES " &
            "('" & Jgy & "', '01', 20070401, 99999999, 0, '昼食代', 1, 10, 1, 500, 50, 1)," &
            "('" & Jgy & "', '02', 20070401, 99999999, 1, '教材費', 1, 10, 1, 3000, 300, 0);")
    End Sub

    ''' <summary>A service row of 山田 (ID 11) in April 2024, with its daily cost when withCost.</summary>
    Private Shared Sub SeedService(ByVal env As TestEnv, ByVal id As Integer, ByVal day As Integer, ByVal code As String,
                                   Optional ByVal withCost As Boolean = True)
        Dim month As Integer = day \ 100
        Dim rate As String = If(code = "1001", "'91', '1001', '移動支援（身体介護あり）', 1000, 1, 90, 0", "'92', '2001', '日中一時支援（４時間）', 300, 0, 0, 500")
        Sql(env, "INSERT INTO T131_CksOyaSvc (CksOyaSvcID, JgyNo, ShikyuuKanriID, [Month], SvcDay, FromTime, ToTime, JisshiJikan, SvcSyuruiCD, SvcNxCD, SvcNxMei, Tanisuu, FutanKbn, KyufuRitsu, RiyoFtnGaku, NyuuryokuTime) VALUES (" &
                 id & ", '" & Jgy & "', 11, " & month & ", " & day & ", '1899/12/30 09:00:00', '1899/12/30 11:00:00', 2, " & rate & ", '2024/04/01 10:00:00');")
        If withCost Then
            Sql(env, "INSERT INTO T133_CksKoHiyou (FukaTani, CksOyaSvcID, JgyNo, ShikyuuKanriID, [Month], SvcDay, SvcCD, SvcMei, TankaZk, TankaZn, Tax, Suuryou, TankaKei, TaxKei, Kingaku, NyuuryokuTime) VALUES (0, " &
                     id & ", '" & Jgy & "', 11, " & month & ", " & day & ", '01', '昼食代', 550, 500, 50, 1, 500, 50, 550, '2024/04/01 10:00:00');")
        End If
    End Sub

    ''' <summary>The rows of T131 (ID|day|from|to|hours|kind|code|units|FutanKbn|rate|yen|remark).</summary>
    Private Shared Function Services(ByVal env As TestEnv) As String
        Return Sql(env, "SELECT CksOyaSvcID || '|' || SvcDay || '|' || substr(FromTime, 12, 5) || '|' || substr(ToTime, 12, 5) || '|' || printf('%g', JisshiJikan) || '|' || SvcSyuruiCD || '|' || SvcNxCD || '|' || Tanisuu || '|' || FutanKbn || '|' || printf('%g', KyufuRitsu) || '|' || RiyoFtnGaku || '|' || IFNULL(Bikou, '') FROM T131_CksOyaSvc ORDER BY SvcDay, CksOyaSvcID;")
    End Function

    ''' <summary>The rows of T133 (FukaTani|parent ID|day|code|amount).</summary>
    Private Shared Function Costs(ByVal env As TestEnv) As String
        Return Sql(env, "SELECT FukaTani || '|' || CksOyaSvcID || '|' || SvcDay || '|' || SvcCD || '|' || Kingaku FROM T133_CksKoHiyou ORDER BY FukaTani, SvcDay, CksOyaSvcID;")
    End Function

    ''' <summary>
    ''' Opens FormSelect as the menu does, shows the list of April 2024 (onList checks it), then
    ''' when body is given opens the input screen for list row `row` with the Input button, runs
    ''' body there and closes it with its End button; afterList sees the list once more. Gives
    ''' the texts of the message boxes shown.
    ''' </summary>
    Private Shared Function OnInput(ByVal body As Action(Of Form, YJKit.Driver),
                                    Optional ByVal row As Integer = RowYamada,
                                    Optional ByVal onList As Action(Of Form) = Nothing,
                                    Optional ByVal afterList As Action(Of Form) = Nothing,
                                    Optional ByVal month As Date = #4/1/2024#) As List(Of String)
        Dim texts As New List(Of String)
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    Using f As New YJcsvn00.FormSelect
                        drv.OnForm(Function(x) x Is f AndAlso x.Visible,
                                   Sub(x)
                                       CType(YJKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate).Value = month
                                       YJKit.Click(f, "ButtonShow")
                                       If onList IsNot Nothing Then onList(f)
                                       If body IsNot Nothing Then
                                           ListGrid(f).Row = row
                                           drv.OnForm(Function(y) TypeOf y Is YJcsvn00.FormServiceInput AndAlso y.Visible AndAlso
                                                          Not Application.OpenForms.OfType(Of YJComWait.FormWait)().Any(),
                                                      Sub(y)
                                                          body(y, drv)
                                                          YJKit.Click(y, "ButtonEnd")
                                                      End Sub)
                                           ' Returns once the input screen is closed.
                                           YJKit.Click(f, "ButtonInput")
                                       End If
                                       If afterList IsNot Nothing Then afterList(f)
                                       YJKit.Click(f, "ButtonEnd")
                                   End Sub)
                        f.ShowDialog()
                        drv.WaitDone(60)
                    End Using
                    texts.AddRange(drv.Messages)
                End Using
            End Sub)
        Return texts
    End Function

    Private Shared Function ListGrid(ByVal f As Form) As C1FlexGrid
        Return CType(YJKit.Ctl(f, "FGridList"), C1FlexGrid)
    End Function

    Private Shared Function Grid(ByVal f As Form, ByVal name As String) As C1FlexGrid
        Return CType(YJKit.Ctl(f, name), C1FlexGrid)
    End Function

    Private Shared Function Calendar(ByVal f As Form) As GcCalendar
        Return CType(YJKit.Ctl(f, "GcCalendarService"), GcCalendar)
    End Function

    Private Shared Function Combo(ByVal f As Form, ByVal name As String) As ComboBox
        Return CType(YJKit.Ctl(f, name), ComboBox)
    End Function

    Private Shared Function Txt(ByVal f As Form, ByVal name As String) As String
        Return YJKit.Ctl(f, name).Text
    End Function

    Private Shared Sub Check(ByVal f As Form, ByVal name As String)
        CType(YJKit.Ctl(f, name), RadioButton).Checked = True
    End Sub

    ''' <summary>Picks a time in a time combo, as the user does.</summary>
    Private Shared Sub PickTime(ByVal f As Form, ByVal name As String, ByVal hhmm As String)
        Dim cb As ComboBox = Combo(f, name)
        Dim i As Integer = cb.Items.IndexOf(hhmm)
        Assert.True(i >= 0, hhmm & " is not in " & name)
        cb.SelectedIndex = i
    End Sub

    ''' <summary>Selects one row of a ListBox grid the way a click does (mark, then cursor).</summary>
    Private Shared Sub ClickRow(ByVal g As C1FlexGrid, ByVal row As Integer)
        For i As Integer = g.Rows.Fixed To g.Rows.Count - 1
            g.Rows(i).Selected = (i = row)
        Next
        g.Row = row
    End Sub

    '==================================================================
    ' FormSelect: the recipients of an office and month
    '==================================================================
    <Fact>
    Public Sub ListRecipientsOfOfficeAndMonth()
        Using env As New TestEnv
            Seed(env)
            SeedService(env, 1, 20240405, "1001", False)
            Dim rows As New List(Of String)
            Dim clamped As String = ""
            OnInput(Nothing,
                    onList:=Sub(f)
                                Dim g As C1FlexGrid = ListGrid(f)
                                For r As Integer = 1 To g.Rows.Count - 1
                                    rows.Add(String.Join("|", {g(r, 1), g(r, 2), g(r, 3), g(r, 6), g(r, 7) IsNot Nothing, g(r, 9), g(r, 10), Convert.ToString(g(r, 11)) <> ""}))
                                Next
                                ' A month before 2007/04 is taken as 2007/04/01.
                                Dim d As GrapeCity.Win.Editors.GcDate = CType(YJKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate)
                                d.Value = #1/1/2006#
                                clamped = Format(d.Value, "yyyy/MM/dd")
                            End Sub)
            ' 鈴木 belongs to a municipality that is not welfare (FukushiCD 1), so it is left out;
            ' only 山田 has input in the month.
            Assert.Equal({"12|佐藤　花子|ｻﾄｳ ﾊﾅｺ|女|True|千代田区|1000000002|False",
                          "11|山田　太郎|ﾔﾏﾀﾞ ﾀﾛｳ|男|True|千代田区|1000000001|True"}, rows)
            Assert.Equal("2007/04/01", clamped)
        End Using
    End Sub

    '==================================================================
    ' FormServiceInput: add, change, delete, remark, modes, totals, checks
    '==================================================================
    <Fact>
    Public Sub AddServicesOnChosenDaysWithIniTimesAndCosts()
        Using env As New TestEnv
            Seed(env)
            ' The default times and the step come from the INI, section Svc11.
            Dim exe As String = env.Folder("Exe")
            Directory.CreateDirectory(exe)
            File.WriteAllText(Path.Combine(exe, "YJIni.ini"), "[Svc11]" & vbCrLf & "FromTime=10:00" & vbCrLf & "ToTime=12:30" & vbCrLf & "TaniTime=30" & vbCrLf)
            YJKit.Reg("ExePath", exe)
            Dim shown As New List(Of String)
            Dim inputTime As Object = Nothing
            Dim msgs = OnInput(
                Sub(f, drv)
                    shown.Add(Txt(f, "LabelChiikiMei") & "|" & Txt(f, "LabelSyougaiKbn") & "|" & Txt(f, "LabelTanka"))
                    YJKit.Click(f, "ButtonNew")
                    shown.Add(Txt(f, "ComboTimeFrom") & "|" & Txt(f, "ComboTimeTo") & "|" & Txt(f, "LabelJikanSu") & "|" & Txt(f, "ComboServiceMei") & "|" & Txt(f, "LabelRiyoFutan") & Txt(f, "LabelFutanTani"))
                    ' The daily cost with DefaultFlg is checked for a new entry.
                    shown.Add(CStr(Grid(f, "FGridHiyoDayList")(1, 0)) & "|" & Combo(f, "ComboTimeFrom").Items.Count)
                    Calendar(f).PerformClickDate(#4/6/2024#)
                    Calendar(f).PerformClickDate(#4/8/2024#)
                    YJKit.Click(f, "ButtonSave")
                    Dim g As C1FlexGrid = Grid(f, "FGridEntryService")
                    For r As Integer = g.Rows.Fixed To g.Rows.Count - 1
                        shown.Add(g(r, 0) & "|" & (g.GetCellRange(r, 0).StyleDisplay.ForeColor = Color.Blue) & "|" & g(r, 3) & "|" & g(r, 4) & "|" & g(r, 6))
                    Next
                End Sub,
                afterList:=Sub(f) inputTime = ListGrid(f)(RowYamada, 11))
            Assert.Empty(msgs)
            Assert.Equal("三級地|区分３|10.00", shown(0))
            Assert.Equal("10:00|12:30|02:30|移動支援（身体介護あり）|10％", shown(1))
            ' 24 hours in steps of 30 minutes.
            Assert.Equal("True|48", shown(2))
            ' A Saturday is shown in blue.
            Assert.Equal("2024/04/06(土)|True|移動支援（身体介護あり）|02:30|10％", shown(3))
            Assert.Equal("2024/04/08(月)|False|移動支援（身体介護あり）|02:30|10％", shown(4))
            Assert.Equal("1|20240406|10:00|12:30|2.5|91|1001|1000|1|90|0|" & vbLf &
                         "2|20240408|10:00|12:30|2.5|91|1001|1000|1|90|0|", Services(env))
            Assert.Equal("0|1|20240406|01|550" & vbLf & "0|2|20240408|01|550", Costs(env))
            ' Back on the list the row shows an input time (DialogResult Yes).
            Assert.IsType(Of Date)(inputTime)
        End Using
    End Sub

    <Fact>
    Public Sub ChangeOneService()
        Using env As New TestEnv
            Seed(env)
            SeedService(env, 1, 20240405, "1001")
            SeedService(env, 2, 20240412, "1001")
            Dim shown As New List(Of String)
            OnInput(
                Sub(f, drv)
                    ClickRow(Grid(f, "FGridEntryService"), 3)
                    ' The row's data fills the fields, its cost row and the calendar follow.
                    shown.Add(Txt(f, "ComboServiceMei") & "|" & Txt(f, "ComboTimeFrom") & "|" & Txt(f, "ComboTimeTo") & "|" &
                              Grid(f, "FGridEntryHiyo").Rows.Selected.Count & "|" & CStr(Grid(f, "FGridHiyoDayList")(1, 0)) & "|" &
                              Format(Calendar(f).Selections(0), "yyyyMMdd"))
                    YJKit.Click(f, "ButtonEdit")
                    Combo(f, "ComboServiceMei").SelectedIndex = 1
                    PickTime(f, "ComboTimeTo", "15:00")
                    YJKit.Click(f, "ButtonSave")
                End Sub)
            Assert.Equal("移動支援（身体介護あり）|09:00|11:00|1|True|20240405", shown(0))
            Assert.Equal("1|20240405|09:00|15:00|6|92|2001|300|0|0|500|" & vbLf &
                         "2|20240412|09:00|11:00|2|91|1001|1000|1|90|0|", Services(env))
            Assert.Equal("0|1|20240405|01|550" & vbLf & "0|2|20240412|01|550", Costs(env))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteSelectedThenWholeMonth()
        Using env As New TestEnv
            Seed(env)
            SeedService(env, 1, 20240405, "1001")
            SeedService(env, 2, 20240412, "2001")
            SeedService(env, 3, 20240510, "1001")
            Dim afterOne As String = "", afterAll As String = "", marks As String = ""
            Dim inputTime As Object = "x"
            Dim msgs = OnInput(
                Sub(f, drv)
                    ' The cost calendar marks the days 5 and 12 (row = day within ten, column = tens).
                    Dim days As C1FlexGrid = Grid(f, "FGridEntryHiyoDay")
                    marks = days.GetCellRange(5, 0).StyleDisplay.Name & "|" & days.GetCellRange(2, 1).StyleDisplay.Name
                    ClickRow(Grid(f, "FGridEntryService"), 3)
                    YJKit.Click(f, "ButtonDelete")
                    marks &= "|" & days.GetCellRange(5, 0).StyleDisplay.Name & "|" & days.GetCellRange(2, 1).StyleDisplay.Name
                    afterOne = Services(env).Split(CChar(vbLf)).Length & "|" & Costs(env)
                    YJKit.Click(f, "ButtonAllDelete")
                    afterAll = Grid(f, "FGridEntryService").Rows.Count & "|" & Grid(f, "FGridEntryHiyo").Rows.Count
                End Sub,
                afterList:=Sub(f) inputTime = ListGrid(f)(RowYamada, 11))
            Assert.Equal({"選択されたサービスを削除します。" & vbCrLf & "同時に入力された費用も削除します。" & vbCrLf & vbCrLf & "よろしいですか？",
                          "当月入力済みの「サービス」「加算」「費用」をすべて削除します。" & vbCrLf & vbCrLf & "よろしいですか？"}, msgs)
            Assert.Equal("2|0|2|20240412|01|550" & vbLf & "0|3|20240510|01|550", afterOne)
            ' Day 12 is a Friday; day 5's mark goes with its cost.
            Assert.Equal("Entry|Entry|Normal|Entry", marks)
            ' Only the header rows stay; May is another month and stays.
            Assert.Equal("3|3", afterAll)
            Assert.Equal("3|20240510|09:00|11:00|2|91|1001|1000|1|90|0|", Services(env))
            Assert.Equal("0|3|20240510|01|550", Costs(env))
            ' All deleted: the list's input time is cleared (DialogResult No).
            Assert.Null(inputTime)
        End Using
    End Sub

    <Fact>
    Public Sub WholeMonthDeleteThatFailsKeepsTheMonth()
        Using env As New TestEnv
            Seed(env)
            SeedService(env, 1, 20240405, "1001")
            ' The costs cannot be deleted: the delete is rolled back.
            Sql(env, "CREATE TRIGGER KeepCosts BEFORE DELETE ON T133_CksKoHiyou BEGIN SELECT RAISE(ABORT, 'locked'); END;")
            Dim inputTime As Object = Nothing
            OnInput(
                Sub(f, drv)
                    YJKit.Click(f, "ButtonAllDelete")
                End Sub,
                afterList:=Sub(f) inputTime = ListGrid(f)(RowYamada, 11))
            Assert.Equal("1|20240405|09:00|11:00|2|91|1001|1000|1|90|0|", Services(env))
            Assert.Equal("0|1|20240405|01|550", Costs(env))
            ' Nothing was deleted: the list keeps the row's input time.
            Assert.NotNull(inputTime)
        End Using
    End Sub

    <Fact>
    Public Sub RemarkThroughFormBiko()
        Using env As New TestEnv
            Seed(env)
            SeedService(env, 1, 20240405, "1001")
            Dim cell As String = ""
            Dim msgs = OnInput(
                Sub(f, drv)
                    ClickRow(Grid(f, "FGridEntryService"), 3)
                    drv.OnForm("FormBiko",
                               Sub(b)
                                   YJKit.Ctl(b, "GcTextBiko").Text = "送迎あり"
                                   YJKit.Click(b, "ButtonSave")
                               End Sub)
                    YJKit.Click(f, "ButtonBikou")
                    cell = CStr(Grid(f, "FGridEntryService")(3, 7))
                End Sub)
            Assert.Empty(msgs)
            Assert.Equal("送迎あり", cell)
            Assert.EndsWith("|送迎あり", Services(env))
        End Using
    End Sub

    <Fact>
    Public Sub ServiceOnlyAndCostOnlyModes()
        Using env As New TestEnv
            Seed(env)
            Dim visible As New List(Of String)
            OnInput(
                Sub(f, drv)
                    ' Service only: no cost is written.
                    Check(f, "RadioService")
                    visible.Add(Grid(f, "FGridEntryHiyoDay").Visible & "|" & Grid(f, "FGridEntryHiyo").Visible)
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).PerformClickDate(#4/3/2024#)
                    YJKit.Click(f, "ButtonSave")
                    ' Cost only, daily: the cost stands alone (parent ID -1).
                    Check(f, "RadioHiyou")
                    visible.Add(Grid(f, "FGridEntryHiyoDay").Visible & "|" & Grid(f, "FGridEntryHiyo").Visible & "|" & YJKit.Ctl(f, "ButtonBikou").Enabled)
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).PerformClickDate(#4/10/2024#)
                    YJKit.Click(f, "ButtonSave")
                    ' Cost only, monthly: stored on the month's last day.
                    YJKit.Click(f, "ButtonNew")
                    CType(YJKit.Ctl(f, "TabHiyo"), TabControl).SelectedIndex = 1
                    Grid(f, "FGridHiyoMonthList")(1, 0) = True
                    YJKit.Click(f, "ButtonSave")
                    visible.Add(CStr(Grid(f, "FGridEntryHiyo").Rows.Count))
                End Sub)
            Assert.Equal("False|False", visible(0))
            Assert.Equal("False|True|False", visible(1))
            Assert.Equal("1|20240403|09:00|11:00|2|91|1001|1000|1|90|0|", Services(env))
            Assert.Equal("0|-1|20240410|01|550" & vbLf & "1|-1|20240430|02|3300", Costs(env))
            ' Three header rows and the two costs.
            Assert.Equal("5", visible(2))
        End Using
    End Sub

    <Fact>
    Public Sub MonthlyTotals()
        Using env As New TestEnv
            Seed(env)
            ' 1000 units by rate 90 and 300 units with 500 yen to pay, at 10 yen a unit.
            SeedService(env, 1, 20240405, "1001")
            SeedService(env, 2, 20240412, "2001", False)
            Dim sums As String = ""
            OnInput(
                Sub(f, drv)
                    sums = String.Join("|", {"LabelServiceSum", "LabelKyufuSum", "LabelRiyoFutanSum", "LabelKyufuSeikyuSum", "LabelHiyoSum", "LabelRiyoSeikyuSum"}.Select(Function(n) Txt(f, n)))
                End Sub)
            ' サービス金額 13,000 = 給付費合計; 利用者負担額 1,000 + 500; 給付費請求額 9,000 + 2,500;
            ' 特定費用 550; 利用者請求額 = 利用者負担額 + 特定費用.
            Assert.Equal("13,000|13,000|1,500|11,500|550|2,050", sums)
        End Using
    End Sub

    <Fact>
    Public Sub ChecksBeforeSaving()
        Using env As New TestEnv
            Seed(env)
            Dim hours As String = "", cleared As String = "x"
            Dim msgs = OnInput(
                Sub(f, drv)
                    ' No day chosen.
                    YJKit.Click(f, "ButtonNew")
                    YJKit.Click(f, "ButtonSave")
                    ' No time.
                    Calendar(f).PerformClickDate(#4/2/2024#)
                    Combo(f, "ComboTimeTo").SelectedIndex = -1
                    cleared = Txt(f, "ComboTimeTo") & "|" & Txt(f, "LabelJikanSu")
                    CType(YJKit.Ctl(f, "GcDateTimeTo"), GrapeCity.Win.Editors.GcDate).Value = Nothing
                    YJKit.Click(f, "ButtonSave")
                    ' Times the wrong way round are a service past midnight.
                    PickTime(f, "ComboTimeFrom", "22:00")
                    PickTime(f, "ComboTimeTo", "06:00")
                    hours = Txt(f, "LabelJikanSu")
                    YJKit.Click(f, "ButtonSave")
                    ' Cost only with no cost checked, then a day that has its cost already.
                    Check(f, "RadioHiyou")
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).PerformClickDate(#4/2/2024#)
                    Grid(f, "FGridHiyoDayList")(1, 0) = False
                    YJKit.Click(f, "ButtonSave")
                    Grid(f, "FGridHiyoDayList")(1, 0) = True
                    YJKit.Click(f, "ButtonSave")
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).PerformClickDate(#4/2/2024#)
                    YJKit.Click(f, "ButtonSave")
                    YJKit.Click(f, "ButtonCancel")
                End Sub)
            Assert.Equal({"日付を選択してください。", "開始時間・終了時間を指定してください。", "登録する費用を選択してください。",
                          "選択された日は登録済みです。修正で変更してください。"}, msgs)
            ' A cleared time stays blank.
            Assert.Equal("|", cleared)
            Assert.Equal("08:00", hours)
            Assert.Equal("1|20240402|22:00|06:00|8|91|1001|1000|1|90|0|", Services(env))
            Assert.Equal("0|-1|20240402|01|550" & vbLf & "0|1|20240402|01|550", Costs(env))
        End Using
    End Sub

    <Fact>
    Public Sub RowChoiceChecksAndGridSelectAll()
        Using env As New TestEnv
            Seed(env)
            SeedService(env, 1, 20240405, "1001")
            SeedService(env, 2, 20240412, "2001")
            Dim days As New List(Of String)
            Dim msgs = OnInput(
                Sub(f, drv)
                    ' Nothing chosen: edit, delete and remark refuse.
                    YJKit.Click(f, "ButtonEdit")
                    YJKit.Click(f, "ButtonDelete")
                    YJKit.Click(f, "ButtonBikou")
                    ' Select all: both rows, and the calendar shows their days.
                    YJKit.Click(f, "ButtonGridSelect")
                    days.Add(Grid(f, "FGridEntryService").Rows.Selected.Count & "|" &
                             String.Join(",", Enumerable.Range(0, Calendar(f).Selections.Count).Select(Function(i) Format(Calendar(f).Selections(i), "dd"))))
                    YJKit.Click(f, "ButtonEdit")
                    YJKit.Click(f, "ButtonBikou")
                End Sub)
            Assert.Equal({"修正するサービスまたは費用を選択してください。", "削除するサービスまたは費用を選択してください。", "編集する行を選択してください。",
                          "複数のサービスまたは費用が選択されています。" & vbCrLf & "修正は１つずつ行ってください。",
                          "複数の行が選択されています。" & vbCrLf & "修正は１行ずつ行ってください。"}, msgs)
            Assert.Equal({"2|05,12"}, days)
            ' Nothing changed.
            Assert.Equal(2, Services(env).Split(CChar(vbLf)).Length)
        End Using
    End Sub

    <Fact>
    Public Sub CalendarDayPicksItsRows()
        Using env As New TestEnv
            Seed(env)
            SeedService(env, 1, 20240405, "1001")
            SeedService(env, 2, 20240412, "2001")
            Dim seen As New List(Of String)
            OnInput(
                Sub(f, drv)
                    ' A day clicked outside editing selects the rows of that day and shows the first.
                    Calendar(f).PerformClickDate(#4/12/2024#)
                    Dim g As C1FlexGrid = Grid(f, "FGridEntryService")
                    seen.Add(String.Join(",", g.Rows.Selected.Select(Function(r) r.Index)) & "|" & Txt(f, "ComboServiceMei") & "|" & Txt(f, "LabelJikanSu"))
                    ' Clicked again, the day and its rows are let go.
                    Calendar(f).PerformClickDate(#4/12/2024#)
                    seen.Add(g.Rows.Selected.Count & "|" & Calendar(f).Selections.Count)
                End Sub)
            Assert.Equal({"4|日中一時支援（４時間）|02:00", "0|0"}, seen)
        End Using
    End Sub

    ''' <summary>
    ''' 一覧クリア drops the rows' selection and the calendar's days (the code sets Row = -1, which
    ''' in C1FlexGrid's ListBox mode leaves no row selected), so a delete after it finds nothing.
    ''' </summary>
    <Fact>
    Public Sub GridClearDropsTheSelection()
        Using env As New TestEnv
            Seed(env)
            SeedService(env, 1, 20240405, "1001")
            SeedService(env, 2, 20240412, "2001")
            Dim after As String = ""
            Dim msgs = OnInput(
                Sub(f, drv)
                    YJKit.Click(f, "ButtonGridSelect")
                    YJKit.Click(f, "ButtonGridClear")
                    after = Grid(f, "FGridEntryService").Rows.Selected.Count & "|" & Calendar(f).Selections.Count
                    YJKit.Click(f, "ButtonDelete")
                End Sub)
            Assert.Equal("0|0", after)
            Assert.Equal({"削除するサービスまたは費用を選択してください。"}, msgs)
            Assert.Equal(2, Services(env).Split(CChar(vbLf)).Length)
        End Using
    End Sub

End Class
