Namespace My
Partial Class MyApplication
    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        If YJProcessCheck() = False Then
            End
        End If

        Dim YJown As New YJpswd00.ClassYJpswd

        If YJown.Login = False Then
            End
        End If
        YJown = Nothing
    End Sub

    ''' <summary>
    ''' IsSingleInstance makes a second launch exit and raise this event in the running copy.
    ''' </summary>
    Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
        MsgBox("すでに起動されています。", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "ゆう！ケア")
    End Sub

    Private Function YJProcessCheck() As Boolean

        Dim YJVntPs() As Process

        '多重起動チェック   
        YJVntPs = System.Diagnostics.Process.GetProcessesByName("YJmenu00")
        ' Any running YJmenu00 process blocks the backup. The loop returns on the first match, so
        ' only one message shows.
        For Each YJWntPs As Process In YJVntPs
            MsgBox("「ゆう！ケア／支援費・請求Ⅱ」が起動中です。" & vbCrLf & _
            "終了してからバックアップを行ってください。", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "ゆう！ケア")
            Return False 'アプリケーションを終了
        Next

        Return True

    End Function

End Class
End Namespace
