Imports C1.Win.C1FlexGrid

''' <summary>
''' 041 YJtrfn00 他社分利用者負担額入力 (FormSelect, opened from the claims menu 013): for the chosen
''' other provider and month, the recipients whose cap this office manages are listed, and the
''' provider's total cost and user burden entered for each are kept in T092 under a T091 row.
''' </summary>
Public Class YJtrfn00Test

    ''' <summary>Chooses the other provider (0: 他社Ａ, 1: 他社Ｂ) and April 2024, and presses 表示.</summary>
    Private Shared Sub ShowList(ByVal f As Form, ByVal provider As Integer)
        ' The other providers fill the combo in this order, so the index passed in picks which
        ' provider's amounts are shown.
        Dim combo As ComboBox = CType(ClaimsKit.Ctl(f, "ComboSvcJigyoMei"), ComboBox)
        Assert.Equal({"他社Ａ", "他社Ｂ"}, combo.Items.Cast(Of Object).Select(Function(x) CStr(x)))
        combo.SelectedIndex = provider
        JogenKit.ShowMonth(f)
    End Sub

    ''' <summary>
    ''' Gives recipient number, name, total cost and burden for each row, with rows joined by ",";
    ''' empty cells come out as empty strings.
    ''' </summary>
    Private Shared Function Rows(ByVal g As C1FlexGrid) As String
        Dim t As New List(Of String)
        For r As Integer = 1 To g.Rows.Count - 1
            t.Add(CStr(g(r, 2)) & "|" & CStr(g(r, 3)) & "|" & CStr(g(r, 5)) & "|" & CStr(g(r, 6)))
        Next
        Return String.Join(",", t)
    End Function

    Private Shared Function Meisai(ByVal env As TestEnv) As String
        ' The ordering by recipient and Kouban keeps the result stable between runs.
        Return JogenKit.Sql(env, "SELECT SKanriID, SvcJgyNo, Kouban, AllHyoGaku, RyoFtnGaku FROM T092_JGK_Meisai ORDER BY SKanriID, Kouban;")
    End Function

    <Fact>
    Public Sub EnterOtherProvidersAmountsForTwoRecipients()
        Using env As New TestEnv
            JogenKit.Prepare(env)
            Dim listed As String = "", code As String = "", shownA As String = "", shownB As String = ""
            Dim msgs = JogenKit.OnScreen("ButtonTasyaFutan",
                Sub(f, drv)
                    ShowList(f, 0)
                    code = ClaimsKit.Ctl(f, "LabelSvcJigyoCD").Text
                    Dim g As C1FlexGrid = JogenKit.Grid(f)
                    listed = Rows(g)
                    ' Grid rows 2 and 3 are recipients 2 and 3; row 1 is left empty.
                    g(2, 5) = 20000 : g(2, 6) = 2000
                    g(3, 5) = 150000 : g(3, 6) = 15000
                    ClaimsKit.Press(f, "TButtonSave")
                    shownA = Rows(g)
                    ' Changing the provider shows the list again, and provider B's amounts start
                    ' empty.
                    ShowList(f, 1)
                    g(3, 5) = 100000 : g(3, 6) = 10000
                    ClaimsKit.Press(f, "TButtonSave")
                    shownB = Rows(g)
                End Sub)
            Assert.Equal(JogenKit.OtherA, code)
            ' Recipient 4 has no cap manager: not listed.
            Assert.Equal("0000000001|山田　一郎||,0000000002|佐藤　二郎||,0000000003|鈴木　三郎||", listed)
            Assert.Equal("0000000001|山田　一郎||,0000000002|佐藤　二郎|20000|2000,0000000003|鈴木　三郎|150000|15000", shownA)
            Assert.Equal("0000000001|山田　一郎||,0000000002|佐藤　二郎||,0000000003|鈴木　三郎|100000|10000", shownB)
            Assert.Equal({"他社分の利用者負担額を登録しました。", "他社分の利用者負担額を登録しました。"}, msgs)
            ' Kouban 1 is left for this office; the others follow in the order entered.
            Assert.Equal("2|1320000001|2|20000|2000" & vbLf & "3|1320000001|2|150000|15000" & vbLf & "3|1320000002|3|100000|10000", Meisai(env))
            ' A T091 header with JgkKekka 0 is created only for recipients that got amounts.
            Assert.Equal("2|1310000001|202404|0" & vbLf & "3|1310000001|202404|0",
                         JogenKit.Sql(env, "SELECT SKanriID, JgyNo, [Month], JgkKekka FROM T091_JGK_Header ORDER BY SKanriID;"))
        End Using
    End Sub

    <Fact>
    Public Sub ChangedAmountsUpdateTheRowAndCallForANewCapManagement()
        Using env As New TestEnv
            JogenKit.Prepare(env)
            Dim j As String = JogenKit.JgyNo
            ' Both recipients start with JgkKekka 2 or 3 and an InpTime, an own-office row under
            ' Kouban 1 and a provider A row under Kouban 2.
            JogenKit.Sql(env,
                "INSERT INTO T091_JGK_Header (SKanriID, JgyNo, [Month], JougenGaku, JgkKekka, InpTime) VALUES (2,'" & j & "',202404,9300,2,'2024/05/02 10:00:00'),(3,'" & j & "',202404,37200,3,'2024/05/02 10:00:00');" &
                "INSERT INTO T092_JGK_Meisai VALUES (202404,2,'" & j & "','" & j & "',1,30000,3000,3000),(202404,2,'" & j & "','" & JogenKit.OtherA & "',2,20000,2000,2000)," &
                "(202404,3,'" & j & "','" & j & "',1,200000,20000,20000),(202404,3,'" & j & "','" & JogenKit.OtherA & "',2,150000,15000,15000);")
            Dim shown As String = ""
            JogenKit.OnScreen("ButtonTasyaFutan",
                Sub(f, drv)
                    ShowList(f, 0)
                    Dim g As C1FlexGrid = JogenKit.Grid(f)
                    shown = Rows(g)
                    ' Clearing both amounts removes recipient 2's provider A row.
                    g(2, 5) = Nothing : g(2, 6) = Nothing
                    ' Only the burden changes, from 15000 to 16000.
                    g(3, 6) = 16000
                    ClaimsKit.Press(f, "TButtonSave")
                End Sub)
            Assert.Equal("0000000001|山田　一郎||,0000000002|佐藤　二郎|20000|2000,0000000003|鈴木　三郎|150000|15000", shown)
            ' Emptied: the row goes; changed: the amounts change and the managed amount is cleared.
            Assert.Equal("2|1310000001|1|30000|3000" & vbLf & "3|1310000001|1|200000|20000" & vbLf & "3|1320000001|2|150000|16000", Meisai(env))
            ' Both headers are reset to JgkKekka 0 with a null InpTime, recipient 2's as well,
            ' whose row was removed.
            Assert.Equal("0|1" & vbLf & "0|1",
                         JogenKit.Sql(env, "SELECT JgkKekka, InpTime IS NULL FROM T091_JGK_Header ORDER BY SKanriID;"))
        End Using
    End Sub

    <Fact>
    Public Sub BurdenAboveTheCostIsRefused()
        Using env As New TestEnv
            JogenKit.Prepare(env)
            Dim msgs = JogenKit.OnScreen("ButtonTasyaFutan",
                Sub(f, drv)
                    ShowList(f, 0)
                    Dim g As C1FlexGrid = JogenKit.Grid(f)
                    ' The burden of 2000 is above the cost of 1000 on row 1.
                    g(1, 5) = 1000 : g(1, 6) = 2000
                    ClaimsKit.Press(f, "TButtonSave")
                End Sub)
            ' The message starts with the recipient's name; nothing at all is saved.
            Assert.Equal({"山田　一郎：利用者負担額が総費用額を超えています。"}, msgs)
            Assert.Equal("0", JogenKit.Sql(env, "SELECT COUNT(*) FROM T092_JGK_Meisai;"))
        End Using
    End Sub

    <Fact>
    Public Sub ShowNeedsAProvider()
        Using env As New TestEnv
            JogenKit.Prepare(env)
            Dim msgs = JogenKit.OnScreen("ButtonTasyaFutan",
                Sub(f, drv)
                    ' Pressing 表示 without choosing a provider gives only this message.
                    YJKit.Click(f, "ButtonShow")
                End Sub)
            Assert.Equal({"他事業者を選択してください。"}, msgs)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutOtherProvidersTheScreenCloses()
        Using env As New TestEnv
            ClaimsKit.Office(env)
            ' Only the office exists, so the screen shows its message and closes, and no body is
            ' needed.
            Dim msgs = JogenKit.OnScreen("ButtonTasyaFutan", Nothing)
            Assert.Equal({"サービス他事業者が登録されていません。"}, msgs)
        End Using
    End Sub

End Class
