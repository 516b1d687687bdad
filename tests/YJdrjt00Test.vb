Imports C1.Win.C1FlexGrid

''' <summary>
''' 039 YJdrjt00 代理受領通知書: the recipients whose claim for the month is saved (T041), one notice
''' each, previewed through YJComPreview.FormPreview.
''' </summary>
Public Class YJdrjt00Test

    Private Const JgyNo As String = "1310000001"

    Private Shared Sub Prepare(ByVal env As TestEnv)
        Dim s As New Text.StringBuilder
        ' The office is valid from 20000101 to 99999999, so any month finds it; its name is
        ' checked on the notice.
        s.Append("INSERT INTO T001_JgyBase (JgyNo,FromDay,ToDay,JgyMei,Address) VALUES ('" & JgyNo & "',20000101,99999999,'ゆうケア','東京都千代田区1-1');")
        ' Claims of two kinds for 山田 (they add up), one for 佐藤, and one of another month.
        For Each p In {Tuple.Create(1, "山田", "ﾔﾏﾀﾞ", "0000000001"), Tuple.Create(2, "佐藤", "ｻﾄｳ", "0000000002")}
            s.AppendFormat("INSERT INTO T022_JkyBase (JkyID,FromDay,ToDay,JkySei,JkyNa,JkySeiKana,JkyNaKana) VALUES ({0},20000101,99999999,'{1}','太郎','{2}','ﾀﾛｳ');", p.Item1, p.Item2, p.Item3)
            s.AppendFormat("INSERT INTO T024_Shikyuu (ShikyuuKanriID,FromDay,ToDay,JkyID,ShicyousonCD,JkyNo) VALUES ({0},20000101,99999999,{0},'131016','{1}');", p.Item1, p.Item4)
        Next
        ' For 山田, kinds 2 and 3 add up: 100000+20000=120000, 90000+18000=108000 and
        ' 10000+2000=12000. 佐藤 has one row of 50000/46300/3700. The 202403 row falls outside
        ' April.
        s.Append("INSERT INTO T041_RM_Header (ShikyuuKanriID,JgyNo,[Month],RMType,Sm_HiyouSum,Sm_SCSeikyuuGaku,Sm_DecRyoFtn) VALUES " &
                 "(1,'" & JgyNo & "',202404,2,100000,90000,10000),(1,'" & JgyNo & "',202404,3,20000,18000,2000)," &
                 "(2,'" & JgyNo & "',202404,2,50000,46300,3700),(2,'" & JgyNo & "',202403,2,1,1,0);")
        MasterKit.Sql(env, s.ToString())
    End Sub

    Private Shared Function OnList(ByVal month As Date, ByVal body As Action(Of Form, C1FlexGrid, YJKit.Driver)) As List(Of String)
        Return MasterKit.OnScreen(Of YJdrjt00.FormSelect)(
            Sub(f, drv)
                MasterKit.SetDate(f, "GcDateSvcMonth", month)
                ' The notice day is printed as 令和06年5月20日.
                MasterKit.SetDate(f, "GcDateNoticeDay", #5/20/2024#)
                YJKit.Click(f, "ButtonShow")
                body(f, CType(MasterKit.Ctl(f, "FGridList"), C1FlexGrid), drv)
            End Sub)
    End Function

    <Fact>
    Public Sub TwoRecipientsGiveTwoNoticesWithTheirAmounts()
        Using env As New TestEnv
            Prepare(env)
            Dim rows As New List(Of String), pages As New List(Of String)
            OnList(#4/1/2024#,
                   Sub(f, g, drv)
                       ' Reads columns 2 to 5 of each data row: name, cost total, claim amount and
                       ' burden.
                       For r As Integer = 1 To g.Rows.Count - 1
                           rows.Add(g(r, 2) & "|" & g(r, 3) & "|" & g(r, 4) & "|" & g(r, 5))
                       Next
                       ' Registered before the preview starts; it joins each page's texts and
                       ' closes the viewer.
                       drv.OnForm("FormPreview",
                                  Sub(p)
                                      Dim viewer = CType(YJKit.Ctl(p, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer)
                                      For Each pg As DataDynamics.ActiveReports.Document.Page In viewer.Document.Pages
                                          pages.Add(String.Join("|", pg.Texts))
                                      Next
                                      p.Close()
                                  End Sub)
                       MasterKit.Press(f, "TButtonAllSelect")
                       MasterKit.Press(f, "TButtonPreview")
                   End Sub)
            ' 佐藤 is listed before 山田, although 佐藤's ID is 2.
            Assert.Equal({"佐藤　太郎|50000|46300|3700", "山田　太郎|120000|108000|12000"}, rows)
            ' One page per recipient, in the order of the list.
            Assert.Equal(2, pages.Count)
            Assert.Contains("佐藤　太郎　様", pages(0))
            Assert.Contains("令和06年4月分", pages(0))
            Assert.Contains("令和06年5月20日", pages(0))
            Assert.Contains("46,300円", pages(0))
            Assert.Contains("ゆうケア", pages(0))
            Assert.Contains("山田　太郎　様", pages(1))
            Assert.Contains("120,000円", pages(1))
            Assert.Contains("108,000円", pages(1))
            Assert.Contains("12,000円", pages(1))
        End Using
    End Sub

    <Fact>
    Public Sub NothingTickedIsRefused()
        Using env As New TestEnv
            Prepare(env)
            ' Preview is pressed with nothing ticked.
            Dim msgs = OnList(#4/1/2024#, Sub(f, g, drv) MasterKit.Press(f, "TButtonPreview"))
            Assert.Equal({"出力する受給者を選択してください。"}, msgs)
        End Using
    End Sub

    <Fact>
    Public Sub MonthWithoutClaimsListsNobody()
        Using env As New TestEnv
            Prepare(env)
            Dim count As Integer = -1
            ' May has no T041 rows, so only the header row remains and the count is 0.
            Dim msgs = OnList(#5/1/2024#, Sub(f, g, drv) count = g.Rows.Count - 1)
            Assert.Equal(0, count)
            Assert.Equal({"対象となる受給者がいません。"}, msgs)
        End Using
    End Sub
End Class
