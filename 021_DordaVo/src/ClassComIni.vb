''' <summary>
''' Reads and writes string values in an INI file named by INIFILE_NAME through the Windows ANSI
''' profile-string API. The file sits in the directory that ClassComReg reads from value ExePath
''' under key COMMON, and the constructor reads that directory once into IniPath. Both methods use
''' that path for every call. They log exceptions instead of raising them.
''' </summary>
Public Class ClassComIni

    Dim IniPath As String
    Const INIFILE_NAME As String = "YJIni.ini"
    ''' <summary>
    ''' The read buffer is this many characters long, so the API can return at most 254 characters
    ''' of a value plus its terminating null.
    ''' </summary>
    Const BUF_SIZE As Integer = 255

    'INIファイル操作用win32APIの宣言
    Private Declare Ansi Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, _
      ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Ansi Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, _
      ByVal lpString As String, ByVal lpFileName As String) As Integer


    Public Sub New()

        Dim RegC As New ClassComReg
        ' IniPath is later joined straight to the file name with no separator added, so the stored
        ' path has to end with one. An empty result makes both methods skip the API call.
        IniPath = RegC.ReadRegValue("COMMON", "ExePath")
        RegC = Nothing

    End Sub


    ' ==========================================================================
    '処理名     INIファイルの読み込み処理
    '関数名     ReadIniVaue
    '引数       SectionName     In  セクション名
    '           KeyName         In  キー名
    '戻り値     String     読み込んだ値
    '機能       INIファイルから指定したセクション,キーの値を返す
    '備考       
    ' ==========================================================================
    Public Function ReadIniVaue(ByVal SectionName As String, ByVal KeyName As String) As String

        Dim RetValue As String

        ' Filling the string with BUF_SIZE spaces gives the API a writable buffer, and
        ' Len(RetValue) passes that same length as nSize.
        RetValue = Space(BUF_SIZE)

        Try
            'INIファイルのパスが取得できた時
            If IniPath <> "" Then
                ' The empty default makes a missing section or key come back as an empty value.
                ' The API's returned character count is not used.
                GetPrivateProfileString(SectionName, KeyName, "", RetValue, Len(RetValue), IniPath & INIFILE_NAME)
            End If

            ' The API ends the value with a null character, so everything from the first null on
            ' is cut off. When IniPath is empty the buffer has no null, so InStr gives 0 and Left
            ' gets a length of -1. Left throws on that, and the Catch block turns the result into
            ' "" and logs the exception.
            RetValue = Left(RetValue, InStr(RetValue, vbNullChar) - 1)

        Catch ex As Exception
            RetValue = ""
            My.Application.Log.WriteException(ex)
        End Try

        Return RetValue

    End Function
    ' ==========================================================================
    '処理名     INIファイルの書き込み処理
    '関数名     WriteIniValue
    '引数       SectionName     In  セクション名
    '           KeyName         In  キー名
    '           ValueStr        In  書き込む値
    '戻り値     なし
    '機能       INIファイルの指定したセクション,キーに値を書き込む
    '備考       
    ' ==========================================================================
    Public Sub WriteIniValue(ByVal SectionName As String, ByVal KeyName As String, ByVal ValueStr As String)

        Try
            If IniPath <> "" Then
                ' The API's return value is ignored, so a failed write is neither logged nor
                ' reported.
                WritePrivateProfileString(SectionName, KeyName, ValueStr, IniPath & INIFILE_NAME)
            End If

        Catch ex As Exception
            My.Application.Log.WriteException(ex)
        End Try

    End Sub

End Class
