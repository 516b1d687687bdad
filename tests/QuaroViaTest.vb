Imports System.IO
Imports C1.Win.C1FlexGrid
Imports GrapeCity.Win.Calendar

''' <summary>
''' 028 QuaroVia 日中活動系 / 居住系: the menu calls ClassSvcInput.ServiceInput(Niccyu or Kyojyu),
''' which opens FormSelect (recipients with a contract of the office-service and month); its
''' input screen FormServiceInput records a month of days, additions and costs in T111-T113
''' (日中) or T101-T103 (居住). Each test starts ServiceInput as the menu does and works the real
''' screens through their controls; message boxes are answered by YJKit.Driver.
''' </summary>
Public Class QuaroViaTest

    ''' <summary>
    ''' Office number shared by the office, both office-services and both cost rows in the seed, so
    ''' every seeded row belongs to one office.
    ''' </summary>
    Private Const Jgy As String = "1320000001"
    ''' <summary>Office-service IDs: 1 = 居住系 32 施設入所支援, 2 = 日中活動系 22 生活介護.</summary>
    Private Const SvcKyj As Integer = 1, SvcNck As Integer = 2

    ''' <summary>
    ''' Runs SQL against the YJMain database. CRLF is turned into LF so that multi-row results can
    ''' be compared with expected strings joined by vbLf.
    ''' </summary>
    Friend Shared Function Sql(ByVal env As TestEnv, ByVal text As String) As String
        Return YJKit.Sql(env, "YJMain", text).Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' Same as Sql, but against YJSvcCD, the database that holds the M9xx code tables the screens
    ''' read.
    ''' </summary>
    Friend Shared Function SqlSvc(ByVal env As TestEnv, ByVal text As String) As String
        Return YJKit.Sql(env, "YJSvcCD", text).Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' An office with a 居住系 (32) and a 日中活動系 (22) service, two recipients (山田 ID 11 with
    ''' both contracts, 佐藤 ID 12 with the 居住系 contract), their caps and meal/utility subsidies,
    ''' the service and addition codes of April 2024, and a daily and a monthly cost.
    ''' syogu is the office's 処遇改善 setting (0 = none, 2 = addition rate 1). The service kinds
    ''' (T902) are the ones db/YJMain.sql ships.
    ''' </summary>
    Friend Shared Sub Seed(ByVal env As TestEnv, Optional ByVal syogu As Integer = 0)
        ' Worked values the tests depend on: 山田 (11) has a cap of 9,300 and 佐藤 (12) has 0. 佐藤's
        ' 居住系 contract starts on 20240410, so expansion gives him 21 April days. T030 sets meal
        ' costs of 300/400/500 and a daily utility of 100 for 山田 only. T038 flags A014 for 山田 on
        ' office-service 1. Cost 01 is daily (TaisyouTani 0) and default: 200 + 20 tax = 220. Cost
        ' 02 is monthly (TaisyouTani 1) and not default: 1,000 + 100 = 1,100.
        Sql(env,
            "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, KyuuchiKbn, JgyMei) VALUES ('" & Jgy & "', 20070401, 99999999, '03', '入所支援センター');" &
            "INSERT INTO T003_JgySvc (JgySvcKanriID, FromDay, ToDay, JgyNo, PublicOrg, ShiteiKbn, SvcJgyMei, SvcSyuruiCD, SvcSyuruiMei, TeiCyou, JinKetsu, Eiyou, ShiCyoukakuShien, Gekihen80, Gekihen90, SisetuKbn, JininHaitiKbn, TeiinKbn, KiboFrom, KiboTo, TokuteiJigyo, FukusiSenmon, YakanSienRiyo, SvcRiyoTeiin, TankiKbn, IkouAntei, SyoguKaizen) VALUES " &
            "(1, 20070401, 99999999, '" & Jgy & "', 0, 0, 'みどり寮', '32', '施設入所支援', 0, 0, 1, 0, 0, 0, '1', 1, 1, 1, 40, 0, 0, 0, 0, 0, 0, " & syogu & ")," &
            "(2, 20070401, 99999999, '" & Jgy & "', 0, 0, 'みどり作業所', '22', '生活介護', 0, 0, 1, 0, 0, 0, '1', 1, 1, 1, 40, 0, 0, 0, 0, 0, 0, " & syogu & ");" &
            "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji) VALUES ('131016', '0', '千代田区');" &
            "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, JkySei, JkyNa, JkySeiKana, JkyNaKana, JkySex, JkyBirthday, JidouFlg) VALUES " &
            "(1, 20070401, 99999999, '山田', '太郎', 'ﾔﾏﾀﾞ', 'ﾀﾛｳ', 0, 19800101, 0)," &
            "(2, 20070401, 99999999, '佐藤', '花子', 'ｻﾄｳ', 'ﾊﾅｺ', 1, 19900101, 0);" &
            "INSERT INTO T024_Shikyuu (ShikyuuKanriID, FromDay, ToDay, JkyID, ShicyousonCD, JkyNo, SyougaiKbnN) VALUES " &
            "(11, 20070401, 99999999, 1, '131016', '1000000011', '4'), (12, 20070401, 99999999, 2, '131016', '1000000012', '4');" &
            "INSERT INTO T026_Keiyaku (ShikyuuKanriID, JgySvcKanriID, SvcSyuruiCD, SvcNx1CD, SvcNx2CD, KeiyakuRyou, FromDay, ToDay) VALUES " &
            "(11, 1, '32', '11', '00', 31, 20240101, 99999999), (12, 1, '32', '11', '00', 31, 20240410, 99999999), (11, 2, '22', '11', '00', 23, 20240101, 99999999);" &
            "INSERT INTO T039_RyoFtn (ShikyuuKanriID, FromDay, ToDay, JougenGaku) VALUES (11, 20070401, 99999999, 9300), (12, 20070401, 99999999, 0);" &
            "INSERT INTO T040_HskKyfGaku (ShikyuuKanriID, FromDay, ToDay, HskKyfGak) VALUES (11, 20070401, 99999999, 500);" &
            "INSERT INTO T030_HosokuKyufu (ShikyuuKanriID, JgySvcKanriID, FromDay, ToDay, Hkf_SyhFlg, Hkf_Syh_Brf, Hkf_Syh_Lnc, Hkf_Syh_Spr, Hkf_Syh_Day, Hkf_KnsFlg, Hkf_Kns_Day, Hkf_Kns_Month, Hkf_Rent) VALUES " &
            "(11, 1, 20070401, 99999999, 1, 300, 400, 500, 0, 1, 100, 0, 0);" &
            "INSERT INTO T038_JkyAdd (SKanriID, JgySvcKanriID, FromDay, ToDay, A014) VALUES (11, 1, 20070401, 99999999, 1);" &
            "INSERT INTO T005_Hiyou (JgyNo, HiyouCD, FromDay, ToDay, TaisyouTani, HiyouMei, SellTani, ZeiRitsu, ZeiKbn, ZeinukiTanka, ZeiGaku, DefaultFlg) VALUES " &
            "('" & Jgy & "', '01', 20070401, 99999999, 0, '日用品費', 1, 10, 1, 200, 20, 1)," &
            "('" & Jgy & "', '02', 20070401, 99999999, 1, '教養娯楽費', 1, 10, 1, 1000, 100, 0);")
        ' M905 gives the ratios 1060 (32) and 1070 (22), which the screens show as unit prices
        ' 10.60 and 10.70. M903's Col is the grid column of each addition (A005 12, A014 15, A029
        ' 23, C004 27, B014 80), and SvcSyurui32/22 decide which kind lists it. Code 226030 names
        ' A027, which has no M903 row; the 日中 test expects it in the list with column -1 and
        ' hidden.
        SqlSvc(env,
            "INSERT INTO M904_SvcJyoukyo (JoukyouCD, JoukyouRyk, JoukyouMei) VALUES ('0', '在', '在施設'), ('1', '入', '入院'), ('2', '外', '外泊');" &
            "INSERT INTO M905_TaniTanka (ChiikiKbn, SvcSyuruiCD, TankaWariai, FromDay, ToDay) VALUES ('03', '32', 1060, 20120401, 99999999), ('03', '22', 1070, 20120401, 99999999);" &
            "INSERT INTO M903_AddCD (AddNo, AddFldName, AddType, Col, AddShtName, SvcSyurui32, SvcSyurui22, FromDay, ToDay) VALUES " &
            "('A005', 'NyuinGaihaku', 'B', 12, '入院外泊', 1, 0, 20120401, 99999999)," &
            "('A014', 'CyoukiNyuin', 'A', 15, '長期入院', 1, 0, 20120401, 99999999)," &
            "('A029', 'Sougei', 'B', 23, '送迎', 0, 1, 20120401, 99999999)," &
            "('C004', 'IryoRenkei', 'B', 27, '医療連携', 0, 1, 20120401, 99999999)," &
            "('B014', 'SyoguKaizen', 'B', 80, '処遇改善', 1, 1, 20120401, 99999999);" &
            "INSERT INTO M901_SvcCD (SvcCD, SvcMei, Tanisu, GensanRitu, SvcSyuruiCD, AddNo, AddValue, SyougaiKbn, KiboFrom, KiboTo, PublicOrg, SiteiKijun, TeiCyou, JinKetsu, Eiyou, TankiKbn, FromDay, ToDay) VALUES " &
            "('321111', '施設入所支援４', 400, 0, '32', NULL, NULL, '456', 0, 999, 0, 0, 0, 0, 1, 0, 20120401, 99999999)," &
            "('325010', '入院外泊時加算', 320, 0, '32', 'A005', NULL, '0123456', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('325020', '長期入院時支援特別加算', 76, 0, '32', 'A014', NULL, '0123456', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('326000', '福祉・介護職員処遇改善加算Ⅰ', 86, 0, '32', 'B014', 1, '0123456', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('221111', '生活介護４', 600, 0, '22', NULL, NULL, '4', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('226010', '送迎加算', 21, 0, '22', 'A029', NULL, '0123456', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('226020', '医療連携体制加算', 500, 0, '22', 'C004', NULL, '0123456', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('226000', '福祉・介護職員処遇改善加算Ⅰ', 44, 0, '22', 'B014', 1, '0123456', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('226030', '上限額管理加算', 150, 0, '22', 'A027', NULL, '0123456', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999);")
    End Sub

    ''' <summary>
    ''' Starts ServiceInput(kind) as the menu does, picks the office-service and April 2024 on
    ''' FormSelect and shows the list (onList sees it); when body is given opens the input screen
    ''' for list row `row`, runs body there and closes it with ButtonEnd; afterList sees the list
    ''' once more. Gives the texts of the message boxes shown.
    ''' </summary>
    Friend Shared Function OnInput(ByVal kind As QuaroVia.ClassSvcInput.ServiceType,
                                   ByVal body As Action(Of Form, YJKit.Driver),
                                   Optional ByVal row As Integer = 2,
                                   Optional ByVal onList As Action(Of Form, YJKit.Driver) = Nothing,
                                   Optional ByVal afterList As Action(Of Form) = Nothing) As List(Of String)
        ' Collects the text of every message box the driver answered during the run; it is filled
        ' only after WaitDone returns.
        Dim texts As New List(Of String)
        ' The whole run, from the menu call to the last message, happens inside RunUi so the forms
        ' live on one UI thread.
        YJKit.RunUi(
            Sub()
                ' Handlers must be registered before the code that shows their form runs. The
                ' FormSelect handler is therefore set up here, before ServiceInput is called.
                Using drv As New YJKit.Driver
                    ' Matching also on Visible means the handler fires only once FormSelect is
                    ' actually shown, not merely created.
                    drv.OnForm(Function(x) TypeOf x Is QuaroVia.FormSelect AndAlso x.Visible,
                               Sub(f)
                                   ' April 2024 lies inside every seeded contract and code period,
                                   ' so the list and codes match what the asserts expect.
                                   CType(YJKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate).Value = #4/1/2024#
                                   YJKit.Click(f, "ButtonShow")
                                   ' onList runs with the list already filled by ButtonShow, so it
                                   ' can read rows or start FormSelect's own buttons.
                                   If onList IsNot Nothing Then onList(f, drv)
                                   If body IsNot Nothing Then
                                       ' The list shows ID 12 before ID 11, so row 2 is 山田 in the
                                       ' 居住系 list. In the 日中 list 山田 is the only recipient, so
                                       ' those tests pass row 1.
                                       ListGrid(f).Row = row
                                       ' Registered before ButtonInput is clicked. Waiting until
                                       ' no FormWait is open makes body start only after the input
                                       ' screen has finished loading.
                                       drv.OnForm(Function(y) TypeOf y Is QuaroVia.FormServiceInput AndAlso y.Visible AndAlso
                                                      Not Application.OpenForms.OfType(Of YJComWait.FormWait)().Any(),
                                                  Sub(y)
                                                      body(y, drv)
                                                      ' Closing the input screen returns control to
                                                      ' FormSelect, so afterList sees the list as
                                                      ' refreshed after the input.
                                                      YJKit.Click(y, "ButtonEnd")
                                                  End Sub)
                                       ' The handler registered above picks up the input screen
                                       ' that this click opens.
                                       YJKit.Click(f, "ButtonInput")
                                   End If
                                   If afterList IsNot Nothing Then afterList(f)
                                   ' Closing FormSelect ends ServiceInput. Without this click,
                                   ' WaitDone would run out its time.
                                   YJKit.Click(f, "ButtonEnd")
                               End Sub)
                    ' ServiceInput is called exactly as the menu calls it, with the chosen kind
                    ' (Niccyu or Kyojyu).
                    Call New QuaroVia.ClassSvcInput().ServiceInput(kind)
                    ' Waits for the handlers to finish, with 60 as the driver's limit.
                    drv.WaitDone(60)
                    texts.AddRange(drv.Messages)
                End Using
            End Sub)
        Return texts
    End Function

    Friend Shared Function ListGrid(ByVal f As Form) As C1FlexGrid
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

    ''' <summary>Selects one row of a grid the way a click does (mark, then cursor).</summary>
    Private Shared Sub ClickRow(ByVal g As C1FlexGrid, ByVal row As Integer)
        ' Starts at Rows.Fixed so header and count rows are never marked. Each row's mark is set
        ' before the cursor moves, as a click does, so handlers that read the selection see
        ' exactly one row.
        For i As Integer = g.Rows.Fixed To g.Rows.Count - 1
            g.Rows(i).Selected = (i = row)
        Next
        g.Row = row
    End Sub

    ''' <summary>The rows of the parent table (ID|day|status or style|base code|units|additions|meals|remark).</summary>
    Private Shared Function Kyj(ByVal env As TestEnv) As String
        ' IFNULL keeps every field present, so each line always has the same number of bars.
        ' HkfSyhBrf and HkfKnsDay are joined with no bar, so "HYCDSYHBRFHYCDKNSDAY" means both are
        ' set.
        Return Sql(env, "SELECT KyjOyaSvcID || '|' || SvcDay || '|' || IFNULL(Joukyou, '') || '|' || IFNULL(KhnSvcCD, '') || '|' || KhTanisuu || '|' || KsTanisuu || '|' || IFNULL(NyuinGaihaku, '') || '|' || IFNULL(CyoukiNyuin, '') || '|' || IFNULL(HkfSyhBrf, '') || IFNULL(HkfKnsDay, '') || '|' || IFNULL(Bikou, '') FROM T101_KyjOyaSvc ORDER BY SvcDay, KyjOyaSvcID;")
    End Function

    Private Shared Function KyjKo(ByVal env As TestEnv) As String
        ' In the tests, RecordKbn 0 is the base-service child row and 1 is an addition row with
        ' its AddNo. Ordering by parent ID then RecordKbn keeps each day's rows together.
        Return Sql(env, "SELECT KyjOyaSvcID || '|' || RecordKbn || '|' || IFNULL(AddNo, '') || '|' || SvcCD || '|' || Tanisuu FROM T102_KyjKoSvc ORDER BY KyjOyaSvcID, RecordKbn, SvcCD;")
    End Function

    Private Shared Function KyjHiyo(ByVal env As TestEnv) As String
        ' In the tests, FukaTani 0 marks daily costs and 1 monthly ones. HskKyfFlg is 1 on the
        ' four subsidy items and 0 on the ordinary cost 01.
        Return Sql(env, "SELECT FukaTani || '|' || KyjOyaSvcID || '|' || SvcDay || '|' || SvcCD || '|' || Kingaku || '|' || HskKyfFlg FROM T103_KyjKoHiyou ORDER BY FukaTani, SvcDay, KyjOyaSvcID, SvcCD;")
    End Function

    '==================================================================
    ' FormSelect: the recipients with a contract of the office-service and month
    '==================================================================
    <Fact>
    Public Sub ListRecipientsWithContract()
        Using env As New TestEnv
            ' Default seed with syogu 0, so no 処遇改善 month row appears anywhere in this test.
            Seed(env)
            Dim rows As New List(Of String)
            Dim offices As New List(Of String)
            ' With body Nothing, the input screen is never opened; only the list is read.
            OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu, Nothing,
                    onList:=Sub(f, drv)
                                Dim g As C1FlexGrid = ListGrid(f)
                                ' Row 0 is the header. Columns 1, 2, 6, 9 and 10 hold ID, full
                                ' name, sex, municipality and recipient number.
                                For r As Integer = 1 To g.Rows.Count - 1
                                    rows.Add(String.Join("|", {g(r, 1), g(r, 2), g(r, 6), g(r, 9), g(r, 10)}))
                                Next
                                ' The office combo of FormSelect, read to see which
                                ' office-services the chosen kind offers.
                                For Each o As Object In Combo(f, "ComboSvcJigyoMei").Items
                                    offices.Add(CStr(o))
                                Next
                            End Sub)
            ' Only the 居住系 office-service is offered; both recipients have its contract.
            Assert.Equal({"32:みどり寮"}, offices)
            ' 佐藤 is listed even though his contract starts mid-month on 4/10. The name joins
            ' surname and given name with a full-width space.
            Assert.Equal({"12|佐藤　花子|女|千代田区|1000000012", "11|山田　太郎|男|千代田区|1000000011"}, rows)
        End Using
    End Sub

    ''' <summary>The row of a list grid whose column col holds value (first match).</summary>
    Private Shared Function RowOf(ByVal g As C1FlexGrid, ByVal col As Integer, ByVal value As Object) As Integer
        ' Starts at Rows.Fixed so headers are skipped. Both sides go through Convert.ToString, so
        ' an Integer like 12 matches the cell. A missing value throws, so a test fails at the
        ' lookup rather than on a wrong row.
        For r As Integer = g.Rows.Fixed To g.Rows.Count - 1
            If Convert.ToString(g(r, col)) = Convert.ToString(value) Then Return r
        Next
        Throw New ArgumentException("no row with " & Convert.ToString(value))
    End Function

    ''' <summary>The month's totals as the labels show them.</summary>
    Private Shared Function Totals(ByVal f As Form) As String
        ' The order is: service, addition, benefit, co-payment, benefit claim, cost, subsidised
        ' cost, subsidy amount, subsidy days, user claim. The 居住系 test traces each value.
        Return String.Join("|", {Txt(f, "LabelServiceSum"), Txt(f, "LabelKasanSum"), Txt(f, "LabelKyufuSum"), Txt(f, "LabelRiyoFutanSum"),
                                 Txt(f, "LabelKyufuSeikyuSum"), Txt(f, "LabelHiyoSum"), Txt(f, "LabelHosokuHiyouSum"), Txt(f, "LabelHosokuGaku"),
                                 Txt(f, "LabelHosokuNissu"), Txt(f, "LabelRiyoSeikyuSum")})
    End Function

    '==================================================================
    ' FormServiceInput 居住系: add, change, delete a day, delete the month, costs, totals
    '==================================================================
    <Fact>
    Public Sub KyojyuAddDaysWithDefaultsCostsAndTotals()
        Using env As New TestEnv
            Seed(env)
            Dim shown As New List(Of String)
            Dim inputTime As Object = Nothing
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu,
                Sub(f, drv)
                    ' Area class from KyuuchiKbn '03', disability class from SyougaiKbnN '4', unit
                    ' price 10.60, cap 9,300 and daily subsidy 500, all from the seed.
                    shown.Add(Txt(f, "LabelChiikiMei") & "|" & Txt(f, "LabelSyougaiKbn") & "|" & Txt(f, "LabelTanka") & "|" & Txt(f, "LabelJougenGaku") & "|" & Txt(f, "LabelHosokuTanka"))
                    ' The list: the base service, then the additions in column order (A005 col 12, A014 col 15).
                    Dim sl As C1FlexGrid = Grid(f, "FGridServiceList")
                    ' Columns 1, 3, 4, 6 and 7 give code, name, units, grid column and default
                    ' flag. A014 defaults to 1 because of 山田's T038 row.
                    Dim lst As New List(Of String)
                    For r As Integer = 1 To sl.Rows.Count - 1
                        lst.Add(String.Join(",", {sl(r, 1), sl(r, 3), sl(r, 4), sl(r, 6), sl(r, 7)}))
                    Next
                    shown.Add(String.Join(" / ", lst))
                    ' ButtonNew resets the list checks and cost checks to their defaults; these
                    ' are read next.
                    YJKit.Click(f, "ButtonNew")
                    ' New: the base service and the recipient's A014 (T038) are checked, A005 is not;
                    ' every daily cost with DefaultFlg and the meal/utility subsidies are checked.
                    lst.Clear()
                    ' Column 0 is the check box, so this records which services a new day starts
                    ' with.
                    For r As Integer = 1 To sl.Rows.Count - 1
                        lst.Add(CStr(sl(r, 0)))
                    Next
                    Dim hd As C1FlexGrid = Grid(f, "FGridHiyoDayList")
                    For r As Integer = 1 To hd.Rows.Count - 1
                        ' Pairs each cost code with its check. Cost 02 is monthly, so it does not
                        ' appear in the daily list.
                        lst.Add(hd(r, 1) & "=" & CStr(hd(r, 0)))
                    Next
                    shown.Add(String.Join(",", lst) & "|" & Txt(f, "ComboSvcJyokyo"))
                    ' Two days in one selection: a single save writes one row per selected day.
                    Calendar(f).Selections.Add(#4/6/2024#)
                    Calendar(f).Selections.Add(#4/8/2024#)
                    ' Saving also refreshes the entry grid, the count row and the total labels
                    ' read below.
                    YJKit.Click(f, "ButtonSave")
                    Dim g As C1FlexGrid = Grid(f, "FGridEntryService")
                    ' Data rows start at Rows.Fixed, row 3, in date order. Column 15 is A014's
                    ' column, and its user data holds code and units.
                    For r As Integer = g.Rows.Fixed To g.Rows.Count - 1
                        shown.Add(String.Join("|", {g(r, 0), g(r, 1), g(r, 5), g(r, 6), g(r, 7), g(r, 10), g(r, 12), g(r, 15), g.GetUserData(r, 15)}))
                    Next
                    ' The count row: units and the number of days with each mark.
                    shown.Add(String.Join("|", {g(2, 5), g(2, 6), g(2, 7), g(2, 15)}))
                    shown.Add(Totals(f))
                End Sub,
                afterList:=Sub(f) inputTime = ListGrid(f)(2, 11))
            ' Every step of the input is valid, so no message box appears at all.
            Assert.Empty(msgs)
            Assert.Equal("三級地|区分４|10.60|9,300|500", shown(0))
            Assert.Equal("321111,施設入所支援４,400,0,1 / 325010,入院外泊時加算,320,12,0 / 325020,長期入院時支援特別加算,76,15,1", shown(1))
            Assert.Equal("True,False,True,01=True,HYCDSYHBRF=True,HYCDSYHLNC=True,HYCDSYHSPR=True,HYCDKNSDAY=True|在施設", shown(2))
            ' Per day: status 0 (在施設), 400 base units, 76 addition units. Column 12 (A005) is
            ' empty and column 15 (A014) carries "325020,76".
            Assert.Equal("2024/04/06|0|400|76|○|○||○|325020,76", shown(3))
            Assert.Equal("2024/04/08|0|400|76|○|○||○|325020,76", shown(4))
            ' Worked: 800 × 10.60 = 8,480 and 152 × 10.60 = 1,611, so the benefit is 10,091. 10%
            ' gives 1,009 (rounded down), leaving a claim of 9,082. Cost 01 is 220 × 2 = 440.
            ' Subsidised costs are 1,300 × 2 = 2,600, less a 1,000 subsidy. The user claim is
            ' 1,009 + 440 + 2,600 − 1,000 = 3,049.
            Assert.Equal("800|152|2|2", shown(5))
            ' 800 units and 152 addition units at 10.60 yen; 10% co-payment under the 9,300 cap;
            ' the subsidy is 500 yen a day for 2 days against 2,600 yen of meal/utility costs.
            Assert.Equal("8,480|1,611|10,091|1,009|9,082|440|2,600|1,000|2|3,049", shown(6))
            ' Parents get IDs 1 and 2 in day order. CyoukiNyuin holds the A014 code 325020 and
            ' NyuinGaihaku stays empty.
            Assert.Equal("1|20240406|0|321111|400|76||325020|HYCDSYHBRFHYCDKNSDAY|" & vbLf &
                         "2|20240408|0|321111|400|76||325020|HYCDSYHBRFHYCDKNSDAY|", Kyj(env))
            ' Each day has one base child row (RecordKbn 0) and one A014 row (RecordKbn 1).
            Assert.Equal("1|0||321111|400" & vbLf & "1|1|A014|325020|76" & vbLf & "2|0||321111|400" & vbLf & "2|1|A014|325020|76", KyjKo(env))
            ' Five costs per day: 01 at 220 (200 + 20 tax, flag 0), and the four T030 items at
            ' 100/300/400/500 with subsidy flag 1.
            Assert.Equal(String.Join(vbLf, {"0|1|20240406|01|220|0", "0|1|20240406|HYCDKNSDAY|100|1", "0|1|20240406|HYCDSYHBRF|300|1", "0|1|20240406|HYCDSYHLNC|400|1", "0|1|20240406|HYCDSYHSPR|500|1",
                                            "0|2|20240408|01|220|0", "0|2|20240408|HYCDKNSDAY|100|1", "0|2|20240408|HYCDSYHBRF|300|1", "0|2|20240408|HYCDSYHLNC|400|1", "0|2|20240408|HYCDSYHSPR|500|1"}), KyjHiyo(env))
            ' Back on the list the row shows an input time (DialogResult Yes).
            Assert.IsType(Of Date)(inputTime)
        End Using
    End Sub

    <Fact>
    Public Sub KyojyuChangeADayAndItsRemark()
        Using env As New TestEnv
            ' Same seed as the add test, so 4/6 and 4/8 start with the same defaults there.
            Seed(env)
            Dim shown As New List(Of String)
            OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu,
                Sub(f, drv)
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).Selections.Add(#4/6/2024#)
                    Calendar(f).Selections.Add(#4/8/2024#)
                    YJKit.Click(f, "ButtonSave")
                    Dim g As C1FlexGrid = Grid(f, "FGridEntryService")
                    ' Row 4 is 4/8, the second data row after the three fixed rows.
                    ClickRow(g, 4)
                    ' The row fills the status, the list checks, its cost row and the calendar.
                    Dim sl As C1FlexGrid = Grid(f, "FGridServiceList")
                    ' The cost list of a new day, whose checks the clicked row refills.
                    Dim hd As C1FlexGrid = Grid(f, "FGridHiyoDayList")
                    ' Records what the click refills: the status text, the checks of list rows 1-3
                    ' (base, A005, A014), the breakfast check, the selected cost rows and the
                    ' calendar date.
                    shown.Add(Txt(f, "ComboSvcJyokyo") & "|" & CStr(sl(1, 0)) & CStr(sl(2, 0)) & CStr(sl(3, 0)) & "|" &
                              CStr(hd(RowOf(hd, 1, "HYCDSYHBRF"), 0)) & "|" & Grid(f, "FGridEntryHiyo").Rows.Selected.Count & "|" &
                              Format(Calendar(f).Selections(0), "yyyyMMdd"))
                    ' Edit mode: the changes below are saved over the selected day instead of
                    ' adding one.
                    YJKit.Click(f, "ButtonEdit")
                    ' 入院: the status, the 入院外泊 addition, no breakfast.
                    Combo(f, "ComboSvcJyokyo").SelectedIndex = 1
                    ' List row 2 is A005 (入院外泊), which the new day did not check.
                    sl(2, 0) = True
                    ' Unticking breakfast must remove that day's HYCDSYHBRF cost row when saved.
                    hd(RowOf(hd, 1, "HYCDSYHBRF"), 0) = False
                    YJKit.Click(f, "ButtonSave")
                    ' Worked: addition units 76 (A014) + 320 (A005) = 396. Column 12 now carries
                    ' A005's "325010,320".
                    shown.Add(String.Join("|", {g(4, 0), g(4, 1), g(4, 6), g(4, 7), g(4, 12), g.GetUserData(4, 12)}))
                    ' The remark of 4/6 through FormBiko.
                    ClickRow(g, 3)
                    ' Registered before ButtonBikou opens FormBiko. The handler types a two-line
                    ' remark and saves.
                    drv.OnForm("FormBiko",
                               Sub(b)
                                   YJKit.Ctl(b, "GcTextBiko").Text = "通院" & vbCrLf & "付添"
                                   YJKit.Click(b, "ButtonSave")
                               End Sub)
                    YJKit.Click(f, "ButtonBikou")
                    ' Column 82 of the entry grid shows the day's remark.
                    shown.Add(CStr(g(3, 82)))
                End Sub)
            ' Status 在施設, base and A014 checked and A005 not, breakfast checked, one cost row
            ' selected, and the calendar moved to 4/8.
            Assert.Equal("在施設|TrueFalseTrue|True|1|20240408", shown(0))
            Assert.Equal("2024/04/08|1|396||○|325010,320", shown(1))
            ' Line breaks are dropped by FormBiko.
            Assert.Equal("通院付添", shown(2))
            ' The remark is stored only on 4/6. 4/8 gets Joukyou 1, A005 and the 396 units, and
            ' keeps only HkfKnsDay of the two meal fields.
            Assert.Equal("1|20240406|0|321111|400|76||325020|HYCDSYHBRFHYCDKNSDAY|通院付添" & vbLf &
                         "2|20240408|1|321111|400|396|325010|325020|HYCDKNSDAY|", Kyj(env))
            ' 4/8 now has an A005 child row next to its A014 row; 4/6's rows are unchanged.
            Assert.Equal("1|0||321111|400" & vbLf & "1|1|A014|325020|76" & vbLf & "2|0||321111|400" & vbLf & "2|1|A005|325010|320" & vbLf & "2|1|A014|325020|76", KyjKo(env))
            ' Filters 4/8's costs: the breakfast row is gone and the other four keep their
            ' amounts.
            Assert.Equal("0|2|20240408|01|220|0,0|2|20240408|HYCDKNSDAY|100|1,0|2|20240408|HYCDSYHLNC|400|1,0|2|20240408|HYCDSYHSPR|500|1",
                         String.Join(",", KyjHiyo(env).Split(CChar(vbLf)).Where(Function(l) l.Contains("20240408"))))
        End Using
    End Sub

    <Fact>
    Public Sub RemarkTypedInTheMiddleStaysInPlace()
        Dim typed As String = Nothing
        YJKit.RunUi(
            Sub()
                ' FormBiko opened directly, without a database, to check typing only.
                Using b As New QuaroVia.FormBiko
                    ' Shown so the text box is created and behaves as it does on screen.
                    b.Show()
                    Dim t As TextBox = CType(YJKit.Ctl(b, "GcTextBiko"), TextBox)
                    t.Text = "通院付添"
                    ' Two characters typed after 通院.
                    t.SelectionStart = 2
                    ' With the caret at 2, each SelectedText replaces the empty selection and
                    ' moves the caret past the inserted character.
                    t.SelectedText = "に"
                    t.SelectedText = "同"
                    typed = t.Text & "|" & t.SelectionStart
                    b.Close()
                End Using
            End Sub)
        ' The text is inserted after 通院 in typing order, and the caret ends at 4, just past the
        ' two new characters.
        Assert.Equal("通院に同付添|4", typed)
    End Sub

    <Fact>
    Public Sub KyojyuDeleteADayThenTheMonth()
        Using env As New TestEnv
            Seed(env)
            Dim afterOne As String = "", afterAll As String = ""
            ' Starts non-null so that the later Null assert proves the list really cleared the
            ' input time.
            Dim inputTime As Object = "x"
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu,
                Sub(f, drv)
                    YJKit.Click(f, "ButtonNew")
                    ' Three consecutive days, so deleting the middle one leaves a gap on both
                    ' sides.
                    Calendar(f).Selections.Add(#4/1/2024#)
                    Calendar(f).Selections.Add(#4/2/2024#)
                    Calendar(f).Selections.Add(#4/3/2024#)
                    YJKit.Click(f, "ButtonSave")
                    ' Row 4 is 4/2, the middle of the three data rows.
                    ClickRow(Grid(f, "FGridEntryService"), 4)
                    YJKit.Click(f, "ButtonDelete")
                    ' Split on LF counts lines. Worked: 2 parents, 4 child rows (base + A014 × 2),
                    ' 10 costs (5 × 2), grid rows 3 fixed + 2, and service 800 × 10.60 = 8,480.
                    afterOne = Kyj(env).Split(CChar(vbLf)).Length & "|" & KyjKo(env).Split(CChar(vbLf)).Length & "|" & KyjHiyo(env).Split(CChar(vbLf)).Length & "|" &
                               Grid(f, "FGridEntryService").Rows.Count & "|" & Txt(f, "LabelServiceSum")
                    ' Deletes every service, addition and cost of the month for this recipient
                    ' after its confirmation.
                    YJKit.Click(f, "ButtonAllDelete")
                    ' After deleting all, both grids are back to their 3 fixed rows and the
                    ' benefit total reads 0.
                    afterAll = Grid(f, "FGridEntryService").Rows.Count & "|" & Grid(f, "FGridEntryHiyo").Rows.Count & "|" & Txt(f, "LabelKyufuSum")
                End Sub,
                afterList:=Sub(f) inputTime = ListGrid(f)(2, 11))
            ' The two confirmation texts, in click order. The driver answers them so each delete
            ' goes ahead.
            Assert.Equal({"選択されたサービスを削除します。" & vbCrLf & "同時に入力された費用も削除します。" & vbCrLf & vbCrLf & "よろしいですか？",
                          "当月入力済みの「サービス」「加算」「費用」をすべて削除します。" & vbCrLf & vbCrLf & "よろしいですか？"}, msgs)
            ' 4/2 and its additions and costs are gone; two days stay.
            Assert.Equal("2|4|10|5|8,480", afterOne)
            ' Only fixed rows remain in both grids, and the benefit total is 0.
            Assert.Equal("3|3|0", afterAll)
            ' All three tables are empty, so their joined text is empty.
            Assert.Equal("", Kyj(env) & KyjKo(env) & KyjHiyo(env))
            ' All deleted: the list's input time is cleared (DialogResult No).
            Assert.Null(inputTime)
        End Using
    End Sub

    <Fact>
    Public Sub CostOnlyMonthlyAndInputChecks()
        Using env As New TestEnv
            Seed(env)
            Dim shown As New List(Of String)
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu,
                Sub(f, drv)
                    ' A new service needs a day.
                    YJKit.Click(f, "ButtonNew")
                    ' Saving a new service with no day selected shows the first message; Cancel
                    ' then leaves new mode.
                    YJKit.Click(f, "ButtonSave")
                    YJKit.Click(f, "ButtonCancel")
                    ' Cost only, monthly: stored alone (parent -1) on the month's last day.
                    CType(YJKit.Ctl(f, "RadioHiyou"), RadioButton).Checked = True
                    ' With RadioHiyou checked, the new entry is a cost only and has no service
                    ' day.
                    YJKit.Click(f, "ButtonNew")
                    ' Tab 1 holds the monthly costs.
                    CType(YJKit.Ctl(f, "TabHiyo"), TabControl).SelectedIndex = 1
                    Dim hm As C1FlexGrid = Grid(f, "FGridHiyoMonthList")
                    ' Cost 02, the monthly 教養娯楽費.
                    hm(RowOf(hm, 1, "02"), 0) = True
                    ' 1,000 + 100 tax = 1,100 before saving.
                    shown.Add(Txt(f, "LabelHiyoMonthSum"))
                    YJKit.Click(f, "ButtonSave")
                    Dim eh As C1FlexGrid = Grid(f, "FGridEntryHiyo")
                    ' Row 3 is the single entry (4 rows = 3 fixed + 1), dated 4/30, the month's
                    ' last day, showing 1,100. The cost and user-claim totals are both 1,100
                    ' because there is no service.
                    shown.Add(String.Join("|", {eh.Rows.Count, eh(3, 0), eh(3, 1), eh(3, 4), eh(3, 5), eh(3, 7)}) & "|" & Txt(f, "LabelHiyoSum") & "|" & Txt(f, "LabelRiyoSeikyuSum"))
                    ' The month's cost is there already.
                    YJKit.Click(f, "ButtonNew")
                    CType(YJKit.Ctl(f, "TabHiyo"), TabControl).SelectedIndex = 1
                    ' Checking the same monthly cost again triggers the already-registered message
                    ' instead of a second row.
                    hm(RowOf(hm, 1, "02"), 0) = True
                    YJKit.Click(f, "ButtonSave")
                    YJKit.Click(f, "ButtonCancel")
                End Sub)
            ' One message for the missing day, one for the duplicate monthly cost.
            Assert.Equal({"日付を選択してください。", "当月の月単位費用は登録済みです。修正で変更してください。"}, msgs)
            Assert.Equal("1,100", shown(0))
            Assert.Equal("4|2024/04/30|0|1100|1|1100|1,100|1,100", shown(1))
            ' Stored with FukaTani 1 and parent ID -1, on 20240430.
            Assert.Equal("1|-1|20240430|02|1100|0", KyjHiyo(env))
            ' No parent row exists, because the cost was stored without a day.
            Assert.Equal("", Kyj(env))
        End Using
    End Sub

    <Fact>
    Public Sub ADayIsEnteredOnce()
        Using env As New TestEnv
            Seed(env)
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu,
                Sub(f, drv)
                    ' 4/6 is saved first, so the second save collides with it.
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).Selections.Add(#4/6/2024#)
                    YJKit.Click(f, "ButtonSave")
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).Selections.Add(#4/5/2024#)
                    ' 4/5 is new but 4/6 is taken. The whole save is refused, so 4/5 is not
                    ' written either.
                    Calendar(f).Selections.Add(#4/6/2024#)
                    YJKit.Click(f, "ButtonSave")
                    YJKit.Click(f, "ButtonCancel")
                End Sub)
            ' Only one message, for the day already taken.
            Assert.Equal({"選択された日は登録済みです。修正で変更してください。"}, msgs)
            ' The table holds only the first 4/6 row with its defaults.
            Assert.Equal("1|20240406|0|321111|400|76||325020|HYCDSYHBRFHYCDKNSDAY|", Kyj(env))
        End Using
    End Sub

    '==================================================================
    ' FormServiceInput 日中活動系: times, transport both ways, medical link, 上限管理
    '==================================================================
    Private Shared Function Nck(ByVal env As TestEnv) As String
        ' Five characters from position 12 of the stored times give HH:MM ("09:00"). IFNULL keeps
        ' the columns of the month row empty and aligned.
        Return Sql(env, "SELECT NckOyaSvcID || '|' || SvcDay || '|' || IFNULL(substr(FromTime, 12, 5), '') || '|' || IFNULL(substr(ToTime, 12, 5), '') || '|' || IFNULL(Jikansu, '') || '|' || IFNULL(SvcStyle, '') || '|' || IFNULL(KhnSvcCD, '') || '|' || KhTanisuu || '|' || KsTanisuu || '|' || IFNULL(SougeiIn, '') || '|' || IFNULL(SougeiOut, '') || '|' || IFNULL(IryoRenkei, '') || '|' || IFNULL(JougenKanri, '') FROM T111_NckOyaSvc ORDER BY SvcDay, NckOyaSvcID;")
    End Function

    Private Shared Function NckKo(ByVal env As TestEnv) As String
        ' Ordering by AddNo then SvcMei keeps the two transport rows, which share code 226010, in
        ' a fixed order (送り after 迎え).
        Return Sql(env, "SELECT NckOyaSvcID || '|' || RecordKbn || '|' || IFNULL(AddNo, '') || '|' || SvcCD || '|' || SvcMei || '|' || Tanisuu FROM T112_NckKoSvc ORDER BY NckOyaSvcID, RecordKbn, AddNo, SvcMei;")
    End Function

    <Fact>
    Public Sub NiccyuDayWithTimesTransportMedicalAndCapManagement()
        Using env As New TestEnv
            Seed(env)
            Dim shown As New List(Of String)
            Dim cleared As String = Nothing
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Niccyu,
                Sub(f, drv)
                    Dim sl As C1FlexGrid = Grid(f, "FGridServiceList")
                    Dim lst As New List(Of String)
                    For r As Integer = 1 To sl.Rows.Count - 1
                        ' Columns 3 and 6 are name and grid column, plus the row's visibility.
                        ' Transport appears as two rows sharing column 23, and the medical link as
                        ' two rows sharing column 27.
                        lst.Add(String.Join(",", {sl(r, 3), sl(r, 6), sl.Rows(r).Visible}))
                    Next
                    ' Checks that the time panel and the 上限管理 check box are visible on the 日中
                    ' screen.
                    shown.Add(String.Join(" / ", lst) & "|" & YJKit.Ctl(f, "PanelTime").Visible & "|" & YJKit.Ctl(f, "CheckJougenKanri").Visible)
                    YJKit.Click(f, "ButtonNew")
                    ' Default times 9:00-15:00 (no INI); transport both ways and the medical link.
                    shown.Add(Txt(f, "ComboTimeFrom") & "|" & Txt(f, "ComboTimeTo") & "|" & Txt(f, "LabelJikanSu"))
                    ' Rows 2 and 3 are transport in and out; row 4 is the first medical-link row.
                    sl(2, 0) = True
                    sl(3, 0) = True
                    sl(4, 0) = True
                    Calendar(f).Selections.Add(#4/3/2024#)
                    YJKit.Click(f, "ButtonSave")
                    Dim g As C1FlexGrid = Grid(f, "FGridEntryService")
                    ' Columns: date, from, to, base units, addition units (21 + 21 + 500 = 542),
                    ' the transport text 往復 with both codes in its user data, and the medical
                    ' mark.
                    shown.Add(String.Join("|", {g(3, 0), g(3, 3), g(3, 4), g(3, 5), g(3, 6), g(3, 23), g.GetUserData(3, 23), g(3, 27)}))
                    ' The row reads back into the list: both transport rows and the first medical row.
                    YJKit.Click(f, "ButtonGridClear")
                    ' ButtonGridClear empties both time combos and the hours label.
                    cleared = Txt(f, "ComboTimeFrom") & "|" & Txt(f, "ComboTimeTo") & "|" & Txt(f, "LabelJikanSu")
                    ClickRow(g, 3)
                    ' Clicking the day reads it back: base, both transport rows and the first
                    ' medical row are checked, the second is not.
                    shown.Add(CStr(sl(1, 0)) & CStr(sl(2, 0)) & CStr(sl(3, 0)) & CStr(sl(4, 0)) & CStr(sl(5, 0)))
                    ' 上限管理: a month row of 150 units.
                    CType(YJKit.Ctl(f, "CheckJougenKanri"), CheckBox).Checked = True
                    ' Worked: 600 × 10.70 = 6,420, and (542 + 150) × 10.70 = 7,404. Rows: 3 fixed
                    ' + 1 day, because the month row does not appear in the grid.
                    shown.Add(Txt(f, "LabelServiceSum") & "|" & Txt(f, "LabelKasanSum") & "|" & g.Rows.Count)
                End Sub, row:=1)
            Assert.Empty(msgs)
            ' 上限額管理加算 has no M903 row, so it shows column -1 and stays hidden.
            Assert.Equal("生活介護４,0,True / 送迎加算（迎え）,23,True / 送迎加算（送り）,23,True / 医療連携体制加算,27,True / 医療連携体制加算,27,True / 上限額管理加算,-1,False|True|True", shown(0))
            ' Default 9:00-15:00, i.e. six hours.
            Assert.Equal("09:00|15:00|06:00", shown(1))
            ' Transport both ways shows 往復, with both transport codes in the user data and a
            ' medical mark.
            Assert.Equal("2024/04/03|09:00|15:00|600|542|往復|226010,21,226010,21|○", shown(2))
            ' Cleared: both times are blank, not ":00".
            Assert.Equal("||", cleared)
            Assert.Equal("TrueTrueTrueTrueFalse", shown(3))
            ' 600 units and 542 + 150 addition units at 10.70 yen.
            Assert.Equal("6,420|7,404|4", shown(4))
            ' The month row is dated 20240430 with JougenKanri -1, 0 base units and 150 addition
            ' units. Hours are stored as 6.0.
            Assert.Equal("1|20240403|09:00|15:00|6.0|0|221111|600|542|226010|226010|226020|" & vbLf &
                         "2|20240430||||||0|150||||-1", Nck(env))
            ' Each transport direction has its own child row under the same code; the month row's
            ' child is A027 / 226030.
            Assert.Equal("1|0||221111|生活介護４|600" & vbLf & "1|1|A029|226010|送迎加算（迎え）|21" & vbLf & "1|1|A029|226010|送迎加算（送り）|21" & vbLf & "1|1|C004|226020|医療連携体制加算|500" & vbLf &
                         "2|1|A027|226030|上限額管理加算|150", NckKo(env))
        End Using
    End Sub

    <Fact>
    Public Sub NiccyuChangeADayThenDeleteDays()
        Using env As New TestEnv
            Seed(env)
            Dim shown As New List(Of String)
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Niccyu,
                Sub(f, drv)
                    Dim sl As C1FlexGrid = Grid(f, "FGridServiceList")
                    Dim g As C1FlexGrid = Grid(f, "FGridEntryService")
                    YJKit.Click(f, "ButtonNew")
                    ' Both transport directions on each new day: 21 + 21 = 42 addition units.
                    sl(2, 0) = True
                    sl(3, 0) = True
                    Calendar(f).Selections.Add(#4/3/2024#)
                    Calendar(f).Selections.Add(#4/4/2024#)
                    YJKit.Click(f, "ButtonSave")
                    ' 4/4: home at 12:00, picked up but not driven home.
                    ClickRow(g, 4)
                    ' Edit mode, so the changes below replace 4/4 instead of adding a day.
                    YJKit.Click(f, "ButtonEdit")
                    ' Chooses 12:00 by its text, so the test does not depend on the combo's index
                    ' order.
                    Combo(f, "ComboTimeTo").SelectedIndex = Combo(f, "ComboTimeTo").Items.IndexOf("12:00")
                    ' Unticks 送り (return transport), keeping only the pick-up.
                    sl(3, 0) = False
                    YJKit.Click(f, "ButtonSave")
                    ' 4/4 now ends at 12:00 with 21 units and shows 迎.
                    shown.Add(String.Join("|", {g(4, 0), g(4, 4), g(4, 6), g(4, 23), g.GetUserData(4, 23)}))
                    ' The table after the change, captured before any delete.
                    shown.Add(Nck(env))
                    ' Delete 4/3, then the whole month.
                    ClickRow(g, 3)
                    ' Row 3 is 4/3, the first data row.
                    YJKit.Click(f, "ButtonDelete")
                    ' The remaining data-row count is Rows.Count − Rows.Fixed.
                    shown.Add(Nck(env) & "#" & NckKo(env) & "#" & (g.Rows.Count - g.Rows.Fixed))
                    ' Removes the rest of the month: its parent, child rows and grid row.
                    YJKit.Click(f, "ButtonAllDelete")
                    shown.Add(Nck(env) & NckKo(env) & "#" & (g.Rows.Count - g.Rows.Fixed))
                End Sub, row:=1)
            ' The two delete confirmations, answered by the driver.
            Assert.Equal(2, msgs.Count)
            Assert.Equal("2024/04/04|12:00|21|迎|226010,21", shown(0))
            Assert.Equal("1|20240403|09:00|15:00|6.0|0|221111|600|42|226010|226010||" & vbLf &
                         "2|20240404|09:00|12:00|3.0|0|221111|600|21|226010|||", shown(1))
            ' 4/3's parent and its children are gone; 4/4 keeps a base row and a 迎え row.
            Assert.Equal("2|20240404|09:00|12:00|3.0|0|221111|600|21|226010|||#" &
                         "2|0||221111|生活介護４|600" & vbLf & "2|1|A029|226010|送迎加算（迎え）|21#1", shown(2))
            ' Both tables are empty and no data rows remain.
            Assert.Equal("#0", shown(3))
        End Using
    End Sub

    '==================================================================
    ' 処遇改善: the month row (SvcDay yyyymm99) follows the month's units
    '==================================================================
    <Fact>
    Public Sub SyoguKaizenMonthRowFollowsTheUnits()
        Using env As New TestEnv
            ' syogu 2 sets the 処遇改善 setting on both office-services.
            Seed(env, syogu:=2)
            Dim shown As New List(Of String)
            OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu,
                Sub(f, drv)
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).Selections.Add(#4/6/2024#)
                    YJKit.Click(f, "ButtonSave")
                    ' Grid rows and addition total after the first day.
                    shown.Add(Grid(f, "FGridEntryService").Rows.Count & "|" & Txt(f, "LabelKasanSum"))
                    YJKit.Click(f, "ButtonNew")
                    Calendar(f).Selections.Add(#4/7/2024#)
                    YJKit.Click(f, "ButtonSave")
                    ' After the second day the month row is recalculated, not added again.
                    shown.Add(Grid(f, "FGridEntryService").Rows.Count & "|" & Txt(f, "LabelKasanSum"))
                End Sub)
            ' 476 units a day: 41 (8.6%) for one day, 82 for two; the month row is not a day row.
            Assert.Equal("4|1,240", shown(0))
            ' Worked: (152 + 82) × 10.60 = 2,480. The grid grows by the one new day only.
            Assert.Equal("5|2,480", shown(1))
            ' The month row has status 0, no base units and all 82 units as additions.
            Assert.Equal("0|0|82", Sql(env, "SELECT Joukyou || '|' || KhTanisuu || '|' || KsTanisuu FROM T101_KyjOyaSvc WHERE SvcDay = 20240499;"))
            ' The month row's SyoguKaizen holds code 326000 with the 82 units.
            Assert.Equal("326000|82", Sql(env, "SELECT SyoguKaizen || '|' || KsTanisuu FROM T101_KyjOyaSvc WHERE SvcDay = 20240499;"))
            ' One B014 child row carries the same 82 units.
            Assert.Equal("B014|326000|82", Sql(env, "SELECT AddNo || '|' || SvcCD || '|' || Tanisuu FROM T102_KyjKoSvc WHERE SvcDay = 20240499;"))
        End Using
    End Sub

    '==================================================================
    ' FormSelect サービス展開: a month of standard services from the contracts
    '==================================================================
    <Fact>
    Public Sub ExpandTheMonthFromTheContracts()
        Using env As New TestEnv
            Seed(env)
            Dim label As String = ""
            Dim times As New List(Of Boolean)
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu, Nothing,
                onList:=Sub(f, drv)
                            ' Selects both listed recipients for the expansion.
                            YJKit.Click(f, "ButtonAllSelect")
                            ' Registered before ButtonSvcTenkai opens FormTenkai, which shows the
                            ' month and is accepted with OK.
                            drv.OnForm("FormTenkai",
                                       Sub(t)
                                           label = Txt(t, "LabelMonth")
                                           YJKit.Click(t, "ButtonOK")
                                       End Sub)
                            ' Runs the expansion for the selected recipients.
                            YJKit.Click(f, "ButtonSvcTenkai")
                            For r As Integer = 1 To 2
                                ' Both list rows show an input time once expansion has written
                                ' their days.
                                times.Add(Convert.ToString(ListGrid(f)(r, 11)) <> "")
                            Next
                        End Sub)
            ' The month label uses full-width digits.
            Assert.Equal("４月分", label)
            Assert.Equal({"展開が完了しました。"}, msgs)
            Assert.Equal({True, True}, times)
            ' 佐藤 (ID 12) from the contract's first day 4/10, 山田 (ID 11) the whole month with his A014.
            Assert.Equal("12|21|20240410|20240430|400|0" & vbLf & "11|30|20240401|20240430|400|76",
                         Sql(env, "SELECT ShikyuuKanriID || '|' || COUNT(*) || '|' || MIN(SvcDay) || '|' || MAX(SvcDay) || '|' || MAX(KhTanisuu) || '|' || MAX(KsTanisuu) FROM T101_KyjOyaSvc GROUP BY ShikyuuKanriID ORDER BY MIN(KyjOyaSvcID);"))
            ' All of 山田's 30 days are 在施設, each with A014 and breakfast set.
            Assert.Equal("0|30|30", Sql(env, "SELECT SUM(Joukyou) || '|' || COUNT(CyoukiNyuin) || '|' || COUNT(HkfSyhBrf) FROM T101_KyjOyaSvc WHERE ShikyuuKanriID = 11;"))
            ' 山田 has 30 base + 30 A014 child rows; 佐藤 has 21 base rows only.
            Assert.Equal("11|60" & vbLf & "12|21", Sql(env, "SELECT ShikyuuKanriID || '|' || COUNT(*) FROM T102_KyjKoSvc GROUP BY ShikyuuKanriID ORDER BY ShikyuuKanriID;"))
            ' Costs: the default daily cost for both, the four subsidy items for 山田.
            Assert.Equal("11|150|45600" & vbLf & "12|21|4620", Sql(env, "SELECT ShikyuuKanriID || '|' || COUNT(*) || '|' || SUM(Kingaku) FROM T103_KyjKoHiyou GROUP BY ShikyuuKanriID ORDER BY ShikyuuKanriID;"))
        End Using
    End Sub

    <Fact>
    Public Sub ExpandAContractInsideAnEarlierOne()
        Using env As New TestEnv
            Seed(env)
            ' 佐藤: 4/10-4/20, 4/12-4/15 inside it, then 4/16 on.
            Sql(env, "UPDATE T026_Keiyaku SET ToDay = 20240420 WHERE ShikyuuKanriID = 12;" &
                     "INSERT INTO T026_Keiyaku (ShikyuuKanriID, JgySvcKanriID, SvcSyuruiCD, SvcNx1CD, SvcNx2CD, KeiyakuRyou, FromDay, ToDay) VALUES " &
                     "(12, 1, '32', '11', '00', 31, 20240412, 20240415), (12, 1, '32', '11', '00', 31, 20240416, 99999999);")
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu, Nothing,
                onList:=Sub(f, drv)
                            ' Checks column 0 of 佐藤's row, found by his ID 12, so only he is
                            ' expanded.
                            ListGrid(f)(RowOf(ListGrid(f), 1, 12), 0) = True
                            ' Accepts FormTenkai as soon as it opens.
                            drv.OnForm("FormTenkai", Sub(t) YJKit.Click(t, "ButtonOK"))
                            YJKit.Click(f, "ButtonSvcTenkai")
                        End Sub)
            ' Overlapping contracts still end in one completion message.
            Assert.Equal({"展開が完了しました。"}, msgs)
            ' Each day 4/10-4/30 once, each with an ID of its own and its one daily cost.
            Assert.Equal("21|21|21|20240410|20240430",
                         Sql(env, "SELECT COUNT(*) || '|' || COUNT(DISTINCT SvcDay) || '|' || COUNT(DISTINCT KyjOyaSvcID) || '|' || MIN(SvcDay) || '|' || MAX(SvcDay) FROM T101_KyjOyaSvc;"))
            ' 21 cost rows with 21 distinct parents: one cost 01 per day.
            Assert.Equal("21|21", Sql(env, "SELECT COUNT(*) || '|' || COUNT(DISTINCT KyjOyaSvcID) FROM T103_KyjKoHiyou;"))
        End Using
    End Sub

    <Fact>
    Public Sub ExpandWithoutAdditionCodesNamesEveryRecipientAsFailed()
        Using env As New TestEnv
            Seed(env)
            ' Removing every addition code makes fetching the additions fail for each recipient.
            SqlSvc(env, "DELETE FROM M903_AddCD;")
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu, Nothing,
                onList:=Sub(f, drv)
                            YJKit.Click(f, "ButtonAllSelect")
                            drv.OnForm("FormTenkai", Sub(t) YJKit.Click(t, "ButtonOK"))
                            YJKit.Click(f, "ButtonSvcTenkai")
                        End Sub)
            ' First the addition-fetch failure, then one list naming both recipients, each
            ' followed by a line break.
            Assert.Equal({"加算情報の取得に失敗しました。",
                          "以下の受給者の展開に失敗しました。" & vbCrLf & "『支給内容』『契約情報』などを確認してください。" & vbCrLf & vbCrLf &
                          "佐藤　花子" & vbCrLf & "山田　太郎" & vbCrLf}, msgs)
            ' No parent row is written for anyone.
            Assert.Equal("0", Sql(env, "SELECT COUNT(*) FROM T101_KyjOyaSvc;"))
        End Using
    End Sub

    <Fact>
    Public Sub TeikyoPrintNeedsAChosenRecipient()
        Using env As New TestEnv
            Seed(env)
            ' Clicks the print button with no recipient checked.
            Dim msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu, Nothing,
                onList:=Sub(f, drv) YJKit.Click(f, "ButtonTeikyoPrint"))
            ' The only message asks for a recipient to be chosen.
            Assert.Equal({"出力する受給者を選択してください。"}, msgs)
        End Using
    End Sub

End Class
