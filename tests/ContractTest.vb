Imports System.IO
Imports System.Reflection
Imports System.Text
Imports C1.Win.C1FlexGrid

''' <summary>
''' 019 ContractReport 契約報告書作成 (FormKeiyaku, opened from the claims menu 013) and the program
''' it starts, 010 YJkykr01 (契約内容報告書, AReportK26 over WK401_KYM). Each test makes an office, two
''' cities, recipients with contracts (T026), the service master (M902) and service records (T032).
''' </summary>
Public Class ContractTest

    ''' <summary>
    ''' This code is used both to seed the city master and to check the code label shown after the
    ''' city is chosen.
    ''' </summary>
    Private Const City As String = "131016"

    ''' <summary>
    ''' In 千代田区: 青木 starts 居宅介護/家事援助 on 2026/11/01 (no end); 井上 had 生活介護 from
    ''' 2026/04/01 to 2026/11/30 (ended, two days used in November). In 中央区: 上田, not listed.
    ''' </summary>
    Private Shared Sub MakeContracts(ByVal env As TestEnv)
        ' The office seeded here supplies ClaimsKit.JgyNo and JgyMei, which the list label and the
        ' report's office field are checked against.
        ClaimsKit.Office(env)
        ClaimsKit.Sql(env,
            "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji, PostCD, Address) VALUES ('" & City & "', '0', '千代田区', '1008111', '東京都千代田区九段南１－２－１');" &
            "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji, PostCD, Address) VALUES ('131024', '0', '中央区', '1048404', '東京都中央区築地１－１－１');")
        ' The seventh argument is 0 here and 1 for the second recipient. It shows up as the M and
        ' W endings of the row styles (StartM, StartW/EndW).
        ClaimsKit.Recipient(env, 1, "0000000001", "青木", "一郎", "ｱｵｷ", "ｲﾁﾛｳ", 0, "")
        ClaimsKit.Recipient(env, 2, "0000000002", "井上", "花子", "ｲﾉｳｴ", "ﾊﾅｺ", 1, "")
        ' Only this recipient is given 131024 (中央区). Its contract therefore never appears in the
        ' 千代田区 lists and does not reach the report.
        ClaimsKit.Recipient(env, 3, "0000000003", "上田", "三郎", "ｳｴﾀﾞ", "ｻﾌﾞﾛｳ", 0, "", "131024")
        ' Contract 1 is open-ended (ToDay 99999999). Contract 2 ends on 20261130 with
        ' SyuuryouRiyuu 4, and its YobiranFlg 1 later adds '*' to its number. Contract 3 belongs
        ' to the 中央区 recipient. Contract 2 has two service records in November (1105 and 1120) and
        ' one in October (1020). Only the two November days are counted, so TeikyouRyou becomes 2.
        ClaimsKit.Sql(env,
            "INSERT INTO T026_Keiyaku (KeiyakuID, ShikyuuKanriID, JkyID, JgyNo, SvcSyuruiCD, SvcNx1CD, JgyKinyuuranNo, YobiranFlg, KeiyakuRyou, FromDay, ToDay, KeiyakuRiyuu, SyuuryouRiyuu) VALUES " &
            "(1, 1, 1, '" & ClaimsKit.JgyNo & "', '11', '12', 1, 0, 20, 20261101, 99999999, 1, 0)," &
            "(2, 2, 2, '" & ClaimsKit.JgyNo & "', '22', '10', 2, 1, 22, 20260401, 20261130, 1, 4)," &
            "(3, 3, 3, '" & ClaimsKit.JgyNo & "', '22', '10', 1, 0, 22, 20261001, 99999999, 1, 0);" &
            "INSERT INTO T032_KoSvc (RecordKbn, ShikyuuKanriID, JgyNo, SvcDay, SvcSyuruiCD, SvcNx1ACD, Suuryou, JisshiJikan) VALUES " &
            "(0, 2, '" & ClaimsKit.JgyNo & "', 20261105, '22', '1', 1, 1), (0, 2, '" & ClaimsKit.JgyNo & "', 20261120, '22', '1', 1, 1)," &
            "(0, 2, '" & ClaimsKit.JgyNo & "', 20261020, '22', '1', 1, 1);")
        ' The fifth value is stored in the work table as ShikyuTani. With value 1 the report
        ' prints 時間 ("20 時間"), and with value 2 it prints 日 ("22 日").
        YJKit.Sql(env, "YJSvcCD",
            "INSERT INTO M902_ShikyuCDList VALUES ('11', '居宅介護', '12', '家事援助', 1, 20000101, 99999999);" &
            "INSERT INTO M902_ShikyuCDList VALUES ('22', '生活介護', '10', '生活介護', 2, 20000101, 99999999);")
    End Sub

    Private Shared Function Grid(ByVal f As Form) As C1FlexGrid
        Return CType(ClaimsKit.Ctl(f, "FGridList"), C1FlexGrid)
    End Function

    ''' <summary>Chooses the city of this name and presses 表示.</summary>
    Private Shared Sub ShowList(ByVal f As Form, Optional ByVal cityName As String = "千代田区")
        Dim combo As ComboBox = CType(ClaimsKit.Ctl(f, "ComboCityMei"), ComboBox)
        ' The city is found by its display text. A name that is not in the combo gives -1, which
        ' leaves no city selected.
        combo.SelectedIndex = combo.Items.IndexOf(cityName)
        YJKit.Click(f, "ButtonShow")
    End Sub

    Private Shared Function ListRows(ByVal f As Form) As List(Of String)
        Dim g As C1FlexGrid = Grid(f)
        Dim list As New List(Of String)
        ' The loop starts at 1 to skip the header row. An empty list yields an empty result.
        For r As Integer = 1 To g.Rows.Count - 1
            ' The picked columns are code, name, the two service names, date, reason, report date
            ' and unit. The row style name is appended last; it tells start from end and the
            ' recipient's sex. Empty cells become empty fields.
            list.Add(String.Join("|", {g(r, 2), g(r, 3), g(r, 5), g(r, 6), g(r, 7), g(r, 8), g(r, 9), g(r, 13), g.Rows(r).Style.Name}))
        Next
        Return list
    End Function

    <Fact>
    Public Sub ListShowsTheStartsAndEndsOfTheCity()
        Using env As New TestEnv
            MakeContracts(env)
            Dim rows As New List(Of String)
            Dim msgs = ClaimsKit.OnScreen("ButtonKeiyaku", "FormKeiyaku",
                Sub(f, drv)
                    Assert.Equal(ClaimsKit.JgyNo, ClaimsKit.Ctl(f, "LabelJigyoCD").Text)
                    ShowList(f)
                    Assert.Equal(City, ClaimsKit.Ctl(f, "LabelCityCD").Text)
                    rows.AddRange(ListRows(f))
                End Sub)
            Assert.Empty(msgs)
            ' Start rows (reason 1) and the end row (reason 4); the style tells start/end and sex.
            Assert.Equal({
                "0000000001|青木　一郎|居宅介護|家事援助|2026/11/01|1||1|StartM",
                "0000000002|井上　花子|生活介護|生活介護|2026/04/01|1||2|StartW",
                "0000000002|井上　花子|生活介護|生活介護|2026/11/30|4||2|EndW"}, rows)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewStampsTheContractsAndReportsEachRecipient()
        Using env As New TestEnv
            MakeContracts(env)
            ClaimsKit.Flush()
            Dim proc As Process = Nothing
            Dim after As Integer = -1
            Dim msgs = ClaimsKit.OnScreen("ButtonKeiyaku", "FormKeiyaku",
                Sub(f, drv)
                    ShowList(f)
                    ' The report date goes into YJPrtInfo.txt as 20261214 and onto each page
                    ' ending in 12月14日.
                    CType(ClaimsKit.Ctl(f, "GcDateHoukokuBi"), GrapeCity.Win.Editors.GcDate).Value = New DateTime(2026, 12, 14)
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonPreview")
                    ' The started process is kept in the private field hPrintProc and is read here
                    ' by reflection. EndReport is given that process before the list is counted
                    ' again.
                    proc = CType(f.GetType().GetField("hPrintProc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Process)
                    ClaimsKit.EndReport(proc)
                    ' The list shows the unreported rows only: none are left.
                    after = Grid(f).Rows.Count - 1
                End Sub)
            Assert.Empty(msgs)
            ' Zero rows are left because all three listed rows were stamped as reported by the
            ' preview.
            Assert.Equal(0, after)
            Assert.NotNull(proc)
            Assert.EndsWith("YJkykr01.exe", proc.StartInfo.FileName)

            ' The stamps: the start time of both contracts, the end time of the ended one.
            Assert.Equal("1|1|0" & vbLf & "2|1|1" & vbLf & "3|0|0",
                         ClaimsKit.Sql(env, "SELECT KeiyakuID || '|' || (KaishiCSVTime IS NOT NULL) || '|' || (SyuuryouCSVTime IS NOT NULL) FROM T026_Keiyaku ORDER BY KeiyakuID;"))
            ' KaishiCSVTime is stored as text that starts with the date. Replacing '/' with '-'
            ' lets either separator be compared against today in yyyy-MM-dd form.
            Assert.StartsWith(Now.ToString("yyyy-MM-dd"), ClaimsKit.Sql(env, "SELECT KaishiCSVTime FROM T026_Keiyaku WHERE KeiyakuID = 1;").Replace("/", "-"))
            ' The work table: 2 days of 生活介護 given in November before the end.
            Assert.Equal("1|0000000001|青木　一郎|1|0|11|12|20261101|1|20|1|0" & vbLf &
                         "2|0000000002|井上　花子|2|1|22|10|20260401|1|22|2|0" & vbLf &
                         "2|0000000002|井上　花子|2|1|22|10|20261130|4|22|2|2",
                         ClaimsKit.Sql(env, "SELECT ShikyuuKanriID || '|' || JkyNo || '|' || JkyMei || '|' || JgyKinyuuranNo || '|' || YobiranFlg || '|' || SvcSyuruiCD || '|' || SvcNx1CD || '|' || KeiyakuBi || '|' || Riyuu || '|' || KeiyakuRyou || '|' || ShikyuTani || '|' || TeikyouRyou FROM WK401_KYM ORDER BY ShikyuuKanriID, KeiyakuBi;"))
            ' The lines are: a flag, the report date, the city name with 長 appended, the city's
            ' postcode and its address.
            Assert.Equal({"True", "20261214", "千代田区長", "1008111", "東京都千代田区九段南１－２－１"},
                         File.ReadAllLines(env.Folder("Temp") & "YJPrtInfo.txt", Encoding.Default))

            ' The program from its start: one page per recipient.
            Dim doc As DataDynamics.ActiveReports.Document.Document = ClaimsKit.RunReport("YJkykr01", "YJkykr01.ModuleYJkykr01")
            Assert.Equal("契約内容報告書", doc.Name)
            Assert.Equal(2, doc.Pages.Count)
            Dim p1 = doc.Pages(0), p2 = doc.Pages(1)
            For Each pg In {p1, p2}
                Assert.Equal("千代田区長", ClaimsKit.Named(pg, "fldSCCyouMei"))
                ' The stored postcode 1008111 is printed in the 3-4 form, 100-8111.
                Assert.Equal("100-8111", ClaimsKit.Named(pg, "fldPostCD"))
                Assert.Equal("東京都千代田区九段南１－２－１", ClaimsKit.Named(pg, "fldAddress"))
                ' The office field is the office name, then an empty line, then the name the
                ' Office seed gives.
                Assert.Equal(ClaimsKit.JgyMei & vbCrLf & vbCrLf & "山田太郎", ClaimsKit.Named(pg, "fldJgyMei"))
                Assert.EndsWith("12月14日", ClaimsKit.Named(pg, "fldPrintDay"))
            Next
            ' 青木: one start row, no end row.
            Assert.Equal("青木　一郎", ClaimsKit.Named(p1, "fldJkyMei"))
            ' The number is JgyKinyuuranNo 1 with no '*', because YobiranFlg is 0. Row 02 and the
            ' end table stay empty because this contract has only a start.
            Assert.Equal("1", ClaimsKit.Named(p1, "fldFNo_01"))
            Assert.Equal("居宅介護" & vbCrLf & "家事援助", ClaimsKit.Named(p1, "fldFSvcMei_01"))
            Assert.Equal("20 時間", ClaimsKit.Named(p1, "fldFKeiyakuRyou_01"))
            Assert.EndsWith("11月1日", ClaimsKit.Named(p1, "fldFFromDay_01"))
            Assert.Equal("", ClaimsKit.Named(p1, "fldFNo_02"))
            Assert.Equal("", ClaimsKit.Named(p1, "fldTNo_01"))
            ' 井上: the start row (予備欄 marked *) and the end row with the days given.
            Assert.Equal("井上　花子", ClaimsKit.Named(p2, "fldJkyMei"))
            ' JgyKinyuuranNo 2 with YobiranFlg 1 is printed as "*2", both in the start table and
            ' in the end table.
            Assert.Equal("*2", ClaimsKit.Named(p2, "fldFNo_01"))
            Assert.Equal("生活介護", ClaimsKit.Named(p2, "fldFSvcMei_01"))
            Assert.Equal("22 日", ClaimsKit.Named(p2, "fldFKeiyakuRyou_01"))
            Assert.Equal("*2", ClaimsKit.Named(p2, "fldTNo_01"))
            Assert.EndsWith("11月30日", ClaimsKit.Named(p2, "fldTToDay_01"))
            ' Only the two November service days count; the October record is left out.
            Assert.Equal("2 日", ClaimsKit.Named(p2, "fldTKiTeikyouRyou_01"))
        End Using
    End Sub

    <Fact>
    Public Sub PreviewOfAContractWithoutItsServiceMasterStoresNoUnit()
        Using env As New TestEnv
            MakeContracts(env)
            ' 青木's 居宅介護/家事援助 has no master row: the list shows no names and no unit.
            YJKit.Sql(env, "YJSvcCD", "DELETE FROM M902_ShikyuCDList WHERE SvcSyuruiCD = '11';")
            ClaimsKit.Flush()
            Dim proc As Process = Nothing
            Dim msgs = ClaimsKit.OnScreen("ButtonKeiyaku", "FormKeiyaku",
                Sub(f, drv)
                    ShowList(f)
                    ' The two service-name columns and the unit column are empty, and the style is
                    ' still StartM.
                    Assert.Equal("0000000001|青木　一郎|||2026/11/01|1|||StartM", ListRows(f)(0))
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonPreview")
                    proc = CType(f.GetType().GetField("hPrintProc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Process)
                    ClaimsKit.EndReport(proc)
                End Sub)
            Assert.Empty(msgs)
            Assert.NotNull(proc)
            ' ShikyuTani is stored as NULL for recipient 1, which IFNULL turns into ''. Recipient
            ' 2 keeps unit 2 on both its rows.
            Assert.Equal("1|1|" & vbLf & "2|1|2" & vbLf & "2|4|2",
                         ClaimsKit.Sql(env, "SELECT ShikyuuKanriID || '|' || Riyuu || '|' || IFNULL(ShikyuTani, '') FROM WK401_KYM ORDER BY ShikyuuKanriID, KeiyakuBi;"))
            ' The contract is still stamped as reported even though it had no master row.
            Assert.Equal("1", ClaimsKit.Sql(env, "SELECT KaishiCSVTime IS NOT NULL FROM T026_Keiyaku WHERE KeiyakuID = 1;"))
            ' The report prints 青木's row with no service name and no amount.
            Dim doc As DataDynamics.ActiveReports.Document.Document = ClaimsKit.RunReport("YJkykr01", "YJkykr01.ModuleYJkykr01")
            Assert.Equal("1", ClaimsKit.Named(doc.Pages(0), "fldFNo_01"))
            ' The name cell is the two service names joined by CRLF. With both names missing, only
            ' the CRLF is left.
            Assert.Equal(vbCrLf, ClaimsKit.Named(doc.Pages(0), "fldFSvcMei_01"))
            Assert.Equal("", ClaimsKit.Named(doc.Pages(0), "fldFKeiyakuRyou_01"))
        End Using
    End Sub

    <Fact>
    Public Sub AllContractsOfTwoYearsShowTheReportedOnes()
        Using env As New TestEnv
            MakeContracts(env)
            ' Contract 1 is marked as already reported. The default list shows only unreported
            ' rows, so it drops out of that list.
            ClaimsKit.Sql(env, "UPDATE T026_Keiyaku SET KaishiCSVTime = '2026-11-02 10:00:00' WHERE KeiyakuID = 1;")
            Dim unreported As New List(Of String), all As New List(Of String)
            ClaimsKit.OnScreen("ButtonKeiyaku", "FormKeiyaku",
                Sub(f, drv)
                    ShowList(f)
                    unreported.AddRange(ListRows(f))
                    ' The all-contracts choice also shows reported rows, with their report date in
                    ' the seventh field (2026/11/02 here).
                    CType(ClaimsKit.Ctl(f, "RadioAllKeiyaku"), RadioButton).Checked = True
                    ShowList(f)
                    all.AddRange(ListRows(f))
                End Sub)
            ' The two remaining rows are recipient 2's start row and end row.
            Assert.Equal(2, unreported.Count)
            Assert.DoesNotContain(unreported, Function(r) r.StartsWith("0000000001"))
            ' Three rows are listed: the reported start plus recipient 2's two rows. The 中央区
            ' contract is still not listed.
            Assert.Equal(3, all.Count)
            Assert.Equal("0000000001|青木　一郎|居宅介護|家事援助|2026/11/01|1|2026/11/02|1|StartM", all(0))
        End Using
    End Sub

    <Fact>
    Public Sub NothingTickedOrNoContractIsRefused()
        Using env As New TestEnv
            MakeContracts(env)
            Dim msgs = ClaimsKit.OnScreen("ButtonKeiyaku", "FormKeiyaku",
                Sub(f, drv)
                    ShowList(f, "千代田区")
                    ' Nothing is ticked, so the preview is refused with the first message and
                    ' nothing is stamped or written.
                    ClaimsKit.Press(f, "TButtonPreview")
                    ' The contracts are deleted while the screen is still open. Showing the list
                    ' again then finds no recipients and gives the second message.
                    ClaimsKit.Sql(env, "DELETE FROM T026_Keiyaku;")
                    ShowList(f, "千代田区")
                End Sub)
            Assert.Equal({"出力する受給者を選択してください。", "対象となる受給者がいません。"}, msgs)
            Assert.Equal("0", ClaimsKit.Sql(env, "SELECT COUNT(*) FROM T026_Keiyaku WHERE KaishiCSVTime IS NOT NULL;"))
            ' No file was written, because the refused preview stopped before writing
            ' YJPrtInfo.txt.
            Assert.False(File.Exists(env.Folder("Temp") & "YJPrtInfo.txt"))
        End Using
    End Sub

End Class
