Imports System.IO
Imports DordaVo

Public Class DordaVoTest

    Private ReadOnly Proc As New ClassComProc

    <Fact>
    Public Sub LongDateToStringFormats()
        ' With only a value, the date comes back with slashes and a zero-padded month and day;
        ' passing False as the third argument drops that padding.
        Assert.Equal("2024/03/05", Proc.LongDateToString(20240305))
        Assert.Equal("2024/3/5", Proc.LongDateToString(20240305, ClassComProc.DateFormat.Slash, False))
        ' SeiReki writes the Western year with Japanese year, month and day marks; WaReki gives
        ' the era year instead, here 2024 as the sixth year of Reiwa, still zero-padded.
        Assert.Equal("2024年03月05日", Proc.LongDateToString(20240305, ClassComProc.DateFormat.SeiReki))
        Assert.Equal("令和06年03月05日", Proc.LongDateToString(20240305, ClassComProc.DateFormat.WaReki))
        ' A six-digit value is a month alone.
        Assert.Equal("2024/03", Proc.LongDateToString(202403))
        ' April 2008 falls in the Heisei era, year 20, and without padding the month stays a
        ' single digit.
        Assert.Equal("平成20年4月", Proc.LongDateToString(200804, ClassComProc.DateFormat.WaReki, False))
        ' The "no end" values, and an impossible date.
        For Each v As Integer In {0, 999999, 99999999}
            Assert.Equal("無期限", Proc.LongDateToString(v))
        Next
        ' February 30 is not a real date, so the result is an empty string rather than an
        ' exception.
        Assert.Equal("", Proc.LongDateToString(20240230))
    End Sub

    <Fact>
    Public Sub CalcuAgeCountsFullYears()
        ' Only completed years count: eleven months gives 0, the anniversary itself gives 1, and a
        ' base date before the birth date gives 0, not a negative age.
        Assert.Equal(0, Proc.CalcuAge(#3/10/2020#, #2/10/2021#))
        Assert.Equal(1, Proc.CalcuAge(#3/10/2020#, #3/10/2021#))
        Assert.Equal(0, Proc.CalcuAge(#3/10/2022#, #3/10/2021#))
    End Sub

    <Fact>
    Public Sub MonthLastDayOfLeapFebruary()
        ' The month is passed as a yyyymm string; 2024 is a leap year, 2023 is not.
        Assert.Equal(29, Proc.MonthLastDay("202402"))
        Assert.Equal(28, Proc.MonthLastDay("202302"))
        Assert.Equal(31, Proc.MonthLastDay("202412"))
    End Sub

    <Fact>
    Public Sub BlankAndNullConversionsAndQuoting()
        Assert.Equal(0, Proc.DBNullToZero(DBNull.Value))
        Assert.Equal("x", Proc.DBNullToChange(DBNull.Value, "x"))
        Assert.Equal("", Proc.ZeroToBlank(0))
        ' A numeric zero becomes blank, but the string "00" comes back unchanged.
        Assert.Equal("00", Proc.ZeroToBlank("00"))
        Assert.Equal(0, Proc.BlankToZero(""))
        Assert.Equal("", Proc.NothingToBlank(Nothing))
        Assert.Equal("NULL", Proc.SQLEditBlankToNULL(""))
        ' Non-blank text is wrapped in single quotes with any embedded quote doubled, ready for an
        ' SQL literal; blank becomes the bare NULL keyword.
        Assert.Equal("'O''Neil'", Proc.SQLEditBlankToNULL("O'Neil"))
        ' Both the single quote and the vertical bar are stripped.
        Assert.Equal("ONeil", Proc.RemoveSQLErrString("O'Ne|il"))
        Assert.Equal(1, Proc.MinValue(3, 1, 2))
        Assert.Equal(3, Proc.MaxValue(3, 1, 2))
    End Sub

    <Fact>
    Public Sub EditCSVLineQuotesOnlyFilledItems()
        ' Filled items are wrapped in double quotes and joined by commas; an empty item leaves
        ' nothing between its commas.
        Assert.Equal("""a"",,""b""", Proc.EditCSVLine(New String() {"a", "", "b"}))
    End Sub

    <Fact>
    Public Sub FileNameCheckAcceptsPlainNames()
        Assert.True(Proc.FileNameCheck("YJ202404_backup"))
        ' An empty name passes the check too.
        Assert.True(Proc.FileNameCheck(""))
    End Sub

    <Fact>
    Public Sub FolderAndFileHelpers()
        ' A fresh, uniquely named folder under the system temp folder keeps runs apart; the
        ' Finally block removes it whatever happens.
        Dim root As String = Path.Combine(Path.GetTempPath(), "yjdir_" & Guid.NewGuid().ToString("N"))
        Try
            Dim src As String = Path.Combine(root, "a", "b")
            ' Both levels, a and b, are made in one call.
            Assert.True(Proc.CreateDirectory(src))
            File.WriteAllText(Path.Combine(src, "f.txt"), "x")
            ' The copy is recursive: the file in the nested b folder appears under c.
            Assert.True(Proc.CopyDirectory(Path.Combine(root, "a"), Path.Combine(root, "c"), True))
            Assert.True(File.Exists(Path.Combine(root, "c", "b", "f.txt")))
            Assert.True(Proc.FileCopy(Path.Combine(src, "f.txt"), Path.Combine(root, "g.txt"), True))
            Assert.True(Proc.DeleteFile(Path.Combine(root, "g.txt")))
            Assert.False(File.Exists(Path.Combine(root, "g.txt")))
            ' Deleting a file that does not exist still reports success.
            Assert.True(Proc.DeleteFile(Path.Combine(root, "none.txt")))
            Assert.True(Proc.DeleteDirectory(Path.Combine(root, "a")))
            Assert.False(Directory.Exists(Path.Combine(root, "a")))
        Finally
            If Directory.Exists(root) Then Directory.Delete(root, True)
        End Try
    End Sub

    <Fact>
    Public Sub RegistryWriteThenRead()
        Using env As New TestEnv
            Dim reg As New ClassComReg
            reg.WriteRegValue("COMMON", "Version", "9.9.9")
            Assert.Equal("9.9.9", reg.ReadRegValue("COMMON", "Version"))
            ' The registry also holds a TempPath; the expected value swaps the trailing slash of
            ' the Temp folder for a backslash, the form the value is kept in.
            Assert.Equal(env.Folder("Temp").TrimEnd("/"c) & "\", reg.ReadRegValue("COMMON", "TempPath"))
        End Using
    End Sub

    <Fact>
    Public Sub SelectedOfficeGoesThroughTempFile()
        Using env As New TestEnv
            Dim outInfo As New ClassComSelJgInfo With {.JgyNo = "1234567890", .JgyMei = "ゆうケア事業所",
                .PostCD = "100-0001", .Address = "東京都千代田区", .TelNo = "03-0000-0000", .KanriPost = "1", .KanriMei = "2"}
            Assert.True(outInfo.OutputJgInfo())
            ' Seven lines, one per property set above, are written to YJJigyoSel.txt in the Temp
            ' folder.
            Assert.Equal(7, File.ReadAllLines(Path.Combine(env.Root, "Temp", "YJJigyoSel.txt")).Length)
            ' A separate instance reads the values back, so they pass through the file and not
            ' through the first object.
            Dim inInfo As New ClassComSelJgInfo
            Assert.True(inInfo.InputJgInfo())
            Assert.Equal("1234567890", inInfo.JgyNo)
            Assert.Equal("ゆうケア事業所", inInfo.JgyMei)
            Assert.Equal("東京都千代田区", inInfo.Address)
            Assert.Equal("2", inInfo.KanriMei)
        End Using
    End Sub

    <Fact>
    Public Sub ProcessStartRunsExePathProgramWithTabArguments()
        Using env As New TestEnv
            Dim exeDir As String = env.Folder("Temp")
            Dim outFile As String = Path.Combine(env.Root, "args.txt")
            ' Harmless.exe is a shell script that writes each argument it receives, each followed
            ' by a bar, to args.txt.
            File.WriteAllText(exeDir & "Harmless.exe", "#!/bin/sh" & vbLf & "printf '%s|' ""$@"" > '" & outFile & "'" & vbLf)
            Process.Start("chmod", "+x " & exeDir & "Harmless.exe").WaitForExit()
            ' ProcessStart builds the program path from this value plus the name and .exe, as the
            ' next assertions show, so the folder is stored ending in a backslash.
            Call New ClassComReg().WriteRegValue("COMMON", "ExePath", exeDir.TrimEnd("/"c) & "\")
            Dim p As Process = Proc.ProcessStart("Harmless", "YJmenu00", "1", "2")
            Assert.Equal(exeDir.TrimEnd("/"c) & "\Harmless.exe", p.StartInfo.FileName)
            Assert.Equal("YJmenu00" & vbTab & "1" & vbTab & "2", p.StartInfo.Arguments)
            p.WaitForExit()
            ' ReportProcCheck on a process that has already exited returns True.
            Assert.True(Proc.ReportProcCheck(p))
            ' The script saw three separate arguments, so the tab-joined string was split apart on
            ' its way to the program.
            Assert.Equal("YJmenu00|1|2|", File.ReadAllText(outFile))
        End Using
    End Sub
End Class
