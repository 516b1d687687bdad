Imports System.IO

''' <summary>
''' 020 YJbkup00 FormBackUp: a backup into &lt;folder&gt;\YJyyyyMM&lt;comment&gt;\Data and \CSV, the restore of
''' it into a fresh data folder, and the restore refused for a backup of another version.
''' </summary>
Public Class BackupTest

    ''' <summary>
    ''' The CSV folder is stored under both spellings of the key, so the restore points at the fresh
    ''' folder whichever spelling it reads.
    ''' </summary>
    Private Shared Sub SetCsvPath(ByVal value As String)
        YJKit.Reg("CsvPath", value)
        YJKit.Reg("CSVPath", value)
    End Sub

    ''' <summary>
    ''' The answers are queued before the form is shown and the button is clicked: two OK replies
    ''' for the back-up run. WaitDone returns once the run has ended, and then every message the
    ''' driver recorded is added to msgs, whose last entry the test checks.
    ''' </summary>
    Private Shared Sub RunBackUp(ByVal comment As String, ByVal msgs As List(Of String))
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver, f As New YJbkup00.FormBackUp
                    drv.Answer("OK")
                    drv.Answer("OK")
                    f.Show()
                    YJKit.Ctl(f, "TextComment").Text = comment
                    YJKit.Click(f, "ButtonJikkou")
                    drv.WaitDone()
                    msgs.AddRange(drv.Messages)
                    f.Close()
                End Using
            End Sub)
    End Sub

    ''' <summary>
    ''' This follows the same flow as RunBackUp with the restore option chosen. The answers argument
    ''' sets how many OK replies are queued: two for a restore that completes, and one where a
    ''' single refusal message is expected.
    ''' </summary>
    Private Shared Sub RunReStore(ByVal answers As Integer, ByVal msgs As List(Of String))
        YJKit.RunUi(
            Sub()
                Using drv As New YJKit.Driver, f As New YJbkup00.FormBackUp
                    For i As Integer = 1 To answers
                        drv.Answer("OK")
                    Next
                    f.Show()
                    CType(YJKit.Ctl(f, "RadioReStore"), RadioButton).Checked = True
                    YJKit.Click(f, "ButtonJikkou")
                    drv.WaitDone()
                    msgs.AddRange(drv.Messages)
                    f.Close()
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub BackupThenRestoreIntoAFreshDataFolderBringsTheRowsBack()
        Using env As New TestEnv
            YJKit.Reg("ExePath", env.Root & "\")
            ' One helper row, one user and one CSV file give the backup data that can be looked
            ' for after the restore.
            YJKit.Sql(env, "YJMain", "INSERT INTO T006_Helper (HelperNo, SeiKanji, NaKanji) VALUES ('0007', '佐藤', '一郎');")
            YJKit.Sql(env, "YJUser", "INSERT INTO T_User (UserName, [Password]) VALUES ('yamada', 'pass1');")
            File.WriteAllText(Path.Combine(env.Root, "CSV", "K202404.csv"), "a,b")
            Dim bk As String = Path.Combine(env.Root, "Bk")
            Directory.CreateDirectory(bk)
            ' The test sets the Common BackupPath ini value before the form opens, and it is read
            ' back unchanged below, as the base folder under which the dated backup appears.
            Call New DordaVo.ClassComIni().WriteIniValue("Common", "BackupPath", bk)

            Dim msgs As New List(Of String)
            RunBackUp("月末", msgs)
            Assert.Equal("バックアップが完了しました。", msgs.Last())

            ' The back-up writes into a folder named YJ, then the year and month of the run as
            ' yyyyMM, then the comment, so this run's folder name ends in six digits followed by
            ' 月末.
            Dim dated As String = Path.Combine(bk, "YJ" & Format(Now, "yyyyMM") & "月末")
            For Each n As String In {"YJMain.ysd", "YJUser.ysd", "YJSvcCD.ysd", "YJPostCD.ysd"}
                Assert.True(File.Exists(Path.Combine(dated, "Data", n)), n)
            Next
            Assert.True(File.Exists(Path.Combine(dated, "CSV", "K202404.csv")))
            ' The back-up leaves BackupPath at the base folder, not at the dated folder it created
            ' inside it.
            Assert.Equal(bk, New DordaVo.ClassComIni().ReadIniVaue("Common", "BackupPath"))

            ' A fresh, empty data folder; the restore takes the dated folder.
            Directory.CreateDirectory(Path.Combine(env.Root, "Data2"))
            Directory.CreateDirectory(Path.Combine(env.Root, "Csv2"))
            ' Pointing DataPath and the CSV path at empty folders means the rows and file checked
            ' below can only have come from the restore.
            YJKit.Reg("DataPath", Path.Combine(env.Root, "Data2") & "\")
            SetCsvPath(Path.Combine(env.Root, "Csv2") & "\")
            ' The restore takes its source from BackupPath, so the value now names the dated
            ' folder itself.
            Call New DordaVo.ClassComIni().WriteIniValue("Common", "BackupPath", dated)

            msgs.Clear()
            RunReStore(2, msgs)
            Assert.Equal("リストアが完了しました。", msgs.Last())
            ' The || join reads 佐藤 and 一郎 back as one string from the restored file in Data2,
            ' which shows the helper row crossed over whole.
            Assert.Equal("佐藤一郎", YJKit.SqlAt(Path.Combine(env.Root, "Data2", "YJMain.ysd"), "SELECT SeiKanji || NaKanji FROM T006_Helper;"))
            Assert.Equal("yamada", YJKit.SqlAt(Path.Combine(env.Root, "Data2", "YJUser.ysd"), "SELECT UserName FROM T_User;"))
            Assert.True(File.Exists(Path.Combine(env.Root, "Csv2", "K202404.csv")))
        End Using
    End Sub

    <Fact>
    Public Sub RestoreOfABackupOfAnotherVersionIsRefused()
        Using env As New TestEnv
            ' A backup folder as the program writes it, made by hand, of version 1.0.0.
            Dim dated As String = Path.Combine(env.Root, "Bk", "YJ202404")
            Directory.CreateDirectory(Path.Combine(dated, "Data"))
            Directory.CreateDirectory(Path.Combine(dated, "CSV"))
            File.Copy(Path.Combine(env.Root, "Data", "YJMain.ysd"), Path.Combine(dated, "Data", "YJMain.ysd"))
            ' The extra helper row exists only in the backup copy, so a restore that went ahead
            ' would leave a count of 1 in the live YJMain.
            YJKit.SqlAt(Path.Combine(dated, "Data", "YJMain.ysd"), "INSERT INTO T006_Helper (HelperNo) VALUES ('0009');")
            ' The running version is set to 2.0.0 so that it differs from the backup's version.
            YJKit.Reg("Version", "2.0.0")
            YJKit.Reg("ExePath", env.Root & "\")
            Call New DordaVo.ClassComIni().WriteIniValue("Common", "BackupPath", dated)

            Dim msgs As New List(Of String)
            RunReStore(1, msgs)
            ' Single requires the refusal to be the only message, so no completion notice may
            ' follow it.
            Assert.Equal("バックアップデータのバージョンが異なるため、リストアできません。", msgs.Single())
            ' The live YJMain still holds no helper rows, so nothing from the refused backup
            ' reached it.
            Assert.Equal("0", YJKit.Sql(env, "YJMain", "SELECT COUNT(*) FROM T006_Helper;"))
        End Using
    End Sub

End Class
