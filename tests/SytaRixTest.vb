Imports System.IO
Imports System.Text
Imports C1.Win.C1FlexGrid

''' <summary>
''' 026 SytaRix 実績記録票作成 (FormJisseki, opened by the claims menu's 実績記録票 button): lists
''' recipient, service type and month with service records, writes the J61 CSV (J611 records) into
''' CsvPath\office\, stamps JskCSVMadeTime on the service rows and registers the file (T201); its
''' preview writes the print files and starts 032 ZalroFen.
''' </summary>
Public Class SytaRixTest

    Private Const JgyNo As String = ClaimsKit.JgyNo

    ''' <summary>
    ''' Two recipients of April 2024: 山田 (0000000011) 居宅介護 on the 3rd 9:00-10:30 (身体) and
    ''' the 10th 14:00-15:00 (家事, helper 鈴木); 佐藤 (0000000012) 生活介護 on the 1st and 2nd
    ''' 10:00-16:00, with pick-up and drop-off on the 1st.
    ''' </summary>
    Private Shared Sub Seed(ByVal env As TestEnv)
        ClaimsKit.Office(env)
        ClaimsKit.Recipient(env, 1, "0000000011", "山田", "太郎", "ﾔﾏﾀﾞ", "ﾀﾛｳ", 0, "")
        ClaimsKit.Recipient(env, 2, "0000000012", "佐藤", "花子", "ｻﾄｳ", "ﾊﾅｺ", 1, "")
        ClaimsKit.Sql(env,
            "INSERT INTO T011_Shicyouson (ShicyousonCD, FukushiCD, SMeiKanji) VALUES ('131016', '0', '千代田区');" &
            "DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou) VALUES ('11', '居宅介護', '居宅'), ('12', '重度訪問介護', '重訪'), ('22', '生活介護', '生活');" &
            "INSERT INTO T003_JgySvc (JgySvcKanriID, FromDay, ToDay, JgyNo, SvcSyuruiCD) VALUES (1, 20000101, 99999999, '" & JgyNo & "', '11'), (2, 20000101, 99999999, '" & JgyNo & "', '22'), (3, 20000101, 99999999, '" & JgyNo & "', '12');" &
            "INSERT INTO T006_Helper (HelperID, HelperNo, SeiKanji, NaKanji) VALUES (1, 'H001', '鈴木', '一郎');" &
            "INSERT INTO T031_OyaSvc (OyaSvcID, ShikyuuKanriID, JgySvcKanriID, [Month], JgyNo, SvcSyuruiCD, SvcDay, SvcNx1ACD, HlpType, Ninzuu, FutariFlg, JoukouKaijo, IdouKaigo, JisshiJikan, Idou, KhTanisuu_Nd) VALUES " &
            "(1, 1, 1, 202404, '" & JgyNo & "', '11', 20240403, '1', 0, 1, 0, 0, 0, 1.5, 0, 0)," &
            "(2, 1, 1, 202404, '" & JgyNo & "', '11', 20240410, '2', 0, 1, 0, 0, 0, 1.0, 0, 0);" &
            "INSERT INTO T032_KoSvc (OyaSvcID, RecordKbn, ShikyuuKanriID, [Month], JgyNo, SvcDay, SvcSyuruiCD, JisshiJikan) VALUES " &
            "(1, 0, 1, 202404, '" & JgyNo & "', 20240403, '11', 1.5), (2, 0, 1, 202404, '" & JgyNo & "', 20240410, '11', 1.0);" &
            "INSERT INTO T036_OyaSvcHojo (OyaSvcHojoID, OyaSvcID, ShikyuuKanriID, SvcDay, FutariFlg, RcdType, StartTime, EndTime, HelperID, Ninzuu, Bikou) VALUES " &
            "(1, 1, 1, 20240403, 0, 0, '1899-12-30 09:00:00', '1899-12-30 10:30:00', 1, 1, '')," &
            "(2, 2, 1, 20240410, 0, 0, '1899-12-30 14:00:00', '1899-12-30 15:00:00', 1, 1, '買物');" &
            "INSERT INTO T111_NckOyaSvc (NckOyaSvcID, ShikyuuKanriID, JgySvcKanriID, [Month], JgyNo, SvcSyuruiCD, SvcDay, FromTime, ToTime, Jikansu, KhnSvcCD, SougeiIn, SougeiOut, Bikou, SvcStyle, ShisetsuGai) VALUES " &
            "(1, 2, 2, 202404, '" & JgyNo & "', '22', 20240401, '1899-12-30 10:00:00', '1899-12-30 16:00:00', 6, '221111', '226010', '226010', '', 0, 0)," &
            "(2, 2, 2, 202404, '" & JgyNo & "', '22', 20240402, '1899-12-30 10:00:00', '1899-12-30 16:00:00', 6, '221111', NULL, NULL, '通所', 0, 0);")
    End Sub

    Private Shared Sub SetMonths(ByVal f As Form, ByVal svcMonth As Date, ByVal receipt As Date)
        CType(ClaimsKit.Ctl(f, "GcDateRecept"), GrapeCity.Win.Editors.GcDate).Value = receipt
        CType(ClaimsKit.Ctl(f, "GcDateSvcFrom"), GrapeCity.Win.Editors.GcDate).Value = svcMonth
        CType(ClaimsKit.Ctl(f, "GcDateSvcTo"), GrapeCity.Win.Editors.GcDate).Value = svcMonth
    End Sub

    Private Shared Function Grid(ByVal f As Form) As C1FlexGrid
        Return CType(ClaimsKit.Ctl(f, "FGridList"), C1FlexGrid)
    End Function

    ''' <summary>The CSV's records split into fields (quotes dropped), lines after the header.</summary>
    Private Shared Function Records(ByVal file As String) As List(Of String())
        Return IO.File.ReadAllLines(file, Encoding.Default).Select(Function(l) l.Replace("""", "").Split(","c)).ToList()
    End Function

    <Fact>
    Public Sub CsvHoldsTheRecordsOfBothServiceTypesAndStampsTheRows()
        Using env As New TestEnv
            Seed(env)
            Dim listed As New List(Of String)
            Dim title As String = ""
            Dim madeShown As String = ""
            Dim msgs = ClaimsKit.OnScreen("ButtonJisseki", "FormJisseki",
                Sub(f, drv)
                    SetMonths(f, #4/1/2024#, #5/1/2024#)
                    YJKit.Click(f, "ButtonShow")
                    Dim g As C1FlexGrid = Grid(f)
                    For i As Integer = 1 To g.Rows.Count - 1
                        listed.Add(CStr(g(i, 4)) & "|" & CStr(g(i, 5)) & "|" & CStr(g(i, 9)) & "|" & CStr(g(i, 2)) & "|" & CStr(g(i, 10)))
                    Next
                    title = ClaimsKit.Ctl(f, "GcTextCSVTitle").Text
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonCSV")
                    ' The list comes again with the time of the CSV.
                    madeShown = CStr(Grid(f)(1, 10))
                End Sub)
            Assert.Equal({"0000000012|佐藤　花子|22:生活|2024年04月|", "0000000011|山田　太郎|11:居宅|2024年04月|"}, listed.ToArray())
            Assert.Equal("J2405_00", title)
            Assert.Contains("伝送用ファイルの作成が完了しました。", msgs)
            Assert.NotEqual("", madeShown)

            Dim csv As String = Path.Combine(env.Root, "CSV", JgyNo, "J2405_00.csv")
            Assert.True(File.Exists(csv))
            Dim recs = Records(csv)
            ' Header: 6 records, kind J61, the office, the receipt month; trailer: 8 lines.
            Assert.Equal(8, recs.Count)
            Assert.Equal({"1", "1", "0", "6", "J61", "0", JgyNo, "0", "1", "202405", ""}, recs(0))
            Assert.Equal({"3", "8"}, recs(7))
            ' 佐藤 (様式0701): the basic record, then a line per day with times and hours, and
            ' pick-up and drop-off on the 1st; totals of hours (12), transport (2) and days (2).
            Dim k1 As String() = recs(1)
            Assert.Equal({"2", "2", "J611", "01", "202404", "131016", JgyNo, "0000000012", "0701"}, k1.Take(9).ToArray())
            Assert.Equal("01200", k1(20))
            Assert.Equal("2", k1(35))
            Assert.Equal("2", k1(38))
            Assert.Equal({"3", "02", "01", "1000", "1600", "0600", "1", "1"}, {recs(2)(1), recs(2)(3), recs(2)(10), recs(2)(15), recs(2)(16), recs(2)(17), recs(2)(22), recs(2)(23)})
            Assert.Equal({"4", "02", "02", "1000", "1600", "0600", "", "", "通所"}, {recs(3)(1), recs(3)(3), recs(3)(10), recs(3)(15), recs(3)(16), recs(3)(17), recs(3)(22), recs(3)(23), recs(3)(36)})
            ' 山田 (様式0101): days 3 and 10 with their service codes (身体 111000, 家事 112000),
            ' times and hours rounded to half hours; the basic record's totals per row of the form.
            Dim k2 As String() = recs(4)
            Assert.Equal({"2", "5", "J611", "01", "202404", "131016", JgyNo, "0000000011", "0101"}, k2.Take(9).ToArray())
            Assert.Equal({"03", "111000", "0900", "1030", "0150"}, {recs(5)(10), recs(5)(12), recs(5)(15), recs(5)(16), recs(5)(17)})
            Assert.Equal({"10", "112000", "1400", "1500", "0100", "買物"}, {recs(6)(10), recs(6)(12), recs(6)(15), recs(6)(16), recs(6)(17), recs(6)(36)})
            Assert.Equal("00150", k2(20))
            Assert.Equal("00100", k2(27))

            ' The rows the CSV was made of carry its time, and the file is registered (all cities: 000000).
            Assert.Equal("2", ClaimsKit.Sql(env, "SELECT COUNT(*) FROM T031_OyaSvc WHERE JskCSVMadeTime IS NOT NULL;"))
            Assert.Equal("2", ClaimsKit.Sql(env, "SELECT COUNT(*) FROM T111_NckOyaSvc WHERE JskCSVMadeTime IS NOT NULL;"))
            Assert.Equal("J|J2405_00|202404|000000", ClaimsKit.Sql(env, "SELECT FileType || '|' || CSVTitle || '|' || [Month] || '|' || ShicyousonCD FROM T201_CSVInfo;"))
        End Using
    End Sub

    <Fact>
    Public Sub PreviewWritesThePrintFilesAndZalroFenShowsBothRecipients()
        Using env As New TestEnv
            Seed(env)
            ' The program is not where ExePath points: the start is refused, and the program then
            ' runs from its Sub Main here, as ProcessStart would start it.
            Dim exe As String = env.Folder("Exe")
            Directory.CreateDirectory(exe)
            YJKit.Reg("ExePath", exe)
            Dim prtInfo As String = env.Folder("Temp") & "YJPrtInfo.txt"
            Dim offBeforeFiles As Boolean = False, onAfter As Boolean = False
            Dim msgs = ClaimsKit.OnScreen("ButtonJisseki", "FormJisseki",
                Sub(f, drv)
                    SetMonths(f, #4/1/2024#, #5/1/2024#)
                    YJKit.Click(f, "ButtonShow")
                    CType(ClaimsKit.Ctl(f, "RadioJisseki"), RadioButton).Checked = True
                    CType(ClaimsKit.Ctl(f, "CheckHelper"), CheckBox).Checked = True
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ' The screen is off from the click on, before the print files are written, so a
                    ' second click cannot start another run; it is on again afterwards.
                    AddHandler f.EnabledChanged, Sub() offBeforeFiles = offBeforeFiles OrElse (Not f.Enabled AndAlso Not File.Exists(prtInfo))
                    ClaimsKit.Press(f, "TButtonPreview")
                    onAfter = f.Enabled
                End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("起動エラー"))
            Assert.True(offBeforeFiles)
            Assert.True(onAfter)
            Dim temp As String = env.Folder("Temp")
            Dim info() As String = File.ReadAllLines(temp & "YJPrtInfo.txt", Encoding.Default)
            Assert.Equal({"True", "False,1,True", "True,True"}, info.Skip(1).ToArray())
            ' The record numbers of the two basic records.
            Assert.Equal({"2", "5"}, File.ReadAllLines(temp & "YJJkySel.txt", Encoding.Default))
            ' The helper's name joins the remark.
            Assert.Contains(Records(info(0)), Function(r) r(3) = "02" AndAlso r(36) = "買物／鈴木　一郎")
            ' Nothing was stamped: only the CSV button does that.
            Assert.Equal("0", ClaimsKit.Sql(env, "SELECT COUNT(*) FROM T031_OyaSvc WHERE JskCSVMadeTime IS NOT NULL;"))

            Dim pages = ZalroFenKit.PreviewPages(Nothing)
            Assert.Equal(2, pages.Count)
            Assert.Equal({"佐藤　花子"}, ZalroFenKit.Of(pages(0), "fldJkyMei").ToArray())
            Assert.Equal({"1", "2"}, ZalroFenKit.Of(pages(0), "fldDay").Select(Function(d) d.Trim()).ToArray())
            Assert.Equal({"10:00", "10:00"}, ZalroFenKit.Of(pages(0), "fldJFrom").ToArray())
            Assert.Equal({"山田　太郎"}, ZalroFenKit.Of(pages(1), "fldJkyMei").ToArray())
            Assert.Equal({"3", "10"}, ZalroFenKit.Of(pages(1), "fldDay").Select(Function(d) d.Trim()).ToArray())
            Assert.Equal({" 9:00", "14:00"}, ZalroFenKit.Of(pages(1), "fldJFrom").ToArray())
            Assert.Equal({"身体", "家事"}, ZalroFenKit.Of(pages(1), "fldSrvMei").ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub HeavyVisitsBeforeApril2009AddTheMovementSheet()
        Using env As New TestEnv
            Seed(env)
            ClaimsKit.Sql(env,
                "INSERT INTO T031_OyaSvc (OyaSvcID, ShikyuuKanriID, JgySvcKanriID, [Month], JgyNo, SvcSyuruiCD, SvcDay, SvcNx1ACD, HlpType, Ninzuu, FutariFlg, JoukouKaijo, IdouKaigo, JisshiJikan, Idou, KhTanisuu_Nd) VALUES " &
                "(5, 1, 3, 200903, '" & JgyNo & "', '12', 20090305, '1', 0, 1, 0, 0, 1, 3.2, 1.5, 0)," &
                "(6, 1, 3, 200903, '" & JgyNo & "', '12', 20090306, '1', 0, 1, 0, 0, 0, 2.0, 0, 0);" &
                "INSERT INTO T032_KoSvc (OyaSvcID, RecordKbn, ShikyuuKanriID, [Month], JgyNo, SvcDay, SvcSyuruiCD, JisshiJikan) VALUES " &
                "(5, 0, 1, 200903, '" & JgyNo & "', 20090305, '12', 3.2), (6, 0, 1, 200903, '" & JgyNo & "', 20090306, '12', 2.0);" &
                "INSERT INTO T036_OyaSvcHojo (OyaSvcHojoID, OyaSvcID, ShikyuuKanriID, SvcDay, FutariFlg, RcdType, StartTime, EndTime, HelperID, Ninzuu, Bikou) VALUES " &
                "(5, 5, 1, 20090305, 0, 0, '1899-12-30 08:00:00', '1899-12-30 11:12:00', 1, 1, '')," &
                "(6, 6, 1, 20090306, 0, 0, '1899-12-30 13:00:00', '1899-12-30 15:00:00', 1, 1, '');")
            Dim msgs = ClaimsKit.OnScreen("ButtonJisseki", "FormJisseki",
                Sub(f, drv)
                    SetMonths(f, #3/1/2009#, #4/1/2009#)
                    YJKit.Click(f, "ButtonShow")
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonCSV")
                End Sub)
            Assert.Contains("伝送用ファイルの作成が完了しました。", msgs)
            Dim recs = Records(Path.Combine(env.Root, "CSV", JgyNo, "J0904_00.csv"))
            Dim kihon = recs.Where(Function(r) r.Length > 8 AndAlso r(3) = "01").ToList()
            ' 様式0301 of both days, then 0302 holding the day with movement only.
            Assert.Equal({"0301", "0302"}, kihon.Select(Function(r) r(8)).ToArray())
            Dim rows0301 = recs.Where(Function(r) r.Length > 8 AndAlso r(3) = "02" AndAlso r(8) = "0301").ToList()
            Dim rows0302 = recs.Where(Function(r) r.Length > 8 AndAlso r(3) = "02" AndAlso r(8) = "0302").ToList()
            ' Hours rounded up to whole hours before April 2009; movement a count of hours.
            Assert.Equal({"05|0400|02", "06|0200|"}, rows0301.Select(Function(r) r(10) & "|" & r(17) & "|" & r(19)).ToArray())
            Assert.Equal({"05|0400|02"}, rows0302.Select(Function(r) r(10) & "|" & r(17) & "|" & r(19)).ToArray())
            ' Record numbers run on through the added sheet.
            Assert.Equal(Enumerable.Range(1, recs.Count).Select(Function(i) i.ToString()).ToArray(), recs.Select(Function(r) r(1)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub ResidentialRecordsCarryStateAndSupplementaryBenefit()
        Using env As New TestEnv
            Seed(env)
            ' 施設入所支援 (32, T101) of 山田 in April 2024: the 5th and, in hospital, the 6th;
            ' supplementary benefit of 25,000 yen a month, breakfast on the 5th.
            ClaimsKit.Sql(env,
                "INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou) VALUES ('32', '施設入所支援', '入所');" &
                "INSERT INTO T003_JgySvc (JgySvcKanriID, FromDay, ToDay, JgyNo, SvcSyuruiCD) VALUES (4, 20000101, 99999999, '" & JgyNo & "', '32');" &
                "INSERT INTO T040_HskKyfGaku (ShikyuuKanriID, FromDay, ToDay, HskKyfGak) VALUES (1, 20000101, 99999999, 25000);" &
                "INSERT INTO T101_KyjOyaSvc (KyjOyaSvcID, ShikyuuKanriID, JgySvcKanriID, [Month], JgyNo, SvcSyuruiCD, SvcDay, KhnSvcCD, Joukyou, HkfSyhBrf, Bikou) VALUES " &
                "(1, 1, 4, 202404, '" & JgyNo & "', '32', 20240405, '321111', 0, 1, '')," &
                "(2, 1, 4, 202404, '" & JgyNo & "', '32', 20240406, '321111', 2, NULL, '入院');" &
                "DELETE FROM T031_OyaSvc; DELETE FROM T111_NckOyaSvc;")
            Dim exe As String = env.Folder("Exe")
            Directory.CreateDirectory(exe)
            YJKit.Reg("ExePath", exe)
            Dim shown As String = ""
            Dim msgs = ClaimsKit.OnScreen("ButtonJisseki", "FormJisseki",
                Sub(f, drv)
                    SetMonths(f, #4/1/2024#, #5/1/2024#)
                    YJKit.Click(f, "ButtonShow")
                    shown = CStr(Grid(f)(1, 9)) & "|" & CStr(Grid(f)(1, 12))
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonCSV")
                    ' The list comes again after the CSV, nothing ticked.
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonPreview")
                End Sub)
            Assert.Equal("32:入所|25000", shown)
            Dim recs = Records(Path.Combine(env.Root, "CSV", JgyNo, "J2405_00.csv"))
            Assert.Equal(5, recs.Count)
            ' 様式0901, benefit present (2) with its amount; two days counted, one breakfast.
            Assert.Equal({"0901", "2", "25000"}, {recs(1)(8), recs(1)(9), recs(1)(10)})
            Assert.Equal({"2", "1"}, {recs(1)(38), recs(1)(58)})
            Assert.Equal({"05||1", "06|2|"}, {recs(2)(10) & "|" & recs(2)(37) & "|" & recs(2)(48), recs(3)(10) & "|" & recs(3)(37) & "|" & recs(3)(48)})
            Assert.Equal("2", ClaimsKit.Sql(env, "SELECT COUNT(*) FROM T101_KyjOyaSvc WHERE JskCSVMadeTime IS NOT NULL;"))

            ' The calendar form: the state on the 6th's row, the benefit in the header.
            Dim pages = ZalroFenKit.PreviewPages(Nothing)
            Assert.Equal(1, pages.Count)
            Dim p = pages(0)
            Assert.Equal(31, ZalroFenKit.Of(p, "fldDay").Count)
            Assert.Equal({"入院"}, ZalroFenKit.Of(p, "fldSrvJyokyo").ToArray())
            Assert.Equal({"有"}, ZalroFenKit.Of(p, "fldHkfUmu").ToArray())
            Assert.Equal({"25,000"}, ZalroFenKit.Of(p, "fldHkfDayTnk").ToArray())
            Assert.Equal({"1"}, ZalroFenKit.Of(p, "fldSyhBrf").ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub NothingTickedOrNoRecordsIsRefused()
        Using env As New TestEnv
            Seed(env)
            Dim shownRows As Integer = -1
            Dim msgs = ClaimsKit.OnScreen("ButtonJisseki", "FormJisseki",
                Sub(f, drv)
                    SetMonths(f, #4/1/2024#, #5/1/2024#)
                    YJKit.Click(f, "ButtonShow")
                    ClaimsKit.Press(f, "TButtonCSV")
                    ' A month without records lists nothing and leaves the buttons off.
                    SetMonths(f, #6/1/2024#, #6/1/2024#)
                    YJKit.Click(f, "ButtonShow")
                    shownRows = Grid(f).Rows.Count - 1
                End Sub)
            Assert.Equal({"出力する受給者を選択してください。", "対象となる受給者がいません。"}, msgs.ToArray())
            Assert.Equal(0, shownRows)
            Assert.False(Directory.Exists(Path.Combine(env.Root, "CSV", JgyNo)) AndAlso Directory.GetFiles(Path.Combine(env.Root, "CSV", JgyNo)).Length > 0)
            Assert.Equal("0", ClaimsKit.Sql(env, "SELECT COUNT(*) FROM T201_CSVInfo;"))
        End Using
    End Sub

End Class
