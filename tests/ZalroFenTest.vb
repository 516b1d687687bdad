Imports System.IO
Imports System.Reflection
Imports System.Text

''' <summary>
''' 032 ZalroFen 実績記録票: the program reads YJPrtInfo.txt (CSV path, preview, 計画/実績 flags),
''' YJJkySel.txt (record numbers of the chosen "01" records) and the J611 CSV, picks the report of
''' each record's 様式 and month, fills its header, day rows and footer and previews the pages. Here
''' the CSV is made by the test and the program runs from its Sub Main in this process.
''' </summary>
Public Class ZalroFenTest

    <Theory>
    <InlineData("0101", "202404", "fldJFrom", " 9:30")>
    <InlineData("0201", "202404", "fldJFrom", " 9:30")>
    <InlineData("0301", "202404", "fldJFrom", " 9:30")>
    <InlineData("0302", "200903", "fldJTime", "1.5")>
    <InlineData("0501", "200903", "fldJFrom", " 9:30")>
    <InlineData("0501", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("0601", "201203", "fldSyokuTk", "1")>
    <InlineData("0601", "202404", "fldSyokuTk", "1")>
    <InlineData("0701", "200903", "fldJFrom", " 9:30")>
    <InlineData("0701", "201103", "fldSrvJyokyo", "入院")>
    <InlineData("0701", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("0801", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("0901", "200903", "fldSrvJyokyo", "入院")>
    <InlineData("0901", "201103", "fldSrvJyokyo", "入院")>
    <InlineData("0901", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1001", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1101", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1201", "200903", "fldJFrom", " 9:30")>
    <InlineData("1201", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1301", "200903", "fldJFrom", " 9:30")>
    <InlineData("1301", "201103", "fldSrvJyokyo", "入院")>
    <InlineData("1301", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1401", "200903", "fldJFrom", " 9:30")>
    <InlineData("1401", "201103", "fldSrvJyokyo", "入院")>
    <InlineData("1401", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1501", "200903", "fldSrvJyokyo", "入院")>
    <InlineData("1501", "201103", "fldSrvJyokyo", "入院")>
    <InlineData("1501", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1601", "200903", "fldJFrom", " 9:30")>
    <InlineData("1601", "201103", "fldSrvJyokyo", "入院")>
    <InlineData("1601", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1701", "200903", "fldJFrom", " 9:30")>
    <InlineData("1701", "201103", "fldSrvJyokyo", "入院")>
    <InlineData("1701", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1801", "200903", "fldSrvJyokyo", "入院")>
    <InlineData("1801", "201103", "fldSrvJyokyo", "入院")>
    <InlineData("1801", "201303", "fldSrvJyokyo", "入院")>
    <InlineData("1801", "202404", "fldSrvJyokyo", "入院")>
    <InlineData("1802", "202404", "fldJFrom", " 9:30")>
    <InlineData("1901", "202404", "fldJFrom", " 9:30")>
    Public Sub EachFormPrintsThePageOfItsRecordWithDaysAndTimes(ByVal yoshiki As String, ByVal month As String, ByVal field As String, ByVal shown As String)
        Using env As New TestEnv
            ZalroFenKit.Recipient(env)
            ZalroFenKit.WriteInputs(env, ZalroFenKit.Sheet(month, yoshiki, 2, {3, 17}), {"2"}, True, True)
            Dim docName As String = Nothing
            Dim pages = ZalroFenKit.PreviewPages(docName)
            Assert.Equal("実績記録票", docName)
            Assert.Equal(1, pages.Count)
            Dim p = pages(0)
            Assert.Contains(ZalroFenKit.Name, ZalroFenKit.Of(p, "fldJkyMei"))
            ' 様式0302 (the movement sheet of 0301) has no office name.
            Assert.Equal(If(yoshiki = "0302", 0, 1), ZalroFenKit.Of(p, "fldJgyMei").Count)
            Assert.True(ZalroFenKit.Of(p, "fldJgyMei").All(Function(t) t = "ゆうケア事業所"))
            ' The recipient and office numbers one digit a box.
            Assert.Equal(ZalroFenKit.JkyNo, String.Join("", Enumerable.Range(1, 10).Select(Function(i) ZalroFenKit.Of(p, "fldJkyNo_" & i.ToString("00")).Single())))
            Assert.Equal(ZalroFenKit.JgyNo, String.Join("", Enumerable.Range(1, 10).Select(Function(i) ZalroFenKit.Of(p, "fldJgyNo_" & i.ToString("00")).Single())))
            ' The month in the header: the era year and the month.
            Assert.Equal(CInt(Mid(month, 5, 2)).ToString, ZalroFenKit.Of(p, "fldTopMonth").Single())
            Assert.Equal(ZalroFenKit.EraYear(month), ZalroFenKit.Of(p, "fldTopYear").Single())
            ' Both days of the record print, and the value of the record on each.
            Dim days As List(Of String) = ZalroFenKit.Of(p, "fldDay").Select(Function(d) d.Trim()).ToList()
            Assert.Contains("3", days)
            Assert.Contains("17", days)
            Assert.Equal({shown, shown}, ZalroFenKit.Of(p, field).Where(Function(t) t = shown).ToArray())
        End Using
    End Sub

    <Theory>
    <InlineData(True, True)>
    <InlineData(True, False)>
    <InlineData(False, True)>
    Public Sub PlanAndActualColumnsFollowTheFlags(ByVal keikaku As Boolean, ByVal jisseki As Boolean)
        Using env As New TestEnv
            ZalroFenKit.Recipient(env)
            ZalroFenKit.WriteInputs(env, ZalroFenKit.Sheet("202404", "0101", 2, {3}), {"2"}, keikaku, jisseki)
            Dim pages = ZalroFenKit.PreviewPages(Nothing)
            Dim p = pages(0)
            Assert.Equal(Shown(keikaku, " 9:30"), ZalroFenKit.Of(p, "fldKFrom").ToArray())
            Assert.Equal(Shown(jisseki, " 9:30"), ZalroFenKit.Of(p, "fldJFrom").ToArray())
            Assert.Equal(Shown(keikaku, "11:00"), ZalroFenKit.Of(p, "fldKTo").ToArray())
            Assert.Equal(Shown(jisseki, "11:00"), ZalroFenKit.Of(p, "fldJTo").ToArray())
            ' The footer's hours total (01250 = 12.5) under the same flags.
            Assert.Equal(Shown(keikaku, "12.5"), ZalroFenKit.Of(p, "fldKTimeSum1").ToArray())
            Assert.Equal(Shown(jisseki, "12.5"), ZalroFenKit.Of(p, "fldJTimeSum1").ToArray())
        End Using
    End Sub

    Private Shared Function Shown(ByVal flag As Boolean, ByVal text As String) As String()
        Return If(flag, New String() {text}, New String() {})
    End Function

    <Fact>
    Public Sub MovementHoursAreReadAsTenthsFromApril2009()
        Using env As New TestEnv
            ZalroFenKit.Recipient(env)
            ' Two recipients' records in one CSV: 様式0301 of March 2009 and of April 2009, both
            ' holding "15" as movement time.
            Dim lines As New List(Of String)
            lines.AddRange(ZalroFenKit.Sheet("200903", "0301", 2, {3}).Take(3))
            lines.AddRange(ZalroFenKit.Sheet("200904", "0301", 4, {3}).Skip(1))
            ZalroFenKit.WriteInputs(env, lines, {"2", "4"}, True, True)
            Dim pages = ZalroFenKit.PreviewPages(Nothing)
            Assert.Equal(2, pages.Count)
            ' Before April 2009 a count of hours, from then hours and tenths.
            Assert.Equal({"15", "15"}, ZalroFenKit.Of(pages(0), "fldKIdou").Concat(ZalroFenKit.Of(pages(0), "fldJIdou")).ToArray())
            Assert.Equal({"1.5", "1.5"}, ZalroFenKit.Of(pages(1), "fldKIdou").Concat(ZalroFenKit.Of(pages(1), "fldJIdou")).ToArray())
            ' 平成21年3月 and 平成21年4月
            Assert.Equal("21", ZalroFenKit.Of(pages(0), "fldTopYear").Single())
            Assert.Equal("4", ZalroFenKit.Of(pages(1), "fldTopMonth").Single())
        End Using
    End Sub

    <Fact>
    Public Sub OnlyTheChosenRecordsPrint()
        Using env As New TestEnv
            ZalroFenKit.Recipient(env)
            Dim lines As New List(Of String)
            lines.AddRange(ZalroFenKit.Sheet("202404", "0701", 2, {3}).Take(3))
            lines.AddRange(ZalroFenKit.Sheet("202404", "1301", 4, {5, 6}).Skip(1))
            ZalroFenKit.WriteInputs(env, lines, {"4"}, True, True)
            Dim pages = ZalroFenKit.PreviewPages(Nothing)
            Assert.Equal(1, pages.Count)
            Assert.Equal({"5", "6"}, ZalroFenKit.Of(pages(0), "fldDay").Select(Function(d) d.Trim()).Where(Function(d) d <> "").ToArray())
        End Using
    End Sub

End Class

''' <summary>Runs 032 ZalroFen in this process and reads its pages; J611 CSV records for it.</summary>
Friend NotInheritable Class ZalroFenKit

    Public Const JgyNo As String = "1310000001"
    Public Const JkyNo As String = "0000123456"
    Public Const Name As String = "山田　太郎"

    ''' <summary>The office and the recipient the header names (T001, T022/T024).</summary>
    Public Shared Sub Recipient(ByVal env As TestEnv)
        YJKit.Sql(env, "YJMain",
            "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei) VALUES ('" & JgyNo & "', 20000101, 99999999, 'ゆうケア事業所');" &
            "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, ShicyousonCD, JkySei, JkyNa, JidouFlg) VALUES (1, 20000101, 99999999, '131016', '山田', '太郎', 0);" &
            "INSERT INTO T024_Shikyuu (ShikyuuKanriID, FromDay, ToDay, JkyID, ShicyousonCD, JkyNo) VALUES (1, 20000101, 99999999, 1, '131016', '" & JkyNo & "');")
    End Sub

    Private Shared Function Line(ByVal n As Integer, ByVal values As Dictionary(Of Integer, String)) As String
        Dim items(n - 1) As String
        For Each kv In values
            items(kv.Key) = kv.Value
        Next
        Return String.Join(",", items.Select(Function(v) If(String.IsNullOrEmpty(v), "", """" & v & """")))
    End Function

    ''' <summary>
    ''' A J61 CSV of one "01" record (record number recNo) of this 様式 and month with one "02"
    ''' record a day, 9:30-11:00, 1.5 hours, movement "15", 入院 (状況 2), meal (食事 1); the
    ''' footer's hours 12.5. Header line first, trailer last.
    ''' </summary>
    Public Shared Function Sheet(ByVal month As String, ByVal yoshiki As String, ByVal recNo As Integer, ByVal days() As Integer) As List(Of String)
        Dim lines As New List(Of String)
        lines.Add(Line(11, New Dictionary(Of Integer, String) From {{0, "1"}, {1, "1"}, {2, "0"}, {3, (days.Length + 1).ToString}, {4, "J61"}, {5, "0"}, {6, JgyNo}, {7, "0"}, {8, "1"}, {9, month}}))
        Dim head As New Dictionary(Of Integer, String) From {{0, "2"}, {1, recNo.ToString}, {2, "J611"}, {3, "01"}, {4, month}, {5, "131016"}, {6, JgyNo}, {7, JkyNo}, {8, yoshiki}, {9, "1"}}
        For i As Integer = 17 To 30
            head(i) = "01250"
        Next
        head(34) = "15"
        lines.Add(Line(113, head))
        Dim no As Integer = recNo
        For Each d As Integer In days
            no += 1
            lines.Add(Line(70, New Dictionary(Of Integer, String) From {{0, "2"}, {1, no.ToString}, {2, "J611"}, {3, "02"}, {4, month}, {5, "131016"}, {6, JgyNo}, {7, JkyNo}, {8, yoshiki},
                                                                         {9, (no - recNo).ToString}, {10, d.ToString("00")}, {12, "111000"}, {13, "11"}, {15, "0930"}, {16, "1100"}, {17, "0150"},
                                                                         {19, "15"}, {20, "1"}, {33, "1"}, {37, "2"}}))
        Next
        lines.Add(Line(2, New Dictionary(Of Integer, String) From {{0, "3"}, {1, (lines.Count + 1).ToString}}))
        Return lines
    End Function

    ''' <summary>The CSV, YJPrtInfo.txt (preview) and YJJkySel.txt as 026 or 022 write them.</summary>
    Public Shared Sub WriteInputs(ByVal env As TestEnv, ByVal lines As IEnumerable(Of String), ByVal chosen() As String, ByVal keikaku As Boolean, ByVal jisseki As Boolean)
        Dim temp As String = env.Folder("Temp")
        Dim csv As String = temp & "20240405090807.tmp"
        File.WriteAllLines(csv, lines, Encoding.Default)
        File.WriteAllLines(temp & "YJPrtInfo.txt", {csv, "True", "False,1,True", keikaku.ToString & "," & jisseki.ToString}, Encoding.Default)
        File.WriteAllLines(temp & "YJJkySel.txt", chosen, Encoding.Default)
    End Sub

    ''' <summary>平成 or 令和 year of a yyyyMM month, as the header prints it.</summary>
    Public Shared Function EraYear(ByVal month As String) As String
        Dim y As Integer = CInt(Left(month, 4))
        Return If(CInt(month) >= 201905, y - 2018, y - 1988).ToString
    End Function

    Private Shared ReadOnly Program As Type = Assembly.Load("ZalroFen").GetType("ZalroFen.ModuleZalroFen")

    ''' <summary>
    ''' Runs Sub Main with the launcher's name. Main lets go of its report and databases at its end
    ''' (a program runs once); they are given back first, as a new start of the program has them.
    ''' </summary>
    Public Shared Sub RunMain(ByVal args() As String)
        ' Main ends the program (End) without its print files; that would end the test run.
        Dim temp As String = New DordaVo.ClassComReg().ReadRegValue("COMMON", "TempPath")
        Assert.True(File.Exists(temp & "YJPrtInfo.txt") AndAlso File.Exists(temp & "YJJkySel.txt"), "no print files in " & temp)
        Assert.True(File.Exists(File.ReadAllLines(temp & "YJPrtInfo.txt", Encoding.Default)(0)), "no CSV")
        Program.GetField("rptMain").SetValue(Nothing, New DataDynamics.ActiveReports.ActiveReport)
        Program.GetField("ComDB").SetValue(Nothing, New IxtaTix.ClassComDB)
        Program.GetField("ComSvcDB").SetValue(Nothing, New IxtaTix.ClassComDB)
        Program.GetField("SelectNo").SetValue(Nothing, New String(0) {})
        Program.GetMethod("Main", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, New Object() {args})
    End Sub

    ''' <summary>Runs the program and gives, per previewed page, its placed texts with the names of their controls.</summary>
    Public Shared Function PreviewPages(ByRef docName As String) As List(Of List(Of KeyValuePair(Of String, String)))
        Dim pages As New List(Of List(Of KeyValuePair(Of String, String)))
        Dim nm As String = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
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
                    RunMain({"YJrcpt00"})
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

End Class
