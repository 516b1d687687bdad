' Stand-in for ComponentOne C1FlexGrid (C1.Win.C1FlexGrid): CellStyle, its collection, and the StyleInfo text.
'
' StyleInfo (the grid's named styles, e.g. resources "FGridMain.StyleInfo") is text of this stand-in's own:
'   one style per line (lines may also be split by TAB), each   Name{Key:Value;Key:Value;}
'   Name  : a built-in style (Normal, Alternate, Fixed, Highlight, Focus, Frozen, EmptyArea, GrandTotal)
'           or any new name, which the grid then knows as Styles("Name").
'   Keys  : BackColor, ForeColor   a colour name (LightCyan, Control), "#RRGGBB" or "R, G, B"
'           Font                   "Family, 9pt" or "Family, 9pt, style=Bold"
'           TextAlign              a TextAlignEnum name (LeftCenter, CenterCenter, RightCenter, GeneralCenter ...)
'           ComboList              choices split by "|" (a leading "|" lets the user type freely)
'           DataType               a type name (System.String, System.Int32, System.Boolean, System.DateTime ...)
'           Format                 a .NET format string for numbers and dates (#,##0  yyyy/MM/dd)
'           WordWrap               True / False
'   A value may stand in double quotes ("...") when it holds ";" or "}". Unknown keys are ignored.
'   Example:  Normal{BackColor:LightCyan;}
'             Fixed{BackColor:Control;TextAlign:CenterCenter;}
'             M{ForeColor:Blue;}
Imports System.ComponentModel
Imports System.Globalization

