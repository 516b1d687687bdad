' ActiveReports の代わり (stand-in): report controls (text boxes, labels, lines, shapes, pictures, cross-section boxes).
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    ''' <summary>罫線 (各辺の線種と色)</summary>
    Public Class Border
        Public Property LeftStyle As BorderLineStyle = BorderLineStyle.None
        Public Property TopStyle As BorderLineStyle = BorderLineStyle.None
        Public Property RightStyle As BorderLineStyle = BorderLineStyle.None
        Public Property BottomStyle As BorderLineStyle = BorderLineStyle.None
        Public Property LeftColor As Color = Color.Black
        Public Property TopColor As Color = Color.Black
        Public Property RightColor As Color = Color.Black
        Public Property BottomColor As Color = Color.Black
    End Class

    ''' <summary>文字の内側余白 (ポイント)</summary>
    Public Structure PaddingEx
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
    End Structure

    ''' <summary>レポート上のコントロールの基底 (位置と大きさはインチ)</summary>
    Public Class ARControl
        Inherits Component
        Implements ISupportInitialize

        Private _border As New Border

        Public Property Name As String = ""
        Public Overridable Property Left As Single
        Public Overridable Property Top As Single
        Public Overridable Property Width As Single
        Public Overridable Property Height As Single
        Public Property Visible As Boolean = True
        Public Property DataField As String = ""
        Public Property BackColor As Color = Color.Transparent
        Friend Property Parent As Section

        Public Property Border As Border
            Get
                Return _border
            End Get
            Set(ByVal value As Border)
                _border = If(value, New Border)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Field の値を受け取る (DataField のあるコントロール)</summary>
        Friend Overridable Sub SetBoundValue(ByVal value As Object)
        End Sub

        ''' <summary>このコントロールをページへ置く (sx, sy はセクションのページ上の位置)</summary>
        Friend Overridable Sub Place(ByVal page As Document.Page, ByVal sx As Single, ByVal sy As Single)
        End Sub

        Friend Sub PlaceBorder(ByVal page As Document.Page, ByVal x As Single, ByVal y As Single)
            Dim b As Border = _border
            If b.TopStyle <> BorderLineStyle.None Then page.AddLine(x, y, x + Width, y, b.TopStyle, b.TopColor, Name)
            If b.BottomStyle <> BorderLineStyle.None Then page.AddLine(x, y + Height, x + Width, y + Height, b.BottomStyle, b.BottomColor, Name)
            If b.LeftStyle <> BorderLineStyle.None Then page.AddLine(x, y, x, y + Height, b.LeftStyle, b.LeftColor, Name)
            If b.RightStyle <> BorderLineStyle.None Then page.AddLine(x + Width, y, x + Width, y + Height, b.RightStyle, b.RightColor, Name)
        End Sub
    End Class

    ''' <summary>文字を持つコントロールの共通部分</summary>
    Public MustInherit Class TextControlBase
        Inherits ARControl

        Private _text As String = ""
        Private _font As Font

        Public Property Style As String = ""
        Public Property HyperLink As String
        Public Property MultiLine As Boolean = True
        Public Property CanGrow As Boolean = True
        Public Property Padding As PaddingEx
        Private _vAlign As VerticalTextAlignment = VerticalTextAlignment.Top
        Private _vAlignSet As Boolean

        ''' <summary>縦の位置 (入れると Style の vertical-align より優先する)</summary>
        Public Property VerticalAlignment As VerticalTextAlignment
            Get
                If _vAlignSet Then Return _vAlign
                Return TextStyle.Parse(Style).VAlign
            End Get
            Set(ByVal value As VerticalTextAlignment)
                _vAlign = value
                _vAlignSet = True
            End Set
        End Property

        ''' <summary>書体 (入れると Style の書体・大きさ・太字より優先する)</summary>
        Public Property Font As Font
            Get
                If _font IsNot Nothing Then Return _font
                Return TextStyle.Parse(Style).CreateFont(1)
            End Get
            Set(ByVal value As Font)
                _font = value
            End Set
        End Property

        Public Overridable Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
            End Set
        End Property

        ''' <summary>レポートのスタイルシートの "Normal" (Run のときに入る、コントロールの Style の下地)</summary>
        Friend BaseStyle As String = ""

        Friend Function TextStyle() As TextStyle
            Dim st As TextStyle = TextStyle.Parse(BaseStyle & ";" & Style)
            If _font IsNot Nothing Then
                st.FontFamily = _font.FontFamily.Name
                st.FontSize = _font.SizeInPoints
                st.Bold = _font.Bold : st.Italic = _font.Italic : st.Underline = _font.Underline
            End If
            If _vAlignSet Then st.VAlign = _vAlign
            st.PadLeft = Padding.Left / 72.0F : st.PadRight = Padding.Right / 72.0F
            st.PadTop = Padding.Top / 72.0F : st.PadBottom = Padding.Bottom / 72.0F
            st.Wrap = MultiLine
            Return st
        End Function

        Friend Overrides Sub Place(ByVal page As Document.Page, ByVal sx As Single, ByVal sy As Single)
            Dim x As Single = sx + Left
            Dim y As Single = sy + Top
            If BackColor <> Color.Transparent AndAlso BackColor.A > 0 Then page.AddBox(x, y, Width, Height, Color.Empty, BackColor, 0, Name)
            Dim st As TextStyle = TextStyle()
            If st.BackColor.A > 0 Then page.AddBox(x, y, Width, Height, Color.Empty, st.BackColor, 0, Name)
            page.AddText(x, y, Width, Height, Text, st, Name)
            PlaceBorder(page, x, y)
        End Sub
    End Class

    ''' <summary>テキストボックス (値、書式、集計)</summary>
    Public Class TextBox
        Inherits TextControlBase

        Private _value As Object

        Public Property OutputFormat As String = ""
        Public Property SummaryType As SummaryType = SummaryType.None
        Public Property SummaryRunning As SummaryRunning = SummaryRunning.None
        Public Property SummaryFunc As SummaryFunc = SummaryFunc.Sum

        ''' <summary>集計の途中経過 (ランナーが使う)</summary>
        Friend SummaryTotal As Double
        Friend SummaryCount As Integer

        Public Property Value As Object
            Get
                If _value Is Nothing Then Return Text
                Return _value
            End Get
            Set(ByVal v As Object)
                _value = v
                MyBase.Text = FormatValue(v)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal v As String)
                _value = Nothing
                MyBase.Text = v
            End Set
        End Property

        Friend Function FormatValue(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If OutputFormat <> "" AndAlso (TypeOf v Is Date OrElse (Not TypeOf v Is String AndAlso IsNumeric(v)) OrElse (TypeOf v Is String AndAlso CStr(v) <> "" AndAlso IsNumeric(v))) Then
                Try
                    If TypeOf v Is Date Then Return Format(v, OutputFormat)
                    Return Format(CDbl(v), OutputFormat)
                Catch ex As Exception
                End Try
            End If
            Return CStr(v)
        End Function

        Friend Overrides Sub SetBoundValue(ByVal v As Object)
            Value = v
        End Sub
    End Class

    ''' <summary>ラベル</summary>
    Public Class Label
        Inherits TextControlBase
    End Class

    ''' <summary>チェックボックス (□/■ と文字)</summary>
    Public Class CheckBox
        Inherits TextControlBase

        Public Property Checked As Boolean

        Friend Overrides Sub SetBoundValue(ByVal v As Object)
            Try
                Checked = CBool(v)
            Catch ex As Exception
                Checked = False
            End Try
        End Sub

        Friend Overrides Sub Place(ByVal page As Document.Page, ByVal sx As Single, ByVal sy As Single)
            Dim x As Single = sx + Left
            Dim y As Single = sy + Top
            Dim box As Single = Math.Min(0.14F, Height)
            Dim by As Single = y + (Height - box) / 2
            page.AddBox(x + 0.02F, by, box, box, Color.Black, Color.Empty, 1, Name)
            If Checked Then
                page.AddLine(x + 0.04F, by + box / 2, x + 0.02F + box / 2, by + box - 0.02F, BorderLineStyle.Solid, Color.Black, Name)
                page.AddLine(x + 0.02F + box / 2, by + box - 0.02F, x + box, by + 0.02F, BorderLineStyle.Solid, Color.Black, Name)
            End If
            page.AddText(x + box + 0.06F, y, Math.Max(0, Width - box - 0.06F), Height, Text, TextStyle(), Name)
            PlaceBorder(page, x, y)
        End Sub
    End Class

    ''' <summary>線 (X1,Y1)-(X2,Y2)</summary>
    Public Class Line
        Inherits ARControl

        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property LineWeight As Single = 1
        Public Property LineStyle As LineStyle = LineStyle.Solid
        ''' <summary>
        ''' LineColor is Friend in this stub, so only code in this assembly can read or set it,
        ''' whereas the ActiveReports line control exposes LineColor as a public property.
        ''' </summary>
        Friend Property LineColor As Color = Color.Black

        Public Overrides Property Left As Single
            Get
                Return Math.Min(X1, X2)
            End Get
            Set(ByVal value As Single)
                Dim d As Single = value - Math.Min(X1, X2)
                X1 += d : X2 += d
            End Set
        End Property

        Public Overrides Property Top As Single
            Get
                Return Math.Min(Y1, Y2)
            End Get
            Set(ByVal value As Single)
                Dim d As Single = value - Math.Min(Y1, Y2)
                Y1 += d : Y2 += d
            End Set
        End Property

        Public Overrides Property Width As Single
            Get
                Return Math.Abs(X2 - X1)
            End Get
            Set(ByVal value As Single)
                If X2 >= X1 Then X2 = X1 + value Else X1 = X2 + value
            End Set
        End Property

        Public Overrides Property Height As Single
            Get
                Return Math.Abs(Y2 - Y1)
            End Get
            Set(ByVal value As Single)
                If Y2 >= Y1 Then Y2 = Y1 + value Else Y1 = Y2 + value
            End Set
        End Property

        Friend Overrides Sub Place(ByVal page As Document.Page, ByVal sx As Single, ByVal sy As Single)
            If LineStyle = LineStyle.Transparent Then Exit Sub
            page.AddLineItem(sx + X1, sy + Y1, sx + X2, sy + Y2, LineWeight, LineStyle, LineColor, Name)
        End Sub
    End Class

    ''' <summary>図形 (四角、楕円、角丸四角)</summary>
    Public Class Shape
        Inherits ARControl

        Public Property Style As ShapeType = ShapeType.Rectangle
        Public Property LineWeight As Single = 1
        Public Property LineStyle As LineStyle = LineStyle.Solid
        Friend Property LineColor As Color = Color.Black
        Public Property RoundingRadius As Single = 10

        Friend Overrides Sub Place(ByVal page As Document.Page, ByVal sx As Single, ByVal sy As Single)
            Dim line As Color = If(LineStyle = LineStyle.Transparent, Color.Empty, LineColor)
            Dim fill As Color = If(BackColor.A > 0, BackColor, Color.Empty)
            Select Case Style
                Case ShapeType.Ellipse
                    page.AddEllipse(sx + Left, sy + Top, Width, Height, line, fill, LineWeight, Name)
                Case Else
                    page.AddBox(sx + Left, sy + Top, Width, Height, line, fill, LineWeight, Name)
            End Select
        End Sub
    End Class

    ''' <summary>画像</summary>
    Public Class Picture
        Inherits ARControl

        Private _image As Image

        Public Property SizeMode As SizeModes = SizeModes.Clip
        Public Property HyperLink As String
        ''' <summary>枠線の太さ (枠線は Border で描く)</summary>
        Public Property LineWeight As Single = 1

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
            End Set
        End Property

        Public Property ImageData As IO.Stream
            Get
                If _image Is Nothing Then Return Nothing
                Dim ms As New IO.MemoryStream
                _image.Save(ms, Imaging.ImageFormat.Png)
                ms.Position = 0
                Return ms
            End Get
            Set(ByVal value As IO.Stream)
                If value Is Nothing Then
                    _image = Nothing
                Else
                    _image = Image.FromStream(value)
                End If
            End Set
        End Property

        Friend Overrides Sub Place(ByVal page As Document.Page, ByVal sx As Single, ByVal sy As Single)
            If _image IsNot Nothing Then page.AddImage(sx + Left, sy + Top, Width, Height, _image, SizeMode, Name)
            PlaceBorder(page, sx + Left, sy + Top)
        End Sub
    End Class

    ''' <summary>ヘッダーからフッターまで渡る線・四角の基底</summary>
    Public MustInherit Class CrossSectionControl
        Inherits ARControl

        Private _right As Single
        Private _bottom As Single

        Public Property LineWeight As Single = 1
        Public Property LineStyle As LineStyle = LineStyle.Solid
        Friend Property LineColor As Color = Color.Black

        ''' <summary>右端 (インチ)</summary>
        Public Property Right As Single
            Get
                Return _right
            End Get
            Set(ByVal value As Single)
                _right = value
            End Set
        End Property

        ''' <summary>終わりのセクション (フッター) の中での下端 (インチ)</summary>
        Public Property Bottom As Single
            Get
                Return _bottom
            End Get
            Set(ByVal value As Single)
                _bottom = value
            End Set
        End Property

        Public Overrides Property Width As Single
            Get
                Return _right - Left
            End Get
            Set(ByVal value As Single)
                _right = Left + value
            End Set
        End Property

        ''' <summary>始まりのセクションでは何も置かない (終わりのセクションで置く)</summary>
        Friend Overrides Sub Place(ByVal page As Document.Page, ByVal sx As Single, ByVal sy As Single)
        End Sub

        Friend MustOverride Sub PlaceSpan(ByVal page As Document.Page, ByVal sx As Single, ByVal yTop As Single, ByVal yBottom As Single)
    End Class

    Public Class CrossSectionBox
        Inherits CrossSectionControl

        Friend Overrides Sub PlaceSpan(ByVal page As Document.Page, ByVal sx As Single, ByVal yTop As Single, ByVal yBottom As Single)
            page.AddBox(sx + Left, yTop, Right - Left, yBottom - yTop, LineColor, If(BackColor.A > 0, BackColor, Color.Empty), LineWeight, Name)
        End Sub
    End Class

    ''' <summary>セクションのコントロール一覧 (名前でも引ける)</summary>
    Public Class ControlCollection
        Inherits ObjectModel.Collection(Of ARControl)

        Private ReadOnly _owner As Section

        Friend Sub New(ByVal owner As Section)
            _owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ARControl
            Get
                For Each c As ARControl In Me
                    If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(ByVal controls() As ARControl)
            For Each c As ARControl In controls
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ARControl)
            If item IsNot Nothing Then item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

End Namespace
