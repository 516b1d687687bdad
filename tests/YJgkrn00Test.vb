Imports C1.Win.C1FlexGrid

''' <summary>
''' 040 YJgkrn00 上限額管理 (FormSelect, opened from the claims menu 013): for the recipients whose cap
''' this office manages, this office's claim (T041) and the other providers' amounts (T092) are put
''' against the cap (T039, else T024), and the result class and each provider's amount are written
''' to T091/T092.
''' </summary>
Public Class YJgkrn00Test

    Private Shared Function Rows(ByVal g As C1FlexGrid) As String
        Dim t As New List(Of String)
        For r As Integer = 1 To g.Rows.Count - 1
            Dim row As Integer = r
            t.Add(String.Join("|", Enumerable.Range(3, 10).Select(Function(c) CStr(g(row, c)))))
        Next
        Return String.Join(",", t)
    End Function

    <Fact>
    Public Sub CapManagementGivesEachResultClass()
        Using env As New TestEnv
            JogenKit.Prepare(env)
            JogenKit.OtherAmounts(env)
            Dim before As String = "", after As String = ""
            Dim msgs = JogenKit.OnScreen("ButtonJogenKanri",
                Sub(f, drv)
                    JogenKit.ShowMonth(f)
                    Dim g As C1FlexGrid = JogenKit.Grid(f)
                    before = Rows(g)
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonExec")
                    after = Rows(g)
                End Sub)
            Assert.Equal({"上限額管理が完了しました。"}, msgs)
            ' The recipient without this office as cap manager is not listed; the cap of 3 is T039's.
            Assert.Equal("0000000001|山田　一郎|9300|120000|9300|50000|5000|||," &
                         "0000000002|佐藤　二郎|9300|30000|3000|20000|2000|||," &
                         "0000000003|鈴木　三郎|37200|200000|20000|250000|25000|||", before)
            Assert.Matches("^0000000001\|山田　一郎\|9300\|120000\|9300\|50000\|5000\|1\|9300\|\d{4}/\d\d/\d\d \d\d:\d\d," &
                           "0000000002\|佐藤　二郎\|9300\|30000\|3000\|20000\|2000\|2\|5000\|[^,]+," &
                           "0000000003\|鈴木　三郎\|37200\|200000\|20000\|250000\|25000\|3\|37200\|[^,]+$", after)
            ' 1: this office's burden reaches the cap; 2: the total is within it; 3: shared out in Kouban order (own office first).
            Assert.Equal("1|9300|1|170000|14300|9300|1" & vbLf &
                         "2|9300|2|50000|5000|5000|1" & vbLf &
                         "3|37200|3|450000|45000|37200|1",
                         JogenKit.Sql(env, "SELECT SKanriID, JougenGaku, JgkKekka, Sm_AllHyoGaku, Sm_RyoFtnGaku, Sm_JgkRslGaku, InpTime IS NOT NULL FROM T091_JGK_Header ORDER BY SKanriID;"))
            Assert.Equal("1|1|1310000001|120000|9300|9300" & vbLf & "1|2|1320000002|50000|5000|0" & vbLf &
                         "2|1|1310000001|30000|3000|3000" & vbLf & "2|2|1320000001|20000|2000|2000" & vbLf &
                         "3|1|1310000001|200000|20000|20000" & vbLf & "3|2|1320000002|100000|10000|10000" & vbLf & "3|3|1320000001|150000|15000|7200",
                         JogenKit.Sql(env, "SELECT SKanriID, Kouban, SvcJgyNo, AllHyoGaku, RyoFtnGaku, JgkRslGaku FROM T092_JGK_Meisai WHERE JgyNo = '" & JogenKit.JgyNo & "' AND [Month] = 202404 ORDER BY SKanriID, Kouban;"))
        End Using
    End Sub

    <Fact>
    Public Sub OnlyTheTickedRecipientIsManagedAndGetsItsHeader()
        Using env As New TestEnv
            JogenKit.Prepare(env)
            JogenKit.OnScreen("ButtonJogenKanri",
                Sub(f, drv)
                    JogenKit.ShowMonth(f)
                    JogenKit.Grid(f)(2, 0) = True
                    ClaimsKit.Press(f, "TButtonExec")
                End Sub)
            ' No other provider entered: recipient 2's own 3000 is within the cap; only its rows are written.
            Assert.Equal("2|9300|2|30000|3000|3000", JogenKit.Sql(env, "SELECT SKanriID, JougenGaku, JgkKekka, Sm_AllHyoGaku, Sm_RyoFtnGaku, Sm_JgkRslGaku FROM T091_JGK_Header;"))
            Assert.Equal("2|1|1310000001|3000", JogenKit.Sql(env, "SELECT SKanriID, Kouban, SvcJgyNo, JgkRslGaku FROM T092_JGK_Meisai;"))
        End Using
    End Sub

    <Fact>
    Public Sub NothingTickedIsRefused()
        Using env As New TestEnv
            JogenKit.Prepare(env)
            Dim msgs = JogenKit.OnScreen("ButtonJogenKanri",
                Sub(f, drv)
                    JogenKit.ShowMonth(f)
                    ClaimsKit.Press(f, "TButtonExec")
                End Sub)
            Assert.Equal({"上限額管理を行う受給者を選択してください。"}, msgs)
            Assert.Equal("0", JogenKit.Sql(env, "SELECT COUNT(*) FROM T091_JGK_Header;"))
        End Using
    End Sub

    <Fact>
    Public Sub MonthWithoutRecipientsSaysSoAndKeepsTheButtonOff()
        Using env As New TestEnv
            JogenKit.Prepare(env)
            Dim enabled As Boolean = True
            JogenKit.Sql(env, "UPDATE T024_Shikyuu SET JK_JgyNo = '9999999999';")
            Dim msgs = JogenKit.OnScreen("ButtonJogenKanri",
                Sub(f, drv)
                    JogenKit.ShowMonth(f)
                    enabled = CType(f.Controls("ToolStrip1"), ToolStrip).Items("TButtonExec").Enabled
                End Sub)
            Assert.Equal({"該当する受給者がいません。"}, msgs)
            Assert.False(enabled)
        End Using
    End Sub

