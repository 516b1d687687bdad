''' <summary>
''' Collects a user name and a password typed twice, and on save replaces the whole contents of
''' T_User with that one pair inside a transaction. ButtonSave_Click runs its checks in a fixed
''' order: empty fields through InputCheck, then matching passwords, then a confirmation prompt,
''' then SaveNewUser. Any failure sets CloseCancel, which FormClosing reads to keep the form open
''' while DialogResult is OK. On success the name goes into the shared LoginUserName and
''' DialogResult becomes OK, and the three ComEvent objects created in Load are dropped when the
''' form closes.
''' </summary>
Public Class FormNewPassword

    Private ComEvent(2) As JaldeTro.ClassComEvent

    ''' <summary>
    ''' Set whenever a check or the save fails in ButtonSave_Click, and consumed once by
    ''' FormClosing.
    ''' </summary>
    Private CloseCancel As Boolean = False

    Private Sub FormNewPassword_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'イベントクラス解放
        ComEvent(0) = Nothing
        ComEvent(1) = Nothing
        ComEvent(2) = Nothing
    End Sub

    Private Sub FormNewPassword_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Blocks the close only when a failed save left the flag set and DialogResult is OK;
        ' clearing the flag here lets the next close attempt go through.
        If CloseCancel = True And Me.DialogResult = Windows.Forms.DialogResult.OK Then
            e.Cancel = True
            CloseCancel = False
        End If

    End Sub

    Private Sub FormNewPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "ゆう！ケア／支援費・請求　" & Me.Text

        'イベントクラス生成
        ComEvent(0) = New JaldeTro.ClassComEvent
        ComEvent(1) = New JaldeTro.ClassComEvent
        ComEvent(2) = New JaldeTro.ClassComEvent

        'イベントクラス記録
        ComEvent(0).BindControl(TextUserName, Color.SandyBrown)
        ComEvent(1).BindControl(GcTextPassword1, Color.SandyBrown)
        ComEvent(2).BindControl(GcTextPassword2, Color.SandyBrown)

        '初期表示
        TextUserName.Text = ""
        GcTextPassword1.Text = ""
        GcTextPassword2.Text = ""

    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click

        '入力チェック
        Dim ControlItem(2) As Windows.Forms.Control
        ControlItem(0) = TextUserName
        ControlItem(1) = GcTextPassword1
        ControlItem(2) = GcTextPassword2
        ' Passing the controls in this order makes the user name the first field reported and
        ' focused when several are empty.
        If InputCheck(ControlItem) = False Then
            CloseCancel = True
            Exit Sub
        End If

        '確認用パスワードチェック
        If GcTextPassword1.Text <> GcTextPassword2.Text Then
            MsgBox("確認用パスワードが違います。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "ゆう！ケア")
            GcTextPassword2.Focus()
            CloseCancel = True
            Exit Sub
        End If

        '保存確認
        If MsgBox("ユーザー名／パスワードを保存します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "ゆう！ケア") = MsgBoxResult.Cancel Then
            CloseCancel = True
            Exit Sub
        End If

        'ユーザー登録
        If SaveNewUser(TextUserName.Text, GcTextPassword1.Text) = False Then
            CloseCancel = True
            Exit Sub
        End If

        ' Only reached after a committed save, so the shared login name matches the row now
        ' stored.
        LoginUserName = TextUserName.Text

        '登録できた時だけ閉じる
        CloseCancel = False
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub TextUserName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextUserName.GotFocus
        TextUserName.SelectionStart = 0
        ' Selects the whole name on focus so typing replaces it, including when InputCheck moves
        ' focus back here.
        TextUserName.SelectionLength = Len(TextUserName.Text)

    End Sub

    '-------------------------------------------------------------------------------
    '   新しいユーザー名／パスワード登録
    '-------------------------------------------------------------------------------
    Private Function SaveNewUser(ByVal NewUserName As String, ByVal NewPassword As String) As Boolean

        Dim DB As New IxtaTix.ClassComDB
        DB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbUser, "", "", "")

        ' Returns before BeginTransaction, so a failed open leaves no transaction to roll back or
        ' connection to close.
        If DB.OpenConnection() = False Then
            Return False
        End If

        '開始
        DB.BeginTransaction()

        Dim sql As String
        Dim Result As Boolean

        'ユーザー情報 SQL設定
        sql = "DELETE FROM T_User"
        Result = DB.ExecuteSQL(sql, False)

        If Result = True Then
            'ユーザー登録
            sql = "INSERT INTO T_User(UserName,[Password])"
            ' Doubling single quotes keeps each value one SQL literal, so O'Hara is sent as
            ' 'O''Hara'.
            sql &= " VALUES ('" & Replace(NewUserName, "'", "''") & "'"
            sql &= ", '" & Replace(NewPassword, "'", "''") & "')"

            'ユーザー情報 SQL実行
            Result = DB.ExecuteSQL(sql, False)
        End If


        ' A failed DELETE skips the INSERT; either failure rolls back, so the old row survives.
        If Result = False Then
            'ロールバック
            DB.RollBack()

        Else
            'コミット
            DB.Commit()
        End If

        '終了処理
        DB.EndTransaction()
        DB.CloseConnection()
        DB = Nothing

        Return Result

    End Function

End Class
