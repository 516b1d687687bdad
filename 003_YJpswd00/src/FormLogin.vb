''' <summary>
''' Asks for a user name and password, and closes with DialogResult.OK only when InputCheck and
''' UserCheck both pass, after storing the name in LoginUserName. A failed UserCheck clears the
''' password and puts focus back on the name box, leaving the dialog open. Loading creates two
''' ClassComEvent objects and binds one to each input box, and closing the form releases them.
''' Focusing the name box selects all its text, so typing replaces it.
''' </summary>
Public Class FormLogin

    Private ComEvent(1) As JaldeTro.ClassComEvent

    Private Sub FormLogin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'イベントクラス解放
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
    End Sub

    Private Sub FormLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        'イベントクラス生成
        ComEvent(0) = New JaldeTro.ClassComEvent
        ComEvent(1) = New JaldeTro.ClassComEvent

        'イベントクラス記録
        ComEvent(0).BindControl(TextUserName, Color.SandyBrown)
        ComEvent(1).BindControl(GcTextPassword, Color.SandyBrown)

        '初期表示
        TextUserName.Text = ""
        GcTextPassword.Text = ""

    End Sub

    Private Sub ButtonLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLogin.Click

        '入力チェック
        Dim ControlItem(1) As Windows.Forms.Control
        ControlItem(0) = TextUserName
        ControlItem(1) = GcTextPassword
        If InputCheck(ControlItem) = False Then
            Exit Sub
        End If

        'ユーザー名／パスワードチェック
        If UserCheck(TextUserName.Text, GcTextPassword.Text) = False Then
            GcTextPassword.Text = ""
            TextUserName.Focus()
            Exit Sub
        End If

        LoginUserName = TextUserName.Text

        'ログインできた時だけ閉じる
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub TextUserName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextUserName.GotFocus
        TextUserName.SelectionStart = 0
        TextUserName.SelectionLength = Len(TextUserName.Text)

    End Sub

End Class
