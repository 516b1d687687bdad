' Stops startup while the menu program YJmenu00 is running, whether found by process name or,
' under Mono, as a runtime process that has loaded YJmenu00.exe. Only after that does it require a
' successful login, and either failure ends the program with End. A second launch only shows a
' notice.
Namespace My
Partial Class MyApplication
    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        ' The process check comes first, so the login prompt never appears while the menu is open.
        If YJProcessCheck() = False Then
            End
        End If

        Dim YJown As New YJpswd00.ClassYJpswd

        If YJown.Login = False Then
            End
        End If
        YJown = Nothing
    End Sub

    Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
        MsgBox("すでに起動されています。", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "ゆう！ケア")
    End Sub

    Private Function YJProcessCheck() As Boolean

        Dim YJVntPs() As Process

        '多重起動チェック   
        YJVntPs = System.Diagnostics.Process.GetProcessesByName("YJmenu00")
        ' Mono runs every program as the process "mono-sgen", so the menu is found by the program
        ' it has loaded.
        If YJVntPs.Length = 0 Then
            YJVntPs = MonoProcessesOf("YJmenu00.exe")
        End If
        For Each YJWntPs As Process In YJVntPs
            MsgBox("「ゆう！ケア／支援費・請求Ⅱ」が起動中です。" & vbCrLf & _
            "終了してからバックアップを行ってください。", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "ゆう！ケア")
            ' Returning on the first match means the notice appears once, however many menu
            ' processes exist.
            Return False 'アプリケーションを終了
        Next

        Return True

    End Function

    ''' <summary>
    ''' Processes of the Mono runtime that have loaded the given program file.
    ''' </summary>
    Private Function MonoProcessesOf(ByVal ExeName As String) As Process()

        Dim Found As New List(Of Process)

        For Each RtName As String In New String() {"mono-sgen", "mono"}
            For Each Ps As Process In System.Diagnostics.Process.GetProcessesByName(RtName)
                ' Reading Modules can throw for a process that has exited or cannot be inspected,
                ' and such processes are skipped.
                Try
                    For Each Md As ProcessModule In Ps.Modules
                        ' The comparison ignores case, and Exit For stops at the first matching
                        ' module, so each process is added once.
                        If String.Compare(Md.ModuleName, ExeName, True) = 0 Then
                            Found.Add(Ps)
                            Exit For
                        End If
                    Next
                Catch ex As Exception
                    '終了したプロセス・読めないプロセスは数えない
                End Try
            Next
        Next

        Return Found.ToArray()

    End Function

End Class
End Namespace
