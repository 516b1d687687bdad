Imports System.IO
Imports IxtaTix

''' <summary>
''' setup.sh at the root: the data folder it makes opens through IxtaTix.ClassComDB, each
''' database file holding the tables the code reads through that file's YJDBName.
''' </summary>
Public Class SetupTest

    ' bin/ sits in the repository root, beside setup.sh.
    Private Shared Function RunSetup(ByVal registryPath As String, ByVal ParamArray args() As String) As Integer
        Dim repo As String = Path.GetDirectoryName(AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c))
        Dim argLine As String = """" & Path.Combine(repo, "setup.sh") & """"
        For Each a As String In args
            argLine &= " """ & a & """"
        Next
        Dim psi As New ProcessStartInfo("bash", argLine)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        If registryPath IsNot Nothing Then psi.EnvironmentVariables("MONO_REGISTRY_PATH") = registryPath
        Using p As Process = Process.Start(psi)
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return p.ExitCode
        End Using
    End Function

    ''' <summary>The ExePath that setup.sh writes for this data folder, into a registry folder of its own.</summary>
    Friend Shared Function SetupExePath(ByVal root As String) As String
        Dim registryPath As String = Path.Combine(root, "registry")
        Assert.Equal(0, RunSetup(registryPath, root))
        Dim values As New Xml.XmlDocument
        values.Load(Path.Combine(registryPath, "LocalMachine/software/elvemex/yshien2/common/values.xml"))
        Return values.SelectSingleNode("/values/value[@name='ExePath']").InnerText
    End Function

    Private Shared Function Scalar(ByVal dbName As ClassComDB.YJDBName, ByVal sql As String) As Object
        Dim db As New ClassComDB
        Dim obj As Object = Nothing
        db.DBInitSet(dbName)
        Assert.True(db.GetScalar(sql, obj, True))
        Return obj
    End Function

    <Fact>
    Public Sub SetupMakesTheDatabasesTheCodeOpens()
        Using env As New TestEnv
            ' TestEnv has written DataPath = <Root>/Data\ ; setup fills that folder.
            Assert.Equal(0, RunSetup(Nothing, "--no-registry", env.Root))

            ' The restore compares this with the registry Version that setup writes.
            Assert.Equal("1.0.0", Scalar(ClassComDB.YJDBName.dbMain, "SELECT Version FROM T000_Version").ToString)
            Assert.Equal(0, CInt(Scalar(ClassComDB.YJDBName.dbUser, "SELECT COUNT(*) FROM T_User")))
            Assert.Equal(0, CInt(Scalar(ClassComDB.YJDBName.dbPostCD, "SELECT COUNT(*) FROM T_PostCode")))
            Assert.True(Directory.Exists(Path.Combine(env.Root, "Temp")))
            Assert.True(Directory.Exists(Path.Combine(env.Root, "CSV")))
        End Using
    End Sub

    <Fact>
    Public Sub SetupKeepsExistingDatabases()
        Using env As New TestEnv
            Assert.Equal(0, RunSetup(Nothing, "--no-registry", env.Root))
            Dim db As New ClassComDB
            db.DBInitSet(ClassComDB.YJDBName.dbUser)
            Assert.True(db.ExecuteSQL("INSERT INTO T_User (UserName, [Password]) VALUES ('kanri', 'pw')", True))

            ' A second run leaves the existing file and its rows alone.
            Assert.Equal(0, RunSetup(Nothing, "--no-registry", env.Root))
            Assert.Equal(1, CInt(Scalar(ClassComDB.YJDBName.dbUser, "SELECT COUNT(*) FROM T_User")))
        End Using
    End Sub

End Class
