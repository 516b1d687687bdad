' Holds one selected provider's details in memory and persists them to a small text file in a temp
' folder whose path comes from the registry. OutputJgInfo writes seven fields, one per line, and
' InputJgInfo reads them back by line position, so both must keep the same field order. ChiikiCD
' is not written or read by either method, so it does not survive a save and load. A separate
' class exposes fixed service code strings as constants.
Imports System.IO
Imports System.Text

Public Class ClassComSelJgInfo
    '選択事業者情報保持クラス

    '事業者番号
    Private sJgyNo As String = ""
    '事業者名
    Private sJgyMei As String = ""
    '地域コード
    Private sChiikiCD As String = ""
    '郵便番号
    Private sPostCD As String = ""
    '住所
    Private sAddress As String = ""
    '電話番号
    Private sTelNo As String = ""
    '保険者郵便番号
    Private sKanriPost As String = ""
    '保険者住所
    Private sKanriMei As String = ""


    '選択事業所情報ファイル
    Private Const SEL_JG_FILE As String = "YJJigyoSel.txt"

    Public Property JgyNo() As String
        Get
            Return sJgyNo
        End Get
        Set(ByVal Value As String)
            sJgyNo = Value
        End Set
    End Property

    Public Property JgyMei() As String
        Get
            Return sJgyMei
        End Get
        Set(ByVal Value As String)
            sJgyMei = Value
        End Set
    End Property

    Public Property ChiikiCD() As String
        Get
            Return sChiikiCD
        End Get
        Set(ByVal Value As String)
            sChiikiCD = Value
        End Set
    End Property

    Public Property PostCD() As String
        Get
            Return sPostCD
        End Get
        Set(ByVal Value As String)
            sPostCD = Value
        End Set
    End Property

    Public Property Address() As String
        Get
            Return sAddress
        End Get
        Set(ByVal Value As String)
            sAddress = Value
        End Set
    End Property

    Public Property TelNo() As String
        Get
            Return sTelNo
        End Get
        Set(ByVal Value As String)
            sTelNo = Value
        End Set
    End Property

    Public Property KanriPost() As String
        Get
            Return sKanriPost
        End Get
        Set(ByVal Value As String)
            sKanriPost = Value
        End Set
    End Property

    Public Property KanriMei() As String
        Get
            Return sKanriMei
        End Get
        Set(ByVal Value As String)
            sKanriMei = Value
        End Set
    End Property

    '------------------------------------------------------------------
    '機能：選択事業所情報ファイルの読み込み処理を行う
    '引数：なし
    '戻値：True    :読込成功
    '     False   :読込失敗
    '備考：
    '------------------------------------------------------------------
    Public Function InputJgInfo() As Boolean
        'テンポラリパス取得
        Dim cReg As New ClassComReg
        Dim sTmpPath As String
        ' The file name is appended with no separator added, so a stored TempPath of C:\Tmp\ gives
        ' C:\Tmp\YJJigyoSel.txt, while C:\Tmp would give C:\TmpYJJigyoSel.txt.
        sTmpPath = cReg.ReadRegValue("COMMON", "TempPath")
        '抽出用ファイル名を付加
        sTmpPath = sTmpPath & SEL_JG_FILE
        cReg = Nothing

        'ファイルが存在しない場合は終了
        If My.Computer.FileSystem.FileExists(sTmpPath) = False Then
            MsgBox("事業者情報ファイルがありません。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            ' Exit Function without a Return yields the Boolean default False, so a missing file
            ' reports failure just like a read error.
            Exit Function
        End If

        Dim sr As TextReader
        'ファイルオープン
        Try
            sr = My.Computer.FileSystem.OpenTextFileReader(sTmpPath, System.Text.Encoding.Default)
        Catch ex As Exception
            MsgBox("事業者情報ファイルの読み込みに失敗しました。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        '読込配列
        Dim inArray(6) As String
        ' inArray(6) has indices 0 to 6, giving room for exactly the seven lines OutputJgInfo
        ' writes; intCnt is both the next slot and the count of lines read so far.
        Dim intCnt As Integer

        '行単位で取得
        intCnt = 0
        Try
            Do While sr.Peek() <> -1
                ' Once seven lines are stored, the loop stops and any further lines are ignored
                ' rather than treated as an error.
                If (intCnt) > (inArray.Length - 1) Then
                    'ファイル不整合
                    Exit Do
                End If

                '保存配列へ取込
                inArray(intCnt) = sr.ReadLine()
                intCnt = intCnt + 1
            Loop
            ' The reader is closed on the normal path here and in the Catch below, so the file
            ' handle is released either way.
            sr.Close()
        Catch ex As Exception
            MsgBox("事業者情報ファイルの読み込みに失敗しました。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            My.Application.Log.WriteException(ex)
            sr.Close()
            Return False
        End Try

        '領域に展開
        sJgyNo = inArray(0)
        sJgyMei = inArray(1)
        sPostCD = inArray(2)
        sAddress = inArray(3)
        sTelNo = inArray(4)
        sKanriPost = inArray(5)
        sKanriMei = inArray(6)

        Return True
    End Function


    '------------------------------------------------------------------
    '機能：選択事業所情報ファイルの出力処理を行う
    '引数：なし
    '戻値：True    :書込成功
    '     False   :書込失敗
    '備考：
    '------------------------------------------------------------------
    Public Function OutputJgInfo() As Boolean
        'テンポラリパス取得
        Dim cReg As New ClassComReg
        Dim sTmpPath As String
        sTmpPath = cReg.ReadRegValue("COMMON", "TempPath")
        '抽出用ファイル名を付加
        sTmpPath = sTmpPath & SEL_JG_FILE
        cReg = Nothing

        '書込みデータ作成
        Dim sData As String
        ' Every field, including the last, ends with vbNewLine, so InputJgInfo sees seven lines.
        ' An empty field still produces its own blank line, which keeps later fields in their
        ' positions.
        sData = sJgyNo & vbNewLine
        sData = sData & sJgyMei & vbNewLine
        sData = sData & sPostCD & vbNewLine
        sData = sData & sAddress & vbNewLine
        sData = sData & sTelNo & vbNewLine
        sData = sData & sKanriPost & vbNewLine
        sData = sData & sKanriMei & vbNewLine

        Try
            'テンポラリへ書込み（ファイル上書き）
            My.Computer.FileSystem.WriteAllText(sTmpPath, sData, False, System.Text.Encoding.Default)
        Catch ex As Exception
            MsgBox("事業者情報ファイルの書き込みに失敗しました。", MsgBoxStyle.Exclamation, "ゆう！ケア")
            My.Application.Log.WriteException(ex)
            Return False
        End Try

        Return True
    End Function

End Class

#Region "機能面サービスコードクラス"
''' <summary>
''' Const members are implicitly Shared, so callers use these as ClassComService.KOUNETU_DAY and so
''' on without creating an instance.
''' </summary>
Public Class ClassComService

    Public Const SYOKUJI_ASA As String = "HYCDSYHBRF"
    Public Const SYOKUJI_HIRU As String = "HYCDSYHLNC"
    Public Const SYOKUJI_YORU As String = "HYCDSYHSPR"
    Public Const SYOKUJI_DAY As String = "HYCDSYHDAY"
    Public Const KOUNETU_DAY As String = "HYCDKNSDAY"
    Public Const KOUNETU_MON As String = "HYCDKNSMON"

End Class
#End Region
