' Stand-in for two members of Visual Basic's run-time library that are seen to fail under Mono.
' My.Application.Log: there every Log opens its own log file unshared, so a second Log in one process
' (another part's, or another thread's) throws "Sharing violation" out of the Catch blocks that log;
' here each part keeps one Log for all its threads, in a file named after the part.
' My.Application.Info: there it describes the part itself; as on Windows, it describes the program
' that was started (the entry assembly), whose name the parts hand on to the report programs.
Namespace My
    Partial Friend Class MyApplication
        Private Shared PartLog As Global.Microsoft.VisualBasic.Logging.Log
        Private Shared ProgramInfo As Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo

        Public Shadows ReadOnly Property Log() As Global.Microsoft.VisualBasic.Logging.Log
            Get
                SyncLock GetType(MyApplication)
                    If PartLog Is Nothing Then
                        PartLog = New Global.Microsoft.VisualBasic.Logging.Log()
                        PartLog.DefaultFileLogWriter.BaseFileName = GetType(MyApplication).Assembly.GetName().Name
                    End If
                    Return PartLog
                End SyncLock
            End Get
        End Property

        Public Shadows ReadOnly Property Info() As Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo
            Get
                If ProgramInfo Is Nothing Then
                    ProgramInfo = New Global.Microsoft.VisualBasic.ApplicationServices.AssemblyInfo(
                        If(Global.System.Reflection.Assembly.GetEntryAssembly(), GetType(MyApplication).Assembly))
                End If
                Return ProgramInfo
            End Get
        End Property
    End Class
End Namespace
