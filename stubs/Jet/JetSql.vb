' Stand-in: turns the Jet SQL the program sends into SQLite SQL (part of the Jet OLE DB stand-in).
Option Strict On
Imports System.Globalization
Imports System.Text

Namespace Global.OleDb

    ''' <summary>
    ''' Jet の SQL を SQLite の SQL に書き換える。
    ''' #日付# → 'yyyy/MM/dd HH:mm:ss'、"文字列" → '文字列'、True/False → -1/0、TOP n → LIMIT n、
    ''' DISTINCTROW → DISTINCT、DELETE * → DELETE、&amp; → JETCAT、+ → JETADD（文字列どうしは連結）、
    ''' / → JETDIV（実数の割り算）、\ → JETIDIV、MOD → JETMOD、Jet の関数 → JET 付きの登録関数。
    ''' </summary>
    Friend NotInheritable Class JetSql

        Private Enum TK
            Space
            Str
            DQStr
            DateLit
            Ident
            Bracket
            Number
            Op
            LParen
            RParen
            Comma
            Param
            Other
        End Enum

        Private Class Token
            Public Kind As TK
            Public Text As String
            Public Sub New(ByVal k As TK, ByVal t As String)
                Kind = k
                Text = t
            End Sub
            Public Function Upper() As String
                Return Text.ToUpperInvariant()
            End Function
        End Class

        Private Class Node
            Public Tok As Token          ' 葉
            Public Children As List(Of Node)  ' 括弧の中
            Public Rendered As String
            Public ReadOnly Property IsGroup As Boolean
                Get
                    Return Children IsNot Nothing
                End Get
            End Property
            Public ReadOnly Property IsSpace As Boolean
                Get
                    Return Tok IsNot Nothing AndAlso Tok.Kind = TK.Space
                End Get
            End Property
            Public Function Text() As String
                If IsGroup Then Return Rendered
                Return Tok.Text
            End Function
        End Class

        ''' <summary>Jet の関数名（書き換え後は JET + 名前）。</summary>
        Private Shared ReadOnly FuncNames As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "IIF", "NZ", "FORMAT", "MID", "LEFT", "RIGHT", "LEN", "INSTR", "INSTRREV", "VAL", "STR",
            "CINT", "CLNG", "CSTR", "CDBL", "CSNG", "CCUR", "CBOOL", "CDATE", "CBYTE", "CVAR",
            "NOW", "DATE", "TIME", "YEAR", "MONTH", "DAY", "HOUR", "MINUTE", "SECOND", "WEEKDAY",
            "DATEADD", "DATEDIFF", "DATESERIAL", "DATEVALUE", "TIMESERIAL", "TIMEVALUE",
            "UCASE", "LCASE", "TRIM", "LTRIM", "RTRIM", "SPACE", "STRING", "REPLACE", "STRCOMP", "STRCONV",
            "INT", "FIX", "ABS", "ROUND", "SGN", "SQR", "ISNULL", "ISNUMERIC", "ISDATE", "SWITCH", "CHOOSE",
            "CHR", "FIRST", "LAST"}

        ''' <summary>式の区切りになる語。</summary>
        Private Shared ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "XOR", "ON", "AS", "ORDER", "BY", "GROUP", "HAVING",
            "UNION", "ALL", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER", "FULL", "CROSS", "SET", "VALUES", "INTO",
            "INSERT", "UPDATE", "DELETE", "DISTINCT", "IS", "LIKE", "IN", "BETWEEN", "ASC", "DESC", "EXISTS",
            "CASE", "WHEN", "THEN", "ELSE", "END", "LIMIT", "TOP", "ESCAPE", "TRANSFORM", "PIVOT", "PARAMETERS"}

        Private Shared ReadOnly Cache As New Dictionary(Of String, String)
        Private Shared ReadOnly CacheLock As New Object()

        Private Sub New()
        End Sub

        ''' <summary>Jet の SQL を SQLite の SQL にする。</summary>
        Public Shared Function Rewrite(ByVal sql As String) As String
            ' NOW を含む SQL も書き換え結果は同じ（時刻は実行時に JETNOW() が返す）
            SyncLock CacheLock
                Dim hit As String = Nothing
                If Cache.TryGetValue(sql, hit) Then Return hit
            End SyncLock
            Dim result As String = DoRewrite(sql)
            SyncLock CacheLock
                If Cache.Count > 2000 Then Cache.Clear()
                Cache(sql) = result
            End SyncLock
            Return result
        End Function

        Private Shared Function DoRewrite(ByVal sql As String) As String
            Dim toks As List(Of Token) = Tokenize(sql)
            RewriteTokens(toks)
            Dim pos As Integer = 0
            Dim root As List(Of Node) = BuildTree(toks, pos)
            Return Process(root)
        End Function

        '------------------------------------------------------------------
        ' 字句
        '------------------------------------------------------------------
        Private Shared Function Tokenize(ByVal s As String) As List(Of Token)
            Dim list As New List(Of Token)
            Dim i As Integer = 0
            Dim n As Integer = s.Length
            While i < n
                Dim c As Char = s(i)
                If Char.IsWhiteSpace(c) Then
                    Dim j As Integer = i
                    While j < n AndAlso Char.IsWhiteSpace(s(j))
                        j += 1
                    End While
                    list.Add(New Token(TK.Space, s.Substring(i, j - i)))
                    i = j
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim j As Integer = i + 1
                    While j < n
                        If s(j) = c Then
                            If j + 1 < n AndAlso s(j + 1) = c Then
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        j += 1
                    End While
                    Dim len As Integer = Math.Min(j + 1, n) - i
                    list.Add(New Token(If(c = "'"c, TK.Str, TK.DQStr), s.Substring(i, len)))
                    i += len
                ElseIf c = "#"c Then
                    Dim j As Integer = s.IndexOf("#"c, i + 1)
                    If j < 0 Then
                        list.Add(New Token(TK.Other, "#"))
                        i += 1
                    Else
                        list.Add(New Token(TK.DateLit, s.Substring(i, j - i + 1)))
                        i = j + 1
                    End If
                ElseIf c = "["c Then
                    Dim j As Integer = s.IndexOf("]"c, i + 1)
                    If j < 0 Then j = n - 1
                    list.Add(New Token(TK.Bracket, s.Substring(i, j - i + 1)))
                    i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j As Integer = i
                    While j < n AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    If j < n AndAlso (s(j) = "E"c OrElse s(j) = "e"c) AndAlso j + 1 < n AndAlso
                       (Char.IsDigit(s(j + 1)) OrElse ((s(j + 1) = "+"c OrElse s(j + 1) = "-"c) AndAlso j + 2 < n AndAlso Char.IsDigit(s(j + 2)))) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(s(j))
                            j += 1
                        End While
                    End If
                    ' 数字で始まる名前（例: 1st）は名前として扱う
                    If j < n AndAlso (Char.IsLetter(s(j)) OrElse s(j) = "_"c) Then
                        While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                            j += 1
                        End While
                        list.Add(New Token(TK.Ident, s.Substring(i, j - i)))
                    Else
                        list.Add(New Token(TK.Number, s.Substring(i, j - i)))
                    End If
                    i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "$"c Then
                    Dim j As Integer = i
                    While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "$"c)
                        j += 1
                    End While
                    list.Add(New Token(TK.Ident, s.Substring(i, j - i)))
                    i = j
                ElseIf c = "("c Then
                    list.Add(New Token(TK.LParen, "("))
                    i += 1
                ElseIf c = ")"c Then
                    list.Add(New Token(TK.RParen, ")"))
                    i += 1
                ElseIf c = ","c Then
                    list.Add(New Token(TK.Comma, ","))
                    i += 1
                ElseIf c = "?"c Then
                    list.Add(New Token(TK.Param, "?"))
                    i += 1
                Else
                    Dim two As String = If(i + 1 < n, s.Substring(i, 2), "")
                    If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" Then
                        list.Add(New Token(TK.Op, two))
                        i += 2
                    ElseIf "=<>+-*/\&.;!".IndexOf(c) >= 0 Then
                        list.Add(New Token(TK.Op, c.ToString()))
                        i += 1
                    Else
                        list.Add(New Token(TK.Other, c.ToString()))
                        i += 1
                    End If
                End If
            End While
            Return list
        End Function

        Private Shared Function NextSig(ByVal toks As List(Of Token), ByVal i As Integer) As Integer
            Dim j As Integer = i + 1
            While j < toks.Count AndAlso toks(j).Kind = TK.Space
                j += 1
            End While
            Return If(j < toks.Count, j, -1)
        End Function

        Private Shared Function PrevSig(ByVal toks As List(Of Token), ByVal i As Integer) As Integer
            Dim j As Integer = i - 1
            While j >= 0 AndAlso toks(j).Kind = TK.Space
                j -= 1
            End While
            Return j
        End Function

        Private Shared Function IsOp(ByVal toks As List(Of Token), ByVal i As Integer, ByVal op As String) As Boolean
            Return i >= 0 AndAlso i < toks.Count AndAlso toks(i).Kind = TK.Op AndAlso toks(i).Text = op
        End Function

        Private Shared Function IsWord(ByVal toks As List(Of Token), ByVal i As Integer, ByVal word As String) As Boolean
            Return i >= 0 AndAlso i < toks.Count AndAlso toks(i).Kind = TK.Ident AndAlso String.Equals(toks(i).Text, word, StringComparison.OrdinalIgnoreCase)
        End Function

        '------------------------------------------------------------------
        ' 語ごとの書き換え
        '------------------------------------------------------------------
        Private Shared Sub RewriteTokens(ByVal toks As List(Of Token))
            Dim i As Integer = 0
            While i < toks.Count
                Dim t As Token = toks(i)
                Select Case t.Kind
                    Case TK.DateLit
                        Dim d As DateTime
                        Dim body As String = t.Text.Substring(1, t.Text.Length - 2)
                        If JetValue.TryParseJetLiteral(body, d) Then
                            t.Kind = TK.Str
                            t.Text = "'" & JetValue.FormatDate(d) & "'"
                        End If
                    Case TK.DQStr
                        Dim body As String = t.Text.Substring(1, Math.Max(0, t.Text.Length - 2)).Replace("""""", """")
                        t.Kind = TK.Str
                        t.Text = "'" & body.Replace("'", "''") & "'"
                    Case TK.Ident
                        Dim up As String = t.Upper()
                        Dim p As Integer = PrevSig(toks, i)
                        Dim nx As Integer = NextSig(toks, i)
                        Dim qualified As Boolean = IsOp(toks, p, ".")
                        Dim isCall As Boolean = nx >= 0 AndAlso toks(nx).Kind = TK.LParen
                        If qualified Then
                            ' 表.列 の列名はそのまま
                        ElseIf (up = "TRUE" OrElse up = "FALSE") AndAlso Not isCall Then
                            t.Kind = TK.Number
                            t.Text = If(up = "TRUE", "-1", "0")
                        ElseIf up = "DISTINCTROW" Then
                            t.Text = "DISTINCT"
                        ElseIf up = "NOW" AndAlso Not isCall AndAlso Not IsOp(toks, nx, ".") Then
                            t.Text = "JETNOW()"
                        ElseIf isCall AndAlso FuncNames.Contains(up) Then
                            t.Text = "JET" & up
                        ElseIf up = "DELETE" AndAlso nx >= 0 Then
                            ' DELETE * FROM / DELETE 表.* FROM → DELETE FROM
                            If IsOp(toks, nx, "*") Then
                                toks(nx).Kind = TK.Space
                                toks(nx).Text = ""
                            ElseIf toks(nx).Kind = TK.Ident OrElse toks(nx).Kind = TK.Bracket Then
                                Dim d1 As Integer = NextSig(toks, nx)
                                Dim d2 As Integer = If(d1 >= 0, NextSig(toks, d1), -1)
                                If IsOp(toks, d1, ".") AndAlso IsOp(toks, d2, "*") Then
                                    For Each k As Integer In New Integer() {nx, d1, d2}
                                        toks(k).Kind = TK.Space
                                        toks(k).Text = ""
                                    Next
                                End If
                            End If
                        End If
                End Select
                i += 1
            End While
        End Sub

        '------------------------------------------------------------------
        ' 括弧の木
        '------------------------------------------------------------------
        Private Shared Function BuildTree(ByVal toks As List(Of Token), ByRef pos As Integer) As List(Of Node)
            Dim list As New List(Of Node)
            While pos < toks.Count
                Dim t As Token = toks(pos)
                If t.Kind = TK.LParen Then
                    pos += 1
                    Dim g As New Node()
                    g.Children = BuildTree(toks, pos)
                    list.Add(g)
                ElseIf t.Kind = TK.RParen Then
                    pos += 1
                    Return list
                Else
                    list.Add(New Node() With {.Tok = t})
                    pos += 1
                End If
            End While
            Return list
        End Function

        Private Shared Function IsWordNode(ByVal nd As Node, ByVal word As String) As Boolean
            Return nd.Tok IsNot Nothing AndAlso nd.Tok.Kind = TK.Ident AndAlso String.Equals(nd.Tok.Text, word, StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>括弧の中（または全体）を書き換えて文字列にする。</summary>
        Private Shared Function Process(ByVal items As List(Of Node)) As String
            For Each nd As Node In items
                If nd.IsGroup Then nd.Rendered = "(" & Process(nd.Children) & ")"
            Next
            MoveTop(items)

            Dim sb As New StringBuilder()
            Dim region As New List(Of Node)
            For Each nd As Node In items
                If IsBoundary(nd) Then
                    sb.Append(EmitRegion(region))
                    region.Clear()
                    sb.Append(nd.Text())
                Else
                    region.Add(nd)
                End If
            Next
            sb.Append(EmitRegion(region))
            Return sb.ToString()
        End Function

        ''' <summary>SELECT TOP n → 同じ括弧の終わり（UNION の前）に LIMIT n。</summary>
        Private Shared Sub MoveTop(ByVal items As List(Of Node))
            Dim i As Integer = 0
            While i < items.Count
                If IsWordNode(items(i), "TOP") Then
                    ' 直前の意味のある語が SELECT か DISTINCT
                    Dim p As Integer = i - 1
                    While p >= 0 AndAlso items(p).IsSpace
                        p -= 1
                    End While
                    Dim q As Integer = i + 1
                    While q < items.Count AndAlso items(q).IsSpace
                        q += 1
                    End While
                    If p >= 0 AndAlso (IsWordNode(items(p), "SELECT") OrElse IsWordNode(items(p), "DISTINCT")) AndAlso
                       q < items.Count AndAlso items(q).Tok IsNot Nothing AndAlso items(q).Tok.Kind = TK.Number Then
                        Dim n As String = items(q).Tok.Text
                        items(i).Tok = New Token(TK.Space, "")
                        items(q).Tok = New Token(TK.Space, "")
                        Dim r As Integer = q + 1
                        ' PERCENT is dropped and n is still used as a row count, so TOP 10 PERCENT
                        ' yields at most 10 rows in this stub. Jet instead returns that percentage
                        ' of the result rows.
                        If r < items.Count AndAlso IsWordNode(items(r), "PERCENT") Then
                            items(r).Tok = New Token(TK.Space, "")
                        End If
                        ' 終わりの位置
                        Dim e As Integer = q + 1
                        While e < items.Count AndAlso Not IsWordNode(items(e), "UNION") AndAlso
                              Not (items(e).Tok IsNot Nothing AndAlso items(e).Tok.Kind = TK.Op AndAlso items(e).Tok.Text = ";")
                            e += 1
                        End While
                        ' The LIMIT n that stands in for TOP n stops at exactly n rows. With ORDER
                        ' BY, Jet's TOP n also returns every row tied with the last one on the
                        ' sort values, so Jet can return more than n rows where this stub cannot.
                        items.Insert(e, New Node() With {.Tok = New Token(TK.Other, " LIMIT " & n & " ")})
                        i = e + 1
                        Continue While
                    End If
                End If
                i += 1
            End While
        End Sub

        Private Shared Function IsBoundary(ByVal nd As Node) As Boolean
            If nd.IsGroup Then Return False
            Dim t As Token = nd.Tok
            Select Case t.Kind
                Case TK.Comma, TK.Other
                    Return True
                Case TK.Op
                    Select Case t.Text
                        Case "=", "<", ">", "<=", ">=", "<>", "!=", ";", "||", "!"
                            Return True
                    End Select
                    Return False
                Case TK.Ident
                    Return Keywords.Contains(t.Text)
            End Select
            Return False
        End Function

        Private Shared Function EmitRegion(ByVal region As List(Of Node)) As String
            If region.Count = 0 Then Return ""
            Dim raw As New StringBuilder()
            For Each nd As Node In region
                raw.Append(nd.Text())
            Next
            Dim sig As New List(Of Node)
            Dim needs As Boolean = False
            For Each nd As Node In region
                If nd.IsSpace Then Continue For
                sig.Add(nd)
                If nd.Tok IsNot Nothing Then
                    If nd.Tok.Kind = TK.Op AndAlso (nd.Tok.Text = "&" OrElse nd.Tok.Text = "+" OrElse nd.Tok.Text = "/" OrElse nd.Tok.Text = "\") Then needs = True
                    If nd.Tok.Kind = TK.Ident AndAlso String.Equals(nd.Tok.Text, "MOD", StringComparison.OrdinalIgnoreCase) Then needs = True
                End If
            Next
            If Not needs Then Return raw.ToString()
            Dim p As New ExprParser(sig)
            Dim expr As String = p.Parse()
            If expr Is Nothing Then Return raw.ToString()
            ' 前後の空白は残す
            Dim s As String = raw.ToString()
            Dim lead As String = s.Substring(0, s.Length - s.TrimStart().Length)
            Dim trail As String = s.Substring(s.TrimEnd().Length)
            Return lead & expr & trail
        End Function

        ''' <summary>演算子の優先順位（Jet: * / → \ → MOD → + - → &amp;）に従って式を組み直す。</summary>
        Private Class ExprParser
            Private ReadOnly _n As List(Of Node)
            Private _i As Integer

            Public Sub New(ByVal nodes As List(Of Node))
                _n = nodes
            End Sub

            Public Function Parse() As String
                Dim s As String = ParseCat()
                If s Is Nothing OrElse _i <> _n.Count Then Return Nothing
                Return s
            End Function

            Private Function PeekOp(ByVal op As String) As Boolean
                Return _i < _n.Count AndAlso _n(_i).Tok IsNot Nothing AndAlso _n(_i).Tok.Kind = TK.Op AndAlso _n(_i).Tok.Text = op
            End Function

            Private Function PeekWord(ByVal w As String) As Boolean
                Return _i < _n.Count AndAlso IsWordNode(_n(_i), w)
            End Function

            Private Function ParseCat() As String
                Dim l As String = ParseAdd()
                If l Is Nothing Then Return Nothing
                While PeekOp("&")
                    _i += 1
                    Dim r As String = ParseAdd()
                    If r Is Nothing Then Return Nothing
                    l = "JETCAT(" & l & ", " & r & ")"
                End While
                Return l
            End Function

            Private Function ParseAdd() As String
                Dim l As String = ParseMod()
                If l Is Nothing Then Return Nothing
                While PeekOp("+") OrElse PeekOp("-")
                    Dim op As String = _n(_i).Tok.Text
                    _i += 1
                    Dim r As String = ParseMod()
                    If r Is Nothing Then Return Nothing
                    If op = "+" Then
                        l = "JETADD(" & l & ", " & r & ")"
                    Else
                        l = "(" & l & " - " & r & ")"
                    End If
                End While
                Return l
            End Function

            Private Function ParseMod() As String
                Dim l As String = ParseIDiv()
                If l Is Nothing Then Return Nothing
                While PeekWord("MOD")
                    _i += 1
                    Dim r As String = ParseIDiv()
                    If r Is Nothing Then Return Nothing
                    l = "JETMOD(" & l & ", " & r & ")"
                End While
                Return l
            End Function

            Private Function ParseIDiv() As String
                Dim l As String = ParseMul()
                If l Is Nothing Then Return Nothing
                While PeekOp("\")
                    _i += 1
                    Dim r As String = ParseMul()
                    If r Is Nothing Then Return Nothing
                    l = "JETIDIV(" & l & ", " & r & ")"
                End While
                Return l
            End Function

            Private Function ParseMul() As String
                Dim l As String = ParseUnary()
                If l Is Nothing Then Return Nothing
                While PeekOp("*") OrElse PeekOp("/")
                    Dim op As String = _n(_i).Tok.Text
                    _i += 1
                    Dim r As String = ParseUnary()
                    If r Is Nothing Then Return Nothing
                    If op = "*" Then
                        l = "(" & l & " * " & r & ")"
                    Else
                        l = "JETDIV(" & l & ", " & r & ")"
                    End If
                End While
                Return l
            End Function

            Private Function ParseUnary() As String
                If PeekOp("-") Then
                    _i += 1
                    Dim r As String = ParseUnary()
                    If r Is Nothing Then Return Nothing
                    Return "(-" & r & ")"
                End If
                If PeekOp("+") Then
                    _i += 1
                    Return ParseUnary()
                End If
                Return ParsePrimary()
            End Function

            Private Function ParsePrimary() As String
                If _i >= _n.Count Then Return Nothing
                Dim nd As Node = _n(_i)
                If nd.IsGroup Then
                    _i += 1
                    Return nd.Rendered
                End If
                Select Case nd.Tok.Kind
                    Case TK.Str, TK.Number, TK.Param
                        _i += 1
                        Return nd.Tok.Text
                    Case TK.Ident, TK.Bracket
                        If nd.Tok.Kind = TK.Ident AndAlso String.Equals(nd.Tok.Text, "MOD", StringComparison.OrdinalIgnoreCase) Then Return Nothing
                        Dim s As String = nd.Tok.Text
                        _i += 1
                        ' 表.列
                        While PeekOp(".") AndAlso _i + 1 < _n.Count AndAlso _n(_i + 1).Tok IsNot Nothing AndAlso
                              (_n(_i + 1).Tok.Kind = TK.Ident OrElse _n(_i + 1).Tok.Kind = TK.Bracket OrElse
                               (_n(_i + 1).Tok.Kind = TK.Op AndAlso _n(_i + 1).Tok.Text = "*"))
                            s &= "." & _n(_i + 1).Tok.Text
                            _i += 2
                        End While
                        ' 関数呼び出し
                        If _i < _n.Count AndAlso _n(_i).IsGroup Then
                            s &= _n(_i).Rendered
                            _i += 1
                        End If
                        Return s
                End Select
                Return Nothing
            End Function
        End Class

    End Class

End Namespace
