Imports System.IO
Imports System.Reflection
Imports System.Text
Imports C1.Win.C1FlexGrid

''' <summary>
''' 011 YJrftd00 利用者負担額一覧表作成 (FormSelect, opened from the claims menu 013) and the program
''' it starts, 030 ZenleRex. Each test makes an office, an other provider that manages the caps and
''' the claims (T041/T044) of its recipients, opens the real screen for the office the menu chose,
''' and presses its buttons.
''' </summary>
Public Class YJrftd00Test

    ''' <summary>Three recipients whose cap manager is ClaimsKit.ToJgyNo, and one of another provider.</summary>
    Private Shared Sub MakeClaims(ByVal env As TestEnv)
        ClaimsKit.Office(env)
        ClaimsKit.Sql(env,
            "INSERT INTO T071_OtherJgy VALUES ('" & ClaimsKit.ToJgyNo & "', '" & ClaimsKit.ToJgyMei & "', 1, 0);" &
            "INSERT INTO T071_OtherJgy VALUES ('1310000077', 'サービスのみ事業所', 0, 1);" &
            "DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD, SvcSyuruiMei, SvcSyuruiRyakusyou, Priority) VALUES ('11', '居宅介護', '居宅', 10), ('22', '生活介護', '生活', 20), ('32', '施設入所', '施設', 600);")
        ClaimsKit.Recipient(env, 1, "0000000001", "青木", "一郎", "ｱｵｷ", "ｲﾁﾛｳ", 0, ClaimsKit.ToJgyNo)
        ClaimsKit.Recipient(env, 2, "0000000002", "井上", "花子", "ｲﾉｳｴ", "ﾊﾅｺ", 1, ClaimsKit.ToJgyNo)
        ClaimsKit.Recipient(env, 3, "0000000003", "上田", "三郎", "ｳｴﾀﾞ", "ｻﾌﾞﾛｳ", 0, ClaimsKit.ToJgyNo)
        ClaimsKit.Recipient(env, 4, "0000000004", "江藤", "四郎", "ｴﾄｳ", "ｼﾛｳ", 0, "1310000088")
        ' The co-payment is Sm_CyoRiyouFtnCom if above 0, else Sm_AtpRyoFtn if above 0, else Sm_JougenGaku.
        ClaimsKit.Sql(env,
            "INSERT INTO T041_RM_Header (ShikyuuKanriID, JgyNo, [Month], RMType, Sm_HiyouSum, Sm_CyoRiyouFtnCom, Sm_AtpRyoFtn, Sm_JougenGaku) VALUES " &
            "(1, '" & ClaimsKit.JgyNo & "', 202611, 1, 120000, 0, 0, 9300)," &
            "(2, '" & ClaimsKit.JgyNo & "', 202611, 1, 80000, 4600, 0, 9300)," &
            "(3, '" & ClaimsKit.JgyNo & "', 202611, 1, 50000, 0, 3700, 37200)," &
            "(3, '" & ClaimsKit.JgyNo & "', 202611, 99, 70000, 0, 0, 37200)," &
            "(4, '" & ClaimsKit.JgyNo & "', 202611, 1, 10000, 0, 0, 9300);" &
            "INSERT INTO T044_RM_Syukei (ShikyuuKanriID, JgyNo, [Month], SvcSyuruiCD) VALUES " &
            "(1, '" & ClaimsKit.JgyNo & "', 202611, '11'), (2, '" & ClaimsKit.JgyNo & "', 202611, '11')," &
            "(3, '" & ClaimsKit.JgyNo & "', 202611, '22'), (3, '" & ClaimsKit.JgyNo & "', 202611, '32');")
    End Sub

    ''' <summary>Chooses the cap manager and November 2026, and presses 表示.</summary>
    Private Shared Sub ShowList(ByVal f As Form)
        Dim combo As ComboBox = CType(ClaimsKit.Ctl(f, "ComboToJigyoMei"), ComboBox)
        Assert.Equal(1, combo.Items.Count)
        combo.SelectedIndex = 0
        CType(ClaimsKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate).Value = New DateTime(2026, 11, 1)
        CType(ClaimsKit.Ctl(f, "GcDatePrintDay"), GrapeCity.Win.Editors.GcDate).Value = New DateTime(2026, 12, 5)
        YJKit.Click(f, "ButtonShow")
    End Sub

    Private Shared Function Grid(ByVal f As Form) As C1FlexGrid
        Return CType(ClaimsKit.Ctl(f, "FGridList"), C1FlexGrid)
    End Function

    <Fact>
    Public Sub ListShowsTheRecipientsOfTheCapManager()
        Using env As New TestEnv
            MakeClaims(env)
            Dim rows As New List(Of String)
            Dim title As String = ""
            Dim msgs = ClaimsKit.OnScreen("ButtonFutanList", "FormSelect",
                Sub(f, drv)
                    ShowList(f)
                    Dim g As C1FlexGrid = Grid(f)
                    For r As Integer = 1 To g.Rows.Count - 1
                        Dim cells As New List(Of String)
                        For c As Integer = 0 To 11
                            cells.Add(Convert.ToString(g(r, c)))
                        Next
                        rows.Add(String.Join("|", cells))
                    Next
                    title = ClaimsKit.Ctl(f, "GcTextCSVTitle").Text
                    Assert.Equal(ClaimsKit.JgyNo, ClaimsKit.Ctl(f, "LabelJigyoCD").Text)
                    Assert.Equal(ClaimsKit.ToJgyNo, ClaimsKit.Ctl(f, "LabelToJigyoCD").Text)
                End Sub)
            Assert.Empty(msgs)
            ' In kana order; the 4th recipient's caps are managed elsewhere, and the RMType 99 row is left out.
            Assert.Equal({
                "False|131016|0000000001|青木　一郎|ｱｵｷ ｲﾁﾛｳ|||120000|9300|11:居宅||",
                "False|131016|0000000002|井上　花子|ｲﾉｳｴ ﾊﾅｺ|||80000|4600|11:居宅||",
                "False|131016|0000000003|上田　三郎|ｳｴﾀﾞ ｻﾌﾞﾛｳ|||50000|3700|32:施設|22:生活|"}, rows)
            Assert.Equal("F2612_00_" & ClaimsKit.ToJgyNo, title)
        End Using
    End Sub

    <Fact>
    Public Sub CsvHoldsTheJ511LinesAndIsRegistered()
        Using env As New TestEnv
            MakeClaims(env)
            Dim msgs = ClaimsKit.OnScreen("ButtonFutanList", "FormSelect",
                Sub(f, drv)
                    ShowList(f)
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonCSV")
                End Sub)
            Assert.Equal({"提出用ファイルの作成が完了しました。"}, msgs)
            Dim csv As String = Path.Combine(env.Root, "CSV", ClaimsKit.JgyNo, "F2612_00_" & ClaimsKit.ToJgyNo & ".csv")
            Assert.True(File.Exists(csv), csv)
            Dim lines() As String = File.ReadAllLines(csv, Encoding.Default)
            Assert.Equal(3, lines.Length)
            Dim first() As String = lines(0).Replace("""", "").Split(","c)
            Assert.Equal({"J511", "202611", ClaimsKit.ToJgyNo, ClaimsKit.JgyNo, "1", ClaimsKit.JgyMei, "0000000001", "131016", "ｱｵｷ ｲﾁﾛｳ", "", "120000", "9300", "11", "", ""}, first)
            Dim third() As String = lines(2).Replace("""", "").Split(","c)
            Assert.Equal("3", third(4))
            Assert.Equal("0000000003", third(6))
            Assert.Equal({"50000", "3700", "32", "22", ""}, third.Skip(10).ToArray())
            Assert.Equal("F|202611|202611|" & ClaimsKit.JgyNo & "|F2612_00_" & ClaimsKit.ToJgyNo,
                         ClaimsKit.Sql(env, "SELECT FileType || '|' || [Month] || '|' || MonthTo || '|' || JgyNo || '|' || CSVTitle FROM T201_CSVInfo;"))
        End Using
    End Sub

    <Fact>
    Public Sub NothingTickedIsRefused()
        Using env As New TestEnv
            MakeClaims(env)
            Dim msgs = ClaimsKit.OnScreen("ButtonFutanList", "FormSelect",
                Sub(f, drv)
                    ShowList(f)
                    ClaimsKit.Press(f, "TButtonAllSelect")
                    ClaimsKit.Press(f, "TButtonAllCancel")
                    ClaimsKit.Press(f, "TButtonCSV")
                    ClaimsKit.Press(f, "TButtonPreview")
                End Sub)
            Assert.Equal({"出力する受給者を選択してください。", "出力する受給者を選択してください。"}, msgs)
            Assert.Empty(Directory.GetFiles(Path.Combine(env.Root, "CSV"), "*.csv", SearchOption.AllDirectories))
            Assert.Equal("0", ClaimsKit.Sql(env, "SELECT COUNT(*) FROM T201_CSVInfo;"))
            Assert.False(File.Exists(env.Folder("Temp") & "YJPrtInfo.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub NoCapManagerClosesTheScreen()
        Using env As New TestEnv
            ClaimsKit.Office(env)
            Dim msgs = ClaimsKit.OnScreen("ButtonFutanList", Nothing, Nothing)
            Assert.Equal({"他事業者が登録されていません。"}, msgs)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewOfTheTickedRowsThroughZenleRex()
        Using env As New TestEnv
            MakeClaims(env)
            ClaimsKit.Flush()
            Dim proc As Process = Nothing
            ClaimsKit.OnScreen("ButtonFutanList", "FormSelect",
                Sub(f, drv)
                    ShowList(f)
                    Dim g As C1FlexGrid = Grid(f)
                    g(1, 0) = True
                    g(3, 0) = True
                    ClaimsKit.Press(f, "TButtonPreview")
                    proc = CType(f.GetType().GetField("hPrintProc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Process)
                    ClaimsKit.EndReport(proc)
                End Sub)
            Assert.NotNull(proc)
            Assert.EndsWith("ZenleRex.exe", proc.StartInfo.FileName)
            ' What the screen leaves for the program: the ticked rows' CSV, their numbers and the print settings.
            Dim temp As String = env.Folder("Temp")
            Dim info() As String = File.ReadAllLines(temp & "YJPrtInfo.txt", Encoding.Default)
            Assert.Equal({"True", "False,1,True", "20261205"}, info.Skip(1).ToArray())
            Assert.Equal({"1", "2"}, File.ReadAllLines(temp & "YJJkySel.txt", Encoding.Default))
            Dim tmp() As String = File.ReadAllLines(info(0), Encoding.Default)
            Assert.Equal(2, tmp.Length)
            Assert.Contains("0000000003", tmp(1))

            ' The program from its start, as ProcessStart runs it: one page with both rows.
            Dim doc As DataDynamics.ActiveReports.Document.Document = ClaimsKit.RunReport("ZenleRex", "ZenleRex.ModuleZenleRex")
            Assert.Equal("利用者負担額一覧表", doc.Name)
            Assert.Equal(1, doc.Pages.Count)
            Dim texts As List(Of String) = doc.Pages(0).Texts.ToList()
            For Each v As String In {"利用者負担額一覧表", ClaimsKit.ToJgyMei, ClaimsKit.JgyMei, "青木　一郎", "上田　三郎", "居宅", "施設", "生活"}
                Assert.Contains(v, texts)
            Next
            Assert.DoesNotContain("井上　花子", texts)
            ' Amounts are printed one digit a box: cost and co-payment of each row.
            Assert.Equal({"120000", "50000"}, ClaimsKit.Boxes(doc, "fldSvcGaku_"))
            Assert.Equal({"9300", "3700"}, ClaimsKit.Boxes(doc, "fldRyoFtn_"))
        End Using
    End Sub

End Class

''' <summary>
''' What the claims tests (011, 013, 019) share: the office the claims menu lists, recipients, the
''' screens opened from the claims menu 013 YJrcpt00 (FormRcptMenu) for that office, and the report
''' programs run from their Sub Main.
''' </summary>
Friend NotInheritable Class ClaimsKit

    Public Const JgyNo As String = "1310000001"
    Public Const JgyMei As String = "ひかり事業所"
    Public Const ToJgyNo As String = "1310000099"
    Public Const ToJgyMei As String = "みどり上限管理事業所"

    Public Shared Function Sql(ByVal env As TestEnv, ByVal text As String) As String
        Return YJKit.Sql(env, "YJMain", text).Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>The office the menu lists (T001_JgyBase).</summary>
    Public Shared Sub Office(ByVal env As TestEnv, Optional ByVal no As String = JgyNo, Optional ByVal name As String = JgyMei)
        Sql(env, "INSERT INTO T001_JgyBase (JgyNo, FromDay, ToDay, JgyMei, PostCD, Address, Telephone, KanriMei, KanriPost) VALUES ('" &
                 no & "', 20000101, 99999999, '" & name & "', '1000001', '東京都千代田区一番町１', '03-1234-5678', '山田太郎', '管理者');")
    End Sub

    ''' <summary>A recipient (T022) and the grant (T024) whose caps JK_JgyNo manages.</summary>
    Public Shared Sub Recipient(ByVal env As TestEnv, ByVal id As Integer, ByVal jkyNo As String, ByVal sei As String, ByVal na As String,
                                ByVal seiKana As String, ByVal naKana As String, ByVal sex As Integer, ByVal jkJgyNo As String,
                                Optional ByVal city As String = "131016")
        Sql(env, "INSERT INTO T022_JkyBase (JkyID, FromDay, ToDay, ShicyousonCD, JkySei, JkyNa, JkySeiKana, JkyNaKana, JkySex, JidouFlg) VALUES (" &
                 id & ", 20000101, 99999999, '" & city & "', '" & sei & "', '" & na & "', '" & seiKana & "', '" & naKana & "', " & sex & ", 0);" &
                 "INSERT INTO T024_Shikyuu (ShikyuuKanriID, FromDay, ToDay, JkyID, ShicyousonCD, JkyNo, JK_JgyNo) VALUES (" &
                 id & ", 20000101, 99999999, " & id & ", '" & city & "', '" & jkyNo & "', '" & jkJgyNo & "');")
    End Sub

    Public Shared Function Ctl(ByVal f As Control, ByVal name As String) As Control
        Return YJKit.Ctl(f, name)
    End Function

    ''' <summary>Clicks a toolbar button (ToolStripButton) of the screen.</summary>
    Public Shared Sub Press(ByVal f As Form, ByVal name As String)
        For Each ts As ToolStrip In f.Controls.OfType(Of ToolStrip)()
            Dim item As ToolStripItem = ts.Items(name)
            If item IsNot Nothing Then
                Assert.True(item.Enabled, name & " is disabled")
                item.PerformClick()
                Application.DoEvents()
                Return
            End If
        Next
        Throw New ArgumentException("no toolbar button " & name)
    End Sub

    ''' <summary>
    ''' Opens the claims menu, chooses the office of this number, presses the menu button and runs
    ''' body on the screen (named formName) it opens; the screen is then closed and the menu too.
    ''' With formName Nothing the screen is expected to close itself while it loads. Gives the texts
    ''' of the message boxes shown meanwhile (answered OK).
    ''' </summary>
    Public Shared Function OnScreen(ByVal button As String, ByVal formName As String, ByVal body As Action(Of Form, YJKit.Driver),
                                    Optional ByVal office As String = JgyNo) As List(Of String)
        Dim texts As New List(Of String)
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    Using menu As New YJrcpt00.FormRcptMenu
                        drv.OnForm(Function(x) x Is menu AndAlso x.Visible,
                                   Sub(x)
                                       Dim combo As ComboBox = CType(Ctl(menu, "ComboJigyoMei"), ComboBox)
                                       For i As Integer = 0 To combo.Items.Count - 1
                                           combo.SelectedIndex = i
                                           If Ctl(menu, "LabelJigyoCD").Text = office Then Exit For
                                       Next
                                       Assert.Equal(office, Ctl(menu, "LabelJigyoCD").Text)
                                       If formName IsNot Nothing Then
                                           drv.OnForm(Function(s) s.Name = formName AndAlso s IsNot menu AndAlso s.Visible,
                                                      Sub(s)
                                                          body(s, drv)
                                                          s.Close()
                                                      End Sub)
                                       End If
                                       YJKit.Click(menu, button)
                                       ' The menu hides while the screen is open and comes back after.
                                       Assert.True(menu.Visible)
                                       menu.Close()
                                   End Sub)
                        menu.ShowDialog()
                        drv.WaitDone()
                    End Using
                    texts.AddRange(drv.Messages)
                End Using
            End Sub)
        Return texts
    End Function

    ''' <summary>Mono keeps registry writes in memory for a while; a program started as a process reads the file.</summary>
    Public Shared Sub Flush()
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SoftWare\ELVEMEX\YShien2\COMMON", True)
            key.Flush()
        End Using
    End Sub

    ''' <summary>
    ''' Ends the report program a screen started (its preview would wait for a user); the test runs
    ''' the program itself with RunReport on the files the screen left.
    ''' </summary>
    Public Shared Sub EndReport(ByVal proc As Process)
        If proc Is Nothing Then Return
        Try
            If Not proc.WaitForExit(3000) Then proc.Kill()
            proc.WaitForExit(10000)
        Catch ex As InvalidOperationException
            ' never started or already gone
        End Try
    End Sub

    ''' <summary>
    ''' Runs a report program from its Sub Main with the menu's name as its argument, as
    ''' ProcessStart does, and gives the document its preview shows (the preview is then closed).
    ''' The module's fields are set up afresh before and after, as in a process of its own.
    ''' </summary>
    Public Shared Function RunReport(ByVal program As String, ByVal moduleName As String) As DataDynamics.ActiveReports.Document.Document
        Dim m As Type = Reflection.Assembly.Load(program).GetType(moduleName, True)
        Dim main As Reflection.MethodInfo = m.GetMethod("Main", Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim doc As DataDynamics.ActiveReports.Document.Document = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Try
            YJKit.RunUi(
                Sub()
                    m.TypeInitializer.Invoke(Nothing, Nothing)
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormPreview",
                                   Sub(f)
                                       doc = CType(Ctl(f, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer).Document
                                       f.Close()
                                   End Sub)
                        main.Invoke(Nothing, New Object() {New String() {"YJmenu00"}})
                        drv.WaitDone(30)
                        Assert.Empty(drv.Messages)
                    End Using
                End Sub)
        Finally
            m.TypeInitializer.Invoke(Nothing, Nothing)
        End Try
        Assert.NotNull(doc)
        Return doc
    End Function

    ''' <summary>
    ''' The texts of the report fields whose name starts with prefix (one character a box), joined
    ''' per printed line over all pages, e.g. fldSvcGaku_01..06 of each row.
    ''' </summary>
    Public Shared Function Boxes(ByVal doc As DataDynamics.ActiveReports.Document.Document, ByVal prefix As String) As String()
        Dim lines As New List(Of String)
        For Each pg As DataDynamics.ActiveReports.Document.Page In doc.Pages
            Dim found As New List(Of Tuple(Of Single, Single, String))
            For Each it As Object In Items(pg)
                If CStr(Field(it, "Name")).StartsWith(prefix) AndAlso Field(it, "Kind").ToString = "Text" Then
                    found.Add(Tuple.Create(CSng(Field(it, "Y")), CSng(Field(it, "X")), CStr(Field(it, "Text"))))
                End If
            Next
            For Each row In found.GroupBy(Function(t) Math.Round(t.Item1, 2)).OrderBy(Function(g) g.Key)
                Dim s As String = String.Concat(row.OrderBy(Function(t) t.Item2).Select(Function(t) t.Item3)).Replace(" ", "").Replace("　", "")
                If s <> "" Then lines.Add(s)
            Next
        Next
        Return lines.ToArray()
    End Function

    ''' <summary>The text of the field of this name on the page ("" when it prints none).</summary>
    Public Shared Function Named(ByVal pg As DataDynamics.ActiveReports.Document.Page, ByVal name As String) As String
        For Each it As Object In Items(pg)
            If CStr(Field(it, "Name")) = name AndAlso Field(it, "Kind").ToString = "Text" Then Return CStr(Field(it, "Text"))
        Next
        Return ""
    End Function

    Private Shared Function Items(ByVal pg As DataDynamics.ActiveReports.Document.Page) As IEnumerable
        Return CType(pg.GetType().GetProperty("Items", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(pg), IEnumerable)
    End Function

    Private Shared Function Field(ByVal it As Object, ByVal name As String) As Object
        Return it.GetType().GetField(name).GetValue(it)
    End Function

End Class
