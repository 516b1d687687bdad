Imports System.IO
Imports C1.Win.C1FlexGrid

''' <summary>
''' 029 YJpskd00 計画作成費請求: the plan-fee clients of a month (T026 types 51/52 with T025), their
''' monitoring date, code and units, the J31 file (J311 before 2012-04, J312 after) with T048 and T201.
''' </summary>
Public Class YJpskd00Test

    ''' <summary>
    ''' Office number used for T001, for every T026 contract, and as the folder under CSV where the
    ''' claim file is written.
    ''' </summary>
    Private Const JgyNo As String = "1310000001"

    ''' <summary>Office, region price, two clients with a plan contract of this type, one without T025.</summary>
    Private Shared Sub Prepare(ByVal env As TestEnv, ByVal svc As String)
        Call New DordaVo.ClassComSelJgInfo With {.JgyNo = JgyNo, .JgyMei = "相談支援ゆう"}.OutputJgInfo()
        Dim s As New Text.StringBuilder
        s.Append("INSERT INTO T011_Shicyouson (ShicyousonCD,FukushiCD,SMeiKanji,JosAddRcpFlg) VALUES ('131016','0','千代田区',0);")
        s.Append("INSERT INTO T001_JgyBase (JgyNo,FromDay,ToDay,KyuuchiKbn,JgyMei) VALUES ('" & JgyNo & "',20000101,99999999,'TK','相談支援ゆう');")
        ' The T902 table is cleared so type 51 has a single price row, TK 1060; the J311 test
        ' expects 10.60 a unit from it.
        s.Append("DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD,TK) VALUES ('51',1060);")
        ' Three clients share ID, grant ID and contract ID; the fifth item is the recipient number
        ' the grid and CSV show.
        Dim people = {Tuple.Create(1, "山田", "太郎", "ﾔﾏﾀﾞ", "0000000001"), Tuple.Create(2, "佐藤", "花子", "ｻﾄｳ", "0000000002"),
                      Tuple.Create(3, "鈴木", "一郎", "ｽｽﾞｷ", "0000000003")}
        For Each p In people
            s.AppendFormat("INSERT INTO T022_JkyBase (JkyID,FromDay,ToDay,ShicyousonCD,JkySei,JkyNa,JkySeiKana,JkyNaKana,JkySex,JidouFlg) VALUES ({0},20000101,99999999,'131016','{1}','{2}','{3}','ﾃｽﾄ',1,0);", p.Item1, p.Item2, p.Item3, p.Item4)
            s.AppendFormat("INSERT INTO T024_Shikyuu (ShikyuuKanriID,FromDay,ToDay,JkyID,ShicyousonCD,JkyNo) VALUES ({0},20000101,99999999,{0},'131016','{1}');", p.Item1, p.Item5)
            s.AppendFormat("INSERT INTO T026_Keiyaku (KeiyakuID,ShikyuuKanriID,SvcSyuruiCD,SvcNx1CD,SvcNx2CD,JkyID,JgyNo,FromDay,ToDay) VALUES ({0},{0},'{1}','10','00',{0},'" & JgyNo & "',20000101,99999999);", p.Item1, svc)
            ' Only clients 1 and 2 get a T025 row, so client 3 has a contract but no benefit, and
            ' that is the client the first test expects a warning about.
            If p.Item1 < 3 Then
                s.AppendFormat("INSERT INTO T025_JkySkyNx (JkySkyNxID,ShikyuuKanriID,JkyID,FromDay,ToDay,SvcSyuruiCD,SvcNx1CD,SvcNx2CD) VALUES ({0},{0},{0},20000101,99999999,'{1}','10','00');", p.Item1, svc)
            End If
        Next
        ' Client and office rows go to the main database, while the service code and the region
        ' price go to the YJSvcCD database on the next line.
        MasterKit.Sql(env, s.ToString())
        ' Code svc & "1111" at 1300 units matches what FillRows types. The type 52 price of 1072
        ' starts on 20120401, so April 2024 is priced at 10.72 a unit.
        YJKit.Sql(env, "YJSvcCD", "INSERT INTO M901_SvcCD (SvcCD,Tanisu,FromDay,ToDay) VALUES ('" & svc & "1111',1300,20000101,99999999);" &
                  "INSERT INTO M905_TaniTanka (ChiikiKbn,SvcSyuruiCD,TankaWariai,FromDay,ToDay) VALUES ('TK','52',1072,20120401,99999999);")
    End Sub

    ''' <summary>
    ''' Shows one service month and runs body on the filled grid, then gives the texts of the
    ''' message boxes shown meanwhile.
    ''' </summary>
    Private Shared Function OnList(ByVal month As Date, ByVal body As Action(Of Form, C1FlexGrid, YJKit.Driver)) As List(Of String)
        Return MasterKit.OnScreen(Of YJpskd00.FormPlanSeikyu)(
            Sub(f, drv)
                MasterKit.SetDate(f, "GcDateSvcFrom", month)
                MasterKit.SetDate(f, "GcDateSvcTo", month)
                ' The claim day is the tenth of the next month, so 2024/04/01 gives 2024/05/10 and
                ' the title K2405_00.
                MasterKit.SetDate(f, "GcDateSeikyuBi", month.AddMonths(1).AddDays(9))
                YJKit.Click(f, "ButtonShow")
                body(f, CType(MasterKit.Ctl(f, "FGridList"), C1FlexGrid), drv)
            End Sub)
    End Function

    ''' <summary>Ticks every row and gives it a monitoring date, the code and its units.</summary>
    Private Shared Sub FillRows(ByVal g As C1FlexGrid, ByVal svc As String, ByVal day As String)
        ' Row 0 is the grid's header, so data rows start at 1.
        For r As Integer = 1 To g.Rows.Count - 1
            ' Column 0 is the tick, 9 the monitoring date, 10 the service code and 11 the units.
            ' Code and units must match the M901 row from Prepare for the amounts asserted later.
            g(r, 0) = True
            g(r, 9) = day
            g(r, 10) = svc & "1111"
            g(r, 11) = "1300"
        Next
    End Sub

    ''' <summary>
    ''' Clients 1 and 2 are listed and client 3 only warned about, since it lacks T025.
    ''' </summary>
    <Fact>
    Public Sub ListsTheMonthsClientsAndWarnsOfOneWithoutBenefit()
        Using env As New TestEnv
            Prepare(env, "52")
            Dim rows As New List(Of String), title As String = ""
            Dim msgs = OnList(#4/1/2024#,
                              Sub(f, g, drv)
                                  For r As Integer = 1 To g.Rows.Count - 1
                                      rows.Add(g(r, 2) & "|" & g(r, 4) & "|" & g(r, 5))
                                  Next
                                  title = MasterKit.Ctl(f, "GcTextCSVTitle").Text
                              End Sub)
            ' The rows are in kana order, so ｻﾄｳ comes before ﾔﾏﾀﾞ. Columns 2, 4 and 5 are month,
            ' recipient number and name, with the name joined by a full-width space.
            Assert.Equal({"2024年04月|0000000002|佐藤　花子", "2024年04月|0000000001|山田　太郎"}, rows)
            Assert.Contains("鈴木　一郎", msgs(0))
            Assert.Equal("K2405_00", title)
        End Using
    End Sub

    <Fact>
    Public Sub RangeListsTheFromMonthWhenToHasAnEarlierDay()
        Using env As New TestEnv
            Prepare(env, "52")
            Dim rows As New List(Of String)
            MasterKit.OnScreen(Of YJpskd00.FormPlanSeikyu)(
                Sub(f, drv)
                    ' From 3/31 to 4/30: stepping back a month from 4/30 gives 3/30, still March.
                    MasterKit.SetDate(f, "GcDateSvcFrom", #3/31/2024#)
                    MasterKit.SetDate(f, "GcDateSvcTo", #4/30/2024#)
                    YJKit.Click(f, "ButtonShow")
                    Dim g As C1FlexGrid = CType(MasterKit.Ctl(f, "FGridList"), C1FlexGrid)
                    For r As Integer = 1 To g.Rows.Count - 1
                        rows.Add(g(r, 2) & "|" & g(r, 4))
                    Next
                End Sub)
            ' Later months come first, and within a month the clients are again in kana order.
            Assert.Equal({"2024年04月|0000000002", "2024年04月|0000000001", "2024年03月|0000000002", "2024年03月|0000000001"}, rows)
        End Using
    End Sub

    <Fact>
    Public Sub CsvOfJ312SavesMonitoringAndRegistersTheFile()
        Using env As New TestEnv
            Prepare(env, "52")
            Dim msgs = OnList(#4/1/2024#,
                              Sub(f, g, drv)
                                  FillRows(g, "52", "2024/04/10")
                                  MasterKit.Press(f, "TButtonCSV")
                              End Sub)
            Assert.Contains("伝送用ファイルの作成が完了しました。", msgs)
            ' The file is named after the CSV title and lands in CSV\JgyNo.
            Dim lines() As String = File.ReadAllLines(Path.Combine(env.Root, "CSV", JgyNo, "K2405_00.csv"))
            ' Control record, one header for the month and city, two details (1300 units at 10.72 = 13936), end.
            Assert.Equal("""1"",""1"",""0"",""3"",""J31"",""0"",""" & JgyNo & """,""0"",""1"",""202405""", lines(0).TrimEnd(","c))
            Assert.Equal("""2"",""2"",""J312"",""01"",""202404"",""131016"",""" & JgyNo & """,""2"",""02"",""27872"",""10720""", lines(1))
            Assert.Equal("""2"",""3"",""J312"",""02"",""202404"",""131016"",""" & JgyNo & """,""1"",""0000000002"",""ｻﾄｳ ﾃｽﾄ"",,""20240410"",""521111"",""1300"",""13936"",""10720""", lines(2))
            ' The fifth line is the end record that closes the file.
            Assert.Equal("""3"",""5""", lines(4))
            ' T048 gets one row per ticked client, with the date as yyyymmdd, the code, the units
            ' and MadeTime filled.
            Assert.Equal("1|20240410|521111|1300|1" & vbLf & "2|20240410|521111|1300|1",
                         MasterKit.Sql(env, "SELECT ShikyuuKanriID || '|' || MonitorDay || '|' || SvcCD || '|' || Tanisuu || '|' || (MadeTime IS NOT NULL) FROM T048_SK_Meisai ORDER BY ShikyuuKanriID;"))
            ' T201 registers the file as type K for the service month 202404, under the same
            ' title.
            Assert.Equal("K|202404|202404|K2405_00", MasterKit.Sql(env, "SELECT FileType || '|' || [Month] || '|' || MonthTo || '|' || CSVTitle FROM T201_CSVInfo;"))
        End Using
    End Sub

    ''' <summary>
    ''' Service month 2012/03 gives claim day 2012/04/10, so the title is K1204_00.
    ''' </summary>
    <Fact>
    Public Sub MonthBefore201204TakesJ311AndTheOldPrice()
        Using env As New TestEnv
            Prepare(env, "51")
            OnList(#3/1/2012#,
                   Sub(f, g, drv)
                       FillRows(g, "51", "2012/03/10")
                       MasterKit.Press(f, "TButtonCSV")
                   End Sub)
            Dim lines() As String = File.ReadAllLines(Path.Combine(env.Root, "CSV", JgyNo, "K1204_00.csv"))
            ' 1300 units at 10.60 = 13780.
            Assert.Equal("""2"",""2"",""J311"",""01"",""201203"",""131016"",""" & JgyNo & """,""2"",""02"",""27560"",""10600""", lines(1))
        End Using
    End Sub

    ''' <summary>
    ''' A ticked row with an empty column 9 stops the CSV before anything reaches T048.
    ''' </summary>
    <Fact>
    Public Sub TickedRowWithoutMonitoringDateIsRefused()
        Using env As New TestEnv
            Prepare(env, "52")
            Dim msgs = OnList(#4/1/2024#,
                              Sub(f, g, drv)
                                  g(1, 0) = True
                                  MasterKit.Press(f, "TButtonCSV")
                              End Sub)
            Assert.Contains("モニタリング日を入力してください。", msgs)
            Assert.Equal("0", MasterKit.Sql(env, "SELECT COUNT(*) FROM T048_SK_Meisai;"))
        End Using
    End Sub
    <Fact>
    Public Sub PreviewListsBothClientsWithTheirAmounts()
        Using env As New TestEnv
            Prepare(env, "52")
            Dim proc As Process = Nothing
            OnList(#4/1/2024#,
                   Sub(f, g, drv)
                       FillRows(g, "52", "2024/04/10")
                       MasterKit.Press(f, "TButtonPreview")
                       ' The screen keeps the report process in a private field, read here by
                       ' reflection so the process can be ended before its preview waits for a
                       ' user.
                       proc = CType(f.GetType().GetField("hPrintProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), Process)
                       ClaimsKit.EndReport(proc)
                   End Sub)
            ' The program it started was ended; its start is run here, as CydeVio's tests do.
            Assert.EndsWith("CydeVio.exe", proc.StartInfo.FileName)
            Dim docName As String = Nothing
            Dim pages = CydeVioKit.PreviewPages(docName)
            Assert.Equal(1, pages.Count)
            Assert.Contains("佐藤　花子", CydeVioKit.Of(pages(0), "fldJkyMei"))
            Assert.Contains("山田　太郎", CydeVioKit.Of(pages(0), "fldJkyMei"))
            ' The printed total is the sum of both clients, 2 × 13936 = 27872, the same figure as
            ' the CSV header.
            Assert.Equal("27872", CydeVioKit.Boxes(pages(0), "fldRcpSumF_", 6))
        End Using
    End Sub
End Class
