' Stand-in for one member of Visual Basic's run-time library, My.Application.Log, which is seen to
' fail under Mono: there every Log opens its own log file unshared, so a second Log in one process
' (another part's, or another thread's) throws "Sharing violation" out of the Catch blocks that log.
' Here each part keeps one Log for all its threads, in a file named after the part.
Namespace My
    Partial Friend Class MyApplication
        Private Shared PartLog As Global.Microsoft.VisualBasic.Logging.Log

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
    End Class
End Namespace
