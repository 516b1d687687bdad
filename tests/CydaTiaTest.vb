Imports C1.Win.C1FlexGrid

''' <summary>
''' 025 CydaTia, the recipient master the menu starts with New CydaTia.ClassCydaTia().JukyuMain():
''' the four screens FormKihon (basic data), FormSikyuJouhou (benefit decisions), FormSikyuNaiyou
''' (benefit contents) and FormKeiyaku (contracts, with FormKasan for additions). Each test runs
''' JukyuMain on a data folder of its own; YJKit.Driver works the screens as they open, presses
''' their toolbar buttons and answers the message boxes; the tables are read back with sqlite3.
''' </summary>
Public Class CydaTiaTest

    ''' <summary>
    ''' Runs SQL on the YJMain database. CRLF between result rows is turned into LF, so multi-row
    ''' results can be compared with expectations joined by vbLf.
    ''' </summary>
    Private Shared Function Sql(ByVal env As TestEnv, ByVal text As String) As String
        Return YJKit.Sql(env, "YJMain", text).Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' The same, for the YJSvcCD database that holds the service master (M902 and M903).
    ''' </summary>
    Private Shared Function SqlSvc(ByVal env As TestEnv, ByVal text As String) As String
        Return YJKit.Sql(env, "YJSvcCD", text).Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' The masters JukyuMain and the screens read: a city, an own office, an other provider,
    ''' relationships, service types, a provider service (居宅介護 and 施設入所支援) and the
    ''' benefit-content codes of the service master.
    ''' </summary>
    Private Shared Sub SeedMasters(ByVal env As TestEnv)
        ' Of the two T071 providers, only 1320000001 has 1 in its third value. That provider is
        ' the one the cap-management choice offers. T901 and T902 are emptied first, so only these
        ' relationships and service types exist. The second T003 service (あおば寮, type 32) carries
        ' supplementary costs: flag 2, 1500 a day, flag 2, 10000 a month. A contract's
        ' supplementary period copies these values.
        Sql(env,
            "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji) VALUES ('131016', '0', '千代田区'), ('131024', '0', '中央区');" &
            "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei, JgyMeiKana) VALUES ('1310000001', 20200401, 99999999, 'あおば会', 'アオバカイ');" &
            "INSERT INTO T071_OtherJgy VALUES ('1320000001', 'みどり上限管理', 1, 1), ('1320000002', 'そら事業所', 0, 1);" &
            "DELETE FROM T901_Zokugara; INSERT INTO T901_Zokugara VALUES (1, '父', 1), (2, '母', 2);" &
            "DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou) VALUES ('11', '居宅介護', '居宅'), ('32', '施設入所支援', '施設入所');" &
            "INSERT INTO T003_JgySvc (JgySvcKanriID, FromDay, ToDay, JgyNo, SvcJgyMei, SvcSyuruiCD, SvcSyuruiMei, Hkf_SyhFlg, Hkf_Syh_Brf, Hkf_Syh_Lnc, Hkf_Syh_Spr, Hkf_Syh_Day, Hkf_KnsFlg, Hkf_Kns_Day, Hkf_Kns_Month, Hkf_Rent) VALUES " &
            "(1, 20200401, 99999999, '1310000001', 'あおばヘルパー', '11', '居宅介護', 0, 0, 0, 0, 0, 0, 0, 0, 0)," &
            "(2, 20200401, 99999999, '1310000001', 'あおば寮', '32', '施設入所支援', 2, 0, 0, 0, 1500, 2, 0, 10000, 0);" &
            "INSERT INTO T002_JgySvcKanriID VALUES (1, '2020-04-01 00:00:00'), (2, '2020-04-01 00:00:00');")
        ' Type 11 has two contents, 11 身体介護 and 12 家事援助, both with unit 1 (hours). Type 32 has one
        ' content, 01, with unit 0. The contents combo and the contract checks read these rows.
        SqlSvc(env,
            "INSERT INTO M902_ShikyuCDList (SvcSyuruiCD, SvcSyuruiMei, SvcNx1CD, SvcNx1Mei, SKTani, FromDay, ToDay) VALUES " &
            "('11', '居宅介護', '11', '身体介護', 1, 20060401, 99999999)," &
            "('11', '居宅介護', '12', '家事援助', 1, 20060401, 99999999)," &
            "('32', '施設入所支援', '01', '施設入所支援', 0, 20060401, 99999999);")
    End Sub

    ''' <summary>A recipient (JkyID 1, from 2024/04/01) as FormKihon saves one.</summary>
    Private Shared Sub SeedRecipient(ByVal env As TestEnv)
        ' This seeds the recipient's ID row in T021 and one open-ended period in T022. The period
        ' has an empty city, and its kana ヤマダ decides its place in the recipient list.
        Sql(env,
            "INSERT INTO T021_JkyID VALUES (1, '2024-04-01 00:00:00');" &
            "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, ShicyousonCD, FukushiCD, JkySei, JkyNa, JkySeiKana, JkyNaKana, JkySex, JkyBirthday, JkyPostCD, JkyAddress, JkyTelephone, JkyFax, JidouFlg, JidouSei, JidouNa, JidouSeiKana, JidouNaKana, JidouSex, JidouBirthday, JidouZokugaraID) VALUES " &
            "(1, 20240401, 99999999, '', '', '山田', '太郎', 'ヤマダ', 'タロウ', 0, 19800101, '1000001', '東京都千代田区', '03-0000-0000', '', 0, '', '', '', '', 0, NULL, 0);")
    End Sub

    ''' <summary>A benefit decision (ShikyuuKanriID 1, from 2024/04/01, open) with two contents.</summary>
    Private Shared Sub SeedDecision(ByVal env As TestEnv, Optional ByVal withContents As Boolean = True)
        ' The decision is for city 131016 with certificate 1234567890, open-ended from 20240401.
        ' The contents are given by ShikyuCD, which is type, content and sub-code joined:
        ' '11'&'11'&'00' gives 111100 for 20 hours of 身体介護, and '32'&'01'&'00' gives 320100 for 31
        ' days of 施設入所支援.
        Sql(env,
            "INSERT INTO T023_ShikyuuKanriID VALUES (1, '2024-04-01 00:00:00');" &
            "INSERT INTO T024_Shikyuu VALUES (1, 20240401, 99999999, 1, '131016', '0', '1234567890', 20240401, 0, 0, 0, '3', 1, 0, 0, 0, '', 0, 0, 0, 0);")
        ' A test that adds its own content through the screen passes False, which leaves the
        ' decision without contents.
        If Not withContents Then Return
        Sql(env,
            "INSERT INTO T025_JkySkyNx VALUES (1, 1, 1, 20240401, 99999999, '1', '11', '11', '00', 20, NULL, '111100')," &
            "(2, 1, 1, 20240401, 99999999, '1', '32', '01', '00', 31, NULL, '320100');")
    End Sub

    ''' <summary>A contract (KeiyakuID 1) of decision 1 for 施設入所支援 at あおば寮, from 2024/04/01, 31 days.</summary>
    Private Shared Sub SeedContract(ByVal env As TestEnv)
        ' The contract uses JgySvcKanriID 2, which is あおば寮. Its ShikyuCD 320100 ties it to the
        ' 施設入所支援 content, and its ToDay 99999999 leaves it open-ended.
        Sql(env, "INSERT INTO T026_Keiyaku (KeiyakuID, ShikyuuKanriID, JgySvcKanriID, SvcSyuruiCD, SvcNx1CD, SvcNx2CD, JkyID, JgyNo, JgyKinyuuranNo, YobiranFlg, KeiyakuRyou, FromDay, ToDay, KeiyakuRiyuu, SyuuryouRiyuu, Nyusyobi, Taisyobi, ShikyuCD) VALUES " &
            "(1, 1, 2, '32', '01', '00', 1, '1310000001', 1, 0, 31, 20240401, 99999999, 1, 0, 99999999, 99999999, '320100');")
    End Sub

    ''' <summary>The addition 夜勤職員配置体制 (A001) of 施設入所支援 in the service master.</summary>
    Private Shared Sub SeedAddition(ByVal env As TestEnv)
        ' SvcSyurui32 = 1 makes the addition apply to service type 32. AddFldName A001 names the
        ' column of T038_JkyAdd that holds the addition's tick.
        SqlSvc(env, "INSERT INTO M903_AddCD (AddNo, AddFldName, AddType, Col, AddShtName, AddDspName, SvcSyurui32, FromDay, ToDay) VALUES ('A001', 'A001', 'A', 1, '夜勤', '夜勤職員配置体制', 1, 20060401, 99999999);")
    End Sub

    ''' <summary>The database refuses what the statement (UPDATE or DELETE) does on the table, until Allow.</summary>
    Private Shared Sub Refuse(ByVal env As TestEnv, ByVal table As String, ByVal statement As String)
        ' A BEFORE trigger with RAISE(ABORT) makes SQLite fail the statement. The statement can be
        ' a whole "UPDATE", "DELETE", or "UPDATE OF A001", which fires only when that column is
        ' set. The trigger is named after the table, so there can be one per table, and Allow
        ' drops it by the same name.
        Sql(env, "CREATE TRIGGER Refuse" & table & " BEFORE " & statement & " ON " & table & " BEGIN SELECT RAISE(ABORT, 'refused'); END;")
    End Sub

    Private Shared Sub Allow(ByVal env As TestEnv, ByVal table As String)
        Sql(env, "DROP TRIGGER Refuse" & table & ";")
    End Sub

    ''' <summary>
    ''' Runs JukyuMain as the menu does, on a UI thread; the steps (queued on the driver by setup)
    ''' work the screens as they open. Gives the texts of the message boxes shown.
    ''' </summary>
    Private Shared Function RunJukyu(ByVal setup As Action(Of YJKit.Driver)) As List(Of String)
        Dim texts As New List(Of String)
        ' A full collection runs first, then pending finalizers, then a second collection of what
        ' they freed. This all happens before the screens of this test open.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    ' The steps are queued before JukyuMain is called, because the first screen
                    ' comes up inside that call.
                    setup(drv)
                    Call New CydaTia.ClassCydaTia().JukyuMain()
                    ' Once JukyuMain returns, the test waits for the driver to finish. The message
                    ' texts are copied while the driver is still alive inside the Using block.
                    drv.WaitDone()
                    texts.AddRange(drv.Messages)
                End Using
            End Sub)
        Return texts
    End Function

    ''' <summary>A step on the screen of this name once it is up.</summary>
    Private Shared Sub OnScreen(ByVal drv As YJKit.Driver, ByVal name As String, ByVal act As Action(Of Form))
        ' The step fires only when its screen is visible, is not a message box, and is the last of
        ' the open forms. That way a second step for FormKeiyaku waits until FormKasan has closed
        ' and FormKeiyaku is on top again.
        drv.OnForm(Function(f) f.Name = name AndAlso f.Visible AndAlso Not YJKit.IsMessageBox(f) AndAlso
                       Application.OpenForms(Application.OpenForms.Count - 1) Is f,
                   act)
    End Sub

    ''' <summary>Clicks a toolbar button (ToolStripButton) of the screen.</summary>
    Private Shared Sub Press(ByVal f As Form, ByVal name As String)
        ' Every tool strip is searched, nested ones included, and the first button with the name
        ' is used. A disabled button fails the test rather than being clicked for nothing.
        ' DoEvents lets what the click posted run before the next step, and a name found nowhere
        ' throws.
        For Each ts As ToolStrip In ToolStrips(f)
            Dim item As ToolStripItem = ts.Items(name)
            If item IsNot Nothing Then
                Assert.True(item.Enabled, name & " is disabled")
                item.PerformClick()
                Application.DoEvents()
                Return
            End If
        Next
        Throw New ArgumentException("no toolbar button " & name)
    End Sub

    ''' <summary>
    ''' This uses the same search as Press but only reads the Enabled state, without clicking.
    ''' </summary>
    Private Shared Function Enabled(ByVal f As Form, ByVal name As String) As Boolean
        For Each ts As ToolStrip In ToolStrips(f)
            Dim item As ToolStripItem = ts.Items(name)
            If item IsNot Nothing Then Return item.Enabled
        Next
        Throw New ArgumentException("no toolbar button " & name)
    End Function

    ''' <summary>
    ''' The search is recursive and depth-first: a ToolStrip is yielded, then any tool strips found
    ''' inside its children.
    ''' </summary>
    Private Shared Iterator Function ToolStrips(ByVal c As Control) As IEnumerable(Of ToolStrip)
        For Each child As Control In c.Controls
            If TypeOf child Is ToolStrip Then Yield CType(child, ToolStrip)
            For Each ts As ToolStrip In ToolStrips(child)
                Yield ts
            Next
        Next
    End Function

    ''' <summary>
    ''' An ordinary CType cast, so asking for the wrong control type throws instead of returning
    ''' Nothing.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Return CType(YJKit.Ctl(f, name), T)
    End Function

    Private Shared Function Grid(ByVal f As Control, ByVal name As String) As C1FlexGrid
        Return Ctl(Of C1FlexGrid)(f, name)
    End Function

    ''' <summary>
    ''' The value is nullable, so passing Nothing clears the date.
    ''' </summary>
    Private Shared Sub SetDate(ByVal f As Control, ByVal name As String, ByVal value As Date?)
        Ctl(Of GrapeCity.Win.Editors.GcDate)(f, name).Value = value
    End Sub

    Private Shared Sub SetNumber(ByVal f As Control, ByVal name As String, ByVal value As Decimal)
        Ctl(Of GrapeCity.Win.Editors.GcNumber)(f, name).Value = value
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex raises SelectedIndexChanged, so the screen reacts as it would to a
    ''' pick made by hand.
    ''' </summary>
    Private Shared Sub Pick(ByVal f As Control, ByVal name As String, ByVal index As Integer)
        Ctl(Of ComboBox)(f, name).SelectedIndex = index
    End Sub

    '==================================================================
    ' 基本情報（FormKihon）
    '==================================================================
    <Fact>
    Public Sub RegisterRecipientWithHistory()
        Using env As New TestEnv
            SeedMasters(env)
            Dim jukyuRows As Integer = 0
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon",
                        Sub(f)
                            ' This starts a new recipient. The first save creates JkyID 1 with an
                            ' open-ended period from 20240401.
                            Press(f, "TButtonNew")
                            SetDate(f, "GcDateFrom", #4/1/2024#)
                            Ctl(Of Control)(f, "GcTextSei").Text = "山田"
                            Ctl(Of Control)(f, "GcTextMei").Text = "花子"
                            Ctl(Of Control)(f, "GcTextSeiKana").Text = "ヤマダ"
                            Ctl(Of Control)(f, "GcTextMeiKana").Text = "ハナコ"
                            Press(f, "TButtonSave")
                            ' The first period is closed, then a second one follows it.
                            Press(f, "TButtonCorrect")
                            ' Ticking CheckTo gives the period an end date. The first period
                            ' closes on 20250331 instead of staying open until 99999999.
                            Ctl(Of CheckBox)(f, "CheckTo").Checked = True
                            SetDate(f, "GcDateTo", #3/31/2025#)
                            Press(f, "TButtonSave")
                            ' Add starts a second period of the same recipient, as the asserted
                            ' rows show. It begins on 20250401, the day after the first period
                            ' ends, and keeps the name; only the address is changed.
                            Press(f, "TButtonAdd")
                            Ctl(Of Control)(f, "GcTextAddress").Text = "東京都中央区"
                            Press(f, "TButtonSave")
                            ' The grid lists recipients, not periods, so two periods of one
                            ' recipient show as one row.
                            jukyuRows = Grid(f, "FGridJukyu").Rows.Count - 1
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal(1, jukyuRows)
            Assert.Equal("1|20240401|20250331|山田|花子" & vbLf & "1|20250401|99999999|山田|花子",
                         Sql(env, "SELECT JkyID || '|' || FromDay || '|' || ToDay || '|' || JkySei || '|' || JkyNa FROM T022_JkyBase ORDER BY FromDay;"))
            Assert.Equal("東京都中央区", Sql(env, "SELECT JkyAddress FROM T022_JkyBase WHERE FromDay = 20250401;"))
            ' Each of the three saves (new, close, add) gives the same message, and no other box
            ' appears.
            Assert.Equal({"基本情報を保存しました。", "基本情報を保存しました。", "基本情報を保存しました。"}, msgs)
        End Using
    End Sub

    '==================================================================
    ' 支給情報（FormSikyuJouhou）
    '==================================================================
    <Fact>
    Public Sub AddAndChangeBenefitDecision()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            Dim capNo As String = "", listed As String = ""
            Dim msgs = RunJukyu(
                Sub(drv)
                    ' This opens the decision screen for the recipient the list has selected.
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonSikyuJou"))
                    OnScreen(drv, "FormSikyuJouhou",
                        Sub(f)
                            Press(f, "TButtonNew")
                            SetDate(f, "GcDateFrom", #4/1/2024#)
                            ' Index 1 is 中央区, so ShicyousonCD is stored as 131024.
                            Pick(f, "ComboCityName", 1)
                            Ctl(Of Control)(f, "GcTextJukyuNo").Text = "1234567890"
                            ' Index 2 is stored as SyougaiKbnN 3. The payment pick made here is
                            ' replaced by index 2 in the correction below.
                            Pick(f, "ComboSyougai", 2)
                            Pick(f, "ComboSiharai", 1)
                            ' The other provider that manages the cap (T071 JgkFlg = 1).
                            Ctl(Of RadioButton)(f, "RadioJougenOther").Checked = True
                            ' The label takes the number of the only T071 provider flagged for cap
                            ' management, 1320000001.
                            capNo = Ctl(Of Label)(f, "LabelJougenJigyoNo").Text
                            ' Co-payment cap: 一般１ until 2025/03, then 低所得 (0 yen).
                            SetDate(f, "GcDateRiyoFtnFrom", #4/1/2024#)
                            SetDate(f, "GcDateRiyoFtnTo", #3/31/2025#)
                            Pick(f, "ComboSyotoku", 2)
                            YJKit.Click(f, "ButtonRiyoFtnAdd")
                            Pick(f, "ComboSyotoku", 1)
                            ' Supplementary benefit: 500 yen a day from the start.
                            Ctl(Of TabControl)(f, "TabSikyu").SelectedIndex = 1
                            Application.DoEvents()
                            YJKit.Click(f, "ButtonHosokuAdd")
                            ' The 500 yen is saved as HskKyfGak and runs from the decision's
                            ' start, 20240401, open-ended.
                            SetNumber(f, "GcNumberHosokuGaku", 500)
                            Press(f, "TButtonSave")
                            ' Change: the certificate number and the payment method.
                            Press(f, "TButtonCorrect")
                            Ctl(Of Control)(f, "GcTextJukyuNo").Text = "1234567891"
                            Pick(f, "ComboSiharai", 2)
                            Press(f, "TButtonSave")
                            ' In the first history row, column 0 is the city, column 1 the
                            ' certificate number and column 5 the payment method text;
                            ' ShiharaiHouhou 2 is shown as 納付書.
                            listed = Grid(f, "FGridRireki")(1, 0).ToString & "|" & Grid(f, "FGridRireki")(1, 1).ToString & "|" & Grid(f, "FGridRireki")(1, 5).ToString
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal("1320000001", capNo)
            Assert.Equal("中央区|1234567891|納付書", listed)
            ' KanriHyouFlg 1 goes with the other-provider cap choice, and JK_JgyNo holds that
            ' provider's number.
            Assert.Equal("1|20240401|99999999|1|131024|1234567891|3|2|1|1320000001",
                         Sql(env, "SELECT ShikyuuKanriID || '|' || FromDay || '|' || ToDay || '|' || JkyID || '|' || ShicyousonCD || '|' || JkyNo || '|' || SyougaiKbnN || '|' || ShiharaiHouhou || '|' || KanriHyouFlg || '|' || JK_JgyNo FROM T024_Shikyuu;"))
            Assert.Equal("20240401|20250331|3|9300" & vbLf & "20250401|99999999|1|0",
                         Sql(env, "SELECT FromDay || '|' || ToDay || '|' || SyotokuKbn || '|' || JougenGaku FROM T039_RyoFtn WHERE ShikyuuKanriID = 1 ORDER BY FromDay;"))
            Assert.Equal("20240401|99999999|500", Sql(env, "SELECT FromDay || '|' || ToDay || '|' || HskKyfGak FROM T040_HskKyfGaku WHERE ShikyuuKanriID = 1;"))
            Assert.Equal({"支給情報を保存しました。", "支給情報を保存しました。"}, msgs)
        End Using
    End Sub

    <Fact>
    Public Sub CapPeriodAddedAcrossAnEraChangeBecomesTheLatest()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            Dim shown As String = ""
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonSikyuJou"))
                    OnScreen(drv, "FormSikyuJouhou",
                        Sub(f)
                            Press(f, "TButtonNew")
                            ' The decision starts on 2019/04/01, before the era change on
                            ' 2019/05/01.
                            SetDate(f, "GcDateFrom", #4/1/2019#)
                            ' 平成31年04月01日～平成31年04月30日, then the period from 令和01年05月01日.
                            SetDate(f, "GcDateRiyoFtnFrom", #4/1/2019#)
                            SetDate(f, "GcDateRiyoFtnTo", #4/30/2019#)
                            YJKit.Click(f, "ButtonRiyoFtnAdd")
                            shown = Grid(f, "FGridRiyoFtn")(1, 0).ToString & "|" & Format(Ctl(Of GrapeCity.Win.Editors.GcDate)(f, "GcDateRiyoFtnFrom").Value, "yyyyMMdd")
                            ' The new period is the latest and has no end yet.
                            YJKit.Click(f, "ButtonRiyoFtnAdd")
                            ' Cancel drops the unsaved decision, and End then leaves the screen.
                            Press(f, "TButtonCancel")
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal("令和01年05月01日|20190501", shown)
            Assert.Equal("最新の履歴の終了日を入力してください。", msgs(0))
        End Using
    End Sub

    '==================================================================
    ' 支給内容（FormSikyuNaiyou）
    '==================================================================
    <Fact>
    Public Sub AddAndChangeBenefitContent()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env, False)
            Dim kinds As String = "", shown As String = ""
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonSikyuNai"))
                    OnScreen(drv, "FormSikyuNaiyou",
                        Sub(f)
                            ' A new content is started on the decision seeded without contents,
                            ' ShikyuuKanriID 1.
                            Press(f, "TButtonSNew")
                            ' 介護給付 is chosen first; its service types come from M902.
                            kinds = String.Join(",", Ctl(Of ComboBox)(f, "ComboSvcSyurui").Items.Cast(Of Object))
                            Pick(f, "ComboSvcSyurui", 0)
                            Pick(f, "ComboSvcNaiyou", 0)
                            ' The amount is entered as hours plus minutes; 20 h 30 m is saved
                            ' first.
                            SetNumber(f, "GcNumberSikyuuH", 20)
                            SetNumber(f, "GcNumberSikyuuM", 30)
                            Press(f, "TButtonSSave")
                            ' Change the content to 家事援助, 10 hours.
                            Press(f, "TButtonSCorrect")
                            Pick(f, "ComboSvcNaiyou", 1)
                            SetNumber(f, "GcNumberSikyuuH", 10)
                            SetNumber(f, "GcNumberSikyuuM", 0)
                            Press(f, "TButtonSSave")
                            Dim g As C1FlexGrid = Grid(f, "FGridSikyu")
                            ' Grid columns 1–3 are type, content and amount; an amount of 10 hours
                            ' is shown as "10.0時間".
                            shown = g(1, 1).ToString & "|" & g(1, 2).ToString & "|" & g(1, 3).ToString
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal("11:居宅介護,32:施設入所支援", kinds)
            Assert.Equal("居宅介護|家事援助|10.0時間", shown)
            Assert.Equal("1|1|1|20240401|99999999|1|11|12|00|10|111200",
                         Sql(env, "SELECT JkySkyNxID || '|' || ShikyuuKanriID || '|' || JkyID || '|' || FromDay || '|' || ToDay || '|' || HiyouSyuruiCD || '|' || SvcSyuruiCD || '|' || SvcNx1CD || '|' || SvcNx2CD || '|' || ShikyuuRyou || '|' || ShikyuCD FROM T025_JkySkyNx;"))
            ' The content screen uses the same save message as the decision screen.
            Assert.Equal({"支給情報を保存しました。", "支給情報を保存しました。"}, msgs)
        End Using
    End Sub

    '==================================================================
    ' 契約情報（FormKeiyaku, FormKasan）
    '==================================================================
    <Fact>
    Public Sub ContractAddEndAndChange()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            ' This inserts the same M903 row as SeedAddition, so FormKasan lists the 夜勤 addition
            ' for type 32.
            SqlSvc(env, "INSERT INTO M903_AddCD (AddNo, AddFldName, AddType, Col, AddShtName, AddDspName, SvcSyurui32, FromDay, ToDay) VALUES ('A001', 'A001', 'A', 1, '夜勤', '夜勤職員配置体制', 1, 20060401, 99999999);")
            Dim services As Integer = 0, kasanItem As String = "", shown As String = ""
            Dim endAgain As Boolean = True
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonKeiyaku"))
                    OnScreen(drv, "FormKeiyaku",
                        Sub(f)
                            ' The service combo lists the decision's two contents, 居宅介護 and
                            ' 施設入所支援.
                            services = Ctl(Of ComboBox)(f, "ComboService").Items.Count
                            ' A new contract for 施設入所支援 with the supplementary costs of the office.
                            Press(f, "TButtonFrom")
                            Pick(f, "ComboService", 1)
                            Pick(f, "ComboJigyo", 0)
                            SetDate(f, "GcDateFrom", #4/1/2024#)
                            SetNumber(f, "GcNumberSikyuuD", 31)
                            Pick(f, "ComboKeiyakuRiyuu", 0)
                            ' Index 1 is stored as JgyKinyuuranNo 2, which the history grid later
                            ' shows as 2.
                            Pick(f, "ComboKinyuuNo", 1)
                            ' The supplementary period takes あおば寮's costs from T003: flag 2, 1500,
                            ' flag 2, 10000. Only the rent, 20000, is typed here.
                            YJKit.Click(f, "ButtonHosokuAdd")
                            SetNumber(f, "GcNumberRent", 20000)
                            Press(f, "TButtonSave")
                            ' Additions of the contract (FormKasan) are set next.
                            Press(f, "TButtonAdd")
                        End Sub)
                    OnScreen(drv, "FormKasan",
                        Sub(k)
                            Dim g As C1FlexGrid = Grid(k, "FGridKasan")
                            ' Row 1 is the M903 addition, listed as its display name with 加算
                            ' appended. Ticking column 0 makes the save store A001 = 1 in
                            ' T038_JkyAdd.
                            kasanItem = g(1, 1).ToString
                            g(1, 0) = True
                            YJKit.Click(k, "ButtonSave")
                        End Sub)
                    ' This second step for FormKeiyaku fires once FormKasan has closed and
                    ' FormKeiyaku is again the top form.
                    OnScreen(drv, "FormKeiyaku",
                        Sub(f)
                            ' The contract ends on 2025/03/31 (解約).
                            Press(f, "TButtonTo")
                            SetDate(f, "GcDateTo", #3/31/2025#)
                            Pick(f, "ComboSyuuryouRiyuu", 0)
                            Press(f, "TButtonSave")
                            ' An ended contract cannot be ended again.
                            endAgain = Enabled(f, "TButtonTo")
                            ' Then its amount is corrected.
                            Press(f, "TButtonCorrect")
                            ' The correction changes only the amount. ToDay stays 20250331, and
                            ' the saved row now has KeiyakuRyou 30.
                            SetNumber(f, "GcNumberSikyuuD", 30)
                            Press(f, "TButtonSave")
                            Dim g As C1FlexGrid = Grid(f, "FGridRireki")
                            ' The first history row is asserted as 2, 30日 and あおば寮.
                            shown = g(1, 0).ToString & "|" & g(1, 3).ToString & "|" & g(1, 6).ToString
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal(2, services)
            Assert.Equal("夜勤職員配置体制加算", kasanItem)
            Assert.False(endAgain)
            Assert.Equal("2|30日|あおば寮", shown)
            Assert.Equal("1|1|2|32|01|00|1|1310000001|2|0|30|20240401|20250331|1|2|320100",
                         Sql(env, "SELECT KeiyakuID || '|' || ShikyuuKanriID || '|' || JgySvcKanriID || '|' || SvcSyuruiCD || '|' || SvcNx1CD || '|' || SvcNx2CD || '|' || JkyID || '|' || JgyNo || '|' || JgyKinyuuranNo || '|' || YobiranFlg || '|' || KeiyakuRyou || '|' || FromDay || '|' || ToDay || '|' || KeiyakuRiyuu || '|' || SyuuryouRiyuu || '|' || ShikyuCD FROM T026_Keiyaku;"))
            ' The one supplementary period follows the contract: it ends with it.
            Assert.Equal("1|2|20240401|20250331|2|1500|2|10000|20000",
                         Sql(env, "SELECT ShikyuuKanriID || '|' || JgySvcKanriID || '|' || FromDay || '|' || ToDay || '|' || Hkf_SyhFlg || '|' || Hkf_Syh_Day || '|' || Hkf_KnsFlg || '|' || Hkf_Kns_Month || '|' || Hkf_Rent FROM T030_HosokuKyufu;"))
            ' The addition row is stored under decision 1, type 32 and service 2, with A001
            ' ticked.
            Assert.Equal("1|32|2|1", Sql(env, "SELECT SKanriID || '|' || SvcSyuruiCD || '|' || JgySvcKanriID || '|' || A001 FROM T038_JkyAdd;"))
            ' Three saves give this message: the new contract, its end, and the correction.
            ' FormKasan's save gives its own message, which is not counted here.
            Assert.Equal(3, msgs.Where(Function(m) m = "契約情報を保存しました。").Count)
        End Using
    End Sub

    <Fact>
    Public Sub ContractAdditionKeepsItsTickWhenThePeriodStartMoves()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            SeedContract(env)
            SeedAddition(env)
            Dim ticked As Boolean = False
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonKeiyaku"))
                    OnScreen(drv, "FormKeiyaku", Sub(f) Press(f, "TButtonAdd"))
                    OnScreen(drv, "FormKasan",
                        Sub(k)
                            ' The tick is set first. The period start is then moved to the
                            ' contract's start, which relists the additions of that month. The
                            ' tick must still be there after the relisting.
                            Grid(k, "FGridKasan")(1, 0) = True
                            ' The period starts with the contract: the additions of that month are listed again.
                            SetDate(k, "GcDateFrom", #4/1/2024#)
                            ticked = CBool(Grid(k, "FGridKasan")(1, 0))
                            YJKit.Click(k, "ButtonSave")
                        End Sub)
                    OnScreen(drv, "FormKeiyaku", Sub(f) Press(f, "TButtonEnd"))
                End Sub)
            Assert.True(ticked)
            ' The single saved period runs from 20240401, open-ended, with A001 ticked.
            Assert.Equal("1|32|2|20240401|99999999|1", Sql(env, "SELECT SKanriID || '|' || SvcSyuruiCD || '|' || JgySvcKanriID || '|' || FromDay || '|' || ToDay || '|' || A001 FROM T038_JkyAdd;"))
            Assert.Contains("加算情報を保存しました。", msgs)
        End Using
    End Sub

    <Fact>
    Public Sub ContractAdditionSaveTheDatabaseRefusesKeepsEveryPeriod()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            SeedContract(env)
            SeedAddition(env)
            ' Two ticked periods split at 20241001. The trigger below refuses only a change to
            ' A001, so the removal of the tick fails while a delete alone would not.
            Sql(env, "INSERT INTO T038_JkyAdd (SKanriID, SvcSyuruiCD, JgySvcKanriID, FromDay, ToDay, A001) VALUES (1, '32', 2, 20240401, 20240930, 1), (1, '32', 2, 20241001, 99999999, 1);")
            Refuse(env, "T038_JkyAdd", "UPDATE OF A001")
            Dim stillOpen As Boolean = False
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonKeiyaku"))
                    OnScreen(drv, "FormKeiyaku", Sub(f) Press(f, "TButtonAdd"))
                    OnScreen(drv, "FormKasan",
                        Sub(k)
                            ' The newer period goes, the older one loses its tick; the tick is refused.
                            YJKit.Click(k, "ButtonDel")
                            Grid(k, "FGridKasan")(1, 0) = False
                            YJKit.Click(k, "ButtonSave")
                            ' A refused save leaves FormKasan open. It is closed here so that the
                            ' next FormKeiyaku step can fire.
                            stillOpen = k.Visible
                            If stillOpen Then YJKit.CloseScreen(k)
                        End Sub)
                    OnScreen(drv, "FormKeiyaku", Sub(f) Press(f, "TButtonEnd"))
                End Sub)
            Assert.True(stillOpen)
            Assert.Contains(msgs, Function(m) m.Contains("データ更新エラー"))
            Assert.DoesNotContain("加算情報を保存しました。", msgs)
            Assert.Equal("20240401|20240930|1" & vbLf & "20241001|99999999|1", Sql(env, "SELECT FromDay || '|' || ToDay || '|' || A001 FROM T038_JkyAdd ORDER BY FromDay;"))
        End Using
    End Sub

    '==================================================================
    ' 画面の移動（受給者の選択を引き継ぐ）
    '==================================================================
    <Fact>
    Public Sub MoveBetweenScreensKeepingTheRecipient()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            ' Recipient 2 has a period but no decision. That is why the contract screen lists no
            ' services once it is chosen.
            Sql(env, "INSERT INTO T021_JkyID VALUES (2, '2024-04-01 00:00:00');" &
                "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, JkySei, JkyNa, JkySeiKana, JkyNaKana, JkySex, JidouFlg, JidouSex) VALUES (2, 20240401, 99999999, '佐藤', '一郎', 'サトウ', 'イチロウ', 0, 0, 0);")
            Dim seen As New List(Of String)
            ' Each note records the screen, the row selected in its recipient grid, and one value
            ' read from the screen.
            Dim note As Action(Of Form, String) =
                Sub(f, extra) seen.Add(f.Name & ":" & Grid(f, "FGridJukyu").Row & ":" & extra)
            RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon",
                        Sub(f)
                            ' 佐藤 (サトウ) lists before 山田 (ヤマダ); 山田 is chosen.
                            Grid(f, "FGridJukyu").Row = 2
                            note(f, Ctl(Of Control)(f, "GcTextSei").Text)
                            Press(f, "TButtonSikyuJou")
                        End Sub)
                    OnScreen(drv, "FormSikyuJouhou",
                        Sub(f)
                            ' The name is shown with a full-width space between family and given
                            ' name, followed by the seeded certificate number.
                            note(f, Ctl(Of Label)(f, "LabelJukyuName").Text & "|" & Ctl(Of Control)(f, "GcTextJukyuNo").Text)
                            Press(f, "TButtonSikyuNai")
                        End Sub)
                    OnScreen(drv, "FormSikyuNaiyou",
                        Sub(f)
                            ' Two content rows are listed for the seeded decision.
                            note(f, Ctl(Of Label)(f, "LabelJukyuNo").Text & "|" & (Grid(f, "FGridSikyu").Rows.Count - 1))
                            Press(f, "TButtonKeiyaku")
                        End Sub)
                    OnScreen(drv, "FormKeiyaku",
                        Sub(f)
                            note(f, Ctl(Of ComboBox)(f, "ComboService").Items.Count.ToString)
                            ' 佐藤 is chosen here, and the basic screen follows.
                            Grid(f, "FGridJukyu").Row = 1
                            note(f, Ctl(Of ComboBox)(f, "ComboService").Items.Count.ToString)
                            Press(f, "TButtonKihon")
                        End Sub)
                    OnScreen(drv, "FormKihon",
                        Sub(f)
                            note(f, Ctl(Of Control)(f, "GcTextSei").Text)
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal({"FormKihon:2:山田", "FormSikyuJouhou:2:山田　太郎|1234567890", "FormSikyuNaiyou:2:1234567890|2",
                          "FormKeiyaku:2:2", "FormKeiyaku:1:0", "FormKihon:1:佐藤"}, seen)
            ' The recipient list kept between the screens is removed at the end.
            Assert.False(System.IO.File.Exists(System.IO.Path.Combine(env.Root, "Temp", "CydaTia.grd")))
            ' The file is checked under both spellings of the Temp path under env.Root.
            Assert.False(System.IO.File.Exists(System.IO.Path.Combine(env.Root, "Temp\CydaTia.grd")))
        End Using
    End Sub

    '==================================================================
    ' 各画面のチェックと削除
    '==================================================================
    <Fact>
    Public Sub BasicDataNeedsTheName()
        Using env As New TestEnv
            SeedMasters(env)
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon",
                        Sub(f)
                            Press(f, "TButtonNew")
                            Ctl(Of Control)(f, "GcTextSei").Text = "山田"
                            ' Only the family name is filled in, so the save is refused. Cancel
                            ' then drops the new entry and nothing reaches T022.
                            Press(f, "TButtonSave")
                            Press(f, "TButtonCancel")
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal("受給者の氏名を入力してください。", msgs(0))
            Assert.Equal("0", Sql(env, "SELECT COUNT(*) FROM T022_JkyBase;"))
        End Using
    End Sub

    <Fact>
    Public Sub BenefitDecisionRefusesOverlapAndKeepsAPeriodAContractUses()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            ' The contract refers to decision 1 through ShikyuuKanriID 1. That is what stops
            ' decision 1 from being deleted.
            Sql(env, "INSERT INTO T026_Keiyaku (KeiyakuID, ShikyuuKanriID, JgySvcKanriID, SvcSyuruiCD, SvcNx1CD, SvcNx2CD, JkyID, JgyNo, JgyKinyuuranNo, YobiranFlg, KeiyakuRyou, FromDay, ToDay, KeiyakuRiyuu, SyuuryouRiyuu, Nyusyobi, Taisyobi, ShikyuCD) VALUES " &
                "(1, 1, 1, '11', '11', '00', 1, '1310000001', 1, 0, 10, 20240401, 99999999, 1, 0, 99999999, 99999999, '111100');")
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonSikyuJou"))
                    OnScreen(drv, "FormSikyuJouhou",
                        Sub(f)
                            ' A second decision over the same period.
                            Press(f, "TButtonNew")
                            ' The open decision from 20240401 already covers 2024/10/01, so this
                            ' save is refused as an overlap.
                            SetDate(f, "GcDateFrom", #10/1/2024#)
                            Ctl(Of Control)(f, "GcTextJukyuNo").Text = "9999999999"
                            Press(f, "TButtonSave")
                            Press(f, "TButtonCancel")
                            ' The decision a contract refers to is not deleted.
                            Press(f, "TButtonDelete")
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal("有効期間が登録済みの履歴と重複しています。", msgs(0))
            Assert.Equal("この支給決定期間には契約情報があります。" & vbCrLf & "削除する場合は、先に" & vbCrLf & "契約情報を削除してください。", msgs.Last())
            Assert.Equal("1", Sql(env, "SELECT COUNT(*) FROM T024_Shikyuu;"))
        End Using
    End Sub

    <Fact>
    Public Sub BenefitContentRefusesOverlapAndTheDeleteOfAContractedContent()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            ' The contract uses only the 施設入所支援 content (type 32).
            Sql(env, "INSERT INTO T026_Keiyaku (KeiyakuID, ShikyuuKanriID, JgySvcKanriID, SvcSyuruiCD, SvcNx1CD, SvcNx2CD, JkyID, JgyNo, KeiyakuRyou, FromDay, ToDay) VALUES " &
                "(1, 1, 2, '32', '01', '00', 1, '1310000001', 31, 20240401, 99999999);")
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonSikyuNai"))
                    OnScreen(drv, "FormSikyuNaiyou",
                        Sub(f)
                            ' 身体介護 again over the same period.
                            Press(f, "TButtonSNew")
                            ' Index 0 with content 0 is 身体介護 again, over the seeded content's open
                            ' period, so the save gives msgs(0).
                            Pick(f, "ComboSvcSyurui", 0)
                            Pick(f, "ComboSvcNaiyou", 0)
                            SetNumber(f, "GcNumberSikyuuH", 5)
                            Press(f, "TButtonSSave")
                            Press(f, "TButtonSCancel")
                            ' 施設入所支援 (row 2) has a contract; 身体介護 (row 1) has none and goes.
                            Grid(f, "FGridSikyu").Row = 2
                            Press(f, "TButtonSDelete")
                            Grid(f, "FGridSikyu").Row = 1
                            ' Content row 1 has no contract and is deleted. Only content 2 (type
                            ' 32) is left.
                            Press(f, "TButtonSDelete")
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal("同種のサービスがすでに登録されています。" & vbCrLf & "期間が重複するサービスは登録できません。", msgs(0))
            Assert.Contains("このサービスは契約情報作成済みです。" & vbCrLf & "削除する場合は、先に" & vbCrLf & "契約情報を削除してください。", msgs)
            Assert.Equal("2|32", Sql(env, "SELECT JkySkyNxID || '|' || SvcSyuruiCD FROM T025_JkySkyNx;"))
        End Using
    End Sub

    <Fact>
    Public Sub ContractChecksAndDelete()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            ' The contract comes with its supplementary period and its addition row. The final
            ' delete has to remove all three.
            Sql(env, "INSERT INTO T026_Keiyaku (KeiyakuID, ShikyuuKanriID, JgySvcKanriID, SvcSyuruiCD, SvcNx1CD, SvcNx2CD, JkyID, JgyNo, JgyKinyuuranNo, YobiranFlg, KeiyakuRyou, FromDay, ToDay, KeiyakuRiyuu, SyuuryouRiyuu, Nyusyobi, Taisyobi, ShikyuCD) VALUES " &
                "(1, 1, 2, '32', '01', '00', 1, '1310000001', 1, 0, 31, 20240401, 99999999, 1, 0, 99999999, 99999999, '320100');" &
                "INSERT INTO T030_HosokuKyufu VALUES (1, 2, 20240401, 99999999, 2, 0, 0, 0, 1500, 2, 0, 10000, 0);" &
                "INSERT INTO T038_JkyAdd (SKanriID, SvcSyuruiCD, JgySvcKanriID, FromDay, ToDay, A001) VALUES (1, '32', 2, 20240401, 99999999, 1);")
            Dim shown As String = ""
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonKeiyaku"))
                    OnScreen(drv, "FormKeiyaku",
                        Sub(f)
                            ' History column 2 shows the type code, T902's short name and the
                            ' content name. It is read together with the saved 31 days and the one
                            ' supplementary row.
                            shown = Grid(f, "FGridRireki")(1, 2).ToString & "|" & Ctl(Of GrapeCity.Win.Editors.GcNumber)(f, "GcNumberSikyuuD").Value.ToString & "|" & (Grid(f, "FGridHosoku").Rows.Count - 1)
                            ' No service chosen.
                            Press(f, "TButtonFrom")
                            ' No service is picked yet, so the save gives msgs(0).
                            Press(f, "TButtonSave")
                            ' More than the 20 hours of the benefit content.
                            Pick(f, "ComboService", 0)
                            Pick(f, "ComboJigyo", 0)
                            SetDate(f, "GcDateFrom", #4/1/2024#)
                            ' 25 hours is more than the 20 hours of content 111100, so the save
                            ' gives msgs(1).
                            SetNumber(f, "GcNumberSikyuuH", 25)
                            Press(f, "TButtonSave")
                            ' The office's contract for 施設入所支援 again, over its period.
                            Pick(f, "ComboService", 1)
                            Pick(f, "ComboJigyo", 0)
                            ' The same service at the same office from 2024/10/01 overlaps the
                            ' open contract, so the save gives msgs(2).
                            SetDate(f, "GcDateFrom", #10/1/2024#)
                            SetNumber(f, "GcNumberSikyuuD", 10)
                            Press(f, "TButtonSave")
                            Press(f, "TButtonCancel")
                            ' A start before the benefit content's period.
                            Press(f, "TButtonCorrect")
                            ' 2023/04/01 falls before the content's 20240401 start, so the save
                            ' gives msgs(4).
                            SetDate(f, "GcDateFrom", #4/1/2023#)
                            Press(f, "TButtonSave")
                            Press(f, "TButtonCancel")
                            ' Deleting the contract also takes its T030 and T038 rows, so all
                            ' three counts become 0.
                            Press(f, "TButtonDelete")
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal("32:施設入所・施設入所支援|31|1", shown)
            Assert.Equal("サービス内容を選択してください。", msgs(0))
            Assert.Equal("契約支給量が支給量を超えています。", msgs(1))
            Assert.Equal("同じサービス・事業者の契約と期間が重複しています。", msgs(2))
            Assert.Equal("契約期間が支給内容の期間外です。", msgs(4))
            Assert.Equal("0|0|0", Sql(env, "SELECT (SELECT COUNT(*) FROM T026_Keiyaku) || '|' || (SELECT COUNT(*) FROM T030_HosokuKyufu) || '|' || (SELECT COUNT(*) FROM T038_JkyAdd);"))
        End Using
    End Sub

    <Fact>
    Public Sub BasicDataDeleteOfTheLastPeriodRemovesTheRecipientsData()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            ' The recipient's only period is deleted, and with it everything tied to JkyID 1.
            Sql(env, "INSERT INTO T026_Keiyaku (KeiyakuID, ShikyuuKanriID, JgySvcKanriID, SvcSyuruiCD, SvcNx1CD, SvcNx2CD, JkyID, KeiyakuRyou, FromDay, ToDay) VALUES (1, 1, 1, '11', '11', '00', 1, 10, 20240401, 99999999);")
            Dim rowsAfter As Integer = -1
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon",
                        Sub(f)
                            Press(f, "TButtonDelete")
                            rowsAfter = Grid(f, "FGridJukyu").Rows.Count - 1
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal(0, rowsAfter)
            ' The confirmation names the recipient, with a full-width space between the names, and
            ' says all of their data will go.
            Assert.StartsWith("山田　太郎さんの情報をすべて削除します。", msgs(0))
            Assert.Equal("0|0|0|0", Sql(env, "SELECT (SELECT COUNT(*) FROM T022_JkyBase) || '|' || (SELECT COUNT(*) FROM T024_Shikyuu) || '|' || (SELECT COUNT(*) FROM T025_JkySkyNx) || '|' || (SELECT COUNT(*) FROM T026_Keiyaku);"))
        End Using
    End Sub

    <Fact>
    Public Sub BasicDataDeleteTheDatabaseRefusesInPartDeletesNothing()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            ' A second decision; only the first one's contract has additions, and they may not go.
            Sql(env, "UPDATE T024_Shikyuu SET ToDay = 20250331 WHERE ShikyuuKanriID = 1;" &
                "INSERT INTO T023_ShikyuuKanriID VALUES (2, '2025-04-01 00:00:00');" &
                "INSERT INTO T024_Shikyuu VALUES (2, 20250401, 99999999, 1, '131016', '0', '1234567891', 20250401, 0, 0, 0, '3', 1, 0, 0, 0, '', 0, 0, 0, 0);" &
                "INSERT INTO T038_JkyAdd (SKanriID, SvcSyuruiCD, JgySvcKanriID, FromDay, ToDay, A001) VALUES (1, '32', 2, 20240401, 99999999, 1);")
            Refuse(env, "T038_JkyAdd", "DELETE")
            Dim rowsAfter As Integer = -1
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon",
                        Sub(f)
                            Press(f, "TButtonDelete")
                            rowsAfter = Grid(f, "FGridJukyu").Rows.Count - 1
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            ' The whole delete is refused. One recipient is still listed, and T022, both
            ' decisions, decision 1's two contents and the addition row all remain.
            Assert.Equal(1, rowsAfter)
            Assert.Contains(msgs, Function(m) m.Contains("データ更新エラー"))
            Assert.Equal("1|2|2|1", Sql(env, "SELECT (SELECT COUNT(*) FROM T022_JkyBase) || '|' || (SELECT COUNT(*) FROM T024_Shikyuu) || '|' || (SELECT COUNT(*) FROM T025_JkySkyNx) || '|' || (SELECT COUNT(*) FROM T038_JkyAdd);"))
        End Using
    End Sub

    <Fact>
    Public Sub CorrectionsTheDatabaseRefusedAreSavedAgain()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            SeedDecision(env)
            SeedContract(env)
            ' UPDATE is refused on all three tables from the start. Each screen's first save fails
            ' until its table is allowed again.
            For Each table As String In {"T022_JkyBase", "T024_Shikyuu", "T026_Keiyaku"}
                Refuse(env, table, "UPDATE")
            Next
            ' On each screen the start is corrected; the first save is refused, the second one goes through.
            Dim correct As Action(Of Form, String, Date, String) =
                Sub(f, table, start, nextScreen)
                    Press(f, "TButtonCorrect")
                    SetDate(f, "GcDateFrom", start)
                    Press(f, "TButtonSave")
                    Allow(env, table)
                    Press(f, "TButtonSave")
                    Press(f, nextScreen)
                End Sub
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) correct(f, "T022_JkyBase", #3/1/2024#, "TButtonSikyuJou"))
                    OnScreen(drv, "FormSikyuJouhou", Sub(f) correct(f, "T024_Shikyuu", #3/1/2024#, "TButtonKeiyaku"))
                    ' The contract start moves to 20240501, which is inside the content's period.
                    ' KeiyakuRyou stays 31.
                    OnScreen(drv, "FormKeiyaku", Sub(f) correct(f, "T026_Keiyaku", #5/1/2024#, "TButtonEnd"))
                End Sub)
            Assert.Equal(3, msgs.Where(Function(m) m.Contains("データ更新エラー")).Count)
            ' One success per screen, in the order the screens were worked.
            Assert.Equal({"基本情報を保存しました。", "支給情報を保存しました。", "契約情報を保存しました。"}, msgs.Where(Function(m) m.EndsWith("を保存しました。")).ToArray())
            Assert.Equal("1|20240301|99999999", Sql(env, "SELECT JkyID || '|' || FromDay || '|' || ToDay FROM T022_JkyBase;"))
            Assert.Equal("1|20240301|99999999", Sql(env, "SELECT ShikyuuKanriID || '|' || FromDay || '|' || ToDay FROM T024_Shikyuu;"))
            Assert.Equal("1|20240501|99999999|31", Sql(env, "SELECT KeiyakuID || '|' || FromDay || '|' || ToDay || '|' || KeiyakuRyou FROM T026_Keiyaku;"))
        End Using
    End Sub

    <Fact>
    Public Sub DecisionWithOwnCapManagementListsTheOffices()
        Using env As New TestEnv
            SeedMasters(env)
            SeedRecipient(env)
            Dim offered As String = "", listed As String = ""
            Dim msgs = RunJukyu(
                Sub(drv)
                    OnScreen(drv, "FormKihon", Sub(f) Press(f, "TButtonSikyuJou"))
                    OnScreen(drv, "FormSikyuJouhou",
                        Sub(f)
                            Press(f, "TButtonNew")
                            SetDate(f, "GcDateFrom", #4/1/2024#)
                            Ctl(Of Control)(f, "GcTextJukyuNo").Text = "1234567890"
                            ' Own cap management: the own office, and the providers it manages (FormServiceJigyo).
                            Ctl(Of RadioButton)(f, "RadioJougenOwn").Checked = True
                            offered = Ctl(Of ComboBox)(f, "ComboJougenJigyoName").Text & "|" & Ctl(Of Label)(f, "LabelJougenJigyoNo").Text
                            YJKit.Click(f, "ButtonJigyoAdd")
                        End Sub)
                    OnScreen(drv, "FormServiceJigyo",
                        Sub(j)
                            Dim g As C1FlexGrid = Grid(j, "FGridJigyo")
                            ' Both T071 providers are selected. The list receives both of them,
                            ' with 1320000001 in its first row.
                            g.Rows(1).Selected = True
                            g.Rows(2).Selected = True
                            YJKit.Click(j, "ButtonSelect")
                        End Sub)
                    OnScreen(drv, "FormSikyuJouhou",
                        Sub(f)
                            Dim g As C1FlexGrid = Grid(f, "FGridJigyo")
                            listed = (g.Rows.Count - 1) & "|" & g(1, 0).ToString & "|" & g(1, 1).ToString
                            ' The second one is taken off the list again.
                            g.Row = 2
                            YJKit.Click(f, "ButtonJigyoDelete")
                            Press(f, "TButtonSave")
                            Press(f, "TButtonEnd")
                        End Sub)
                End Sub)
            Assert.Equal("あおば会|1310000001", offered)
            Assert.Equal("2|1320000001|みどり上限管理", listed)
            Assert.Equal("2|1310000001", Sql(env, "SELECT KanriHyouFlg || '|' || JK_JgyNo FROM T024_Shikyuu;"))
            Assert.Equal("1|20240401|1320000001", Sql(env, "SELECT ShikyuuKanriID || '|' || FromDay || '|' || JgyNo FROM T037_JgkSvcJgy;"))
            Assert.Equal({"支給情報を保存しました。"}, msgs)
        End Using
    End Sub

End Class
