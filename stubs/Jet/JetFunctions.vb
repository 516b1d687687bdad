' Stand-in: Jet's SQL functions (IIf, Format, Mid, Nz, FIRST ...) as SQLite functions with Jet's results.
Option Strict Off
Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.OleDb

    ''' <summary>Jet の関数。JetSql が関数名に JET を付けて呼ぶ。</summary>
    Friend NotInheritable Class JetFunctions

        Private Shared _registered As Boolean
        Private Shared ReadOnly _lock As New Object()

        Private Sub New()
        End Sub

        ''' <summary>このアセンブリの関数を SQLite に登録する（接続を開く前に一度）。</summary>
        Public Shared Sub RegisterAll()
            SyncLock _lock
                If _registered Then Exit Sub
                For Each t As Type In GetType(JetFunctions).Assembly.GetTypes()
                    If t.IsSubclassOf(GetType(SqliteFunction)) AndAlso Not t.IsAbstract AndAlso
                       t.GetCustomAttributes(GetType(SqliteFunctionAttribute), False).Length > 0 Then
                        SqliteFunction.RegisterFunction(t)
                    End If
                Next
                _registered = True
            End SyncLock
        End Sub

        '------------------------------------------------------------------
        ' 値の扱い
        '------------------------------------------------------------------
        Public Shared Function IsNull(ByVal v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Public Shared Function Truth(ByVal v As Object) As Boolean
            If IsNull(v) Then Return False
            If TypeOf v Is String Then
                Dim s As String = CStr(v).Trim()
                Dim d As Double
                If Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d <> 0
                If String.Equals(s, "True", StringComparison.OrdinalIgnoreCase) Then Return True
                Return False
            End If
            Return Convert.ToDouble(v, CultureInfo.InvariantCulture) <> 0
        End Function

        Public Shared Function Num(ByVal v As Object) As Double
            If TypeOf v Is String Then
                Dim d As Double
                If Double.TryParse(CStr(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
                Dim dt As DateTime
                If JetValue.TryParseDate(v, dt) Then Return dt.ToOADate()
                Throw New InvalidCastException("型が一致しません: '" & CStr(v) & "'")
            End If
            Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
        End Function

        Public Shared Function Text(ByVal v As Object) As String
            If IsNull(v) Then Return ""
            If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
            Return Convert.ToString(v, CultureInfo.InvariantCulture)
        End Function

        Public Shared Function ToDate(ByVal v As Object) As DateTime
            Dim d As DateTime
            If JetValue.TryParseDate(v, d) Then Return d
            Throw New InvalidCastException("型が一致しません: '" & Text(v) & "'")
        End Function

        ''' <summary>整数になる値は Long で返す（Jet の数値の見え方に合わせる）。</summary>
        Public Shared Function NumResult(ByVal d As Double) As Object
            If d = Math.Floor(d) AndAlso Math.Abs(d) < 9.0E+15 Then Return CLng(d)
            Return d
        End Function

        ''' <summary>VBA の日付書式（m=月、n=分、h=時）を .NET の書式にする。</summary>
        Public Shared Function DateFormatToNet(ByVal fmt As String) As String
            Select Case fmt.Trim().ToLowerInvariant()
                Case "general date" : Return "yyyy/MM/dd H:mm:ss"
                Case "long date" : Return "yyyy'年'M'月'd'日'"
                Case "medium date" : Return "yy/MM/dd"
                Case "short date" : Return "yyyy/MM/dd"
                Case "long time" : Return "H:mm:ss"
                Case "medium time" : Return "hh:mm tt"
                Case "short time" : Return "HH:mm"
            End Select
            Dim sb As New StringBuilder()
            Dim i As Integer = 0
            Dim lastWasHour As Boolean = False
            Dim hasAmPm As Boolean = fmt.IndexOf("AM/PM", StringComparison.OrdinalIgnoreCase) >= 0
            While i < fmt.Length
                Dim c As Char = fmt(i)
                Dim lc As Char = Char.ToLowerInvariant(c)
                Dim j As Integer = i
                While j < fmt.Length AndAlso Char.ToLowerInvariant(fmt(j)) = lc
                    j += 1
                End While
                Dim run As Integer = j - i
                Select Case lc
                    Case "y"c
                        sb.Append(If(run >= 3, "yyyy", If(run = 2, "yy", "%y")))
                        lastWasHour = False
                    Case "m"c
                        If lastWasHour AndAlso run <= 2 Then
                            sb.Append(If(run = 2, "mm", "%m"))
                        Else
                            sb.Append(If(run >= 4, "MMMM", If(run = 3, "MMM", If(run = 2, "MM", "%M"))))
                        End If
                        lastWasHour = False
                    Case "n"c
                        sb.Append(If(run >= 2, "mm", "%m"))
                        lastWasHour = False
                    Case "d"c
                        sb.Append(If(run >= 4, "dddd", If(run = 3, "ddd", If(run = 2, "dd", "%d"))))
                        lastWasHour = False
                    Case "h"c
                        sb.Append(If(hasAmPm, If(run >= 2, "hh", "%h"), If(run >= 2, "HH", "%H")))
                        lastWasHour = True
                    Case "s"c
                        sb.Append(If(run >= 2, "ss", "%s"))
                    Case "a"c
                        If String.Compare(fmt, i, "AM/PM", 0, 5, StringComparison.OrdinalIgnoreCase) = 0 Then
                            sb.Append("tt")
                            j = i + 5
                        Else
                            sb.Append("'"c).Append(fmt.Substring(i, run)).Append("'"c)
                        End If
                    Case ":"c, " "c, "-"c, "."c, ","c
                        sb.Append(fmt.Substring(i, run))
                    Case "/"c
                        For k As Integer = 1 To run
                            sb.Append("'/'")
                        Next
                    Case """"c
                        Dim e As Integer = fmt.IndexOf(""""c, i + 1)
                        If e < 0 Then e = fmt.Length
                        sb.Append("'").Append(fmt.Substring(i + 1, e - i - 1)).Append("'")
                        j = Math.Min(e + 1, fmt.Length)
                    Case "\"c
                        If i + 1 < fmt.Length Then
                            sb.Append("\").Append(fmt(i + 1))
                            j = i + 2
                        End If
                    Case Else
                        If Char.IsLetter(c) Then
                            sb.Append("'").Append(fmt.Substring(i, run)).Append("'")
                        Else
                            sb.Append(fmt.Substring(i, run))
                        End If
                End Select
                i = j
            End While
            Return sb.ToString()
        End Function

        ''' <summary>書式に日付の記号があるか。</summary>
        Public Shared Function IsDateFormat(ByVal fmt As String) As Boolean
            Select Case fmt.Trim().ToLowerInvariant()
                Case "general date", "long date", "medium date", "short date", "long time", "medium time", "short time"
                    Return True
            End Select
            For Each c As Char In fmt.ToLowerInvariant()
                If "ymdhns".IndexOf(c) >= 0 Then Return True
            Next
            Return False
        End Function

        Private Shared ReadOnly CultureJa As CultureInfo = CultureInfo.GetCultureInfo("ja-JP")

        ''' <summary>Jet の Format。数字だけの結果は比較で数とも合うように数で返す。</summary>
        Public Shared Function FormatValue(ByVal v As Object, ByVal fmt As String) As Object
            If IsNull(v) Then Return DBNull.Value
            Dim s As String
            If fmt = "" Then
                s = Text(v)
            ElseIf IsDateFormat(fmt) AndAlso Not (TypeOf v Is Long OrElse TypeOf v Is Double) Then
                s = ToDate(v).ToString(DateFormatToNet(fmt), CultureJa)
            Else
                Dim d As Double
                If TypeOf v Is String AndAlso Not Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then
                    Dim dt As DateTime
                    If JetValue.TryParseDate(v, dt) Then
                        s = dt.ToString(DateFormatToNet(fmt), CultureJa)
                    Else
                        s = CStr(v)
                    End If
                Else
                    s = Strings.Format(Num(v), fmt)
                End If
            End If
            If s.Length > 0 AndAlso s.Length <= 15 AndAlso (s = "0" OrElse s(0) <> "0"c) Then
                Dim allDigits As Boolean = True
                For Each c As Char In s
                    If c < "0"c OrElse c > "9"c Then
                        allDigits = False
                        Exit For
                    End If
                Next
                ' A result made only of digits comes back here as a Long. That means up to 15
                ' digits, with no leading zero unless the result is "0". For example, Format(12,
                ' "0") gives the number 12, and Format(12, "000") stays the string "012". VBA's
                ' Format always returns a string.
                If allDigits Then Return Long.Parse(s, CultureInfo.InvariantCulture)
            End If
            Return s
        End Function

        ''' <summary>VBA の偶数丸め。</summary>
        Public Shared Function BankRound(ByVal d As Double) As Double
            Return Math.Round(d, MidpointRounding.ToEven)
        End Function

    End Class

    '======================================================================
    ' 演算子
    '======================================================================
    <SqliteFunction(Name:="JETCAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnCat
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) AndAlso JetFunctions.IsNull(args(1)) Then Return DBNull.Value
            Return JetFunctions.Text(args(0)) & JetFunctions.Text(args(1))
        End Function
    End Class

    <SqliteFunction(Name:="JETADD", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnAdd
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) Then Return DBNull.Value
            ' 文字列どうしは連結
            If TypeOf args(0) Is String AndAlso TypeOf args(1) Is String Then Return CStr(args(0)) & CStr(args(1))
            If TypeOf args(0) Is Long AndAlso TypeOf args(1) Is Long Then Return CLng(args(0)) + CLng(args(1))
            Return JetFunctions.Num(args(0)) + JetFunctions.Num(args(1))
        End Function
    End Class

    <SqliteFunction(Name:="JETDIV", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnDiv
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) Then Return DBNull.Value
            Dim b As Double = JetFunctions.Num(args(1))
            If b = 0 Then Throw New DivideByZeroException("0 で除算しました。")
            Return JetFunctions.Num(args(0)) / b
        End Function
    End Class

    <SqliteFunction(Name:="JETIDIV", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnIDiv
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) Then Return DBNull.Value
            Dim a As Long = CLng(JetFunctions.BankRound(JetFunctions.Num(args(0))))
            Dim b As Long = CLng(JetFunctions.BankRound(JetFunctions.Num(args(1))))
            If b = 0 Then Throw New DivideByZeroException("0 で除算しました。")
            Return a \ b
        End Function
    End Class

    <SqliteFunction(Name:="JETMOD", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnMod
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) Then Return DBNull.Value
            Dim a As Long = CLng(JetFunctions.BankRound(JetFunctions.Num(args(0))))
            Dim b As Long = CLng(JetFunctions.BankRound(JetFunctions.Num(args(1))))
            If b = 0 Then Throw New DivideByZeroException("0 で除算しました。")
            Return a Mod b
        End Function
    End Class

    '======================================================================
    ' 条件・Null
    '======================================================================
    <SqliteFunction(Name:="JETIIF", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnIIf
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return If(JetFunctions.Truth(args(0)), args(1), args(2))
        End Function
    End Class

    <SqliteFunction(Name:="JETNZ", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnNz
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If Not JetFunctions.IsNull(args(0)) Then Return args(0)
            If args.Length > 1 Then Return args(1)
            Return ""
        End Function
    End Class

    <SqliteFunction(Name:="JETISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnIsNull
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return If(JetFunctions.IsNull(args(0)), -1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="JETISNUMERIC", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnIsNumeric
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return If(Not JetFunctions.IsNull(args(0)) AndAlso Information.IsNumeric(args(0)), -1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="JETISDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnIsDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim d As DateTime
            ' Only a string argument can give -1 here, so a value already held as a date gives 0.
            ' VBA's IsDate returns True for a Date value.
            Return If(TypeOf args(0) Is String AndAlso JetValue.TryParseDate(args(0), d), -1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="JETSWITCH", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnSwitch
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            For i As Integer = 0 To args.Length - 2 Step 2
                If JetFunctions.Truth(args(i)) Then Return args(i + 1)
            Next
            Return DBNull.Value
        End Function
    End Class

    <SqliteFunction(Name:="JETCHOOSE", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnChoose
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Dim n As Integer = CInt(Math.Floor(JetFunctions.Num(args(0))))
            If n < 1 OrElse n >= args.Length Then Return DBNull.Value
            Return args(n)
        End Function
    End Class

    '======================================================================
    ' 文字列
    '======================================================================
    <SqliteFunction(Name:="JETFORMAT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnFormat
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' Any argument after the second is ignored here. VBA's Format uses its optional third
            ' and fourth arguments (first day of week and first week of year) when a format has
            ' week-based date parts.
            Dim fmt As String = If(args.Length > 1 AndAlso Not JetFunctions.IsNull(args(1)), JetFunctions.Text(args(1)), "")
            Return JetFunctions.FormatValue(args(0), fmt)
        End Function
    End Class

    <SqliteFunction(Name:="JETMID", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnMid
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Dim s As String = JetFunctions.Text(args(0))
            Dim start As Integer = CInt(JetFunctions.Num(args(1)))
            If args.Length > 2 AndAlso Not JetFunctions.IsNull(args(2)) Then
                Return Strings.Mid(s, start, CInt(JetFunctions.Num(args(2))))
            End If
            Return Strings.Mid(s, start)
        End Function
    End Class

    <SqliteFunction(Name:="JETLEFT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnLeft
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return Strings.Left(JetFunctions.Text(args(0)), CInt(JetFunctions.Num(args(1))))
        End Function
    End Class

    <SqliteFunction(Name:="JETRIGHT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnRight
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return Strings.Right(JetFunctions.Text(args(0)), CInt(JetFunctions.Num(args(1))))
        End Function
    End Class

    <SqliteFunction(Name:="JETLEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnLen
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return CLng(JetFunctions.Text(args(0)).Length)
        End Function
    End Class

    <SqliteFunction(Name:="JETINSTR", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnInStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' InStr([start,] s1, s2 [, compare])
            Dim start As Integer = 1
            Dim k As Integer = 0
            If args.Length >= 3 Then
                ' A Null start gives Null here. VBA's InStr raises an error when start is Null.
                If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
                start = CInt(JetFunctions.Num(args(0)))
                k = 1
            End If
            If JetFunctions.IsNull(args(k)) OrElse JetFunctions.IsNull(args(k + 1)) Then Return DBNull.Value
            Dim binary As Boolean = args.Length >= 4 AndAlso Not JetFunctions.IsNull(args(3)) AndAlso JetFunctions.Num(args(3)) = 0
            Return CLng(Strings.InStr(start, JetFunctions.Text(args(k)), JetFunctions.Text(args(k + 1)),
                                      If(binary, CompareMethod.Binary, CompareMethod.Text)))
        End Function
    End Class

    <SqliteFunction(Name:="JETINSTRREV", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnInStrRev
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) Then Return DBNull.Value
            Dim start As Integer = If(args.Length > 2, CInt(JetFunctions.Num(args(2))), -1)
            ' Any fourth compare argument is ignored here, and the search is always a text
            ' comparison. VBA's InStrRev honours the compare argument it is given.
            Return CLng(Strings.InStrRev(JetFunctions.Text(args(0)), JetFunctions.Text(args(1)), start, CompareMethod.Text))
        End Function
    End Class

    <SqliteFunction(Name:="JETVAL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnVal
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            ' Null gives 0 here. VBA's Val raises an "Invalid use of Null" error for a Null
            ' argument.
            If JetFunctions.IsNull(args(0)) Then Return 0.0
            Return Conversion.Val(JetFunctions.Text(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="JETSTR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            ' 正の数は先頭に空白
            Dim d As Double = JetFunctions.Num(args(0))
            Dim s As String = If(TypeOf args(0) Is Long, CLng(args(0)).ToString(CultureInfo.InvariantCulture), d.ToString("R", CultureInfo.InvariantCulture))
            Return If(d >= 0, " " & s, s)
        End Function
    End Class

    <SqliteFunction(Name:="JETUCASE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnUCase
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.Text(args(0)).ToUpperInvariant()
        End Function
    End Class

    <SqliteFunction(Name:="JETLCASE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnLCase
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.Text(args(0)).ToLowerInvariant()
        End Function
    End Class

    <SqliteFunction(Name:="JETTRIM", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnTrim
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.Text(args(0)).Trim(" "c)
        End Function
    End Class

    <SqliteFunction(Name:="JETLTRIM", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnLTrim
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.Text(args(0)).TrimStart(" "c)
        End Function
    End Class

    <SqliteFunction(Name:="JETRTRIM", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnRTrim
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.Text(args(0)).TrimEnd(" "c)
        End Function
    End Class

    <SqliteFunction(Name:="JETSPACE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnSpace
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return New String(" "c, CInt(JetFunctions.Num(args(0))))
        End Function
    End Class

    <SqliteFunction(Name:="JETSTRING", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class FnString
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) Then Return DBNull.Value
            Dim c As Char
            If TypeOf args(1) Is String Then
                c = CStr(args(1))(0)
            Else
                c = ChrW(CInt(JetFunctions.Num(args(1))))
            End If
            Return New String(c, CInt(JetFunctions.Num(args(0))))
        End Function
    End Class

    <SqliteFunction(Name:="JETREPLACE", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnReplace
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Dim r As String = Strings.Replace(JetFunctions.Text(args(0)), JetFunctions.Text(args(1)), JetFunctions.Text(args(2)), 1, -1, CompareMethod.Text)
            Return If(r, "")
        End Function
    End Class

    <SqliteFunction(Name:="JETSTRCOMP", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnStrComp
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) Then Return DBNull.Value
            Dim binary As Boolean = args.Length > 2 AndAlso JetFunctions.Num(args(2)) = 0
            Return CLng(Strings.StrComp(JetFunctions.Text(args(0)), JetFunctions.Text(args(1)), If(binary, CompareMethod.Binary, CompareMethod.Text)))
        End Function
    End Class

    <SqliteFunction(Name:="JETSTRCONV", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnStrConv
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            ' The locale is always fixed at 1041, and any third LocaleID argument is ignored.
            ' VBA's StrConv uses the LocaleID it is passed.
            Return Strings.StrConv(JetFunctions.Text(args(0)), CType(CInt(JetFunctions.Num(args(1))), VbStrConv), 1041)
        End Function
    End Class

    <SqliteFunction(Name:="JETCHR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnChr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return ChrW(CInt(JetFunctions.Num(args(0)))).ToString()
        End Function
    End Class

    '======================================================================
    ' 型変換・数値
    '======================================================================
    <SqliteFunction(Name:="JETCSTR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCStr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            Return JetFunctions.Text(args(0))
        End Function
    End Class

    <SqliteFunction(Name:="JETCINT", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCInt
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            Return CLng(CShort(JetFunctions.BankRound(JetFunctions.Num(args(0)))))
        End Function
    End Class

    <SqliteFunction(Name:="JETCLNG", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCLng
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            Return CLng(CInt(JetFunctions.BankRound(JetFunctions.Num(args(0)))))
        End Function
    End Class

    <SqliteFunction(Name:="JETCBYTE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCByte
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            Return CLng(CByte(JetFunctions.BankRound(JetFunctions.Num(args(0)))))
        End Function
    End Class

    <SqliteFunction(Name:="JETCDBL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCDbl
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            Return JetFunctions.Num(args(0))
        End Function
    End Class

    <SqliteFunction(Name:="JETCSNG", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCSng
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            Return CDbl(CSng(JetFunctions.Num(args(0))))
        End Function
    End Class

    <SqliteFunction(Name:="JETCCUR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCCur
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            Return Math.Round(JetFunctions.Num(args(0)), 4, MidpointRounding.ToEven)
        End Function
    End Class

    <SqliteFunction(Name:="JETCVAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCVar
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return args(0)
        End Function
    End Class

    <SqliteFunction(Name:="JETCBOOL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCBool
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            ' Through Truth, a string that is neither numeric nor "True" gives 0 here, so
            ' CBool("abc") is 0. VBA's CBool raises a type-mismatch error for such a string.
            Return If(JetFunctions.Truth(args(0)), -1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="JETCDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnCDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Throw New InvalidCastException("Null の使い方が不正です。")
            Return JetValue.FormatDate(JetFunctions.ToDate(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="JETDATEVALUE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnDateValue
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetValue.FormatDate(JetFunctions.ToDate(args(0)).Date)
        End Function
    End Class

    <SqliteFunction(Name:="JETTIMEVALUE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnTimeValue
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetValue.FormatDate(JetValue.ZeroDate.Add(JetFunctions.ToDate(args(0)).TimeOfDay))
        End Function
    End Class

    <SqliteFunction(Name:="JETINT", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnInt
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.NumResult(Math.Floor(JetFunctions.Num(args(0))))
        End Function
    End Class

    <SqliteFunction(Name:="JETFIX", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnFix
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.NumResult(Math.Truncate(JetFunctions.Num(args(0))))
        End Function
    End Class

    <SqliteFunction(Name:="JETABS", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnAbs
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            If TypeOf args(0) Is Long Then Return Math.Abs(CLng(args(0)))
            Return Math.Abs(JetFunctions.Num(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="JETSGN", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnSgn
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return CLng(Math.Sign(JetFunctions.Num(args(0))))
        End Function
    End Class

    <SqliteFunction(Name:="JETSQR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnSqr
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            ' A negative argument gives NaN here. VBA's Sqr raises an "Invalid procedure call or
            ' argument" error.
            Return Math.Sqrt(JetFunctions.Num(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="JETROUND", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnRound
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Dim digits As Integer = If(args.Length > 1 AndAlso Not JetFunctions.IsNull(args(1)), CInt(JetFunctions.Num(args(1))), 0)
            Dim r As Double = Math.Round(JetFunctions.Num(args(0)), digits, MidpointRounding.ToEven)
            If digits = 0 Then Return JetFunctions.NumResult(r)
            Return r
        End Function
    End Class

    '======================================================================
    ' 日付
    '======================================================================
    <SqliteFunction(Name:="JETNOW", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class FnNow
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return JetValue.FormatDate(DateTime.Now)
        End Function
    End Class

    <SqliteFunction(Name:="JETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class FnDate
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return JetValue.FormatDate(DateTime.Today)
        End Function
    End Class

    <SqliteFunction(Name:="JETTIME", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend Class FnTime
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim n As DateTime = DateTime.Now
            Return JetValue.FormatDate(JetValue.ZeroDate.Add(New TimeSpan(n.Hour, n.Minute, n.Second)))
        End Function
    End Class

    ''' <summary>日付の部分を返す関数の共通部分。</summary>
    Friend MustInherit Class DatePartFunction
        Inherits SqliteFunction
        Protected MustOverride Function Part(ByVal d As DateTime) As Integer
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Return CLng(Part(JetFunctions.ToDate(args(0))))
        End Function
    End Class

    <SqliteFunction(Name:="JETYEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnYear
        Inherits DatePartFunction
        Protected Overrides Function Part(d As DateTime) As Integer
            Return d.Year
        End Function
    End Class

    <SqliteFunction(Name:="JETMONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnMonth
        Inherits DatePartFunction
        Protected Overrides Function Part(d As DateTime) As Integer
            Return d.Month
        End Function
    End Class

    <SqliteFunction(Name:="JETDAY", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnDay
        Inherits DatePartFunction
        Protected Overrides Function Part(d As DateTime) As Integer
            Return d.Day
        End Function
    End Class

    <SqliteFunction(Name:="JETHOUR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnHour
        Inherits DatePartFunction
        Protected Overrides Function Part(d As DateTime) As Integer
            Return d.Hour
        End Function
    End Class

    <SqliteFunction(Name:="JETMINUTE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnMinute
        Inherits DatePartFunction
        Protected Overrides Function Part(d As DateTime) As Integer
            Return d.Minute
        End Function
    End Class

    <SqliteFunction(Name:="JETSECOND", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FnSecond
        Inherits DatePartFunction
        Protected Overrides Function Part(d As DateTime) As Integer
            Return d.Second
        End Function
    End Class

    <SqliteFunction(Name:="JETWEEKDAY", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnWeekday
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) Then Return DBNull.Value
            Dim first As Integer = If(args.Length > 1, CInt(JetFunctions.Num(args(1))), 1)
            Return CLng(DateAndTime.Weekday(JetFunctions.ToDate(args(0)), CType(first, FirstDayOfWeek)))
        End Function
    End Class

    <SqliteFunction(Name:="JETDATEADD", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnDateAdd
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(1)) OrElse JetFunctions.IsNull(args(2)) Then Return DBNull.Value
            Return JetValue.FormatDate(DateAndTime.DateAdd(JetFunctions.Text(args(0)), JetFunctions.Num(args(1)), JetFunctions.ToDate(args(2))))
        End Function
    End Class

    <SqliteFunction(Name:="JETDATEDIFF", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FnDateDiff
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(1)) OrElse JetFunctions.IsNull(args(2)) Then Return DBNull.Value
            ' Any fourth or fifth argument (first day of week, first week of year) is ignored, so
            ' "ww" and "w" intervals count with Sunday as the first day. VBA's DateDiff applies
            ' those arguments when they are given.
            Return DateAndTime.DateDiff(JetFunctions.Text(args(0)), JetFunctions.ToDate(args(1)), JetFunctions.ToDate(args(2)))
        End Function
    End Class

    <SqliteFunction(Name:="JETDATESERIAL", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnDateSerial
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) OrElse JetFunctions.IsNull(args(2)) Then Return DBNull.Value
            Return JetValue.FormatDate(DateAndTime.DateSerial(CInt(JetFunctions.Num(args(0))), CInt(JetFunctions.Num(args(1))), CInt(JetFunctions.Num(args(2)))))
        End Function
    End Class

    <SqliteFunction(Name:="JETTIMESERIAL", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class FnTimeSerial
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            If JetFunctions.IsNull(args(0)) OrElse JetFunctions.IsNull(args(1)) OrElse JetFunctions.IsNull(args(2)) Then Return DBNull.Value
            Dim t As DateTime = DateAndTime.TimeSerial(CInt(JetFunctions.Num(args(0))), CInt(JetFunctions.Num(args(1))), CInt(JetFunctions.Num(args(2))))
            Return JetValue.FormatDate(JetValue.ZeroDate.Add(t.TimeOfDay))
        End Function
    End Class

    '======================================================================
    ' 集計: FIRST / LAST
    '======================================================================
    <SqliteFunction(Name:="JETFIRST", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Friend Class FnFirst
        Inherits SqliteFunction
        Public Overrides Sub [Step](args() As Object, stepNumber As Integer, ByRef contextData As Object)
            If contextData Is Nothing Then contextData = New Object() {args(0)}
        End Sub
        Public Overrides Function Final(contextData As Object) As Object
            If contextData Is Nothing Then Return DBNull.Value
            Return DirectCast(contextData, Object())(0)
        End Function
    End Class

    <SqliteFunction(Name:="JETLAST", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Friend Class FnLast
        Inherits SqliteFunction
        Public Overrides Sub [Step](args() As Object, stepNumber As Integer, ByRef contextData As Object)
            contextData = New Object() {args(0)}
        End Sub
        Public Overrides Function Final(contextData As Object) As Object
            If contextData Is Nothing Then Return DBNull.Value
            Return DirectCast(contextData, Object())(0)
        End Function
    End Class

End Namespace
