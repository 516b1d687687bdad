' Looks up display text for reports: office names and contact details, recipient and child names,
' and service type names, each by key and, where records carry a FromDay/ToDay period, by a yyyyMM
' month. The constructor opens one ClassComDB connection on the main database, every lookup runs
' against it, and Close releases it, so callers create, query, then Close. Each lookup builds its
' SQL from quoted key values and the digit-checked month, and returns blanks when nothing matches.
Option Strict Off
Option Explicit On 
Imports System
Imports OleDb
Imports DordaVo

Public Class ClassComReport

    Private ComDB As ClassComDB

    '選択情報ファイル名
    Public Const SELECT_INFO_FILE As String = "YJJkySel.txt"
    '印刷情報ファイル名
    Public Const PRINT_INFO_FILE As String = "YJPrtInfo.txt"


    Public Sub New()

        'オブジェクト取得
        ComDB = New ClassComDB()

        ' The connection is opened once here and kept open until Close.
        ComDB.DBInitSet(ClassComDB.YJDBName.dbMain, "", "", "")

        'データベース接続
        ComDB.OpenConnection()
    End Sub

    Public Sub Close()

        ComDB.CloseConnection()

        ' After this, any lookup on the same instance fails, because every lookup uses ComDB.
        ComDB = Nothing
    End Sub

    ''' <summary>
    ''' Doubles each single quote so a key value stays inside its quoted SQL literal, e.g. O'Brien
    ''' becomes O''Brien.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String

        Return Replace(value, "'", "''")

    End Function

    ''' <summary>
    ''' Allows only the characters 0 to 9, because the month is put into the SQL unquoted. Nothing
    ''' and an empty string both pass, since the loop has nothing to check.
    ''' </summary>
    Private Function IsMonthText(ByVal value As String) As Boolean

        If value Is Nothing Then
            Return True
        End If

        For Each c As Char In value
            If c < "0"c OrElse c > "9"c Then
                Return False
            End If
        Next

        Return True

    End Function

    Public Function JigyoMei(ByVal JigyoCD As String, ByVal strMonth As String) As String

        Dim ret As String = ""

        If Not IsMonthText(strMonth) Then
            Return ret
        End If

        Dim strSQL As String = "SELECT JgyMei FROM T001_JgyBase"
        strSQL &= " WHERE JgyNo = '" & SqlText(JigyoCD) & "'"
        ' With strMonth "202404" the test becomes FromDay <= 20240431 AND ToDay >= 20240401, which
        ' matches any period that overlaps that month.
        strSQL &= " AND FromDay <= " & strMonth & "31"
        strSQL &= " AND ToDay >= " & strMonth & "01"
        ' When several periods overlap the month, this puts the one that starts latest first.
        strSQL &= " ORDER BY FromDay DESC"

        Dim obj As New Object()

        If ComDB.GetScalar(strSQL, obj, False) Then
            If obj IsNot Nothing Then
                ret = obj.ToString
            End If
        End If

        Return ret

    End Function

    Public Sub JigyoInfoGet(ByVal JigyoCD As String, ByVal strMonth As String, ByRef JigyoInfo() As String)

        ' Always five slots, indexes 0 to 4, all set to blank, so callers get a full array even
        ' when the month check, the reader or the row lookup fails.
        ReDim JigyoInfo(4)

        Dim i As Integer

        For i = 0 To JigyoInfo.Length - 1
            JigyoInfo(i) = ""
        Next

        If Not IsMonthText(strMonth) Then
            Exit Sub
        End If

        Dim Drd As OleDb.OleDbDataReader
        Dim strSQL As String

        strSQL = "SELECT JgyMei ,PostCD ,Address ,Telephone ,KanriMei ,KanriPost"
        strSQL &= " FROM T001_JgyBase"
        strSQL &= " WHERE JgyNo = '" & SqlText(JigyoCD) & "'"
        strSQL &= " AND FromDay <= " & strMonth & "31"
        strSQL &= " AND ToDay >= " & strMonth & "01"
        strSQL &= " ORDER BY FromDay DESC"

        Drd = Nothing
        If Not ComDB.OpenReader(Drd, strSQL) Then
            Exit Sub
        End If

        If Drd.Read Then
            JigyoInfo(0) = Drd("PostCD").ToString
            If JigyoInfo(0) <> "" Then
                ' Puts a hyphen after the third character, e.g. 1234567 becomes 123-4567.
                JigyoInfo(0) = Mid(JigyoInfo(0), 1, 3) & "-" & Mid(JigyoInfo(0), 4)
            End If

            JigyoInfo(1) = Drd("Address").ToString

            JigyoInfo(2) = Replace(Drd("Telephone").ToString, " ", "")
            ' A number whose parts are all empty reduces to just the two separators, so it is
            ' shown as blank.
            If JigyoInfo(2) = "--" Then
                JigyoInfo(2) = ""
            End If

            JigyoInfo(3) = Drd("JgyMei").ToString
            ' The manager's post and name share one slot, on two lines.
            JigyoInfo(4) = Drd("KanriPost").ToString & vbCrLf & Drd("KanriMei").ToString
        End If

        Drd.Close()
        Drd = Nothing

    End Sub

    Public Function JyukyusyaMei(ByVal CityCD As String, ByVal JyukyuNo As String, ByVal strMonth As String, _
                                 Optional ByRef JidoMei As String = "") As String

        Dim Drd As OleDb.OleDbDataReader
        Dim strSQL As String
        Dim ret As String = ""
        ' Cleared before any early return, so a caller never keeps a child name from an earlier
        ' call.
        JidoMei = ""

        If Not IsMonthText(strMonth) Then
            Return ret
        End If

        strSQL = "SELECT JkySei, JkyNa, JidouFlg, JidouSei, JidouNa"
        strSQL &= " FROM T022_JkyBase AS T022"
        strSQL &= " INNER JOIN T024_Shikyuu AS T024"
        strSQL &= " ON (T022.JkyID = T024.JkyID)"
        strSQL &= " WHERE T024.ShicyousonCD = '" & SqlText(CityCD) & "'"
        strSQL &= " AND T024.JkyNo = '" & SqlText(JyukyuNo) & "'"
        ' Both the T024 row and the T022 row must overlap the month.
        strSQL &= " AND T024.FromDay <= " & strMonth & "31"
        strSQL &= " AND T024.ToDay >= " & strMonth & "01"
        strSQL &= " AND T022.FromDay <= " & strMonth & "31"
        strSQL &= " AND T022.ToDay >= " & strMonth & "01"
        strSQL &= " ORDER BY T022.FromDay DESC"

        Drd = Nothing

        If ComDB.OpenReader(Drd, strSQL) Then

            If Drd.Read Then
                ' Family and given names are joined with a full-width space.
                ret = Drd("JkySei").ToString & "　" & Drd("JkyNa").ToString
                ' The child name is filled only when JidouFlg is "1".
                If Drd("JidouFlg").ToString = "1" Then
                    JidoMei = Drd("JidouSei").ToString & "　" & Drd("JidouNa").ToString
                End If
            End If

            Drd.Close()
            Drd = Nothing

        End If

        Return ret

    End Function

    Public Function ServiceSyuruiMei(ByVal SvcSyuruiCD As String, Optional ByVal RyakuSyo As Boolean = False) As String

        Dim ret As String = ""

        Dim strSQL As String = "SELECT"

        ' True selects the abbreviated name column instead of the full name.
        If RyakuSyo Then
            strSQL &= " SvcSyuruiRyakusyou"
        Else
            strSQL &= " SvcSyuruiMei"
        End If

        strSQL &= " FROM T902_SvcSyuruiList"
        strSQL &= " WHERE SvcSyuruiCD = '" & SqlText(SvcSyuruiCD) & "'"

        Dim obj As New Object()

        If ComDB.GetScalar(strSQL, obj, False) Then
            If obj IsNot Nothing Then
                ret = obj.ToString
            End If
        End If

        Return ret

    End Function

    Public Function OtherJigyoMei(ByVal JigyoCD As String) As String

        Dim ret As String = ""

        Dim strSQL As String = "SELECT JgyMei FROM T071_OtherJgy"
        strSQL &= " WHERE JgyNo = '" & SqlText(JigyoCD) & "'"

        Dim obj As New Object()

        If ComDB.GetScalar(strSQL, obj, False) Then
            If obj IsNot Nothing Then
                ret = obj.ToString
            End If
        End If

        Return ret

    End Function

End Class
