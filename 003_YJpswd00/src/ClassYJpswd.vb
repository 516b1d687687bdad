'================================================================
'   ログインクラス
'================================================================
Public Class ClassYJpswd

    '-------------------------------------------------------------------------------
    '   ログイン
    '   ユーザー未登録の時は登録画面、登録済みの時はユーザー名／パスワード入力画面
    '   キャンセル時は False を返す
    '-------------------------------------------------------------------------------
    Public Function Login() As Boolean

        Dim UserCnt As Object = Nothing
        Dim DB As New IxtaTix.ClassComDB
        DB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbUser, "", "", "")

        'ユーザー登録件数の取得
        If DB.GetScalar("SELECT COUNT(*) FROM T_User", UserCnt, True) = False Then
            DB = Nothing
            ' A failed count query returns False, the same result as a cancelled dialog.
            Return False
        End If
        DB = Nothing

        ' With no registered users the registration form is shown instead, and its OK counts as a
        ' successful login without asking for a password.
        If CInt(UserCnt) = 0 Then
            'ユーザー登録
            Using f As New FormNewPassword
                Return (f.ShowDialog() = DialogResult.OK)
            End Using
        End If

        'ユーザー名／パスワード入力
        Using f As New FormLogin
            ' FormLogin sets OK only after UserCheck passes, so any other way of closing returns
            ' False.
            Return (f.ShowDialog() = DialogResult.OK)
        End Using

    End Function

End Class
