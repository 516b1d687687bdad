Imports System.IO
Imports System.Reflection
Imports System.Text
Imports C1.Win.C1FlexGrid

''' <summary>
''' 023 YJiryk00 医療費控除証明書作成 and its report program 015 YJiryk01: a certificate made from the
''' recipient's claims of the year before (FormJkySelect, FormEdit), changed and deleted through the
''' list screen, the checks the editor makes, and the certificate's page as YJiryk01 lays it out.
''' </summary>
Public Class YJiryk00Test

    Private Const JgyNo As String = "1310000001"
    ''' <summary>
    ''' Evaluated once when the class is first used. The claims, periods and expected texts all
    ''' follow the year before the run date, so the tests do not go stale as years pass.
    ''' </summary>
    Private Shared ReadOnly Yr As Integer = Year(Now) - 1

    ''' <summary>
    ''' The office, the city, two recipients (only 山田 has claims of this office) and the claims of
    ''' the year before: 居宅介護 (11) and 短期入所 (24), which the certificate covers, and 生活介護 (22),
    ''' which it does not.
    ''' </summary>
    Private Shared Sub Prepare(ByVal env As TestEnv)
        Dim s As New StringBuilder
        ' The office name, address and manager name stored here are the ones the printed page is
        ' later checked for.
        s.Append("INSERT INTO T001_JgyBase (JgyNo,FromDay,ToDay,JgyMei,PostCD,Address,Telephone,KanriMei,KanriPost) VALUES ('" & JgyNo & "',20000101,99999999,'医療ゆうケア','1000001','東京都千代田区一番町１','03-1234-5678','代表　一郎','代表取締役');")
        s.Append("INSERT INTO T011_Shicyouson (ShicyousonCD,FukushiCD,SMeiKanji) VALUES ('131016','0','千代田区');")
        ' Recipient 1 is female (JkySex 1) and born 1970-03-09. The editor shows this as Showa 45,
        ' and the page marks it with the female and Showa shapes.
        s.Append("INSERT INTO T022_JkyBase (JkyID,FromDay,ToDay,JkySei,JkyNa,JkySeiKana,JkyNaKana,JkySex,JkyBirthday,JkyAddress,JidouFlg) VALUES (1,20000101,99999999,'山田','花子','ﾔﾏﾀﾞ','ﾊﾅｺ',1,19700309,'東京都千代田区二番町２',0);")
        s.Append("INSERT INTO T022_JkyBase (JkyID,FromDay,ToDay,JkySei,JkyNa,JkySeiKana,JkyNaKana,JkySex,JkyBirthday,JkyAddress,JidouFlg) VALUES (2,20000101,99999999,'佐藤','次郎','ｻﾄｳ','ｼﾞﾛｳ',0,19800101,'東京都千代田区三番町３',0);")
        ' Both grants run from 2000 onward, so any period in Yr has a decision. The 1990 period in
        ' the refusal test has none.
        s.Append("INSERT INTO T024_Shikyuu (ShikyuuKanriID,FromDay,ToDay,JkyID,ShicyousonCD,JkyNo) VALUES (1,20000101,99999999,1,'131016','0000000001'),(2,20000101,99999999,2,'131016','0000000002');")
        ' Tuples are (month, service kind, burden). The certificate total 4500 is March's 3000 for
        ' kind 11 plus July's 1500 for kind 24; the 9999 of kind 22 is left out. From April onward
        ' only the 1500 remains.
        For Each m In {Tuple.Create(3, "11", 3000), Tuple.Create(7, "24", 1500), Tuple.Create(7, "22", 9999)}
            ' For example, with Yr = 2024 and month 3 the claim month is 202403.
            Dim mon As Integer = Yr * 100 + m.Item1
            s.AppendFormat("INSERT INTO T041_RM_Header (ShikyuuKanriID,JgyNo,[Month],RMType) VALUES (1,'{0}',{1},1);", JgyNo, mon)
            ' One aggregate row per claim header, on page 1, column 1, carrying the service kind
            ' and its burden.
            s.AppendFormat("INSERT INTO T044_RM_Syukei (ShikyuuKanriID,JgyNo,[Month],RMType,PageNo,ColNo,SvcSyuruiCD,DecRyoFtn) VALUES (1,'{0}',{1},1,1,1,'{2}',{3});", JgyNo, mon, m.Item2, m.Item3)
        Next
        ' Claims of the year before that for 佐藤 stay outside the list's period.
        s.AppendFormat("INSERT INTO T041_RM_Header (ShikyuuKanriID,JgyNo,[Month],RMType) VALUES (2,'{0}',{1},1);", JgyNo, (Yr - 1) * 100 + 5)
        ' The relation master is replaced by three entries, so ComboZokugara's contents do not
        ' depend on seeded data. The saved-row test expects index 1 to store relation ID 1.
        s.Append("DELETE FROM T901_Zokugara; INSERT INTO T901_Zokugara VALUES (1,'父',1),(2,'母',2),(9,'本人',61);")
        MasterKit.Sql(env, s.ToString())
    End Sub

    ''' <summary>A certificate for 山田 stored as FormEdit stores it (base row and service kinds).</summary>
    Private Shared Sub StoredCertificate(ByVal env As TestEnv)
        ' Certificate 5 covers recipient 1 for the whole of Yr, with burden 4500 and relation 1.
        ' Its kinds ア and ウ are what the editor shows as CheckSvcA and CheckSvcU and the page as
        ' shpA and shpU.
        MasterKit.Sql(env, "INSERT INTO T301_IryBas VALUES (5,'" & JgyNo & "','131016',1,'山田　太郎',1,'東京都千代田区二番町２','千代田クリニック','東京都千代田区四番町４','医師　三郎'," & Yr & "0101," & Yr & "1231,4500,'" & Yr + 1 & "/01/10 10:00:00');" &
                           "INSERT INTO T302_IryDtl VALUES (5,'ア'),(5,'ウ');")
    End Sub

    Private Shared Function Cx(ByVal f As Form, ByVal name As String) As Control
        Return MasterKit.Ctl(f, name)
    End Function

    ''' <summary>
    ''' "CheckSvc" is eight characters, so Substring(8) leaves A, I, U or E. Ticked boxes are always
    ''' reported in that fixed order.
    ''' </summary>
    Private Shared Function Checked(ByVal f As Form) As String
        Dim t As New List(Of String)
        For Each n In {"CheckSvcA", "CheckSvcI", "CheckSvcU", "CheckSvcE"}
            If CType(Cx(f, n), CheckBox).Checked Then t.Add(n.Substring(8))
        Next
        Return String.Join(",", t)
    End Function

    ''' <summary>
    ''' For each data row below the header, columns 3, 7, 8 and 10 give name, period text, burden,
    ''' and the value the assertions expect as 1.
    ''' </summary>
    Private Shared Function Rows(ByVal g As C1FlexGrid) As String
        Dim t As New List(Of String)
        For r As Integer = 1 To g.Rows.Count - 1
            t.Add(CStr(g(r, 3)) & "|" & CStr(g(r, 7)) & "|" & CStr(g(r, 8)) & "|" & CStr(g(r, 10)))
        Next
        Return String.Join(",", t)
    End Function

    <Fact>
    Public Sub CreateFromTheClaimsThenChangeThenDelete()
        Using env As New TestEnv
            Prepare(env)
            ' These are filled inside the form handlers and asserted only after the list screen
            ' has closed.
            Dim pick As String = "", kinds As String = "", amount As Decimal?, person As String = ""
            Dim made As String = "", changed As String = "", afterDelete As String = ""
            Dim editKinds As String = "", editPayer As String = "", stillModal As Boolean
            Dim msgs = MasterKit.OnScreen(Of YJiryk00.FormSelect)(
                Sub(f, drv)
                    Dim g As C1FlexGrid = CType(Cx(f, "FGridList"), C1FlexGrid)
                    ' 新規: the recipient list holds only who has claims of this office in the period.
                    drv.OnForm("FormJkySelect",
                               Sub(j)
                                   ' Columns 1 and 2 give each offered recipient's number and
                                   ' name. Only recipient 1 is expected, because recipient 2's
                                   ' claim lies outside the default period.
                                   Dim jg As C1FlexGrid = CType(Cx(j, "FGridList"), C1FlexGrid)
                                   For r As Integer = 1 To jg.Rows.Count - 1
                                       pick &= CStr(jg(r, 1)) & "|" & CStr(jg(r, 2)) & ";"
                                   Next
                                   YJKit.Click(j, "ButtonSelect")
                               End Sub)
                    drv.OnForm("FormEdit",
                               Sub(ed)
                                   ' The kind boxes and the total are preset from the claims:
                                   ' kinds 11 and 24 tick A and U, and kind 22 ticks nothing.
                                   kinds = Checked(ed)
                                   amount = CType(Cx(ed, "GcNumberRyoFtnSum"), GrapeCity.Win.Editors.GcNumber).Value
                                   person = Cx(ed, "LabelJkyMei").Text & "|" & Cx(ed, "LabelBirthday").Text
                                   ' Copies the recipient as payer. When the certificate is
                                   ' reopened, the payer is the recipient's own name with the
                                   ' relation shown as the self entry.
                                   YJKit.Click(ed, "ButtonJkyCopy")
                                   Cx(ed, "GcTextIryMei").Text = "千代田クリニック"
                                   Cx(ed, "GcTextIryAddress").Text = "東京都千代田区四番町４"
                                   Cx(ed, "GcTextIryDrMei").Text = "医師　三郎"
                                   YJKit.Click(ed, "ButtonSave")
                               End Sub)
                    ' Handlers are registered before the press because the press opens the modal
                    ' screens and returns only after they have closed.
                    MasterKit.Press(f, "TButtonNew")
                    made = Rows(g)
                    ' The list hid itself while the editor was open and is the menu's modal screen again.
                    stillModal = f.Visible AndAlso f.Modal
                    ' 変更: the stored certificate comes back into the editor; the amount is changed by hand.
                    drv.OnForm("FormEdit",
                               Sub(ed)
                                   editKinds = Checked(ed)
                                   editPayer = Cx(ed, "GcTextFtnMei").Text & "|" & CType(Cx(ed, "ComboZokugara"), ComboBox).Text
                                   ' Only the amount change is visible in the list afterwards
                                   ' (4500 becomes 4000). The unticked U is not asserted.
                                   MasterKit.SetNumber(ed, "GcNumberRyoFtnSum", 4000)
                                   CType(Cx(ed, "CheckSvcU"), CheckBox).Checked = False
                                   YJKit.Click(ed, "ButtonSave")
                               End Sub)
                    ' The change and delete buttons act on the current grid row, so row 1 (the
                    ' only certificate) is selected each time.
                    g.Row = 1
                    MasterKit.Press(f, "TButtonChange")
                    changed = Rows(g)
                    ' 削除: asked first, then T301 and T302 go.
                    drv.Answer("OK")
                    g.Row = 1
                    MasterKit.Press(f, "TButtonDelete")
                    afterDelete = Rows(g)
                End Sub)
            Assert.Equal("0000000001|山田　花子;", pick)
            Assert.Equal("A,U", kinds)
            Assert.Equal(4500D, amount)
            Assert.StartsWith("山田　花子|昭和45年03月09日", person)
            Assert.Equal("山田　花子|" & Yr & "/01 ～ " & Yr & "/12|4500|1", made)
            Assert.True(stillModal)
            Assert.Equal("A,U", editKinds)
            Assert.Equal("山田　花子|本人", editPayer)
            Assert.Equal("山田　花子|" & Yr & "/01 ～ " & Yr & "/12|4000|1", changed)
            Assert.Equal("", afterDelete)
            ' The delete confirmation is the only message of the whole run, so neither save raised
            ' a check.
            Assert.Equal({"選択された内容を削除します。" & vbCrLf & "よろしいですか？"}, msgs.ToArray())
            Assert.Equal("0|0", MasterKit.Sql(env, "SELECT (SELECT COUNT(*) FROM T301_IryBas) || '|' || (SELECT COUNT(*) FROM T302_IryDtl);"))
        End Using
    End Sub

    <Fact>
    Public Sub SavedRowsHoldThePayerInstitutionPeriodAndKinds()
        Using env As New TestEnv
            Prepare(env)
            MasterKit.OnScreen(Of YJiryk00.FormSelect)(
                Sub(f, drv)
                    drv.OnForm("FormJkySelect", Sub(j) YJKit.Click(j, "ButtonSelect"))
                    drv.OnForm("FormEdit",
                               Sub(ed)
                                   Cx(ed, "GcTextFtnMei").Text = "山田　太郎"
                                   ' Index 1 is stored as FtnZokugaraID 1 in the assertion below.
                                   CType(Cx(ed, "ComboZokugara"), ComboBox).SelectedIndex = 1
                                   Cx(ed, "GcTextFtnAddress").Text = "東京都港区一番１"
                                   Cx(ed, "GcTextIryMei").Text = "港病院"
                                   MasterKit.SetDate(ed, "GcDateFrom", New Date(Yr, 4, 1))
                                   ' Recalculates for the changed start of April, leaving 1500 and
                                   ' kind ウ. Without this click the March claim's 3000 and kind ア
                                   ' would stay.
                                   YJKit.Click(ed, "ButtonSyukei")
                                   YJKit.Click(ed, "ButtonSave")
                               End Sub)
                    MasterKit.Press(f, "TButtonNew")
                End Sub)
            ' From April on only the short stay of July counts.
            Assert.Equal("1|" & JgyNo & "|131016|1|山田　太郎|1|東京都港区一番１|港病院|" & Yr & "0401|" & Yr & "1231|1500|ウ",
                         MasterKit.Sql(env, "SELECT b.IryBasID,b.JgyNo,b.ShicyousonCD,b.JkyID,b.FtnMei,b.FtnZokugaraID,b.FtnAddress,b.IryMei,b.FromDay,b.ToDay,b.RyoFtnSum,d.SvcKbn FROM T301_IryBas b JOIN T302_IryDtl d ON d.IryBasID=b.IryBasID;"))
        End Using
    End Sub

    <Fact>
    Public Sub EditorRefusesMissingPayerRelationKindsAndAReversedPeriod()
        Using env As New TestEnv
            Prepare(env)
            Dim msgs = MasterKit.OnScreen(Of YJiryk00.FormSelect)(
                Sub(f, drv)
                    drv.OnForm("FormJkySelect", Sub(j) YJKit.Click(j, "ButtonSelect"))
                    drv.OnForm("FormEdit",
                               Sub(ed)
                                   ' Each save stops at the first failing check. Each later step
                                   ' repairs one fault and adds the next, giving the six messages
                                   ' in the asserted order.
                                   YJKit.Click(ed, "ButtonSave")
                                   Cx(ed, "GcTextFtnMei").Text = "山田　太郎"
                                   YJKit.Click(ed, "ButtonSave")
                                   CType(Cx(ed, "ComboZokugara"), ComboBox).SelectedIndex = 0
                                   For Each n In {"CheckSvcA", "CheckSvcU"}
                                       CType(Cx(ed, n), CheckBox).Checked = False
                                   Next
                                   YJKit.Click(ed, "ButtonSave")
                                   CType(Cx(ed, "CheckSvcE"), CheckBox).Checked = True
                                   ' From after To is reported as reversed; clearing To next is
                                   ' reported as a missing period.
                                   MasterKit.SetDate(ed, "GcDateFrom", New Date(Yr, 12, 31))
                                   MasterKit.SetDate(ed, "GcDateTo", New Date(Yr, 1, 1))
                                   YJKit.Click(ed, "ButtonSave")
                                   MasterKit.SetDate(ed, "GcDateTo", Nothing)
                                   YJKit.Click(ed, "ButtonSave")
                                   ' A period without a decision of the city for this recipient.
                                   MasterKit.SetDate(ed, "GcDateFrom", New Date(1990, 1, 1))
                                   MasterKit.SetDate(ed, "GcDateTo", New Date(1990, 12, 31))
                                   ' The grants start in 2000, so no decision covers 1990.
                                   YJKit.Click(ed, "ButtonSave")
                                   ' Nothing passed the checks, so cancelling leaves T301 empty.
                                   YJKit.Click(ed, "ButtonCancel")
                               End Sub)
                    MasterKit.Press(f, "TButtonNew")
                End Sub)
            Assert.Equal({"費用負担者の氏名を入力してください。", "費用負担者の続柄を選択してください。",
                          "サービス内容を選択してください。", "サービス利用期間の開始日が終了日より後になっています。",
                          "サービス利用期間を入力してください。", "サービス利用期間内の支給決定がありません。"}, msgs.ToArray())
            Assert.Equal("0", MasterKit.Sql(env, "SELECT COUNT(*) FROM T301_IryBas;"))
        End Using
    End Sub

    <Fact>
    Public Sub NoRecipientWithClaimsInThePeriodMakesNothingAndPrintNeedsATick()
        Using env As New TestEnv
            Prepare(env)
            StoredCertificate(env)
            Dim jkyRows As Integer = -1
            Dim msgs = MasterKit.OnScreen(Of YJiryk00.FormSelect)(
                Sub(f, drv)
                    ' The stored certificate is listed, but printing wants a ticked row.
                    MasterKit.Press(f, "TButtonPrint")
                    ' 佐藤's only claim lies two years back: in that period nobody of 千代田区 is offered.
                    CType(Cx(f, "ComboCityMei"), ComboBox).SelectedIndex = 1
                    ' June of the year before Yr: recipient 2's only claim is in May of that year
                    ' and recipient 1's claims are in Yr, so nobody falls in the period.
                    MasterKit.SetDate(f, "GcDateSvcFrom", New Date(Yr - 1, 6, 1))
                    MasterKit.SetDate(f, "GcDateSvcTo", New Date(Yr - 1, 6, 1))
                    ' The message comes while the recipient screen loads, before it can be used.
                    drv.Answer("OK")
                    drv.OnForm("FormJkySelect",
                               Sub(j)
                                   ' Rows.Count minus the header row gives the number of offered
                                   ' recipients, expected to be 0.
                                   jkyRows = CType(Cx(j, "FGridList"), C1FlexGrid).Rows.Count - 1
                                   YJKit.Click(j, "ButtonCancel")
                               End Sub)
                    MasterKit.Press(f, "TButtonNew")
                End Sub)
            Assert.Equal(0, jkyRows)
            Assert.Equal({"出力する受給者を選択してください。", "対象となる受給者がいません。"}, msgs.ToArray())
            ' The stored certificate survives both refused actions.
            Assert.Equal("1", MasterKit.Sql(env, "SELECT COUNT(*) FROM T301_IryBas;"))
        End Using
    End Sub

    <Fact>
    Public Sub PrintWritesTheHandOverFilesAndYJiryk01PrintsThePage()
        Using env As New TestEnv
            Prepare(env)
            StoredCertificate(env)
            ' OpenSubKey returns Nothing when the key is missing, so Flush then throws and the
            ' test stops before any screen opens.
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SoftWare\ELVEMEX\YShien2\COMMON", True)
                key.Flush()
            End Using
            Dim temp As String = env.Folder("Temp")
            Dim pngs() As String = {}
            Dim msgs = MasterKit.OnScreen(Of YJiryk00.FormSelect)(
                Sub(f, drv)
                    Dim g As C1FlexGrid = CType(Cx(f, "FGridList"), C1FlexGrid)
                    ' The issue date becomes the first line of YJPrtInfo.txt, for example Yr + 1
                    ' followed by 0203.
                    MasterKit.SetDate(f, "GcDateHakkouDay", New Date(Yr + 1, 2, 3))
                    g(1, 0) = True
                    MasterKit.Press(f, "TButtonPrint")
                    ' The report program runs as its own process and prints into TempPath; the
                    ' screen closes only once it has ended.
                    Dim proc As Process = CType(f.GetType().GetField("hPrintProc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Process)
                    ' Polls every 200 ms for up to 120 seconds, calling DoEvents so the screen
                    ' keeps handling its messages while the print process runs.
                    Dim limit As Date = Now.AddSeconds(120)
                    While Now < limit AndAlso Not proc.HasExited
                        Application.DoEvents()
                        Threading.Thread.Sleep(200)
                    End While
                    pngs = Directory.GetFiles(temp, "医療費控除証明書_*.png")
                End Sub)
            Assert.Empty(msgs)
            ' The hand-over files are the issue date, the False flag, and 1; the ticked
            ' certificate's ID 5; and the office number as the first line.
            Assert.Equal({Yr + 1 & "0203", "False", "1"}, File.ReadAllLines(temp & "YJPrtInfo.txt", Encoding.Default))
            Assert.Equal({"5"}, File.ReadAllLines(temp & "YJJkySel.txt", Encoding.Default))
            Assert.Equal(JgyNo, File.ReadAllLines(temp & "YJJigyoSel.txt", Encoding.Default)(0))
            Assert.True(pngs.Length = 1, String.Join(", ", Directory.GetFiles(temp)))
        End Using
    End Sub

    ''' <summary>Runs YJiryk01 from its Sub Main, as the list screen's ProcessStart would, and reads the preview's page.</summary>
    <Fact>
    Public Sub CertificatePageHoldsRecipientPayerPeriodBurdenAndKinds()
        Using env As New TestEnv
            Prepare(env)
            StoredCertificate(env)
            Dim temp As String = env.Folder("Temp")
            ' The address and manager name are included because the page prints them from this
            ' office information.
            Call New DordaVo.ClassComSelJgInfo With {.JgyNo = JgyNo, .JgyMei = "医療ゆうケア", .Address = "東京都千代田区一番町１", .KanriMei = "代表　一郎"}.OutputJgInfo()
            ' Writes the hand-over files as the list screen does, with a fixed issue date and the
            ' flag set to True instead of False.
            File.WriteAllLines(temp & "YJPrtInfo.txt", {"20260203", "True", "1"}, Encoding.Default)
            File.WriteAllLines(temp & "YJJkySel.txt", {"5"}, Encoding.Default)
            Dim texts As New List(Of String), shapes As New List(Of String), pages As Integer = -1, docName As String = ""
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        ' Reads the page count, document name and texts of the first page. It then
                        ' lists ellipse items by name, reading the page's non-public Items
                        ' property and each item's public Kind and Name fields by reflection. It
                        ' closes the form so that Main can return.
                        drv.OnForm("FormPreview",
                                   Sub(f)
                                       Dim viewer As DataDynamics.ActiveReports.Viewer.Viewer = CType(Cx(f, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer)
                                       pages = viewer.Document.Pages.Count
                                       docName = viewer.Document.Name
                                       Dim pg As DataDynamics.ActiveReports.Document.Page = viewer.Document.Pages(0)
                                       texts.AddRange(pg.Texts)
                                       Dim items As IEnumerable = CType(pg.GetType().GetProperty("Items", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pg), IEnumerable)
                                       For Each it As Object In items
                                           Dim kind As String = it.GetType().GetField("Kind").GetValue(it).ToString()
                                           If kind = "Ellipse" Then shapes.Add(CStr(it.GetType().GetField("Name").GetValue(it)))
                                       Next
                                       f.Close()
                                   End Sub)
                        Dim asm As Assembly = Assembly.Load("YJiryk01")
                        Dim main As MethodInfo = asm.GetType("YJiryk01.ModuleYJiryk01").GetMethod("Main", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
                        ' Main receives the string array as its single argument, hence the array
                        ' wrapped in an object array.
                        main.Invoke(Nothing, New Object() {New String() {"YJiryk00"}})
                        drv.WaitDone(30)
                        Assert.Empty(drv.Unexpected)
                    End Using
                End Sub)
            Assert.Equal(1, pages)
            Assert.Equal("医療費控除証明書", docName)
            For Each v In {"障害福祉サービス利用者負担額証明書", "山田　花子", "東京都千代田区二番町２", "山田　太郎", "父",
                           "千代田クリニック", "東京都千代田区四番町４", "医師　三郎", "4,500", "医療ゆうケア", "代表　一郎", "令和", "２"}
                Assert.Contains(v, texts)
            Next
            ' Birth: 昭和45年3月9日, age on today's date; the period's eras and days.
            Assert.Contains("45", texts)
            ' The age is computed by the same library routine at run time and widened to
            ' full-width digits, so the check does not depend on the run date.
            Assert.Contains(StrConv(CStr(New DordaVo.ClassComProc().CalcuAge(#3/9/1970#, Now)), VbStrConv.Wide), texts)
            ' The full-width 31 comes from the period's end day, 31 December.
            Assert.Contains("３１", texts)
            Assert.Contains("shpFemale", shapes)
            Assert.Contains("shpSyouwa", shapes)
            Assert.Contains("shpA", shapes)
            Assert.Contains("shpU", shapes)
            Assert.DoesNotContain("shpI", shapes)
            Assert.DoesNotContain("shpMale", shapes)
        End Using
    End Sub

End Class
