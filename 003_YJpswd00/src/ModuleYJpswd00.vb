''' <summary>
''' Holds the login name shared with the form, plus two helpers: InputCheck reports the first empty
''' control, and UserCheck compares a name and password against the first row of T_User.
''' </summary>
Module ModuleYJpswd00

    Public LoginUserName As String = ""

    '-------------------------------------------------------------------------------
    '   データエラーチェック
    '-------------------------------------------------------------------------------
    Public Function InputCheck(ByVal ParamArray TextControl() As Windows.Forms.Control) As Boolean

        'データ妥当性のチェック
        For i As Integer = 0 To UBound(TextControl)
            ' Returns at the first empty control, so only one message appears; its Tag supplies
            ' the field label. With no controls the loop runs zero times and the result is True.
            If TextControl(i).Text = "" Then
                MsgBox(TextControl(i).Tag & "を入力してください。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "ゆう！ケア")
                TextControl(i).Focus()
                Return False
            End If
        Next

        Return True

    End Function

    Public Function UserCheck(ByVal UserName As String, ByVal Password As String) As Boolean

        Dim DB As New IxtaTix.ClassComDB
        DB.DBInitSet(IxtaTix.ClassComDB.YJDBName.dbUser, "", "", "")

        Dim sql As String = "SELECT * FROM T_User"

        '初期処理
        If DB.OpenConnection() = False Then
            Return False
        End If

        Dim RTN As Boolean = False
        Dim WithData As OleDb.OleDbDataReader = Nothing

        're設定
        If DB.OpenReader(WithData, sql) = True Then

            ' Only the first row is compared, which fits the single row SaveNewUser leaves; an
            ' empty table returns False with no message.
            If WithData.Read() = True Then
                If UserName = WithData("UserName") And Password = WithData("Password") Then
                    RTN = True
                Else
                    MsgBox("ユーザー名またはパスワードが違います。", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "ゆう！ケア")
                End If
            End If
        End If

        ' WithData stays Nothing when OpenReader fails, hence the check before Close.
        If WithData IsNot Nothing Then WithData.Close()
        WithData = Nothing

        '後処理
        DB.CloseConnection()
        DB = Nothing

        Return RTN

    End Function

End Module
