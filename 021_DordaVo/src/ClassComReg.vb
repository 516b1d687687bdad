''' <summary>
''' Reads and writes string values under a fixed HKEY_LOCAL_MACHINE base key, with KeyName added as
''' a subkey path.
''' </summary>
Public Class ClassComReg

    Private RegBasePath As String

    Public Sub New()
        RegBasePath = "HKEY_LOCAL_MACHINE\SoftWare\ELVEMEX\YShien2\"

    End Sub


    ' ==========================================================================
    '処理名     レジストリの読み込み処理
    '関数名     ReadRegValue
    '引数       KeName      In レジストリキー名
    '           ValueName   In 値の名前
    '戻り値     String      読み込んだ値
    '機能       レジストリから指定したキー名,値の名前に該当する値を読み込む
    '備考       
    ' ==========================================================================
    Public Function ReadRegValue(ByVal KeyName As String, ByVal ValueName As String) As String

        Dim RetValue As String
        RetValue = ""

        Try
            'レジストリから値を取得する
            RetValue = CType(My.Computer.Registry.GetValue(RegBasePath & KeyName, ValueName, ""), String)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
        End Try

        Return RetValue

    End Function

    ' ==========================================================================
    '処理名     レジストリへの書き込み処理
    '関数名     WriteRegValue
    '引数       KeyName     In レジストリキー名
    '           ValueName   In 値の名前
    '           ValueStr    In 書き込む値
    '戻り値     なし
    '機能       レジストリの指定したキー名,値の名前に値を書き込む
    '備考       
    ' ==========================================================================
    Public Sub WriteRegValue(ByVal KeyName As String, ByVal ValueName As String, ByVal ValueStr As String)

        Try
            'レジストリに値を書き込む
            My.Computer.Registry.SetValue(RegBasePath & KeyName, ValueName, ValueStr)
        Catch ex As Exception
            My.Application.Log.WriteException(ex)
            Throw
        End Try

    End Sub

End Class
