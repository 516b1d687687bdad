''' <summary>
''' 003 YJpswd00: ClassYJpswd.Login (first registration, right and wrong password, cancel) and
''' FormEditPassword (old user and password checked before T_User is changed).
''' </summary>
Public Class PasswordTest

    ''' <summary>
    ''' The tests expect name and password joined by a bar for a single user, and an empty string
    ''' when T_User has no rows.
    ''' </summary>
    Private Shared Function Users(ByVal env As TestEnv) As String
        Return YJKit.Sql(env, "YJUser", "SELECT UserName || '|' || [Password] FROM T_User;")
    End Function

    Private Shared Sub AddUser(ByVal env As TestEnv, ByVal name As String, ByVal pass As String)
        ' Writes the user straight into T_User, bypassing the forms, so that Login finds an
        ' existing user.
        YJKit.Sql(env, "YJUser", "INSERT INTO T_User (UserName, [Password]) VALUES ('" & name & "', '" & pass & "');")
    End Sub

    ''' <summary>
    ''' With T_User empty, Login shows FormNewPassword instead of FormLogin.
    ''' </summary>
    <Fact>
    Public Sub LoginWithNoUserRegistersTheFirstUser()
        Using env As New TestEnv
            Dim ok As Boolean
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormNewPassword",
                                   Sub(f)
                                       YJKit.Ctl(f, "TextUserName").Text = "管理者"
                                       YJKit.Ctl(f, "GcTextPassword1").Text = "abc123"
                                       YJKit.Ctl(f, "GcTextPassword2").Text = "abc123"
                                       YJKit.Click(f, "ButtonSave")
                                   End Sub)
                        ' Answers the save confirmation that ButtonSave raises.
                        drv.Answer("OK")
                        ' Login blocks while its forms are shown, so the handlers and the answer
                        ' are registered before the call.
                        ok = New YJpswd00.ClassYJpswd().Login()
                        drv.WaitDone()
                        Assert.StartsWith("ユーザー名／パスワードを保存します。", drv.Messages.Single())
                    End Using
                End Sub)
            ' ok is captured by the UI lambda and checked only after RunUi returns.
            Assert.True(ok)
            ' The name and password are stored exactly as typed.
            Assert.Equal("管理者|abc123", Users(env))
        End Using
    End Sub

    <Fact>
    Public Sub LoginWithTheRightPassword()
        Using env As New TestEnv
            AddUser(env, "yamada", "pass1")
            Dim ok As Boolean
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormLogin",
                                   Sub(f)
                                       YJKit.Ctl(f, "TextUserName").Text = "yamada"
                                       YJKit.Ctl(f, "GcTextPassword").Text = "pass1"
                                       YJKit.Click(f, "ButtonLogin")
                                   End Sub)
                        ok = New YJpswd00.ClassYJpswd().Login()
                        drv.WaitDone()
                        ' A correct login raises no message box at all.
                        Assert.Empty(drv.Messages)
                    End Using
                End Sub)
            Assert.True(ok)
        End Using
    End Sub

    <Fact>
    Public Sub LoginWithAWrongPasswordStaysOpenAndCancelGivesFalse()
        Using env As New TestEnv
            AddUser(env, "yamada", "pass1")
            ' ok starts as True, so a False result can only come from Login.
            Dim ok As Boolean = True
            Dim stillOpen As Boolean
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormLogin",
                                   Sub(f)
                                       YJKit.Ctl(f, "TextUserName").Text = "yamada"
                                       YJKit.Ctl(f, "GcTextPassword").Text = "pass2"
                                       YJKit.Click(f, "ButtonLogin")
                                   End Sub)
                        ' Answers the wrong-password message.
                        drv.Answer("OK")
                        ' The second handler runs on the same login form, which is still shown
                        ' after the message. It checks that the password box was cleared and then
                        ' cancels.
                        drv.OnForm("FormLogin",
                                   Sub(f)
                                       stillOpen = f.Visible
                                       ' The wrong password is cleared for the next try.
                                       Assert.Equal("", YJKit.Ctl(f, "GcTextPassword").Text)
                                       YJKit.Click(f, "ButtonCancel")
                                   End Sub)
                        ok = New YJpswd00.ClassYJpswd().Login()
                        drv.WaitDone()
                        Assert.Equal("ユーザー名またはパスワードが違います。", drv.Messages.Single())
                    End Using
                End Sub)
            Assert.True(stillOpen)
            ' Cancel after a failed try makes Login return False.
            Assert.False(ok)
        End Using
    End Sub

    <Fact>
    Public Sub LoginCancelledAtRegistrationGivesFalseAndSavesNothing()
        Using env As New TestEnv
            ' ok starts as True, so a False result can only come from Login.
            Dim ok As Boolean = True
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormNewPassword",
                                   Sub(f)
                                       YJKit.Ctl(f, "TextUserName").Text = "管理者"
                                       ' Cancel is pressed after a name is typed, so partial input
                                       ' must not be saved.
                                       YJKit.Click(f, "ButtonCancel")
                                   End Sub)
                        ok = New YJpswd00.ClassYJpswd().Login()
                        drv.WaitDone()
                    End Using
                End Sub)
            Assert.False(ok)
            ' T_User is still empty.
            Assert.Equal("", Users(env))
        End Using
    End Sub

    <Fact>
    Public Sub PasswordChangeRefusesAWrongOldPassword()
        Using env As New TestEnv
            AddUser(env, "yamada", "pass1")
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormEditPassword",
                                   Sub(f)
                                       ' Only the old password is wrong; the new name and both new
                                       ' passwords match, so the old-password check alone causes
                                       ' the refusal.
                                       FillEdit(f, "yamada", "wrong", "suzuki", "pass9", "pass9")
                                       YJKit.Click(f, "ButtonSave")
                                   End Sub)
                        drv.Answer("OK")
                        ' After the message, Cancel closes the form with nothing changed.
                        drv.OnForm("FormEditPassword", Sub(f) YJKit.Click(f, "ButtonCancel"))
                        Using f As New YJpswd00.FormEditPassword
                            Assert.Equal(DialogResult.Cancel, f.ShowDialog())
                        End Using
                        drv.WaitDone()
                        Assert.Equal("ユーザー名またはパスワードが違います。", drv.Messages.Single())
                    End Using
                End Sub)
            ' The original row is untouched.
            Assert.Equal("yamada|pass1", Users(env))
        End Using
    End Sub

    <Fact>
    Public Sub PasswordChangeWithTheRightOldPasswordSavesTheNewOnes()
        Using env As New TestEnv
            AddUser(env, "yamada", "pass1")
            YJKit.RunUi(
                Sub()
                    Using drv As New YJKit.Driver
                        drv.OnForm("FormEditPassword",
                                   Sub(f)
                                       ' A second password that differs is refused first.
                                       FillEdit(f, "yamada", "pass1", "suzuki", "pass9", "pass8")
                                       YJKit.Click(f, "ButtonSave")
                                   End Sub)
                        ' Answers the mismatch message; the form stays open for a second try.
                        drv.Answer("OK")
                        drv.OnForm("FormEditPassword",
                                   Sub(f)
                                       ' Only the confirmation box is corrected; the other fields
                                       ' keep what the first try typed.
                                       YJKit.Ctl(f, "GcTextNewPassword2").Text = "pass9"
                                       YJKit.Click(f, "ButtonSave")
                                   End Sub)
                        ' Answers the save confirmation.
                        drv.Answer("OK")
                        Using f As New YJpswd00.FormEditPassword
                            Assert.Equal(DialogResult.OK, f.ShowDialog())
                        End Using
                        drv.WaitDone()
                        Assert.Equal("確認用パスワードが違います。", drv.Messages(0))
                        Assert.StartsWith("新しいユーザー名／パスワードを保存します。", drv.Messages(1))
                    End Using
                End Sub)
            ' The name and the password are both replaced in the single row.
            Assert.Equal("suzuki|pass9", Users(env))
        End Using
    End Sub

    ''' <summary>
    ''' Fills the five boxes in the form's order: old user, old password, new user, new password and
    ''' confirmation.
    ''' </summary>
    Private Shared Sub FillEdit(ByVal f As Form, ByVal oldUser As String, ByVal oldPass As String,
                                ByVal newUser As String, ByVal newPass1 As String, ByVal newPass2 As String)
        YJKit.Ctl(f, "TextOldUserName").Text = oldUser
        YJKit.Ctl(f, "GcTextOldPassword").Text = oldPass
        YJKit.Ctl(f, "TextNewUserName").Text = newUser
        YJKit.Ctl(f, "GcTextNewPassword1").Text = newPass1
        YJKit.Ctl(f, "GcTextNewPassword2").Text = newPass2
    End Sub

End Class
