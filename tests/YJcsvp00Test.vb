Imports System.IO
Imports C1.Win.C1FlexGrid

''' <summary>
''' 022 YJcsvp00: the CSV files registered in T201 for a month (list, kind filter, copy, delete) and
''' printing one through the report program of its kind, on FormCSVMain as the claims menu opens it.
''' </summary>
Public Class YJcsvp00Test

    Private Const JgyNo As String = "1310000001"

    ''' <summary>The chosen office, three registered files of kinds S, R and F, and the files.</summary>
    Private Shared Sub Prepare(ByVal env As TestEnv)
        ' Records this office as the chosen one before the screen opens; the listing test expects
        ' only rows whose JgyNo matches it, so office 1399999999's row stays out.
        Call New DordaVo.ClassComSelJgInfo With {.JgyNo = JgyNo, .JgyMei = "ゆうケア"}.OutputJgInfo()
        ' The files live under Root\CSV\<JgyNo>. The delete test checks this folder, and the print
        ' test expects YJPrtInfo.txt to name a file in it.
        Dim dir As String = Path.Combine(env.Root, "CSV", JgyNo)
        Directory.CreateDirectory(dir)
        ' Municipality 131016 is the code carried in the J511 line and in the row the print screen
        ' lists.
        MasterKit.Sql(env, "INSERT INTO T011_Shicyouson (ShicyousonCD,FukushiCD,SMeiKanji) VALUES ('131016','0','千代田区');")
        Dim rows As New List(Of String)
        ' Each tuple gives CSVInfoID, FileType and CSVTitle. The title is also the file name
        ' written below, so row 1 is S, row 2 is R and row 3 is F.
        For Each k In {Tuple.Create(1, "S", "S_kyufu"), Tuple.Create(2, "R", "R_jogen"), Tuple.Create(3, "F", "F_futan")}
            ' MadeTime is now minus CSVInfoID minutes, so ID 1 is the newest. The expected order
            ' S_kyufu, R_jogen, F_futan is both ID order and newest first. CopyTime starts NULL,
            ' so the copy test finds only the row it stamped.
            rows.Add(String.Format("({0},'{1}',202404,0,'000000','{2}',NULL,strftime('%Y/%m/%d %H:%M:%S','now','localtime','-{0} minutes'),NULL,'{3}')",
                                   k.Item1, k.Item2, k.Item3, JgyNo))
        Next
        ' All three rows go in as one multi-row INSERT, so T201 holds exactly 3 rows, the count
        ' the refusal test checks.
        MasterKit.Sql(env, "INSERT INTO T201_CSVInfo (CSVInfoID,FileType,[Month],MonthTo,ShicyousonCD,CSVTitle,CSVPath,MadeTime,CopyTime,JgyNo) VALUES " & String.Join(",", rows) & ";")
        ' The S and R files carry only a short line; the copy and delete tests need them only to
        ' exist.
        File.WriteAllText(Path.Combine(dir, "S_kyufu.csv"), "1,1,0,1,J11" & vbCrLf)
        File.WriteAllText(Path.Combine(dir, "R_jogen.csv"), "1,1,0,1,J41" & vbCrLf)
        ' One J511 line, as 011 YJrftd00 writes it.
        File.WriteAllText(Path.Combine(dir, "F_futan.csv"),
                          """J511"",""202404"",""1320000002"",""" & JgyNo & """,""1"",""ゆうケア"",""0000000001"",""131016"",""ﾃｽﾄ"",,""10000"",""1000"",""22""" & vbCrLf)
    End Sub

    ''' <summary>Opens FormCSVMain, lists this month's files and runs body on it.</summary>
    Private Shared Function OnList(ByVal body As Action(Of Form, C1FlexGrid, YJKit.Driver)) As List(Of String)
        ' The result is the list of messages shown while the screen was open; the tests assert on
        ' it.
        Return MasterKit.OnScreen(Of YJcsvp00.FormCSVMain)(
            Sub(f, drv)
                ' Clicks ButtonList first, so the grid already holds the month's files when body
                ' ticks or reads it.
                YJKit.Click(f, "ButtonList")
                body(f, CType(MasterKit.Ctl(f, "FGridCSVList"), C1FlexGrid), drv)
            End Sub)
    End Function

    ''' <summary>
    ''' Joins column 4 (the title) of the visible data rows, starting at row 1 because row 0 is the
    ''' header.
    ''' </summary>
    Private Shared Function Titles(ByVal g As C1FlexGrid) As String
        Dim t As New List(Of String)
        For i As Integer = 1 To g.Rows.Count - 1
            ' Skipping hidden rows is what makes the kind filter visible here, since the filter
            ' hides rows rather than removing them.
            If g.Rows(i).Visible Then t.Add(CStr(g(i, 4)))
        Next
        Return String.Join(",", t)
    End Function

    <Fact>
    Public Sub ListsTheMonthsFilesAndFiltersByKind()
        Using env As New TestEnv
            Prepare(env)
            ' Another office's file and a file of another month are not listed.
            MasterKit.Sql(env, "INSERT INTO T201_CSVInfo (CSVInfoID,FileType,[Month],ShicyousonCD,CSVTitle,MadeTime,JgyNo) VALUES " &
                          "(4,'S',202404,'000000','other','" & Now.ToString("yyyy/MM/dd HH:mm:ss") & "','1399999999')," &
                          "(5,'S',202404,'000000','old','2001/01/05 10:00:00','" & JgyNo & "');")
            Dim all As String = "", noJogen As String = "", kind As String = ""
            OnList(Sub(f, g, drv)
                       all = Titles(g)
                       ' Column 3 of row 1 shows the kind label of the S file.
                       kind = CStr(g(1, 3))
                       ' Unticking CheckJogen hides the R row, which leaves S_kyufu and F_futan.
                       CType(MasterKit.Ctl(f, "CheckJogen"), CheckBox).Checked = False
                       noJogen = Titles(g)
                   End Sub)
            Assert.Equal("S_kyufu,R_jogen,F_futan", all)
            Assert.Equal("給付費", kind)
            Assert.Equal("S_kyufu,F_futan", noJogen)
        End Using
    End Sub

    <Fact>
    Public Sub CopyTicksToAFolderAndStampsCopyTime()
        Using env As New TestEnv
            Prepare(env)
            Dim dest As String = Path.Combine(env.Root, "USB")
            Directory.CreateDirectory(dest)
            ' The folder dialog opens on the last copy folder, which the INI keeps.
            Call New DordaVo.ClassComIni().WriteIniValue("Common", "CopyPath", dest)
            Dim msgs = OnList(Sub(f, g, drv)
                                  ' Column 0 is the tick box, and row 2 is R_jogen, the only file
                                  ' that should be copied.
                                  g(2, 0) = True
                                  ' The folder dialog is modal, so its handler is registered
                                  ' before the click. It is matched by type name and answered with
                                  ' OK, which accepts the folder taken from the INI.
                                  drv.OnForm(Function(x) x.GetType().Name = "DialogForm" AndAlso x.Visible,
                                             Sub(d) PressButton(d, "OK"))
                                  YJKit.Click(f, "ButtonCopy")
                              End Sub)
            Assert.Contains("コピーが完了しました。", msgs)
            Assert.True(File.Exists(Path.Combine(dest, "R_jogen.csv")))
            Assert.False(File.Exists(Path.Combine(dest, "S_kyufu.csv")))
            ' In SQLite, (CopyTime IS NOT NULL) yields 1, and only the copied row has a CopyTime.
            Assert.Equal("R_jogen|1", MasterKit.Sql(env, "SELECT CSVTitle || '|' || (CopyTime IS NOT NULL) FROM T201_CSVInfo WHERE CopyTime IS NOT NULL;"))
            ' The copy folder is saved back with a trailing backslash.
            Assert.Equal(dest & "\", New DordaVo.ClassComIni().ReadIniVaue("Common", "CopyPath"))
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheRowAndTheFile()
        Using env As New TestEnv
            Prepare(env)
            Dim left As String = ""
            Dim msgs = OnList(Sub(f, g, drv)
                                  ' Row 1 is S_kyufu; its grid row, T201 row and file all go.
                                  g(1, 0) = True
                                  ' Answers the delete confirmation with OK.
                                  drv.Answer("OK")
                                  YJKit.Click(f, "ButtonDelete")
                                  left = Titles(g)
                              End Sub)
            Assert.Equal("R_jogen,F_futan", left)
            ' Sql returns several result rows joined by line feeds.
            Assert.Equal("R_jogen" & vbLf & "F_futan", MasterKit.Sql(env, "SELECT CSVTitle FROM T201_CSVInfo ORDER BY CSVInfoID;"))
            Assert.False(File.Exists(Path.Combine(env.Root, "CSV", JgyNo, "S_kyufu.csv")))
        End Using
    End Sub

    <Fact>
    Public Sub NothingTickedIsRefused()
        Using env As New TestEnv
            Prepare(env)
            ' Nothing is ticked, so the delete is refused and all 3 T201 rows remain.
            Dim msgs = OnList(Sub(f, g, drv) YJKit.Click(f, "ButtonDelete"))
            Assert.Contains("コピーまたは削除するファイルをチェックしてください。", msgs)
            Assert.Equal("3", MasterKit.Sql(env, "SELECT COUNT(*) FROM T201_CSVInfo;"))
        End Using
    End Sub

    <Fact>
    Public Sub PrintListsTheRecordsAndStartsTheProgramOfItsKind()
        Using env As New TestEnv
            Prepare(env)
            ' The report program: a script in ExePath that notes how it was started.
            Dim exeDir As String = env.Folder("Exe")
            Directory.CreateDirectory(exeDir)
            File.WriteAllText(exeDir & "ZenleRex.exe", "#!/bin/sh" & vbLf & "echo ""$@"" > '" & env.Root & "/started.txt'" & vbLf)
            Process.Start("chmod", "+x " & exeDir & "ZenleRex.exe").WaitForExit()
            ' ExePath is registered with a trailing backslash in place of the trailing slash.
            YJKit.Reg("ExePath", exeDir.TrimEnd("/"c) & "\")
            Dim listed As String = ""
            OnList(Sub(f, g, drv)
                       ' Row 3 is F_futan, whose single J511 line becomes the one record on
                       ' FormSelectPrint.
                       g.Row = 3
                       drv.OnForm("FormSelectPrint",
                                  Sub(p)
                                      Dim list As C1FlexGrid = CType(MasterKit.Ctl(p, "FGridList"), C1FlexGrid)
                                      ' Columns 2, 3 and 7 of that record should read 131016,
                                      ' 0000000001 and 1.
                                      listed = CStr(list(1, 2)) & "|" & CStr(list(1, 3)) & "|" & CStr(list(1, 7))
                                      list(1, 0) = True
                                      MasterKit.Press(p, "TButtonPreview")
                                      ' The screen refuses to close while the program it started runs.
                                      ClaimsKit.EndReport(CType(p.GetType().GetField("hPrintProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(p), Process))
                                      p.Close()
                                  End Sub)
                       YJKit.Click(f, "ButtonPrint")
                       Assert.Empty(drv.Unexpected)
                   End Sub)
            Assert.Equal("131016|0000000001|1", listed)
            ' YJPrtInfo.txt holds the CSV path on its first line, then three option lines; the
            ' last of these is today's date as yyyyMMdd.
            Dim info() As String = File.ReadAllLines(Path.Combine(env.Root, "Temp", "YJPrtInfo.txt"))
            Assert.Equal(Path.Combine(env.Root, "CSV") & "\" & JgyNo & "\F_futan.csv", info(0))
            Assert.Equal({"True", "False,1,True", Now.ToString("yyyyMMdd")}, info.Skip(1).ToArray())
            Assert.Equal("1", File.ReadAllText(Path.Combine(env.Root, "Temp", "YJJkySel.txt")).Trim())
            ' The program runs on its own, so the test polls for started.txt for up to 50 × 100
            ' ms, about 5 seconds.
            For i As Integer = 1 To 50
                If File.Exists(Path.Combine(env.Root, "started.txt")) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' The arguments the script wrote start with YJ.
            Assert.StartsWith("YJ", File.ReadAllText(Path.Combine(env.Root, "started.txt")))
        End Using
    End Sub

    <Fact>
    Public Sub ARecordWithoutItsMonthIsAnInvalidFile()
        Using env As New TestEnv
            Prepare(env)
            ' A claim file whose one data record lacks its month (field 4).
            File.WriteAllText(Path.Combine(env.Root, "CSV", JgyNo, "S_kyufu.csv"),
                              "1,1,0,1,J11,0," & JgyNo & ",0,0,202404,0" & vbCrLf &
                              "2,1,J121,01,,0000000001,131016,ﾃｽﾄ" & vbCrLf)
            Dim msgs = OnList(Sub(f, g, drv)
                                  ' Row 1 is S_kyufu, the file just overwritten with a J121 record
                                  ' whose fifth field is empty.
                                  g.Row = 1
                                  YJKit.Click(f, "ButtonPrint")
                              End Sub)
            Assert.Equal({"不正なファイルです。表示できません。"}, msgs)
        End Using
    End Sub

    ''' <summary>
    ''' Searches the control tree depth-first and clicks the first Button whose text matches.
    ''' </summary>
    Private Shared Sub PressButton(ByVal f As Control, ByVal text As String)
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then
                CType(c, Button).PerformClick()
                Return
            End If
            PressButton(c, text)
        Next
    End Sub
End Class
