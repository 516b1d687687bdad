Imports System.IO
Imports System.Reflection
Imports System.Text

''' <summary>
''' 033 YJrsky00 利用者請求: FormSelect lists the claims of the office and month (T041), writes
''' YJJigyoSel.txt, YJPrtInfo.txt and YJJkySel.txt (and WK101_RYM for MineRix) for the ticked
''' recipients and starts the chosen program: 005 CysaVo (一覧), 018 YJrsky02 (請求書) or 034 MineRix
''' (明細書, Ａ５). Here the start is refused (ExePath without the programs) and the program is then
''' run from its Sub Main in this process, as ProcessStart would start it.
''' </summary>
Public Class YJrsky00Test

    Private Const JgyNo As String = "1310000001"

    ''' <summary>
    ''' The office, two recipients with claims for 2024/04 and a claim of another month: 佐藤 pays by
    ''' 償還払 (ShiharaiHouhou 0), 山田 by 口座振替 and has a cost of 1,100 on day 3 and services on
    ''' days 3 and 10; 佐藤 a service on day 5.
    ''' </summary>
    Private Shared Sub Seed(ByVal env As TestEnv)
        MasterKit.Sql(env,
            "INSERT INTO T001_JgyBase (JgyNo,FromDay,ToDay,JgyMei,PostCD,Address,Telephone,KanriMei,KanriPost) VALUES ('" & JgyNo & "',20000101,99991231,'ゆうケア','1000001','千代田区千代田1-1','03-1111-2222','管理　一郎','代表');" &
            "INSERT INTO T011_Shicyouson (ShicyousonCD,FukushiCD,SMeiKanji) VALUES ('131016','0','千代田区');" &
            "INSERT INTO T022_JkyBase (JkyID,FromDay,ToDay,JkySei,JkyNa,JkySeiKana,JkyNaKana,JkySex,JkyPostCD,JkyAddress,JkyTelephone,JidouFlg) VALUES " &
            "(1,20000101,99991231,'山田','太郎','ﾔﾏﾀﾞ','ﾀﾛｳ',0,'100-0002','千代田区皇居外苑2-2','03-3333-4444',0)," &
            "(2,20000101,99991231,'佐藤','花子','ｻﾄｳ','ﾊﾅｺ',1,'100-0003','千代田区一ツ橋3-3','03-5555-6666',0);" &
            "INSERT INTO T024_Shikyuu (ShikyuuKanriID,FromDay,ToDay,JkyID,ShicyousonCD,FukushiCD,JkyNo,ShiharaiHouhou) VALUES " &
            "(11,20000101,99991231,1,'131016','0','1000000011',1),(12,20000101,99991231,2,'131016','0','1000000012',0);" &
            "INSERT INTO T041_RM_Header (ShikyuuKanriID,JgyNo,[Month],RMType,InpType,Sm_HiyouSum,Sm_SCSeikyuuGaku,Sm_KougakuSvcHi,Sm_AtpJgyGen,Sm_JoseiSeikyuuGaku,RslRiyouFtnGaku,TK_JippiGaku,TK_SCSeikyuuGaku,MadeTime) VALUES " &
            "(11,'" & JgyNo & "',202404,2,2,100000,90700,0,0,0,9300,0,0,'2024/05/01 10:00:00')," &
            "(12,'" & JgyNo & "',202404,2,2,50000,45400,0,0,0,4600,0,0,'2024/05/01 10:00:00')," &
            "(11,'" & JgyNo & "',202403,2,2,70000,63000,0,0,0,7000,0,0,'2024/04/01 10:00:00');" &
            "INSERT INTO T033_KoHiyou (OyaSvcID,ShikyuuKanriID,[Month],JgyNo,SvcDay,SvcCD,SvcMei,TankaZk,TankaZn,Tax,Suuryou,TankaKei,TaxKei,Kingaku) VALUES " &
            "(1,11,202404,'" & JgyNo & "',3,'900001','おむつ代',550,500,50,2,1000,100,1100);" &
            "INSERT INTO T031_OyaSvc (OyaSvcID,ShikyuuKanriID,[Month],JgyNo,SvcSyuruiCD,SvcDay,SvcNx1ACD,SvcNx1AMei,Ninzuu,IdouKaigo,JougenKanri,JisshiJikan,KhTanisuu,KsTanisuu) VALUES " &
            "(1,11,202404,'" & JgyNo & "','12',3,'1','重度訪問介護',1,0,0,1.5,400,0)," &
            "(2,11,202404,'" & JgyNo & "','12',10,'1','重度訪問介護',1,0,0,1.5,400,0)," &
            "(3,12,202404,'" & JgyNo & "','12',5,'1','重度訪問介護',1,0,0,2,500,0);" &
            "INSERT INTO T036_OyaSvcHojo (OyaSvcID,ShikyuuKanriID,[Month],JgyNo,SvcDay,StartTime,EndTime) VALUES " &
            "(1,11,202404,'" & JgyNo & "',3,'2024/04/03 09:00:00','2024/04/03 10:30:00')," &
            "(2,11,202404,'" & JgyNo & "',10,'2024/04/10 09:00:00','2024/04/10 10:30:00')," &
            "(3,12,202404,'" & JgyNo & "',5,'2024/04/05 13:00:00','2024/04/05 15:00:00');" &
            "DELETE FROM T902_SvcSyuruiList; INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD,SvcSyuruiMei,SvcSyuruiRyakusyou,SvcType) VALUES ('12','重度訪問介護','重度訪問','1');")
        ' The programs are not where ExePath points: the screen's start is refused.
        Dim exe As String = env.Folder("Exe")
        Directory.CreateDirectory(exe)
        YJKit.Reg("ExePath", exe)
    End Sub

    ''' <summary>
    ''' Opens FormSelect as the menu does, lists 2024/04, lets pick choose the report (and ticks),
    ''' presses プレビュー and gives the messages shown.
    ''' </summary>
    Private Shared Function PreviewFromScreen(ByVal pick As Action(Of Form, C1.Win.C1FlexGrid.C1FlexGrid, YJKit.Driver)) As List(Of String)
        Return MasterKit.OnScreen(Of YJrsky00.FormSelect)(
            Sub(f, drv)
                CType(YJKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate).Value = New Date(2024, 4, 1)
                CType(YJKit.Ctl(f, "GcDateHakkouDay"), GrapeCity.Win.Editors.GcDate).Value = New Date(2024, 5, 10)
                YJKit.Click(f, "ButtonShow")
                pick(f, CType(YJKit.Ctl(f, "FGridList"), C1.Win.C1FlexGrid.C1FlexGrid), drv)
                MasterKit.Press(f, "TButtonPreview")
            End Sub)
    End Function

    Private Shared Sub Choose(ByVal f As Form, ByVal radio As String)
        CType(YJKit.Ctl(f, radio), RadioButton).Checked = True
    End Sub

    ''' <summary>
    ''' Runs the program from its Sub Main with the launcher's name as first argument and gives the
    ''' pages its preview shows (the preview is closed).
    ''' </summary>
    Private Shared Function RunReport(ByVal name As String, ByVal moduleName As String, ByRef docName As String, Optional ByRef images As Integer = 0) As List(Of List(Of String))
        Dim m As Type = Assembly.Load(name).GetType(name & "." & moduleName)
        ' The modules let go of their shared objects at the end of a run; a run after another in
        ' this process needs them again, as a new process would have them.
        For Each fi As FieldInfo In m.GetFields(BindingFlags.Public Or BindingFlags.Static)
            If {"rptMain", "ComSelJg", "ComDB", "ComSvcDB"}.Contains(fi.Name) Then
                fi.SetValue(Nothing, Activator.CreateInstance(fi.FieldType))
            End If
        Next
        Dim main As MethodInfo = m.GetMethod("Main", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
        Dim pages As New List(Of List(Of String))
        Dim docN As String = Nothing
        Dim imgs As Integer = 0
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver
                    drv.OnForm("FormPreview",
                               Sub(f)
                                   Dim viewer As DataDynamics.ActiveReports.Viewer.Viewer = CType(YJKit.Ctl(f, "Viewer1"), DataDynamics.ActiveReports.Viewer.Viewer)
                                   docN = viewer.Document.Name
                                   For Each p As DataDynamics.ActiveReports.Document.Page In viewer.Document.Pages
                                       pages.Add(p.Texts.ToList())
                                       imgs += ImageCount(p)
                                   Next
                                   f.Close()
                               End Sub)
                    main.Invoke(Nothing, New Object() {New String() {"YJmenu00"}})
                    drv.WaitDone(60)
                    Assert.Empty(drv.Unexpected)
                End Using
            End Sub)
        docName = docN
        images = imgs
        Return pages
    End Function

    ''' <summary>The pictures placed on a page (the stand-in keeps its page items to itself).</summary>
    Private Shared Function ImageCount(ByVal p As DataDynamics.ActiveReports.Document.Page) As Integer
        Dim items As IEnumerable = CType(p.GetType().GetProperty("Items", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(p), IEnumerable)
        Dim n As Integer = 0
        For Each it As Object In items
            If it.GetType().GetField("Image").GetValue(it) IsNot Nothing Then n += 1
        Next
        Return n
    End Function

    Private Shared Function Lines(ByVal env As TestEnv, ByVal name As String) As String()
        Return File.ReadAllLines(env.Folder("Temp") & name, Encoding.Default)
    End Function

    ''' <summary>The texts of the page from the first one equal to first, count of them.</summary>
    Private Shared Function Run(ByVal page As List(Of String), ByVal first As String, ByVal count As Integer) As String()
        Dim i As Integer = page.IndexOf(first)
        Assert.True(i >= 0, first & " is not on the page")
        Return page.Skip(i).Take(count).ToArray()
    End Function

    ''' <summary>Mono's open dialog: types the path into its file name box and presses its open button.</summary>
    Private Shared Sub AnswerOpenDialog(ByVal d As Form, ByVal fileName As String)
        Dim dlg As Object = Nothing
        Dim t As Type = d.GetType()
        While t IsNot Nothing AndAlso dlg Is Nothing
            For Each fi As FieldInfo In t.GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                If TypeOf fi.GetValue(d) Is FileDialog Then dlg = fi.GetValue(d)
            Next
            t = t.BaseType
        End While
        Dim fd As Type = GetType(FileDialog)
        CType(fd.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), ComboBox).Text = fileName
        CType(fd.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub IchiranListsTheMonthsClaimsWithTotalsAndCount()
        Using env As New TestEnv
            Seed(env)
            Dim msgs = PreviewFromScreen(Sub(f, g, drv) Choose(f, "RadioIchiran"))
            Assert.Single(msgs)
            Assert.Contains("起動エラー", msgs(0))
            Assert.Equal({"202404", "20240510", "0", "True", "False", "2", "利用者請求一覧"}, Lines(env, "YJPrtInfo.txt"))
            ' Ordered by kana; the claim of 2024/03 is not listed. 山田's cost of 1,100 is his
            ' specified cost (fields 14-16); 佐藤 pays by 償還払 (field 18 = 0).
            Assert.Equal({"12,1000000012,佐藤　花子,131016,千代田区,50000,45400,0,0,0,4600,0,0,0,0,0,0,0,0,2,100-0003,千代田区一ツ橋3-3,03-5555-6666",
                          "11,1000000011,山田　太郎,131016,千代田区,100000,90700,0,0,0,9300,0,0,0,1000,100,1100,0,1,2,100-0002,千代田区皇居外苑2-2,03-3333-4444"},
                         Lines(env, "YJJkySel.txt"))
            Assert.Equal({JgyNo, "ゆうケア"}, Lines(env, "YJJigyoSel.txt").Take(2))

            Dim docName As String = Nothing
            Dim pages = RunReport("CysaVo", "ModuleCysaVo", docName)
            Assert.Equal("利用者請求一覧", docName)
            Assert.Single(pages)
            Assert.Contains("令和06年4月分", pages(0))
            ' 償還払: the billed amount adds the city's share (4,600 + 45,400); 山田: 9,300 + 1,100.
            Assert.Equal({"1000000012", "佐藤　花子", "50,000", "45,400", "0", "0", "0", "4,600", "0", "0", "50,000"}, Run(pages(0), "1000000012", 11))
            Assert.Equal({"1000000011", "山田　太郎", "100,000", "90,700", "0", "0", "0", "9,300", "0", "1,100", "10,400"}, Run(pages(0), "1000000011", 11))
            Assert.Equal({"件", "2", "150,000", "136,100", "0", "0", "0", "13,900", "0", "1,100", "60,400"}, Run(pages(0), "件", 11))
        End Using
    End Sub

    <Fact>
    Public Sub SeikyushoOfType1HasACopyAndOfType3ThreeSlips()
        Using env As New TestEnv
            Seed(env)
            PreviewFromScreen(Sub(f, g, drv) Choose(f, "RadioSeikyu"))
            Assert.Equal({"202404", "20240510", "1", "True", "False", "2", "領収書"}, Lines(env, "YJPrtInfo.txt"))
            Dim docName As String = Nothing
            Dim pages = RunReport("YJrsky02", "ModuleYJrsky02", docName)
            Assert.Equal("利用請求書", docName)
            ' One page a recipient: the slip and its copy.
            Assert.Equal(2, pages.Count)
            Assert.Equal({"領収書（償還払）", "領収書（控）（償還払）"}, pages(0).Where(Function(t) t.StartsWith("領収書")).ToArray())
            Assert.Equal(2, pages(0).Where(Function(t) t = "佐藤　花子").Count())
            Assert.Equal({"4.費用合計", "50,000"}, Run(pages(0), "4.費用合計", 2))
            Assert.Equal({"領収書", "領収書（控）"}, pages(1).Where(Function(t) t.StartsWith("領収書")).ToArray())
            Assert.Equal({"4.費用合計", "10,400"}, Run(pages(1), "4.費用合計", 2))
            Assert.Contains("③給付費負担額＋⑤補足給付負担額＋⑥特定費用計", pages(1))

            PreviewFromScreen(Sub(f, g, drv)
                                  Choose(f, "RadioSeikyu")
                                  CType(YJKit.Ctl(f, "ComboSeikyuType"), ComboBox).SelectedIndex = 2
                              End Sub)
            Assert.Equal("3", Lines(env, "YJPrtInfo.txt")(2))
            pages = RunReport("YJrsky02", "ModuleYJrsky02", docName)
            Assert.Equal(2, pages.Count)
            ' 請求書 with the print date, then 領収証 and its copy without one.
            Assert.Equal({"利用料請求書", "利用料領収証", "利用料領収証（控）"}, pages(1).Where(Function(t) t.StartsWith("利用料")).ToArray())
            Assert.Equal(3, pages(1).Where(Function(t) t = "10,400").Count())
            Assert.Single(pages(1).Where(Function(t) t = "令和06年05月10日"))
            Assert.Equal(2, pages(1).Where(Function(t) t = "領収致しました。").Count())
        End Using
    End Sub

    <Fact>
    Public Sub MeisaiListsEachServiceDayAndTheCosts()
        Using env As New TestEnv
            Seed(env)
            PreviewFromScreen(Sub(f, g, drv) Choose(f, "RadioMeisai"))
            Assert.Equal({"202404", "20240510", "0", "True", "False", "2", "利用明細書"}, Lines(env, "YJPrtInfo.txt"))
            ' The work table MineRix reads: a row per service day (units × 10 yen) and the cost.
            Assert.Equal("11|3|0|4000.0|0" & vbLf & "11|3|2|500.0|1100" & vbLf & "11|10|0|4000.0|0" & vbLf & "12|5|0|5000.0|0",
                         MasterKit.Sql(env, "SELECT ShikyuuKanriID||'|'||SvcDay||'|'||HiyoKbn||'|'||Tanka||'|'||(ZeinukiSum+ZeiGakuSum) FROM WK101_RYM ORDER BY ShikyuuKanriID,SvcDay,HiyoKbn;"))
            Dim docName As String = Nothing
            Dim pages = RunReport("MineRix", "ModuleMineRix", docName)
            Assert.Equal("利用明細書", docName)
            Assert.Equal(2, pages.Count)
            Dim sato As List(Of String) = pages(0), yamada As List(Of String) = pages(1)
            Assert.Contains("佐藤　花子", sato)
            Assert.Contains("（償還払）", sato)
            Assert.Equal({"5(金)", "重度訪問" & vbCrLf & "13:00 ～ 15:00 2H", "(5,000)", "1"}, Run(sato, "5(金)", 4))
            Assert.Equal({"合計利用者請求額", "50,000"}, Run(sato, "合計利用者請求額", 2))
            Assert.Contains("山田　太郎", yamada)
            Assert.Equal({"3(水)", "重度訪問" & vbCrLf & "09:00 ～ 10:30 1.5H", "(4,000)", "1", "2", "3(水)", "おむつ代", "500", "2", "1,000", "100", "1,100", "3", "10(水)"},
                         Run(yamada, "3(水)", 14))
            Assert.Equal({"特定費用額", "1,100"}, Run(yamada, "特定費用額", 2))
            Assert.Equal({"合計利用者請求額", "10,400"}, Run(yamada, "合計利用者請求額", 2))
        End Using
    End Sub

    ''' <summary>A day-activity service (生活介護, code 22, from T101) has its line on its day too.</summary>
    <Fact>
    Public Sub MeisaiListsTheDayOfADayActivityService()
        Using env As New TestEnv
            Seed(env)
            ' 佐藤 also attends 生活介護 on day 8 (600 units).
            MasterKit.Sql(env,
                "INSERT INTO T902_SvcSyuruiList (SvcSyuruiCD,SvcSyuruiMei,SvcSyuruiRyakusyou,SvcType) VALUES ('22','生活介護','生活介護','2');" &
                "INSERT INTO T111_NckOyaSvc (NckOyaSvcID,ShikyuuKanriID,[Month],JgyNo,SvcSyuruiCD,SvcDay,FromTime,ToTime,Jikansu,KhnSvcCD,KhTanisuu,KsTanisuu,JougenKanri) VALUES " &
                "(1,12,202404,'" & JgyNo & "','22',20240408,'2024/04/08 10:00:00','2024/04/08 16:00:00',6,'221111',600,0,0);")
            PreviewFromScreen(Sub(f, g, drv) Choose(f, "RadioMeisai"))
            Dim docName As String = Nothing
            Dim pages = RunReport("MineRix", "ModuleMineRix", docName)
            Assert.Equal({"8(月)", "生活介護", "(6,000)", "1"}, Run(pages(0), "8(月)", 4))
        End Using
    End Sub

    <Fact>
    Public Sub A5RyoshushoCarriesTheStampSetOnFormStamp()
        Using env As New TestEnv
            Seed(env)
            ' Without a stamp: the A5 請求書.
            PreviewFromScreen(Sub(f, g, drv) Choose(f, "RadioA5"))
            Assert.Equal({"202404", "20240510", "1", "True", "False", "2", "請求書"}, Lines(env, "YJPrtInfo.txt"))
            Dim docName As String = Nothing
            Dim images As Integer
            Dim pages = RunReport("MineRix", "ModuleMineRix", docName, images)
            Assert.Equal(0, images)
            Assert.Equal(2, pages.Count)
            Assert.Equal({"請求書", "請求金額", "50,000"}, pages(0).Take(3))

            ' The stamp is chosen on FormStamp (a picture outside the data folder) and saved. It lies
            ' in a folder of its own, not in the one the dialog opens on: a picture there has Mono's
            ' dialog make thumbnails on a thread that its Open button can wait on for ever.
            Dim pic As String = Path.Combine(Directory.CreateDirectory(Path.Combine(env.Root, "pictures")).FullName, "hanko.bmp")
            Using bmp As New Drawing.Bitmap(40, 40)
                bmp.Save(pic, Drawing.Imaging.ImageFormat.Bmp)
            End Using
            PreviewFromScreen(Sub(f, g, drv)
                                  drv.OnForm("FormStamp", Sub(s) YJKit.Click(s, "ButtonSelect"))
                                  drv.OnForm(Function(x) x.GetType().Name = "DialogForm" AndAlso x.Visible, Sub(d) AnswerOpenDialog(d, pic))
                                  drv.OnForm("FormStamp", Sub(s) YJKit.Click(s, "ButtonOK"))
                                  MasterKit.Press(f, "TButtonStamp")
                                  Choose(f, "RadioA5")
                                  CType(YJKit.Ctl(f, "ComboA5Type"), ComboBox).SelectedIndex = 1
                              End Sub)
            Assert.True(File.Exists(env.Folder("Data") & "YJStamp.bmp"))
            Assert.Equal("YJStamp.bmp", New DordaVo.ClassComIni().ReadIniVaue("YJmnrsk00", "StampFile"))
            Assert.Equal("2", Lines(env, "YJPrtInfo.txt")(2))
            pages = RunReport("MineRix", "ModuleMineRix", docName, images)
            Assert.True(images > 0)
            ' 佐藤's first page: 領収書 of 50,000 with her service of the 5th.
            Assert.Equal({"領収書", "領収金額", "50,000", "利用者負担額", "4,600"}, pages(0).Take(5))
            Assert.Equal({"重度訪問介護", "5,000", "1", "5,000"}, Run(pages(0), "重度訪問介護", 4))
            Dim yamada = pages.First(Function(p) p.Contains("山田　太郎"))
            Assert.Equal({"領収書", "領収金額", "10,400"}, yamada.Take(3))

            ' FormStamp shows the saved stamp; クリア and 確定 remove it.
            Dim shown As Boolean = False
            PreviewFromScreen(Sub(f, g, drv)
                                  drv.OnForm("FormStamp", Sub(s)
                                                              shown = CType(YJKit.Ctl(s, "PictureStamp"), PictureBox).Image IsNot Nothing
                                                              YJKit.Click(s, "ButtonClear")
                                                              YJKit.Click(s, "ButtonOK")
                                                          End Sub)
                                  MasterKit.Press(f, "TButtonStamp")
                                  Choose(f, "RadioA5")
                              End Sub)
            Assert.True(shown)
            Assert.False(File.Exists(env.Folder("Data") & "YJStamp.bmp"))
            Assert.Equal("", New DordaVo.ClassComIni().ReadIniVaue("YJmnrsk00", "StampFile"))
            RunReport("MineRix", "ModuleMineRix", docName, images)
            Assert.Equal(0, images)
        End Using
    End Sub

    ''' <summary>
    ''' A picture gone by the time 確定 is pressed is not copied: the stamp saved before stays, in the
    ''' settings and in the data folder, and FormStamp opens with it again.
    ''' </summary>
    <Fact>
    Public Sub AStampThatCannotBeCopiedLeavesTheSavedOne()
        Using env As New TestEnv
            Seed(env)
            Dim pic As String = Path.Combine(Directory.CreateDirectory(Path.Combine(env.Root, "pictures")).FullName, "hanko.bmp")
            Using bmp As New Drawing.Bitmap(40, 40)
                bmp.Save(pic, Drawing.Imaging.ImageFormat.Bmp)
                bmp.Save(env.Folder("Data") & "YJStamp.bmp", Drawing.Imaging.ImageFormat.Bmp)
            End Using
            Call New DordaVo.ClassComIni().WriteIniValue("YJmnrsk00", "StampFile", "YJStamp.bmp")
            Dim shown As Boolean = False
            Dim msgs = MasterKit.OnScreen(Of YJrsky00.FormSelect)(
                Sub(f, drv)
                    drv.OnForm("FormStamp", Sub(s) YJKit.Click(s, "ButtonSelect"))
                    drv.OnForm(Function(x) x.GetType().Name = "DialogForm" AndAlso x.Visible, Sub(d) AnswerOpenDialog(d, pic))
                    drv.OnForm("FormStamp", Sub(s)
                                                File.Delete(pic)
                                                YJKit.Click(s, "ButtonOK")
                                                YJKit.Click(s, "ButtonCancel")
                                            End Sub)
                    MasterKit.Press(f, "TButtonStamp")
                    drv.OnForm("FormStamp", Sub(s)
                                                shown = CType(YJKit.Ctl(s, "PictureStamp"), PictureBox).Image IsNot Nothing
                                                YJKit.Click(s, "ButtonCancel")
                                            End Sub)
                    MasterKit.Press(f, "TButtonStamp")
                End Sub)
            Assert.Contains("コピー元が存在しません。", msgs)
            Assert.True(shown)
            Assert.True(File.Exists(env.Folder("Data") & "YJStamp.bmp"))
            Assert.Equal("YJStamp.bmp", New DordaVo.ClassComIni().ReadIniVaue("YJmnrsk00", "StampFile"))
        End Using
    End Sub

    <Fact>
    Public Sub PrintIsRefusedWhenNothingIsTickedOrAPrintRuns()
        Using env As New TestEnv
            Seed(env)
            Dim msgs = PreviewFromScreen(Sub(f, g, drv) MasterKit.Press(f, "TButtonAllCancel"))
            Assert.Equal({"出力する受給者を選択してください。"}, msgs)
            Assert.False(File.Exists(env.Folder("Temp") & "YJPrtInfo.txt"))
            ' A report process still running: the next print is refused.
            msgs = MasterKit.OnScreen(Of YJrsky00.FormSelect)(
                Sub(f, drv)
                    Dim running As Process = Process.Start(New ProcessStartInfo("sleep", "30") With {.UseShellExecute = False})
                    f.GetType().GetField("hPrintProc", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, running)
                    CType(YJKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate).Value = New Date(2024, 4, 1)
                    YJKit.Click(f, "ButtonShow")
                    MasterKit.Press(f, "TButtonPreview")
                    running.Kill()
                    running.WaitForExit()
                End Sub)
            Assert.Single(msgs)
            Assert.StartsWith("プレビューまたは印刷中です。", msgs(0))
            Assert.False(File.Exists(env.Folder("Temp") & "YJPrtInfo.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub PrintStartsCysaVoWhichWritesItsPageIntoTempPath()
        Using env As New TestEnv
            Seed(env)
            ' ExePath is the folder of the built programs: the screen starts CysaVo itself.
            YJKit.Reg("ExePath", AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/")
            ' Mono keeps registry writes in memory for a while; the child reads the file.
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SoftWare\ELVEMEX\YShien2\COMMON", True)
                key.Flush()
            End Using
            Dim started As Process = Nothing
            Dim msgs = MasterKit.OnScreen(Of YJrsky00.FormSelect)(
                Sub(f, drv)
                    CType(YJKit.Ctl(f, "GcDateSvcMonth"), GrapeCity.Win.Editors.GcDate).Value = New Date(2024, 4, 1)
                    YJKit.Click(f, "ButtonShow")
                    MasterKit.Press(f, "TButtonPrint")
                    started = CType(f.GetType().GetField("hPrintProc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Process)
                    ' The screen does not close while the program runs.
                    Assert.True(started.WaitForExit(120000), "CysaVo did not end")
                End Sub)
            Assert.Empty(msgs)
            Assert.Equal(0, started.ExitCode)
            Assert.Equal("False", Lines(env, "YJPrtInfo.txt")(3))
            ' No printer here: the one page lands in TempPath as a PNG named after the document.
            Dim pngs() As String = Directory.GetFiles(env.Folder("Temp"), "利用者請求一覧_*.png")
            Assert.True(pngs.Length = 1, String.Join(", ", Directory.GetFiles(env.Folder("Temp"))))
        End Using
    End Sub

    <Fact>
    Public Sub HosokuKyufuAndTheUnitPriceOfTheClaimReachTheFiles()
        Using env As New TestEnv
            Seed(env)
            ' 山田 also has 補足給付 (actual cost 30,000, city 25,000), a meal cost of 600 on day 4
            ' (a 補足給付 cost of T103) and the claim's unit price of 11.2 yen.
            MasterKit.Sql(env,
                "UPDATE T041_RM_Header SET TK_JippiGaku = 30000, TK_SCSeikyuuGaku = 25000 WHERE ShikyuuKanriID = 11 AND [Month] = 202404;" &
                "INSERT INTO T103_KyjKoHiyou (HskKyfFlg,KyjOyaSvcID,ShikyuuKanriID,[Month],JgyNo,SvcDay,SvcCD,SvcMei,TankaZn,Suuryou,TankaKei,TaxKei,Kingaku) VALUES " &
                "(1,1,11,202404,'" & JgyNo & "',4,'800001','朝食',600,1,600,0,600);" &
                "INSERT INTO T044_RM_Syukei (ShikyuuKanriID,JgyNo,[Month],RMType,InpType,PageNo,ColNo,SvcSyuruiCD,Tanka) VALUES (11,'" & JgyNo & "',202404,2,2,1,1,'12',11.2);")
            PreviewFromScreen(Sub(f, g, drv)
                                  Choose(f, "RadioMeisai")
                                  g(1, 0) = False
                              End Sub)
            ' Only 山田 is ticked; fields 11-13 carry the 補足給付 and its burden (30,000 - 25,000).
            Assert.Equal("1", Lines(env, "YJPrtInfo.txt")(5))
            Assert.Equal({"11,1000000011,山田　太郎,131016,千代田区,100000,90700,0,0,0,9300,30000,25000,5000,1000,100,1100,0,1,2,100-0002,千代田区皇居外苑2-2,03-3333-4444"},
                         Lines(env, "YJJkySel.txt"))
            Assert.Equal("3|0|4480.0|0" & vbLf & "3|2|500.0|0" & vbLf & "4|1|600.0|600" & vbLf & "10|0|4480.0|0",
                         MasterKit.Sql(env, "SELECT SvcDay||'|'||HiyoKbn||'|'||Tanka||'|'||SykHiyo FROM WK101_RYM ORDER BY SvcDay,HiyoKbn;"))
            Dim docName As String = Nothing
            Dim pages = RunReport("MineRix", "ModuleMineRix", docName)
            Assert.Single(pages)
            Assert.Equal({"4(木)", "補足給付対象費用", "600"}, Run(pages(0), "4(木)", 3))
            ' 9,300 + 5,000 + 1,100.
            Assert.Equal({"合計利用者請求額", "15,400"}, Run(pages(0), "合計利用者請求額", 2))
        End Using
    End Sub

End Class
