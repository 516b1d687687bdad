Imports System.IO
Imports System.Reflection
Imports System.Text

''' <summary>
''' 031 CydeVio 請求書・明細書: the program reads YJPrtInfo.txt (CSV path, preview, 鑑 flag with the
''' claim date and city, 提供分), YJJkySel.txt (record numbers of the chosen records) and the billing
''' CSV (J11/J21/L11 or J31), picks the form of each record's kind and service month, fills it and
''' previews the pages. Here the CSV is made by the test, two recipients a family, and the program
''' runs from its Sub Main in this process, as 022 or 029 start it.
''' </summary>
Public Class CydeVioTest

    ''' <summary>One page a recipient, in CSV order, with the recipient's amounts.</summary>
    <Theory>
    <InlineData("J121", "200909")>
    <InlineData("J121", "201003")>
    <InlineData("J121", "201305")>
    <InlineData("J121", "201405")>
    <InlineData("J131", "200909")>
    <InlineData("J131", "201003")>
    <InlineData("J131", "201305")>
    <InlineData("J131", "201405")>
    <InlineData("J221", "200909")>
    <InlineData("J221", "201003")>
    <InlineData("J221", "201305")>
    <InlineData("J221", "201405")>
    Public Sub MeisaiOfTwoRecipientsGivesAPageEachWithTheirTotals(ByVal kind As String, ByVal month As String)
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            CydeVioKit.WriteInputs(env, CydeVioKit.Csv(kind, month, sel), sel, False)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal("請求書", docName)
            Assert.Equal(2, pages.Count)
            For i As Integer = 0 To 1
                Dim p = pages(i)
                Dim amt As Integer = CydeVioKit.Amounts(i)
                Assert.Equal(CydeVioKit.Names(i), CydeVioKit.Of(p, "fldJkyMei").Single())
                Assert.Equal(CydeVioKit.JkyNos(i), CydeVioKit.Boxes(p, "fldJkyNo_", 10))
                Assert.Equal("ひまわり事業所", CydeVioKit.Of(p, "fldJgyMeiS").Single())
                ' The 日数 row 1: the service kind and the first and last day of the month.
                Assert.Equal(CydeVioKit.SvcType(kind), CydeVioKit.Boxes(p, "fldSvcSybCD1_", 2))
                Assert.Equal("1", CydeVioKit.Boxes(p, "fldDayS1_", 2))
                Assert.Equal("28", CydeVioKit.Boxes(p, "fldDayE1_", 2))
                ' The detail row and the totals of the 集計 block.
                Assert.Equal("生活介護１", CydeVioKit.Of(p, "fldSvcNxMei01").Single())
                Assert.Equal("221111", CydeVioKit.Boxes(p, "fldSvcCD01_", 6))
                Assert.Equal((amt \ 10).ToString, CydeVioKit.Boxes(p, "fldKyfTnsSum_", 6))
                Assert.Equal(amt.ToString, CydeVioKit.Boxes(p, "fldHyoTtlSum_", 6))
                Assert.Equal((amt - amt \ 10).ToString, CydeVioKit.Boxes(p, "fldJctJosRcpSum_", 6))
                ' 様式第三 has no page numbers.
                If kind <> "J131" Then
                    Assert.Equal("1", CydeVioKit.Boxes(p, "fldPageNo_", 2))
                    Assert.Equal("1", CydeVioKit.Boxes(p, "fldPageCnt_", 2))
                End If
            Next
        End Using
    End Sub

    ''' <summary>The cover sheets (鑑) of the chosen city: the amount claimed and each service line.</summary>
    <Theory>
    <InlineData("J111", "200909")>
    <InlineData("J111", "201003")>
    <InlineData("J111", "201305")>
    <InlineData("J111", "201405")>
    <InlineData("J211", "200909")>
    <InlineData("J211", "201003")>
    <InlineData("J211", "201305")>
    <InlineData("J211", "201405")>
    <InlineData("L111", "201305")>
    Public Sub SeikyuOfTwoRecordsGivesAPageEachWithTheAmountClaimed(ByVal kind As String, ByVal month As String)
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            CydeVioKit.WriteInputs(env, CydeVioKit.Csv(kind, month, sel), New List(Of String), False, kagami:=True)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(2, pages.Count)
            For i As Integer = 0 To 1
                Dim p = pages(i)
                Dim amt As Integer = CydeVioKit.Amounts(i)
                Assert.Equal("千代田区長", CydeVioKit.Of(p, "fldSyucyouMei").Single())
                Assert.Equal(CydeVioKit.JgyNo, CydeVioKit.Boxes(p, "fldJgyNo_", 10))
                Assert.Equal("ひまわり事業所", CydeVioKit.Of(p, "fldJgyMei").Single())
                ' The claim date 1st of the month after, era year in full-width figures.
                Assert.Equal(StrConv("1", VbStrConv.Wide), CydeVioKit.Of(p, "fldDay1").Single())
                ' The amount claimed, one full-width figure a box.
                Assert.Equal(StrConv(amt.ToString, VbStrConv.Wide), CydeVioKit.Boxes(p, "fldSeikyuSumH1_", 9))
                If kind = "L111" Then
                    Assert.Equal("地域移行支援", CydeVioKit.Of(p, "fldSvcMeiCs_01").Single())
                    Assert.Equal(amt.ToString("#,##0"), CydeVioKit.Of(p, "fldCsKyfRec_01").Single())
                    Assert.Equal(amt.ToString("#,##0"), CydeVioKit.Of(p, "fldHiyouSumG").Single())
                Else
                    Assert.Equal("居宅介護", CydeVioKit.Of(p, "fldSvcMeiKg_01").Single())
                    Assert.Equal((amt - amt \ 10).ToString("#,##0"), CydeVioKit.Of(p, "fldKigKyfRec_01").Single())
                    Assert.Equal(amt.ToString("#,##0"), CydeVioKit.Of(p, "fldHiyouSumS").Single())
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' A record of a kind the form has no rows for (障害者自立支援: "3" on the cover sheet of 2014-04,
    ''' "06" on the statement) adds no page: one page a recipient, with its totals.
    ''' </summary>
    <Theory>
    <InlineData("J111", 7, "3")>
    <InlineData("J121", 3, "06")>
    Public Sub ARecordOfAKindWithoutRowsAddsNoPage(ByVal kind As String, ByVal field As Integer, ByVal value As String)
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            Dim lines = CydeVioKit.Csv(kind, "201405", sel)
            ' After each recipient's "02" line, a copy of it made a record of that kind.
            For i As Integer = lines.Count - 1 To 0 Step -1
                Dim items() As String = lines(i).Split(","c)
                If items(3) = """02""" Then
                    items(field) = """" & value & """"
                    lines.Insert(i + 1, String.Join(",", items))
                End If
            Next
            Dim kagami As Boolean = kind = "J111"
            CydeVioKit.WriteInputs(env, lines, If(kagami, New List(Of String), sel), False, kagami:=kagami)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(2, pages.Count)
            For i As Integer = 0 To 1
                Dim amt As Integer = CydeVioKit.Amounts(i)
                If kagami Then
                    ' The 障害者 record has the prefecture's governor addressed.
                    Assert.Equal("東京都知事", CydeVioKit.Of(pages(i), "fldSyucyouMei").Single())
                    Assert.Equal(amt.ToString("#,##0"), CydeVioKit.Of(pages(i), "fldHiyouSumS").Single())
                Else
                    Assert.Equal("1", CydeVioKit.Boxes(pages(i), "fldPageCnt_", 2))
                    Assert.Equal(amt.ToString, CydeVioKit.Boxes(pages(i), "fldHyoTtlSum_", 6))
                End If
            Next
        End Using
    End Sub

    ''' <summary>L121 地域相談支援 明細書: a page a recipient, its totals on that page.</summary>
    <Fact>
    Public Sub ChiikiMeisaiGivesOnePageARecipientWithItsTotals()
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            CydeVioKit.WriteInputs(env, CydeVioKit.Csv("L121", "201305", sel), sel, False)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(2, pages.Count)
            For i As Integer = 0 To 1
                Dim p = pages(i)
                Dim amt As Integer = CydeVioKit.Amounts(i)
                Assert.Equal(CydeVioKit.Names(i), CydeVioKit.Of(p, "fldJkyMei").Single())
                Assert.Equal("地域移行支援サービス費", CydeVioKit.Of(p, "fldSvcNxMei01").Single())
                ' The 日数 record has no row on this form and adds no page: the totals print.
                Assert.Equal("1", CydeVioKit.Boxes(p, "fldPageCnt_", 2))
                Assert.Equal((amt \ 10).ToString, CydeVioKit.Boxes(p, "fldKyfTnsSum_", 6))
                Assert.Equal(amt.ToString, CydeVioKit.Boxes(p, "fldHyoTtlSum_", 6))
            Next
        End Using
    End Sub

    ''' <summary>J311 (before 2012-04) and J312: both "02" rows of the chosen office on one page.</summary>
    <Theory>
    <InlineData("J311", "201203")>
    <InlineData("J312", "202404")>
    Public Sub PlanSeikyuListsBothRecipientsOnOnePage(ByVal kind As String, ByVal month As String)
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            CydeVioKit.WriteInputs(env, CydeVioKit.Csv(kind, month, sel), sel, False, kagami:=True)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(1, pages.Count)
            Dim p = pages(0)
            Assert.Contains(CydeVioKit.Names(0), CydeVioKit.Of(p, "fldJkyMei"))
            Assert.Contains(CydeVioKit.Names(1), CydeVioKit.Of(p, "fldJkyMei"))
            Assert.Equal("千代田区長", CydeVioKit.Of(p, "fldSyucyouMei").Single())
            ' Two rows of 13,936 make the subtotal and the amount claimed.
            Assert.Equal("27872", CydeVioKit.Boxes(p, "fldRcpSumF_", 6))
            Assert.Equal("1", CydeVioKit.Boxes(p, "fldPageCnt_", 2))
        End Using
    End Sub

    ''' <summary>
    ''' The service month picks the form: before 2009-10 the first, then 2012-04 and 2014-04. Each
    ''' form is told by the labels only it has (請求先都道府県番号 on the second, １割相当額 from the
    ''' third on, 特別対策費 up to the third).
    ''' </summary>
    <Theory>
    <InlineData("J121", "200909", 1)>
    <InlineData("J121", "200910", 2)>
    <InlineData("J121", "201203", 2)>
    <InlineData("J121", "201204", 3)>
    <InlineData("J121", "201403", 3)>
    <InlineData("J121", "201404", 4)>
    <InlineData("J131", "200909", 1)>
    <InlineData("J131", "200910", 2)>
    <InlineData("J131", "201204", 3)>
    <InlineData("J131", "201404", 4)>
    <InlineData("J221", "200909", 1)>
    <InlineData("J221", "200910", 2)>
    <InlineData("J221", "201204", 3)>
    <InlineData("J221", "201404", 4)>
    Public Sub TheServiceMonthPicksTheFormOfItsTime(ByVal kind As String, ByVal month As String, ByVal version As Integer)
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            Dim lines = CydeVioKit.Csv(kind, month, sel)
            CydeVioKit.WriteInputs(env, lines, {sel(0)}.ToList(), False)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(1, pages.Count)
            Dim texts As List(Of String) = pages(0).Select(Function(kv) kv.Value).ToList()
            Assert.Equal(version = 2, texts.Any(Function(t) t.Contains("請求先都道府県番号")))
            Assert.Equal(version >= 3, texts.Any(Function(t) t.Contains("１割相当額")))
            Assert.Equal(version <= 3, texts.Any(Function(t) t.Contains("特別対策費")))
            ' The 給付率 boxes are filled only on the forms before 2012-04.
            Assert.Equal(If(version <= 2, "90", ""), CydeVioKit.Boxes(pages(0), "fldKyfRtu01_", 3))
        End Using
    End Sub

    ''' <summary>
    ''' 提供分 (様式第八 etc.): the money boxes that belong to the claim stay empty, the cover sheet is
    ''' off whatever line 4 says.
    ''' </summary>
    <Fact>
    Public Sub TeikyoPrintLeavesTheClaimBoxesEmpty()
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            CydeVioKit.WriteInputs(env, CydeVioKit.Csv("J121", "201405", sel), sel, True, kagami:=True)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(2, pages.Count)
            Dim p = pages(0)
            Assert.Equal("", CydeVioKit.Boxes(p, "fldJctJosRcpSum_", 6))
            Assert.Equal("", CydeVioKit.Boxes(p, "fldScyCD_", 6))
            Assert.Equal("1200", CydeVioKit.Boxes(p, "fldKyfTnsSum_", 6))
        End Using
    End Sub

    ''' <summary>
    ''' A record not chosen in YJJkySel.txt is skipped, and so are the cover sheets of another city.
    ''' </summary>
    <Fact>
    Public Sub OnlyChosenRecordsAndTheChosenCityPrint()
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            CydeVioKit.WriteInputs(env, CydeVioKit.Csv("J221", "201405", sel), {sel(1)}.ToList(), False)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(1, pages.Count)
            Assert.Equal(CydeVioKit.Names(1), CydeVioKit.Of(pages(0), "fldJkyMei").Single())
        End Using
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            CydeVioKit.WriteInputs(env, CydeVioKit.Csv("J111", "201405", sel), New List(Of String), False, kagami:=True, city:="999999")
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Empty(pages)
        End Using
    End Sub

    ''' <summary>
    ''' Started without the launcher's name (a bare start) the program stops at its message and reads
    ''' nothing; with it, the same files print. Both run as their own process, as the menu starts it.
    ''' </summary>
    <Fact>
    Public Sub ABareStartIsRefused()
        Using env As New TestEnv
            CydeVioKit.Seed(env)
            Dim sel As New List(Of String)
            CydeVioKit.WriteInputs(env, CydeVioKit.Csv("J121", "201405", sel), sel, False, preview:=False)
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SoftWare\ELVEMEX\YShien2\COMMON", True)
                key.Flush()
            End Using
            Dim temp As String = Path.Combine(env.Root, "Temp")
            Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CydeVio.exe")
            ' A first argument that is not a YJ program's name: the message box waits, nothing prints.
            Using p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ menu") With {.UseShellExecute = False})
                Assert.False(p.WaitForExit(8000), "the program went on without its launcher")
                Assert.Empty(Directory.GetFiles(temp, "*.png"))
                p.Kill()
                p.WaitForExit()
            End Using
            Using p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ YJcsvp00") With {.UseShellExecute = False})
                Assert.True(p.WaitForExit(120000), "CydeVio did not end")
                Assert.Equal(0, p.ExitCode)
            End Using
            ' No printer here: the two pages land in TempPath as PNG files.
            Assert.Equal(2, Directory.GetFiles(temp, "請求書_*.png").Length)
        End Using
    End Sub

End Class

''' <summary>Runs 031 CydeVio in this process and reads its pages; billing CSV records for it.</summary>
Friend NotInheritable Class CydeVioKit

    Public Const JgyNo As String = "1310000011"
    Public Const City As String = "131016"
    Public Shared ReadOnly JkyNos() As String = {"1000000011", "1000000012"}
    Public Shared ReadOnly Names() As String = {"山田　太郎", "佐藤　花子"}
    Public Shared ReadOnly Amounts() As Integer = {12000, 34000}

    ''' <summary>The office, the city, the two recipients and the names the forms look up.</summary>
    Public Shared Sub Seed(ByVal env As TestEnv)
        YJKit.Sql(env, "YJMain",
            "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei, PostCD, Address, Telephone, KanriMei, KanriPost, SeikyuKenCD, SeikyuKenMei) VALUES ('" & JgyNo & "', 20000101, 99999999, 'ひまわり事業所', '100-0001', '千代田区千代田1-1', '03-1111-2222', '山本　一郎', '管理者', '130001', '東京都');" &
            "INSERT INTO T011_Shicyouson (ShicyousonCD, SMeiKanji, JosAddRcpFlg) VALUES ('" & City & "', '千代田区', 0);" &
            "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, ShicyousonCD, JkySei, JkyNa, JidouFlg) VALUES (1, 20000101, 99999999, '" & City & "', '山田', '太郎', 0), (2, 20000101, 99999999, '" & City & "', '佐藤', '花子', 0);" &
            "INSERT INTO T024_Shikyuu (ShikyuuKanriID, FromDay, ToDay, JkyID, ShicyousonCD, JkyNo, KanriHyouFlg, JK_JgyNo) VALUES (1, 20000101, 99999999, 1, '" & City & "', '" & JkyNos(0) & "', 0, ''), (2, 20000101, 99999999, 2, '" & City & "', '" & JkyNos(1) & "', 0, '');" &
            "INSERT INTO T062_ChiikiSvcCD (ShicyousonCD, SvcSyuruiCD, SvcNxCD, FromDay, ToDay, SvcMei) VALUES ('" & City & "', '51', '*', 20000101, 99999999, '地域移行支援'), ('" & City & "', '51', '1111', 20000101, 99999999, '地域移行支援サービス費');" &
            "DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou) VALUES ('11', '居宅介護', '居宅'), ('22', '生活介護', '生活'), ('24', '短期入所', '短期');")
        YJKit.Sql(env, "YJSvcCD",
            "INSERT INTO M901_SvcCD (SvcCD, SvcMei, FromDay, ToDay) VALUES ('221111', '生活介護１', 20000101, 99999999);")
    End Sub

    Public Shared Function SvcType(ByVal kind As String) As String
        Return If(kind = "J131", "22", "24")
    End Function

    Private Shared Function Line(ByVal ParamArray items() As String) As String
        Dim all As New List(Of String)(items)
        While all.Count < 40
            all.Add("")
        End While
        Return String.Join(",", all.Select(Function(v) If(String.IsNullOrEmpty(v), "", """" & v & """")))
    End Function

    ''' <summary>
    ''' The CSV of this kind and month for both recipients (header line first, trailer last); the
    ''' record numbers a user would choose (the "01" records, the "02" rows of J31) go into sel.
    ''' </summary>
    Public Shared Function Csv(ByVal kind As String, ByVal month As String, ByVal sel As List(Of String)) As List(Of String)
        Dim lines As New List(Of String)
        lines.Add(Line("1", "1", "0", "3", Left(kind, 3), "0", JgyNo, "0", "1", month))
        Dim n As Integer = 2
        For i As Integer = 0 To 1
            Dim jky As String = JkyNos(i), amt As Integer = Amounts(i)
            Dim a10 As String = (amt \ 10).ToString, a As String = amt.ToString, a90 As String = (amt - amt \ 10).ToString
            Select Case kind
                Case "J121", "J131", "J221"
                    ' 01: [8] 助成自治体, [11] 地域区分, [13] 上限月額, [15] 障害区分, [21]-[32] totals.
                    lines.Add(Line("2", n.ToString, kind, "01", month, City, JgyNo, jky, City, "", "", "01", "", "9300", If(kind = "J131", "21", ""), "", "", "", "", "", "",
                                   a10, a, "0", "", "", "0", "0", a10, a90, "", "0", a90))
                    sel.Add(n.ToString) : n += 1
                    ' 02 日数: [8] service kind, [9]/[10] first and last day, [11] 回数, [12] 入院.
                    lines.Add(Line("2", n.ToString, kind, "02", month, City, JgyNo, jky, SvcType(kind), month & "01", month & "28", "0", "2", "0")) : n += 1
                    ' 03 明細: code, units, count, service units, 摘要.
                    lines.Add(Line("2", n.ToString, kind, "03", month, City, JgyNo, jky, "221111", "1000", "10", a10, "摘要")) : n += 1
                    ' 04 集計: kind, days, units, unit price, rate, cost and the claim split.
                    lines.Add(Line("2", n.ToString, kind, "04", month, City, JgyNo, jky, SvcType(kind), "", "10", a10, "1000", "90", a, a90, a10, "0", "", "", "0", "0", a10, a90, "", "0", a90)) : n += 1
                Case "J111", "J211"
                    ' 01: [7] amount claimed, [8]-[14] 総括, [18]-[22] totals; 02: [7] 1 介護・訓練, [8] kind.
                    lines.Add(Line("2", n.ToString, kind, "01", month, City, JgyNo, a, "1", "10", a, a90, "0", a10, a90, "", "", "", "1", "10", a, a, "0"))
                    sel.Add(n.ToString) : n += 1
                    lines.Add(Line("2", n.ToString, kind, "02", month, City, JgyNo, "1", "11", "1", "10", a, a90, "0", a10, a90)) : n += 1
                Case "L111"
                    lines.Add(Line("2", n.ToString, kind, "01", month, City, JgyNo, a, "", "", "", "", "", "", "", "", "", "", "1", "10", a, a, "", a10))
                    sel.Add(n.ToString) : n += 1
                    lines.Add(Line("2", n.ToString, kind, "02", month, City, JgyNo, "1", "51", "1", "10", a, a, "0", a10, a)) : n += 1
                Case "L121"
                    lines.Add(Line("2", n.ToString, kind, "01", month, City, JgyNo, jky, "", "", "", "", "", "", "", "", "", "", "", "", "", a10, a, "", "", "", "", "", a10, a90))
                    sel.Add(n.ToString) : n += 1
                    lines.Add(Line("2", n.ToString, kind, "02", month, City, JgyNo, jky, "51", month & "01", "", "0", "0", "0")) : n += 1
                    lines.Add(Line("2", n.ToString, kind, "03", month, City, JgyNo, jky, "511111", "1000", "1", a10, "")) : n += 1
                    lines.Add(Line("2", n.ToString, kind, "04", month, City, JgyNo, jky, "51", "", "1", a10, "1000", "90", a, a90, a10, "", "", "", "", "", a10, a90)) : n += 1
                Case "J311", "J312"
                    ' As 029 writes them: one "01" of the office, one "02" a recipient.
                    If i = 0 Then
                        lines.Add(Line("2", n.ToString, kind, "01", month, City, JgyNo, "2", "02", "27872", "10720")) : n += 1
                    End If
                    lines.Add(Line("2", n.ToString, kind, "02", month, City, JgyNo, (i + 1).ToString, jky, If(i = 0, "ﾔﾏﾀﾞ ﾀﾛｳ", "ｻﾄｳ ﾊﾅｺ"), "", month & "10", "521111", "1300", "13936", "10720"))
                    sel.Add(n.ToString) : n += 1
            End Select
        Next
        lines.Add(Line("3", n.ToString))
        Return lines
    End Function

    ''' <summary>The CSV, YJPrtInfo.txt and YJJkySel.txt as 022 FormSelectPrint or 029 write them.</summary>
    Public Shared Sub WriteInputs(ByVal env As TestEnv, ByVal lines As IEnumerable(Of String), ByVal chosen As IEnumerable(Of String), ByVal teikyo As Boolean,
                                  Optional ByVal kagami As Boolean = False, Optional ByVal city As String = "", Optional ByVal preview As Boolean = True)
        Dim temp As String = env.Folder("Temp")
        Dim csv As String = temp & "20240405090807.tmp"
        File.WriteAllLines(csv, lines, Encoding.Default)
        Dim month As String = lines.ElementAt(1).Split(","c)(4).Trim(""""c)
        Dim claimDay As String = DateTime.ParseExact(month, "yyyyMM", Nothing).AddMonths(1).ToString("yyyyMMdd")
        File.WriteAllLines(temp & "YJPrtInfo.txt", {csv, preview.ToString, "False,1,True", kagami.ToString & "," & claimDay & "," & city, teikyo.ToString}, Encoding.Default)
        File.WriteAllLines(temp & "YJJkySel.txt", chosen, Encoding.Default)
    End Sub

    Private Shared ReadOnly Program As Type = Assembly.Load("CydeVio").GetType("CydeVio.ModuleCydeVio")

    ''' <summary>
    ''' Runs Sub Main with the launcher's name. Main lets go of its report and databases at its end
    ''' (a program runs once); they are given back first, as a new start of the program has them.
    ''' </summary>
    Public Shared Sub RunMain(ByVal args() As String)
        ' Main ends the program (End) without its print files; that would end the test run.
        Dim temp As String = New DordaVo.ClassComReg().ReadRegValue("COMMON", "TempPath")
        Assert.True(File.Exists(temp & "YJPrtInfo.txt") AndAlso File.Exists(temp & "YJJkySel.txt"), "no print files in " & temp)
        Program.GetField("rptMain").SetValue(Nothing, New DataDynamics.ActiveReports.ActiveReport)
        Program.GetField("ComDB").SetValue(Nothing, New IxtaTix.ClassComDB)
        Program.GetField("ComSvcDB").SetValue(Nothing, New IxtaTix.ClassComDB)
        Program.GetField("SelectNo").SetValue(Nothing, New String(0) {})
        Program.GetField("SelectIdx").SetValue(Nothing, 0)
        Program.GetMethod("Main", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, New Object() {args})
    End Sub

    ''' <summary>Runs the program and gives, per previewed page, its placed texts with the names of their controls.</summary>
    Public Shared Function PreviewPages(ByRef docName As String) As List(Of List(Of KeyValuePair(Of String, String)))
        Dim pages As New List(Of List(Of KeyValuePair(Of String, String)))
        Dim nm As String = Nothing
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    drv.OnForm("FormPreview",
                               Sub(f)
                                   Dim viewer As DataDynamics.ActiveReports.Viewer.Viewer = CType(YJKit.Ctl(f, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer)
                                   nm = viewer.Document.Name
                                   For Each p As DataDynamics.ActiveReports.Document.Page In viewer.Document.Pages
                                       pages.Add(NamedTexts(p))
                                   Next
                                   f.Close()
                               End Sub)
                    RunMain({"YJcsvp00"})
                    drv.WaitDone(60)
                    Assert.Empty(drv.Unexpected)
                End Using
            End Sub)
        docName = nm
        Return pages
    End Function

    ''' <summary>The page's texts with the names of the controls that placed them, in order.</summary>
    Private Shared Function NamedTexts(ByVal p As DataDynamics.ActiveReports.Document.Page) As List(Of KeyValuePair(Of String, String))
        Dim list As New List(Of KeyValuePair(Of String, String))
        Dim items As IEnumerable = CType(p.GetType().GetProperty("Items", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p), IEnumerable)
        For Each it As Object In items
            Dim t As Type = it.GetType()
            Dim text As String = CStr(t.GetField("Text").GetValue(it))
            If text <> "" Then list.Add(New KeyValuePair(Of String, String)(CStr(t.GetField("Name").GetValue(it)), text))
        Next
        Return list
    End Function

    ''' <summary>The texts the control of this name placed on the page.</summary>
    Public Shared Function [Of](ByVal page As List(Of KeyValuePair(Of String, String)), ByVal name As String) As List(Of String)
        Return page.Where(Function(kv) kv.Key = name).Select(Function(kv) kv.Value).ToList()
    End Function

    ''' <summary>The figures of a row of one-character boxes (prefix01 ... prefixNN), blanks dropped.</summary>
    Public Shared Function Boxes(ByVal page As List(Of KeyValuePair(Of String, String)), ByVal prefix As String, ByVal count As Integer) As String
        Return String.Join("", Enumerable.Range(1, count).SelectMany(Function(i) [Of](page, prefix & i.ToString("00")))).Replace(" ", "").Replace("　", "")
    End Function

End Class
