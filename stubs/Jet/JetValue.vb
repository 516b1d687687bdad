' Stand-in: how the Jet stand-in stores values in SQLite and reads them back (dates, Yes/No, Long), and finds its files.
Option Strict On
Imports System.Globalization
Imports System.IO

Namespace Global.OleDb

    ''' <summary>値の保存形式。日付は 'yyyy/MM/dd HH:mm:ss' の文字列、Yes/No は -1/0、Long は Integer で返す。</summary>
    Friend NotInheritable Class JetValue

        Public Const DateFormatText As String = "yyyy/MM/dd HH:mm:ss"
        ''' <summary>Jet の時刻だけの値の日付部分。</summary>
        Public Shared ReadOnly ZeroDate As New DateTime(1899, 12, 30)

        Private Shared ReadOnly StoredFormats As String() = {
            "yyyy/MM/dd HH:mm:ss", "yyyy/MM/dd H:mm:ss", "yyyy/M/d H:mm:ss", "yyyy/MM/dd HH:mm", "yyyy/M/d H:mm",
            "yyyy/MM/dd", "yyyy/M/d",
            "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF",
            "yyyy-MM-dd HH:mm", "yyyy-MM-dd"}

        Private Shared ReadOnly TimeFormats As String() = {"H:mm:ss", "HH:mm:ss", "H:mm", "HH:mm", "h:mm:ss tt", "h:mm tt"}

        Private Sub New()
        End Sub

        Public Shared Function FormatDate(ByVal d As DateTime) As String
            Return d.ToString(DateFormatText, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>パラメータの値を SQLite に渡す形にする。</summary>
        Public Shared Function ToStorage(ByVal v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            ' A DateTime goes to SQLite as text in DateFormatText, which StoredFormats reads back.
            ' Jet itself keeps a Date/Time as a double counting days from ZeroDate.
            If TypeOf v Is DateTime Then Return FormatDate(DirectCast(v, DateTime))
            If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), -1L, 0L)
            ' A Decimal is stored as a Double, so digits beyond a Double's precision are lost.
            ' Jet's Currency and Decimal columns hold exact fixed-point values.
            If TypeOf v Is Decimal Then Return Convert.ToDouble(v)
            If TypeOf v Is Single Then Return CDbl(DirectCast(v, Single))
            ' A Guid is stored as its text form. Jet has a binary Replication ID column type for
            ' it.
            If TypeOf v Is Guid Then Return v.ToString()
            Return v
        End Function

        ''' <summary>SQLite の値を Jet の型にする（64 ビット整数は Long＝Integer）。</summary>
        Public Shared Function FromStorage(ByVal v As Object) As Object
            If TypeOf v Is Long Then
                Dim l As Long = DirectCast(v, Long)
                ' Jet's Long Integer is 32-bit. A wider SQLite integer, which such a column could
                ' not hold, comes back here as a Double.
                If l >= Integer.MinValue AndAlso l <= Integer.MaxValue Then Return CInt(l)
                Return CDbl(l)
            End If
            Return v
        End Function

        ''' <summary>保存された日付（文字列、日付、数値のシリアル値）を DateTime にする。</summary>
        Public Shared Function TryParseDate(ByVal v As Object, ByRef d As DateTime) As Boolean
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return False
            If TypeOf v Is DateTime Then
                d = DirectCast(v, DateTime)
                Return True
            End If
            If TypeOf v Is Double OrElse TypeOf v Is Long OrElse TypeOf v Is Integer Then
                Try
                    d = DateTime.FromOADate(Convert.ToDouble(v))
                    Return True
                Catch ex As ArgumentException
                    Return False
                End Try
            End If
            Dim s As String = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
            If s = "" Then Return False
            If DateTime.TryParseExact(s, StoredFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
            Dim t As DateTime
            If DateTime.TryParseExact(s, TimeFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, t) Then
                d = ZeroDate.Add(t.TimeOfDay)
                Return True
            End If
            Return DateTime.TryParse(s, CultureInfo.GetCultureInfo("ja-JP"), DateTimeStyles.AllowWhiteSpaces, d)
        End Function

        ''' <summary>Jet の #...# の中身（y/m/d、m/d/y、時刻だけ）を読む。</summary>
        Public Shared Function TryParseJetLiteral(ByVal s As String, ByRef d As DateTime) As Boolean
            s = s.Trim()
            Dim t As DateTime
            If DateTime.TryParseExact(s, TimeFormats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, t) Then
                d = ZeroDate.Add(t.TimeOfDay)
                Return True
            End If
            Dim ymd As String() = {"yyyy/M/d H:m:s", "yyyy/M/d H:m", "yyyy/M/d", "yyyy-M-d H:m:s", "yyyy-M-d H:m", "yyyy-M-d", "yyyy/M/d h:m:s tt"}
            If DateTime.TryParseExact(s, ymd, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
            ' 年が先頭でなければ米国式（月/日/年）
            Return DateTime.TryParse(s, CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.AllowWhiteSpaces, d)
        End Function

    End Class

    ''' <summary>Windows 形式のパス（\ 区切り、大文字小文字の違い）をこの機械のファイルに当てる。</summary>
    Friend NotInheritable Class JetPath

        Private Sub New()
        End Sub

        Public Shared Function Resolve(ByVal path As String) As String
            If path Is Nothing Then Return ""
            Dim p As String = path.Trim().Trim(""""c).Replace("\"c, "/"c)
            While p.Contains("//") AndAlso Not p.StartsWith("//")
                p = p.Replace("//", "/")
            End While
            If File.Exists(p) OrElse Directory.Exists(p) Then Return p
            ' 大文字小文字を無視して一つずつ探す
            Dim abs As String = If(p.StartsWith("/"), p, System.IO.Path.Combine(Directory.GetCurrentDirectory(), p))
            Dim parts As String() = abs.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim cur As String = "/"
            For k As Integer = 0 To parts.Length - 1
                Dim nextPath As String = System.IO.Path.Combine(cur, parts(k))
                If Not (File.Exists(nextPath) OrElse Directory.Exists(nextPath)) AndAlso Directory.Exists(cur) Then
                    For Each e As String In Directory.GetFileSystemEntries(cur)
                        If String.Equals(System.IO.Path.GetFileName(e), parts(k), StringComparison.OrdinalIgnoreCase) Then
                            nextPath = e
                            Exit For
                        End If
                    Next
                End If
                cur = nextPath
            Next
            If File.Exists(cur) OrElse Directory.Exists(cur) Then Return cur
            Return p
        End Function

    End Class

End Namespace