End Class

''' <summary>
''' What the cap-management tests (040, 041, 014) share: the managing office, two other providers,
''' four recipients (1 to 3 managed by the office, 4 by nobody), the office's claims for April 2024,
''' and the screens opened from the claims menu 013 for that office.
''' </summary>
Friend NotInheritable Class JogenKit

    Public Const JgyNo As String = ClaimsKit.JgyNo
    Public Const OtherA As String = "1320000001"
    Public Const OtherB As String = "1320000002"

    Public Shared Function Sql(ByVal env As TestEnv, ByVal text As String) As String
        Return ClaimsKit.Sql(env, text)
    End Function

    Public Shared Sub Prepare(ByVal env As TestEnv)
        ClaimsKit.Office(env)
        Sql(env, "INSERT INTO T071_OtherJgy VALUES ('" & OtherA & "','他社Ａ',0,1),('" & OtherB & "','他社Ｂ',0,1);")
        ClaimsKit.Recipient(env, 1, "0000000001", "山田", "一郎", "ﾔﾏﾀﾞ", "ｲﾁﾛｳ", 0, JgyNo)
        ClaimsKit.Recipient(env, 2, "0000000002", "佐藤", "二郎", "ｻﾄｳ", "ｼﾞﾛｳ", 0, JgyNo)
        ClaimsKit.Recipient(env, 3, "0000000003", "鈴木", "三郎", "ｽｽﾞｷ", "ｻﾌﾞﾛｳ", 0, JgyNo)
        ClaimsKit.Recipient(env, 4, "0000000004", "田中", "四郎", "ﾀﾅｶ", "ｼﾛｳ", 0, "")
        ' Caps: 9300 on every grant; recipient 3's burden record (T039) says 37200 for the month.
        ' Own burden: Sm_CyoRiyouFtnCom if above 0, else Sm_AtpRyoFtn if above 0, else Sm_JougenGaku.
        Sql(env, "UPDATE T024_Shikyuu SET JougenGaku = 9300;" &
                 "INSERT INTO T039_RyoFtn (ShikyuuKanriID, FromDay, ToDay, JougenGaku) VALUES (3, 20240401, 20250331, 37200), (3, 20230401, 20240331, 9300);" &
                 "INSERT INTO T041_RM_Header (ShikyuuKanriID, JgyNo, [Month], RMType, Sm_HiyouSum, Sm_CyoRiyouFtnCom, Sm_AtpRyoFtn, Sm_JougenGaku) VALUES " &
                 "(1,'" & JgyNo & "',202404,1,120000,0,0,9300),(2,'" & JgyNo & "',202404,1,30000,3000,0,9300)," &
                 "(3,'" & JgyNo & "',202404,1,200000,0,0,20000),(3,'" & JgyNo & "',202404,99,70000,0,0,9300),(4,'" & JgyNo & "',202404,1,10000,0,0,9300);")
    End Sub

    ''' <summary>The other providers' amounts as 041 keeps them, for recipients 1 to 3.</summary>
    Public Shared Sub OtherAmounts(ByVal env As TestEnv)
        Dim j As String = JgyNo
        Sql(env,
            "INSERT INTO T091_JGK_Header (SKanriID, JgyNo, [Month], JougenGaku, JgkKekka) VALUES (1,'" & j & "',202404,0,0),(2,'" & j & "',202404,0,0),(3,'" & j & "',202404,0,0);" &
            "INSERT INTO T092_JGK_Meisai VALUES (202404,1,'" & j & "','" & OtherB & "',2,50000,5000,0)," &
            "(202404,2,'" & j & "','" & OtherA & "',2,20000,2000,0)," &
            "(202404,3,'" & j & "','" & OtherB & "',2,100000,10000,0)," &
            "(202404,3,'" & j & "','" & OtherA & "',3,150000,15000,0);")
    End Sub

    Public Shared Function Grid(ByVal f As Form) As C1FlexGrid
        Return CType(ClaimsKit.Ctl(f, "FGridList"), C1FlexGrid)
    End Function

    ''' <summary>April 2024 and 表示.</summary>
    Public Shared Sub ShowMonth(ByVal f As Form)
        CType(ClaimsKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate).Value = New DateTime(2024, 4, 1)
        YJKit.Click(f, "ButtonShow")
    End Sub

    ''' <summary>
    ''' The screen behind this claims-menu button (FormSelect), run through the menu when 013 is
    ''' built, else opened directly after writing the office file as the menu does. With body Nothing
    ''' the screen is expected to close itself while it loads.
    ''' </summary>
    Public Shared Function OnScreen(ByVal button As String, ByVal body As Action(Of Form, YJKit.Driver)) As List(Of String)
        If Type.GetType("YJrcpt00.FormRcptMenu, YJrcpt00", False) IsNot Nothing Then
            Return ClaimsKit.OnScreen(button, If(body Is Nothing, Nothing, "FormSelect"), body)
        End If
        Dim screens As New Dictionary(Of String, String) From {
            {"ButtonTasyaFutan", "YJtrfn00.FormSelect, YJtrfn00"}, {"ButtonJogenKanri", "YJgkrn00.FormSelect, YJgkrn00"},
            {"ButtonJogenKekka", "YJgkrd00.FormSelect, YJgkrd00"}}
        Assert.True(New DordaVo.ClassComSelJgInfo With {.JgyNo = JgyNo, .JgyMei = ClaimsKit.JgyMei}.OutputJgInfo())
        Dim texts As New List(Of String)
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    Using f As Form = CType(Activator.CreateInstance(Type.GetType(screens(button), True)), Form)
                        If body IsNot Nothing Then
                            drv.OnForm(Function(s) s Is f AndAlso s.Visible, Sub(s)
                                                                              body(s, drv)
                                                                              s.Close()
                                                                          End Sub)
                        End If
                        f.ShowDialog()
                        drv.WaitDone()
                    End Using
                    texts.AddRange(drv.Messages)
                End Using
            End Sub)
        Return texts
    End Function

End Class
