Imports System.Windows.Forms

Public Class FormEditPassword

    Dim ComEvent(4) As JaldeTro.ClassComEvent
    ''' <summary>
    ''' Set to True whenever a save step fails so that FormClosing cancels a close attempted with
    ''' DialogResult OK; it is reset after one cancelled close.
    ''' </summary>
    Private CloseCancel As Boolean = False

    Private Sub FormEditPassword_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        ' Releases the five field binders created in Load, matching them index by index.
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
        ComEvent(2) = Nothing
        ComEvent(3) = Nothing
        ComEvent(4) = Nothing
        '
    End Sub

    Private Sub FormEditPassword_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        '
        If Me.CloseCancel = True And Me.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Keeps the dialog open after a failed save and clears the flag, so a later close (for
            ' example with a different DialogResult) is not blocked.
            e.Cancel = True
            Me.CloseCancel = False
        End If
        '
    End Sub

    Private Sub FormEditPassword_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        '
        ComEvent(0) = New JaldeTro.ClassComEvent
        ComEvent(1) = New JaldeTro.ClassComEvent
        ComEvent(2) = New JaldeTro.ClassComEvent
        ComEvent(3) = New JaldeTro.ClassComEvent
        ComEvent(4) = New JaldeTro.ClassComEvent
        '
        ComEvent(0).BindControl(TextOldUserName, Color.SandyBrown)
        ComEvent(1).BindControl(GcTextOldPassword, Color.SandyBrown)
        ComEvent(2).BindControl(TextNewUserName, Color.SandyBrown)
        ComEvent(3).BindControl(GcTextNewPassword1, Color.SandyBrown)
        ComEvent(4).BindControl(GcTextNewPassword2, Color.SandyBrown)

        ' Every field starts empty, so no earlier credentials show when the dialog opens.
        TextOldUserName.Text = ""
        GcTextOldPassword.Text = ""
        TextNewUserName.Text = ""
        GcTextNewPassword1.Text = ""
        GcTextNewPassword2.Text = ""
        '     
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order (field input, new-password match, old credentials, user
    ''' confirmation, update), and any failure sets CloseCancel and stops there.
    ''' </summary>
    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        '
        Dim CtlAry(4) As Control
        CtlAry(0) = TextOldUserName
        CtlAry(1) = GcTextOldPassword
        CtlAry(2) = TextNewUserName
        CtlAry(3) = GcTextNewPassword1
        CtlAry(4) = GcTextNewPassword2

        If Not InputCheck(CtlAry) Then
            Me.CloseCancel = True
            Exit Sub
        End If
        '
        If GcTextNewPassword1.Text <> GcTextNewPassword2.Text Then
            ' The two new-password entries must be identical; focus returns to the confirmation
            ' box for retyping.
            MsgBox("確認用パスワードが違います。", vbExclamation + vbOKOnly, "ゆう！ケア")
            GcTextNewPassword2.Focus()
            Me.CloseCancel = True
            Exit Sub
        End If

        ' 旧ユーザー名／パスワードチェック
        If Not UserCheck(TextOldUserName.Text, GcTextOldPassword.Text) Then
            TextOldUserName.Focus()
            Me.CloseCancel = True
            Exit Sub
        End If
        '
        If MsgBox("新しいユーザー名／パスワードを保存します。" & vbCrLf & "よろしいですか？", _
                  vbQuestion + vbOKCancel, "ゆう！ケア") = MsgBoxResult.Cancel Then

            Me.CloseCancel = True
            Exit Sub
        End If

        '
        ' 保存
        '
        If Not UpdateUserInfo(TextNewUserName.Text, GcTextNewPassword1.Text) Then
            Me.CloseCancel = True
            Exit Sub
        End If
        '
        ' 保存できた時だけ閉じる
        Me.CloseCancel = False
        ' Set only after UpdateUserInfo succeeds, so only a completed save returns OK to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub TextUserName_GotFocus(sender As Object, e As EventArgs) Handles TextNewUserName.GotFocus, TextOldUserName.GotFocus
        '
        Dim Ctl As TextBox
        '
        Ctl = CType(sender, TextBox)
        ' Selecting all the existing text on focus lets typing replace the whole user name.
        Ctl.SelectionStart = 0
        Ctl.SelectionLength = Len(Ctl.Text)
    End Sub

    Private Function UpdateUserInfo(NewUserName As String, NewPassword As String) As Boolean
        '
        Dim ComDB As IxtaTix.ClassComDB

        '
        ComDB = New IxtaTix.ClassComDB
        ComDB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbUser, "", "", "")
        '
        Dim SQL As String

        '
        SQL = "UPDATE T_User"
        ' Single quotes are doubled to keep the SQL literal intact, e.g. O'Neil becomes 'O''Neil'.
        SQL = SQL & " SET UserName = '" & Replace(NewUserName, "'", "''") & "'"
        SQL = SQL & ", [Password] = '" & Replace(NewPassword, "'", "''") & "'"

        ' The Boolean from ExecuteSQL becomes the result, so False keeps the dialog open.
        UpdateUserInfo = ComDB.ExecuteSQL(SQL, True)
        '

        ComDB = Nothing
        '			
    End Function

End Class
