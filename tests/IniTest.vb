Imports System.IO
Imports DordaVo

''' <summary>
''' ClassComIni over the KERNEL32 INI stand-in (stubs/kernel32): YJIni.ini in the ExePath folder.
''' </summary>
Public Class IniTest

    ' ExePath as the installer wrote it: a folder ending with a backslash.
    Private Shared Function UseExeFolder(ByVal env As TestEnv) As String
        ' The Exe folder is made under the test root and registered, with a trailing backslash, as
        ' ExePath; the INI file then lives in that folder.
        Dim exeDir As String = Path.Combine(env.Root, "Exe")
        Directory.CreateDirectory(exeDir)
        Call New ClassComReg().WriteRegValue("COMMON", "ExePath", exeDir & "\")
        Return exeDir
    End Function

    <Fact>
    Public Sub WrittenValueIsReadBack()
        Using env As New TestEnv
            Dim exeDir As String = UseExeFolder(env)
            Dim ini As New ClassComIni
            ini.WriteIniValue("Common", "CopyPath", "C:\YJ\CSV")
            ' The first write creates YJIni.ini in the ExePath folder.
            Assert.True(File.Exists(Path.Combine(exeDir, "YJIni.ini")))
            Assert.Equal("C:\YJ\CSV", ini.ReadIniVaue("Common", "CopyPath"))
        End Using
    End Sub

    <Fact>
    Public Sub KeysAndSectionsIgnoreCase()
        Using env As New TestEnv
            UseExeFolder(env)
            ' FormOption writes "Totime"; the service screens read "ToTime".
            Dim ini As New ClassComIni
            ini.WriteIniValue("Svc11", "Totime", "18:00")
            ' A new instance finds the value, and neither the section nor the key has to match the
            ' case it was written in.
            Assert.Equal("18:00", New ClassComIni().ReadIniVaue("Svc11", "ToTime"))
            Assert.Equal("18:00", ini.ReadIniVaue("SVC11", "TOTIME"))
        End Using
    End Sub

    <Fact>
    Public Sub SecondWriteReplacesTheValueAndKeepsOthers()
        Using env As New TestEnv
            Dim exeDir As String = UseExeFolder(env)
            Dim ini As New ClassComIni
            ini.WriteIniValue("Svc23", "FromTime", "09:00")
            ini.WriteIniValue("Svc23", "Totime", "17:00")
            ini.WriteIniValue("YJmnrsk00", "StampFile", "C:\印鑑\社印.png")
            ' This write differs from the earlier one only in case, so it updates the same entry
            ' instead of adding a new one.
            ini.WriteIniValue("svc23", "TOTIME", "17:30")
            Assert.Equal("17:30", ini.ReadIniVaue("Svc23", "ToTime"))
            Assert.Equal("09:00", ini.ReadIniVaue("Svc23", "FromTime"))
            Assert.Equal("C:\印鑑\社印.png", ini.ReadIniVaue("YJmnrsk00", "StampFile"))
            ' One line per key: the second write replaced the first.
            Dim lines() As String = File.ReadAllLines(Path.Combine(exeDir, "YJIni.ini"))
            ' Exactly one Totime line remains, whatever its case.
            Assert.Single(lines, Function(l) l.StartsWith("Totime=", StringComparison.OrdinalIgnoreCase))
        End Using
    End Sub

    <Fact>
    Public Sub MissingKeySectionOrFileGivesBlank()
        Using env As New TestEnv
            UseExeFolder(env)
            Dim ini As New ClassComIni
            ' With no file yet a read gives blank; the same holds once the file exists but lacks
            ' the key, and for a section never written.
            Assert.Equal("", ini.ReadIniVaue("Common", "BackupPath"))
            ini.WriteIniValue("Common", "CopyPath", "C:\YJ\CSV")
            Assert.Equal("", ini.ReadIniVaue("Common", "BackupPath"))
            Assert.Equal("", ini.ReadIniVaue("YJtlbkp00", "BackupPath"))
        End Using
    End Sub

    <Fact>
    Public Sub NoExePathGivesBlankAndWritesNothing()
        Using env As New TestEnv
            ' An empty ExePath leaves the INI file with no folder to live in.
            Call New ClassComReg().WriteRegValue("COMMON", "ExePath", "")
            ' Whether a YJIni.ini already sits in the working folder is recorded first, so the
            ' final check shows the write did not create one there.
            Dim before As Boolean = File.Exists("YJIni.ini")
            Dim ini As New ClassComIni
            ini.WriteIniValue("Common", "BackupPath", "C:\YJ\Backup")
            Assert.Equal("", ini.ReadIniVaue("Common", "BackupPath"))
            ' No YJIni.ini is created anywhere under the test root either.
            Assert.Empty(Directory.GetFiles(env.Root, "YJIni.ini", SearchOption.AllDirectories))
            Assert.Equal(before, File.Exists("YJIni.ini"))
        End Using
    End Sub

End Class