Namespace C1.Win.C1FlexGrid

    ''' <summary>セルの書式 (未設定の項目は基になる書式から受け継ぐ)</summary>
    Public Class CellStyle

        Friend _owner As CellStyleCollection
        Friend _parent As CellStyle
        Private ReadOnly _name As String
        Private _back As Nullable(Of Color)
        Private _fore As Nullable(Of Color)
        Private _font As Font
        Private _align As Nullable(Of TextAlignEnum)
        Private _comboList As String
        Private _dataType As Type
        Private _format As String
        Private _wrap As Nullable(Of Boolean)

        Friend Sub New(ByVal name As String, ByVal owner As CellStyleCollection, ByVal parent As CellStyle)
            _name = name
            _owner = owner
            _parent = parent
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        Public Property BackColor() As Color
            Get
                If _back.HasValue Then Return _back.Value
                If _parent IsNot Nothing Then Return _parent.BackColor
                Return SystemColors.Window
            End Get
            Set(ByVal value As Color)
                _back = value
                Changed()
            End Set
        End Property

        Public Property ForeColor() As Color
            Get
                If _fore.HasValue Then Return _fore.Value
                If _parent IsNot Nothing Then Return _parent.ForeColor
                Return SystemColors.WindowText
            End Get
            Set(ByVal value As Color)
                _fore = value
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' Font is Friend in this stub, unlike C1FlexGrid, where CellStyle.Font is public. Outside
        ''' code cannot read or set it here.
        ''' </summary>
        Friend Property Font() As Font
            Get
                If _font IsNot Nothing Then Return _font
                If _parent IsNot Nothing Then Return _parent.Font
                If _owner IsNot Nothing AndAlso _owner._grid IsNot Nothing Then Return _owner._grid.Font
                Return Control.DefaultFont
            End Get
            Set(ByVal value As Font)
                _font = value
                Changed()
            End Set
        End Property

        Public Property TextAlign() As TextAlignEnum
            Get
                If _align.HasValue Then Return _align.Value
                If _parent IsNot Nothing Then Return _parent.TextAlign
                Return TextAlignEnum.GeneralCenter
            End Get
            Set(ByVal value As TextAlignEnum)
                _align = value
                Changed()
            End Set
        End Property

        Public Property ComboList() As String
            Get
                If _comboList IsNot Nothing Then Return _comboList
                If _parent IsNot Nothing Then Return _parent.ComboList
                Return ""
            End Get
            Set(ByVal value As String)
                _comboList = value
                Changed()
            End Set
        End Property

        Public Property DataType() As Type
            Get
                If _dataType IsNot Nothing Then Return _dataType
                If _parent IsNot Nothing Then Return _parent.DataType
                Return Nothing
            End Get
            Set(ByVal value As Type)
                _dataType = value
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' Format is Friend in this stub but public on C1FlexGrid's CellStyle, so outside code
        ''' cannot reach it here.
        ''' </summary>
        Friend Property Format() As String
            Get
                If _format IsNot Nothing Then Return _format
                If _parent IsNot Nothing Then Return _parent.Format
                Return ""
            End Get
            Set(ByVal value As String)
                _format = value
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' WordWrap is Friend in this stub but public on C1FlexGrid's CellStyle, so outside code
        ''' cannot reach it here.
        ''' </summary>
        Friend Property WordWrap() As Boolean
            Get
                If _wrap.HasValue Then Return _wrap.Value
                If _parent IsNot Nothing Then Return _parent.WordWrap
                Return False
            End Get
            Set(ByVal value As Boolean)
                _wrap = value
                Changed()
            End Set
        End Property

        ''' <summary>設定した項目をすべて消す (基になる書式に戻る)</summary>
        Public Sub Clear()
            _back = Nothing
            _fore = Nothing
            _font = Nothing
            _align = Nothing
            _comboList = Nothing
            _dataType = Nothing
            _format = Nothing
            _wrap = Nothing
            Changed()
        End Sub

        ' 自分で設定した項目だけを target に重ねる (表示用の合成)
        Friend Sub OverlayOnto(ByVal target As CellStyle)
            If _back.HasValue Then target._back = _back
            If _fore.HasValue Then target._fore = _fore
            If _font IsNot Nothing Then target._font = _font
            If _align.HasValue Then target._align = _align
            If _comboList IsNot Nothing Then target._comboList = _comboList
            If _dataType IsNot Nothing Then target._dataType = _dataType
            If _format IsNot Nothing Then target._format = _format
            If _wrap.HasValue Then target._wrap = _wrap
        End Sub

        Private Sub Changed()
            If _owner IsNot Nothing AndAlso _owner._grid IsNot Nothing Then _owner._grid.Invalidate()
        End Sub

        ' "Key:Value;Key:Value;" を読む
        Friend Sub ParseProps(ByVal text As String)
            For Each kv As KeyValuePair(Of String, String) In SplitProps(text)
                ApplyProp(kv.Key, kv.Value)
            Next
        End Sub

        Friend Function ApplyProp(ByVal key As String, ByVal value As String) As Boolean
            Try
                Return SetProp(key, value)
            Catch ex As Exception
                Throw New FormatException(String.Format("C1FlexGrid StyleInfo: {0}:{1} が読めません ({2})", key, value, ex.Message), ex)
            End Try
        End Function

        Private Function SetProp(ByVal key As String, ByVal value As String) As Boolean
            Select Case key.Trim().ToLowerInvariant()
                Case "backcolor" : _back = ParseColor(value)
                Case "forecolor" : _fore = ParseColor(value)
                Case "font" : _font = ParseFont(value)
                Case "textalign" : _align = CType([Enum].Parse(GetType(TextAlignEnum), value.Trim(), True), TextAlignEnum)
                Case "combolist" : _comboList = value
                Case "datatype" : _dataType = ParseType(value)
                Case "format" : _format = value
                Case "wordwrap" : _wrap = (value.Trim().ToLowerInvariant() = "true")
                Case Else : Return False
            End Select
            Changed()
            Return True
        End Function

        Friend Shared Function ParseColor(ByVal s As String) As Color
            s = s.Trim()
            Dim parts() As String = s.Split(","c)
            If parts.Length >= 3 Then
                Dim n(parts.Length - 1) As Integer
                For i As Integer = 0 To parts.Length - 1
                    n(i) = Integer.Parse(parts(i).Trim(), CultureInfo.InvariantCulture)
                Next
                If n.Length = 4 Then Return Color.FromArgb(n(0), n(1), n(2), n(3))
                Return Color.FromArgb(n(0), n(1), n(2))
            End If
            If Not s.StartsWith("#") Then
                Dim named As Color = Color.FromName(s)
                If named.IsKnownColor Then Return named
            End If
            Return ColorTranslator.FromHtml(s)
        End Function

        Friend Shared Function ParseFont(ByVal s As String) As Font
            ' "Family, 9pt[, style=Bold[, Italic]]"
            Dim parts() As String = s.Split(","c)
            Dim family As String = parts(0).Trim()
            Dim size As Single = 9.0!
            Dim fs As FontStyle = FontStyle.Regular
            For i As Integer = 1 To parts.Length - 1
                Dim p As String = parts(i).Trim()
                If p.ToLowerInvariant().StartsWith("style=") Then p = p.Substring(6)
                If p.ToLowerInvariant().EndsWith("pt") Then
                    size = Single.Parse(p.Substring(0, p.Length - 2), CultureInfo.InvariantCulture)
                ElseIf p <> "" Then
                    fs = fs Or CType([Enum].Parse(GetType(FontStyle), p, True), FontStyle)
                End If
            Next
            Return New Font(family, size, fs)
        End Function

        Friend Shared Function ParseType(ByVal s As String) As Type
            s = s.Trim()
            Dim t As Type = Type.GetType(s, False, True)
            If t Is Nothing Then t = Type.GetType("System." & s, False, True)
            Return t
        End Function

        ' "Key:Value;..." を順に分ける (値は "..." で囲んでもよい)
        Friend Shared Function SplitProps(ByVal text As String) As List(Of KeyValuePair(Of String, String))
            Dim list As New List(Of KeyValuePair(Of String, String))
            Dim i As Integer = 0
            Do While i < text.Length
                Dim colon As Integer = text.IndexOf(":"c, i)
                If colon < 0 Then Exit Do
                Dim key As String = text.Substring(i, colon - i).Trim()
                Dim j As Integer = colon + 1
                Dim value As String
                If j < text.Length AndAlso text(j) = """"c Then
                    Dim q As Integer = text.IndexOf(""""c, j + 1)
                    If q < 0 Then q = text.Length
                    value = text.Substring(j + 1, q - j - 1)
                    j = text.IndexOf(";"c, Math.Min(q + 1, text.Length))
                    If j < 0 Then j = text.Length
                Else
                    Dim semi As Integer = text.IndexOf(";"c, j)
                    If semi < 0 Then semi = text.Length
                    value = text.Substring(j, semi - j)
                    j = semi
                End If
                If key <> "" Then list.Add(New KeyValuePair(Of String, String)(key, value))
                i = j + 1
            Loop
            Return list
        End Function

    End Class

    ''' <summary>名前付き書式の集まり</summary>
    Public Class CellStyleCollection

        Friend _grid As C1FlexGrid
        Private ReadOnly _list As New List(Of CellStyle)

        Friend Sub New(ByVal grid As C1FlexGrid)
            _grid = grid
            Dim normal As New CellStyle("Normal", Me, Nothing)
            _list.Add(normal)
            _list.Add(New CellStyle("Alternate", Me, normal))
            Dim fixedStyle As New CellStyle("Fixed", Me, normal)
            fixedStyle.BackColor = SystemColors.Control
            fixedStyle.ForeColor = SystemColors.ControlText
            _list.Add(fixedStyle)
            Dim hl As New CellStyle("Highlight", Me, normal)
            hl.BackColor = SystemColors.Highlight
            hl.ForeColor = SystemColors.HighlightText
            _list.Add(hl)
            _list.Add(New CellStyle("Focus", Me, normal))
            _list.Add(New CellStyle("Frozen", Me, normal))
            Dim empty As New CellStyle("EmptyArea", Me, normal)
            empty.BackColor = SystemColors.AppWorkspace
            _list.Add(empty)
            Dim total As New CellStyle("GrandTotal", Me, normal)
            total.BackColor = Color.Black
            total.ForeColor = Color.White
            _list.Add(total)
        End Sub

        ''' <summary>名前で書式を返す (無ければ Nothing)</summary>
        Default Public ReadOnly Property Item(ByVal name As String) As CellStyle
            Get
                For Each s As CellStyle In _list
                    If String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Return Nothing
            End Get
        End Property

        ''' <summary>新しい名前付き書式を加える (同名があればそれを返す)</summary>
        Public Function Add(ByVal name As String) As CellStyle
            Dim s As CellStyle = Item(name)
            If s Is Nothing Then
                s = New CellStyle(name, Me, Normal)
                _list.Add(s)
            End If
            Return s
        End Function

        ''' <summary>
        ''' Normal and Highlight are Friend in this stub, while C1FlexGrid's style collection
        ''' exposes them publicly. Outside code reaches them here only by name, through
        ''' Styles("Normal") and Styles("Highlight").
        ''' </summary>
        Friend ReadOnly Property Normal() As CellStyle
            Get
                Return Item("Normal")
            End Get
        End Property

        Public ReadOnly Property Fixed() As CellStyle
            Get
                Return Item("Fixed")
            End Get
        End Property

        Friend ReadOnly Property Highlight() As CellStyle
            Get
                Return Item("Highlight")
            End Get
        End Property

        ' StyleInfo を読む: 行 (または TAB) ごとに Name{Key:Value;...}
        Friend Sub Parse(ByVal info As String)
            If info Is Nothing Then Exit Sub
            Dim i As Integer = 0
            Do While i < info.Length
                Dim open As Integer = info.IndexOf("{"c, i)
                If open < 0 Then Exit Do
                Dim name As String = info.Substring(i, open - i).Trim(ControlChars.Tab, ControlChars.Cr, ControlChars.Lf, " "c)
                Dim close As Integer = FindClose(info, open + 1)
                Dim body As String = info.Substring(open + 1, close - open - 1)
                If name <> "" Then Add(name).ParseProps(body)
                i = close + 1
            Loop
        End Sub

        ' 引用符の中の "}" は閉じ括弧とみなさない
        Friend Shared Function FindClose(ByVal s As String, ByVal start As Integer) As Integer
            Dim inQuote As Boolean = False
            For k As Integer = start To s.Length - 1
                If s(k) = """"c Then
                    inQuote = Not inQuote
                ElseIf s(k) = "}"c AndAlso Not inQuote Then
                    Return k
                End If
            Next
            Return s.Length
        End Function

    End Class

End Namespace
