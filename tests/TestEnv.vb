Imports System.IO

' Registry values and data folders are machine-wide, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A data folder of its own for one test: DataPath (with empty databases), TempPath and CsvPath
''' under a fresh folder, written into the registry as the installer once did (Version as the
''' seeded T000_Version), and the old values put back on Dispose.
''' </summary>
Public Class TestEnv
    Implements IDisposable

    Public ReadOnly Root As String
    Private ReadOnly Saved As New Dictionary(Of String, String)
    Private Shared ReadOnly Names() As String = {"DataPath", "TempPath", "CsvPath", "CSVPath", "ExePath", "Version"}
    Private Shared ReadOnly MWFConfig As Type = GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig")
    Private ReadOnly SavedLastFolder As Object

    Public Sub New()
        Root = Path.Combine(Path.GetTempPath(), "yjtest_" & Guid.NewGuid().ToString("N"))
        Dim reg As New DordaVo.ClassComReg
        For Each n As String In Names
            Saved(n) = reg.ReadRegValue("COMMON", n)
        Next
        ' setup.sh makes Data (with the .ysd files from db/), Temp and CSV; the values are ours.
        Dim repo As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))
        Using p As Process = Process.Start(New ProcessStartInfo("bash", "setup.sh --no-registry " & Root) With {
                .WorkingDirectory = repo, .UseShellExecute = False})
            p.WaitForExit()
        End Using
        ' The service masters start empty: each test seeds the codes it reads, not the stand-in's.
        YJKit.SqlAt(Path.Combine(Root, "Data", "YJSvcCD.ysd"), "DELETE FROM M901_SvcCD; DELETE FROM M902_ShikyuCDList; " &
                    "DELETE FROM M903_AddCD; DELETE FROM M904_SvcJyoukyo; DELETE FROM M905_TaniTanka;")
        reg.WriteRegValue("COMMON", "DataPath", Path.Combine(Root, "Data") & "\")
        reg.WriteRegValue("COMMON", "TempPath", Path.Combine(Root, "Temp") & "\")
        reg.WriteRegValue("COMMON", "CsvPath", Path.Combine(Root, "CSV") & "\")
        reg.WriteRegValue("COMMON", "CSVPath", Path.Combine(Root, "CSV") & "\")
        reg.WriteRegValue("COMMON", "Version", "1.0.0")
        reg.WriteRegValue("COMMON", "ExePath", AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/")
        ' Mono's file dialogs open on the last folder kept in ~/.mono/mwf_config, which may be a
        ' folder deleted since (another checkout's bin/); there Mono refuses even a typed full path
        ' with a message box. This test's dialogs open on its own folder; the old one is put back.
        SavedLastFolder = MWFConfig.GetMethod("GetValue").Invoke(Nothing, New Object() {"FileDialog", "LastFolder"})
        MWFConfig.GetMethod("SetValue").Invoke(Nothing, New Object() {"FileDialog", "LastFolder", Root})
    End Sub

    Public Function Folder(ByVal name As String) As String
        Return Path.Combine(Root, name) & "/"
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Dim reg As New DordaVo.ClassComReg
        For Each kv In Saved
            reg.WriteRegValue("COMMON", kv.Key, kv.Value)
        Next
        If SavedLastFolder IsNot Nothing Then MWFConfig.GetMethod("SetValue").Invoke(Nothing, New Object() {"FileDialog", "LastFolder", SavedLastFolder})
        Try
            Directory.Delete(Root, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
