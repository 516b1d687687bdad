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

    Private Const Jgy As String = "1320000001"
    ''' <summary>Office-service IDs: 1 = 居住系 32 施設入所支援, 2 = 日中活動系 22 生活介護.</summary>
    Private Const SvcKyj As Integer = 1, SvcNck As Integer = 2

    Friend Shared Function Sql(ByVal env As TestEnv, ByVal text As String) As String
        Return YJKit.Sql(env, "YJMain", text).Replace(vbCrLf, vbLf)
    End Function

    Friend Shared Function SqlSvc(ByVal env As TestEnv, ByVal text As String) As String
        Return YJKit.Sql(env, "YJSvcCD", text).Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' An office with a 居住系 (32) and a 日中活動系 (22) service, two recipients (山田 ID 11 with
    ''' both contracts, 佐藤 ID 12 with the 居住系 contract), their caps and meal/utility subsidies,
    ''' the service and addition codes of April 2024, and a daily and a monthly cost.
    ''' syogu is the office's 処遇改善 setting (0 = none, 2 = addition rate 1).
    ''' </summary>
    Friend Shared Sub Seed(ByVal env As TestEnv, Optional ByVal syogu As Integer = 0)
        Sql(env,
            "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, KyuuchiKbn, JgyMei) VALUES ('" & Jgy & "', 20070401, 99999999, '03', '入所支援センター');" &
            "INSERT INTO T003_JgySvc (JgySvcKanriID, FromDay, ToDay, JgyNo, PublicOrg, ShiteiKbn, SvcJgyMei, SvcSyuruiCD, SvcSyuruiMei, TeiCyou, JinKetsu, Eiyou, ShiCyoukakuShien, Gekihen80, Gekihen90, SisetuKbn, JininHaitiKbn, TeiinKbn, KiboFrom, KiboTo, TokuteiJigyo, FukusiSenmon, YakanSienRiyo, SvcRiyoTeiin, TankiKbn, IkouAntei, SyoguKaizen) VALUES " &
            "(1, 20070401, 99999999, '" & Jgy & "', 0, 0, 'みどり寮', '32', '施設入所支援', 0, 0, 1, 0, 0, 0, '1', 1, 1, 1, 40, 0, 0, 0, 0, 0, 0, " & syogu & ")," &
            "(2, 20070401, 99999999, '" & Jgy & "', 0, 0, 'みどり作業所', '22', '生活介護', 0, 0, 1, 0, 0, 0, '1', 1, 1, 1, 40, 0, 0, 0, 0, 0, 0, " & syogu & ");" &
            "INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou, SvcType) VALUES ('32', '施設入所支援', '施設入所', '3'), ('22', '生活介護', '生活介護', '2');" &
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
            "('325010', '入院外泊時加算', 320, 0, '32', 'A005', NULL, NULL, 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('325020', '長期入院時支援特別加算', 76, 0, '32', 'A014', NULL, NULL, 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('326000', '福祉・介護職員処遇改善加算Ⅰ', 86, 0, '32', 'B014', 1, NULL, 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('221111', '生活介護４', 600, 0, '22', NULL, NULL, '4', 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('226010', '送迎加算', 21, 0, '22', 'A029', NULL, NULL, 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('226020', '医療連携体制加算', 500, 0, '22', 'C004', NULL, NULL, 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999)," &
            "('226000', '福祉・介護職員処遇改善加算Ⅰ', 44, 0, '22', 'B014', 1, NULL, 0, 999, 0, 0, 0, 0, 0, 0, 20120401, 99999999);")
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
        Dim texts As New List(Of String)
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    drv.OnForm(Function(x) TypeOf x Is QuaroVia.FormSelect AndAlso x.Visible,
                               Sub(f)
                                   CType(YJKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate).Value = #4/1/2024#
                                   YJKit.Click(f, "ButtonShow")
                                   If onList IsNot Nothing Then onList(f, drv)
                                   If body IsNot Nothing Then
                                       drv.OnForm(AddressOf YJKit.IsMessageBox, Sub(m)
                                                                                     File.WriteAllText("/tmp/qv/stack.txt", YJKit.Driver.MessageText(m) & vbLf & Environment.StackTrace)
                                                                                     m.Close()
                                                                                 End Sub)
                                       ListGrid(f).Row = row
                                       drv.OnForm(Function(y) TypeOf y Is QuaroVia.FormServiceInput AndAlso y.Visible AndAlso
                                                      Not Application.OpenForms.OfType(Of YJComWait.FormWait)().Any(),
                                                  Sub(y)
                                                      body(y, drv)
                                                      YJKit.Click(y, "ButtonEnd")
                                                  End Sub)
                                       YJKit.Click(f, "ButtonInput")
                                   End If
                                   If afterList IsNot Nothing Then afterList(f)
                                   YJKit.Click(f, "ButtonEnd")
                               End Sub)
                    Call New QuaroVia.ClassSvcInput().ServiceInput(kind)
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
        For i As Integer = g.Rows.Fixed To g.Rows.Count - 1
            g.Rows(i).Selected = (i = row)
        Next
        g.Row = row
    End Sub

    ''' <summary>The rows of the parent table (ID|day|status or style|base code|units|additions|meals|remark).</summary>
    Private Shared Function Kyj(ByVal env As TestEnv) As String
        Return Sql(env, "SELECT KyjOyaSvcID || '|' || SvcDay || '|' || IFNULL(Joukyou, '') || '|' || IFNULL(KhnSvcCD, '') || '|' || KhTanisuu || '|' || KsTanisuu || '|' || IFNULL(NyuinGaihaku, '') || '|' || IFNULL(CyoukiNyuin, '') || '|' || IFNULL(HkfSyhBrf, '') || IFNULL(HkfKnsDay, '') || '|' || IFNULL(Bikou, '') FROM T101_KyjOyaSvc ORDER BY SvcDay, KyjOyaSvcID;")
    End Function

    Private Shared Function KyjKo(ByVal env As TestEnv) As String
        Return Sql(env, "SELECT KyjOyaSvcID || '|' || RecordKbn || '|' || IFNULL(AddNo, '') || '|' || SvcCD || '|' || Tanisuu FROM T102_KyjKoSvc ORDER BY KyjOyaSvcID, RecordKbn, SvcCD;")
    End Function

    Private Shared Function KyjHiyo(ByVal env As TestEnv) As String
        Return Sql(env, "SELECT FukaTani || '|' || KyjOyaSvcID || '|' || SvcDay || '|' || SvcCD || '|' || Kingaku || '|' || HskKyfFlg FROM T103_KyjKoHiyou ORDER BY FukaTani, SvcDay, KyjOyaSvcID, SvcCD;")
    End Function

    '==================================================================
    ' FormSelect: the recipients with a contract of the office-service and month
    '==================================================================
    <Fact>
    Public Sub ListRecipientsWithContract()
        Using env As New TestEnv
            Seed(env)
            Dim rows As New List(Of String)
            Dim offices As New List(Of String)
            OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu, Nothing,
                    onList:=Sub(f, drv)
                                Dim g As C1FlexGrid = ListGrid(f)
                                For r As Integer = 1 To g.Rows.Count - 1
                                    rows.Add(String.Join("|", {g(r, 1), g(r, 2), g(r, 6), g(r, 9), g(r, 10)}))
                                Next
                                For Each o As Object In Combo(f, "ComboSvcJigyoMei").Items
                                    offices.Add(CStr(o))
                                Next
                            End Sub)
            ' Only the 居住系 office-service is offered; both recipients have its contract.
            Assert.Equal({"32:みどり寮"}, offices)
            Assert.Equal({"12|佐藤　花子|女|千代田区|1000000012", "11|山田　太郎|男|千代田区|1000000011"}, rows)
        End Using
    End Sub

    '==================================================================
    ' FormServiceInput 居住系: add, change, delete a day, delete the month, costs, totals
    '==================================================================
    <Fact>
    Public Sub KyojyuAddDaysWithDefaultsAndCosts()
        Using env As New TestEnv
            Seed(env)
            Dim shown As New List(Of String)
            Dim fc As New List(Of String)
            AddHandler AppDomain.CurrentDomain.FirstChanceException, Sub(o, e)
                                                                           SyncLock fc
                                                                               fc.Add(e.Exception.GetType().Name & ":" & e.Exception.Message & vbLf & e.Exception.StackTrace)
                                                                           End SyncLock
                                                                       End Sub
            Dim msgs As List(Of String) = Nothing
            Try
            msgs = OnInput(QuaroVia.ClassSvcInput.ServiceType.Kyojyu,
                Sub(f, drv)
                    shown.Add(Txt(f, "LabelChiikiMei") & "|" & Txt(f, "LabelSyougaiKbn") & "|" & Txt(f, "LabelTanka") & "|" & Txt(f, "LabelJougenGaku") & "|" & Txt(f, "LabelHosokuTanka"))
                    Dim sl As C1FlexGrid = Grid(f, "FGridServiceList")
                    Dim lst As New List(Of String)
                    For r As Integer = 1 To sl.Rows.Count - 1
                        lst.Add(String.Join(",", {sl(r, 0), sl(r, 1), sl(r, 3), sl(r, 4), sl(r, 6), sl(r, 7)}))
                    Next
                    shown.Add(String.Join(" / ", lst))
                    Dim hd As C1FlexGrid = Grid(f, "FGridHiyoDayList")
                    lst.Clear()
                    For r As Integer = 1 To hd.Rows.Count - 1
                        lst.Add(String.Join(",", {hd(r, 1), hd(r, 2), hd(r, 10), hd(r, 12), hd(r, 13)}))
                    Next
                    shown.Add(String.Join(" / ", lst))
                    YJKit.Click(f, "ButtonNew")
                    lst.Clear()
                    For r As Integer = 1 To sl.Rows.Count - 1
                        lst.Add(CStr(sl(r, 0)))
                    Next
                    For r As Integer = 1 To hd.Rows.Count - 1
                        lst.Add(CStr(hd(r, 0)))
                    Next
                    shown.Add(String.Join(",", lst) & "|" & Txt(f, "ComboSvcJyokyo"))
                    Calendar(f).Selections.Add(#4/6/2024#)
                    Calendar(f).Selections.Add(#4/8/2024#)
                    YJKit.Click(f, "ButtonSave")
                    Dim g As C1FlexGrid = Grid(f, "FGridEntryService")
                    For r As Integer = g.Rows.Fixed To g.Rows.Count - 1
                        shown.Add(String.Join("|", {g(r, 0), g(r, 1), g(r, 5), g(r, 6), g(r, 7), g(r, 8), g(r, 10), g(r, 12), g(r, 15), g.GetUserData(r, 15)}))
                    Next
                    shown.Add(Txt(f, "LabelServiceSum") & "|" & Txt(f, "LabelKasanSum") & "|" & Txt(f, "LabelKyufuSum") & "|" & Txt(f, "LabelRiyoFutanSum") & "|" & Txt(f, "LabelKyufuSeikyuSum") & "|" & Txt(f, "LabelHiyoSum") & "|" & Txt(f, "LabelHosokuHiyouSum") & "|" & Txt(f, "LabelHosokuGaku") & "|" & Txt(f, "LabelHosokuNissu") & "|" & Txt(f, "LabelRiyoSeikyuSum"))
                End Sub)
            Catch ex As Exception
                File.WriteAllText("/tmp/qv/diag.txt", ex.Message & String.Join(vbLf & "=====" & vbLf, fc))
            End Try
            File.WriteAllText("/tmp/qv/diag2.txt", String.Join(vbLf & "=====" & vbLf, fc))
            Assert.Equal("", String.Join(vbLf, msgs) & vbLf & String.Join(vbLf, shown) & vbLf & Kyj(env) & vbLf & KyjKo(env) & vbLf & KyjHiyo(env))
        End Using
    End Sub

End Class
