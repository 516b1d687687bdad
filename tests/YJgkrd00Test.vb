Imports System.IO
Imports C1.Win.C1FlexGrid

''' <summary>
''' 012 YJgkrd00 上限額管理結果票: the cap-management results of the chosen office (T091/T092), the J41
''' file with its T201 row, and the filter by the other provider that shares the recipient.
''' </summary>
Public Class YJgkrd00Test

    ''' <summary>
    ''' Office number shared by every row Prepare writes and by the CSV folder path, so the list,
    ''' the file and the T201 row all belong to this one office.
    ''' </summary>
    Private Const JgyNo As String = "1310000001"

    ''' <summary>Two recipients with a result for 2024-04; the second one shares the other office B.</summary>
    Private Shared Sub Prepare(ByVal env As TestEnv)
        ' Registers this office as the selected one before the screen opens, because FormSelect
        ' lists results for the chosen office only; the return value is discarded here.
        Call New DordaVo.ClassComSelJgInfo With {.JgyNo = JgyNo, .JgyMei = "上限管理ゆう"}.OutputJgInfo()
        Dim s As New Text.StringBuilder
        s.Append("INSERT INTO T071_OtherJgy VALUES ('1320000001','他社Ａ',0,1),('1320000002','他社Ｂ',0,1);")
        ' Each tuple is (recipient and grant ID, surname, kana surname, recipient number, other
        ' provider): recipient 1 shares its cap with 1320000001 and recipient 2 with 1320000002.
        For Each p In {Tuple.Create(1, "山田", "ﾔﾏﾀﾞ", "0000000001", "1320000001"), Tuple.Create(2, "佐藤", "ｻﾄｳ", "0000000002", "1320000002")}
            s.AppendFormat("INSERT INTO T022_JkyBase (JkyID,FromDay,ToDay,JkySei,JkyNa,JkySeiKana,JkyNaKana,JkySex,JidouFlg) VALUES ({0},20000101,99999999,'{1}','太郎','{2}','ﾀﾛｳ',0,0);", p.Item1, p.Item2, p.Item3)
            s.AppendFormat("INSERT INTO T024_Shikyuu (ShikyuuKanriID,FromDay,ToDay,JkyID,ShicyousonCD,JkyNo) VALUES ({0},20000101,99999999,{0},'131016','{1}');", p.Item1, p.Item4)
            ' Both headers carry cap 9300, result class 3 and totals 200000/20000/9300, so the two
            ' listed rows differ only in name and other provider.
            s.AppendFormat("INSERT INTO T091_JGK_Header (SKanriID,JgyNo,[Month],JougenGaku,JgkKekka,Sm_AllHyoGaku,Sm_RyoFtnGaku,Sm_JgkRslGaku,InpTime) VALUES ({0},'" & JgyNo & "',202404,9300,3,200000,20000,9300,'2024/05/02 10:00:00');", p.Item1)
            ' Kouban 1 is the office itself (120000, 12000, 9300 managed) and Kouban 2 the other
            ' provider (80000, 8000, 0). The two rows add up to the header totals: 120000 + 80000
            ' = 200000 and 12000 + 8000 = 20000.
            s.AppendFormat("INSERT INTO T092_JGK_Meisai VALUES (202404,{0},'" & JgyNo & "','" & JgyNo & "',1,120000,12000,9300),(202404,{0},'" & JgyNo & "','{1}',2,80000,8000,0);", p.Item1, p.Item5)
        Next
        MasterKit.Sql(env, s.ToString())
    End Sub

    ''' <summary>
    ''' Fixes the service period to April 2024 and the reception date to May 10, 2024, then hands
    ''' the form, its list grid and the driver to body. It returns the messages shown. The expected
    ''' title R2405 and the CSV month 202405 match the reception month, not the service month.
    ''' </summary>
    Private Shared Function OnList(ByVal body As Action(Of Form, C1FlexGrid, YJKit.Driver)) As List(Of String)
        Return MasterKit.OnScreen(Of YJgkrd00.FormSelect)(
            Sub(f, drv)
                MasterKit.SetDate(f, "GcDateSvcFrom", #4/1/2024#)
                MasterKit.SetDate(f, "GcDateSvcTo", #4/1/2024#)
                MasterKit.SetDate(f, "GcDateRecept", #5/10/2024#)
                body(f, CType(MasterKit.Ctl(f, "FGridList"), C1FlexGrid), drv)
            End Sub)
    End Function

    ''' <summary>
    ''' Row 0 is the grid header. For each data row, columns 5, 11, 14 and 16 give name, result
    ''' class, managed amount and other provider, as the expected strings show.
    ''' </summary>
    Private Shared Function Names(ByVal g As C1FlexGrid) As String
        Dim t As New List(Of String)
        For r As Integer = 1 To g.Rows.Count - 1
            t.Add(CStr(g(r, 5)) & "|" & CStr(g(r, 11)) & "|" & CStr(g(r, 14)) & "|" & CStr(g(r, 16)))
        Next
        Return String.Join(",", t)
    End Function

    <Fact>
    Public Sub ListsResultsAndFiltersByTheOtherProvider()
        Using env As New TestEnv
            Prepare(env)
            Dim all As String = "", onlyB As String = "", title As String = ""
            OnList(Sub(f, g, drv)
                       YJKit.Click(f, "ButtonShow")
                       all = Names(g)
                       title = MasterKit.Ctl(f, "GcTextCSVTitle").Text
                       ' Index 2 is the entry that leaves only the recipient whose detail names
                       ' 1320000002.
                       CType(MasterKit.Ctl(f, "ComboSvcJigyoMei"), ComboBox).SelectedIndex = 2
                       YJKit.Click(f, "ButtonShow")
                       onlyB = Names(g)
                   End Sub)
            ' Recipient 2 is listed before recipient 1, so the list is not in ID order.
            Assert.Equal("佐藤　太郎|3|9300|1320000002,山田　太郎|3|9300|1320000001", all)
            Assert.Equal("R2405_00", title)
            Assert.Equal("佐藤　太郎|3|9300|1320000002", onlyB)
        End Using
    End Sub

    <Fact>
    Public Sub CsvHoldsEachResultWithItsProvidersAndIsRegistered()
        Using env As New TestEnv
            Prepare(env)
            Dim msgs = OnList(Sub(f, g, drv)
                                  YJKit.Click(f, "ButtonShow")
                                  ' Grid row 2 is recipient 1 in the listing order above, so the
                                  ' CSV holds only that recipient's records.
                                  g(2, 0) = True
                                  MasterKit.Press(f, "TButtonCSV")
                              End Sub)
            Assert.Contains("伝送用ファイルの作成が完了しました。", msgs)
            Dim lines() As String = File.ReadAllLines(Path.Combine(env.Root, "CSV", JgyNo, "R2405_00.csv"))
            ' The records are a type-1 header with J41 and the reception month, a J411 "01" record
            ' with cap, class and totals, one J411 "02" record per Kouban, and a type-3 trailer.
            ' The second field numbers the records 1 to 5.
            Assert.Equal({"""1"",""1"",""0"",""3"",""J41"",""0"",""" & JgyNo & """,""0"",""1"",""202405"",",
                          """2"",""2"",""J411"",""01"",""202404"",""1"",""131016"",""" & JgyNo & """,""0000000001"",""ﾔﾏﾀﾞ ﾀﾛｳ"",,""9300"",""3"",""200000"",""20000"",""9300""",
                          """2"",""3"",""J411"",""02"",""202404"",""131016"",""" & JgyNo & """,""0000000001"",""1"",""" & JgyNo & """,""120000"",""12000"",""9300""",
                          """2"",""4"",""J411"",""02"",""202404"",""131016"",""" & JgyNo & """,""0000000001"",""2"",""1320000001"",""80000"",""8000"",""0""",
                          """3"",""5"""}, lines)
            ' Registration stores file type R with the same title the CSV file is named after.
            Assert.Equal("R|R2405_00", MasterKit.Sql(env, "SELECT FileType || '|' || CSVTitle FROM T201_CSVInfo;"))
        End Using
    End Sub

    <Fact>
    Public Sub NothingTickedIsRefused()
        Using env As New TestEnv
            Prepare(env)
            Dim msgs = OnList(Sub(f, g, drv)
                                  YJKit.Click(f, "ButtonShow")
                                  MasterKit.Press(f, "TButtonCSV")
                              End Sub)
            Assert.Contains("出力する受給者を選択してください。", msgs)
            ' A refused output registers nothing in T201.
            Assert.Equal("0", MasterKit.Sql(env, "SELECT COUNT(*) FROM T201_CSVInfo;"))
        End Using
    End Sub
End Class
