' Stand-in for GrapeCity InputMan: GcNumber, a number editor over a plain Windows Forms TextBox.
Imports System.Globalization
Imports System.Text
Imports GrapeCity.Win.Editors.Fields

Namespace Global.GrapeCity.Win.Editors

    ''' <summary>
    ''' Number editor. Value (Nothing when empty) is shown with the digits the Fields set
    ''' (grouped by three unless IntegerPart.GroupSizes is {0}); typed digits become the value
    ''' as soon as they read as a number that fits MaxDigits and ValueSign, and again on Leave,
    ''' Validating and Enter. Deleting every digit gives 0. ValueChanged is raised whenever
    ''' Value changes (not during the designer's initialisation).
    ''' </summary>
    Public Class GcNumber
        Inherits FieldsEditorControl

        Private _value As Decimal?
        Private _fields As NumberFields
        Private _updating As Boolean
        Private _dirty As Boolean
        Private _valueSign As ValueSignControl

        Public Event ValueChanged As EventHandler

        Public Sub New()
            MyBase.New()
            Init()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
            Init()
        End Sub

        Private Sub Init()
            _fields = New NumberFields(AddressOf RefreshText)
            ContentAlignment = ContentAlignment.MiddleRight
            _value = 0D
            RefreshText()
        End Sub

        ''' <summary>Digits of the integer and decimal parts.</summary>
        Public ReadOnly Property Fields As NumberFields
            Get
                Return _fields
            End Get
        End Property

        ''' <summary>Whether the whole text is selected on entry.</summary>
        Public Property HighlightText As Boolean

        Protected Overrides ReadOnly Property SelectAllOnEnter As Boolean
            Get
                Return HighlightText
            End Get
        End Property

        ''' <summary>Positive: minus signs are not taken.</summary>
        Public Property ValueSign As ValueSignControl
            Get
                Return _valueSign
            End Get
            Set(ByVal v As ValueSignControl)
                _valueSign = v
                If v = ValueSignControl.Positive AndAlso _value.HasValue AndAlso _value.Value < 0 Then Value = Math.Abs(_value.Value)
            End Set
        End Property

        ''' <summary>The number, or Nothing when empty.</summary>
        Public Property Value As Decimal?
            Get
                Return _value
            End Get
            Set(ByVal v As Decimal?)
                If v.HasValue Then v = Math.Round(v.Value, Math.Max(0, Math.Min(28, _fields.DecimalPart.MaxDigits)), MidpointRounding.AwayFromZero)
                SetValue(v, True)
            End Set
        End Property

        ''' <summary>The shown text of the value ("" when empty). Setting it reads it as a number.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal s As String)
                If _updating OrElse _fields Is Nothing Then
                    MyBase.Text = s
                    Return
                End If
                Dim n As Decimal?
                If TryParseInput(s, n) Then
                    SetValue(n, True)
                Else
                    MyBase.Text = s
                End If
            End Set
        End Property

        Private Sub SetValue(ByVal v As Decimal?, ByVal refresh As Boolean)
            Dim changed As Boolean = Not Nullable.Equals(_value, v)
            _value = v
            If refresh Then RefreshText()
            If changed AndAlso Not Initializing Then OnValueChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnValueChanged(ByVal e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnInitialized()
            RefreshText()
        End Sub

        ''' <summary>The value as shown: grouped when not focused, plain digits while typing.</summary>
        Friend Function FormatValue(ByVal v As Decimal, ByVal grouped As Boolean) As String
            Dim decimals As Integer = Math.Max(0, _fields.DecimalPart.MaxDigits)
            Dim minInt As Integer = Math.Max(1, _fields.IntegerPart.MinDigits)
            Dim sb As New StringBuilder()
            sb.Append(New String("0"c, minInt))
            Dim groups As Integer() = _fields.IntegerPart.GroupSizes
            Dim useGroup As Boolean = grouped AndAlso groups IsNot Nothing AndAlso groups.Length > 0 AndAlso groups(0) > 0
            Dim fmt As String
            If useGroup Then
                fmt = "#,##" & sb.ToString()
            Else
                fmt = sb.ToString()
            End If
            If decimals > 0 Then fmt &= "." & New String("#"c, decimals)
            Return v.ToString(fmt, CultureInfo.InvariantCulture)
        End Function

        Private Sub RefreshText()
            If _fields Is Nothing Then Return
            Dim s As String = ""
            If _value.HasValue Then s = FormatValue(_value.Value, Not Focused)
            _updating = True
            Try
                MyBase.Text = s
            Finally
                _updating = False
            End Try
            _dirty = False
        End Sub

        ''' <summary>Reads typed text as a number: digits, one point, a leading minus, group commas; full-width digits too.</summary>
        Friend Function TryParseInput(ByVal text As String, ByRef result As Decimal?) As Boolean
            result = Nothing
            Dim sb As New StringBuilder()
            For Each c As Char In If(text, "")
                If c >= ChrW(&HFF10) AndAlso c <= ChrW(&HFF19) Then c = ChrW(AscW(c) - &HFEE0)
                If c = "－"c OrElse c = "ー"c Then c = "-"c
                If c = "．"c Then c = "."c
                If c = ","c OrElse c = "，"c OrElse Char.IsWhiteSpace(c) Then Continue For
                sb.Append(c)
            Next
            Dim s As String = sb.ToString()
            If s = "" OrElse s = "-" Then
                result = 0D
                Return True
            End If
            Dim n As Decimal
            If Not Decimal.TryParse(s, NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, n) Then Return False
            If n < 0 AndAlso _valueSign = ValueSignControl.Positive Then Return False
            Dim maxInt As Integer = _fields.IntegerPart.MaxDigits
            If maxInt > 0 AndAlso maxInt < 28 AndAlso Math.Abs(Decimal.Truncate(n)) >= CDec(10 ^ maxInt) Then Return False
            Dim decimals As Integer = Math.Max(0, _fields.DecimalPart.MaxDigits)
            If Math.Round(n, decimals) <> n Then Return False
            result = n
            Return True
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) Then
                Dim c As Char = e.KeyChar
                Dim ok As Boolean = Char.IsDigit(c) OrElse
                    (c = "."c AndAlso _fields.DecimalPart.MaxDigits > 0) OrElse
                    (c = "-"c AndAlso _valueSign <> ValueSignControl.Positive) OrElse c = ","c
                If Not ok Then
                    e.Handled = True
                    Return
                End If
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _updating AndAlso _fields IsNot Nothing Then
                _dirty = True
                Dim n As Decimal?
                If Focused AndAlso TryParseInput(MyBase.Text, n) Then SetValue(n, False)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>Takes the typed text; text that is no number gives way to the value's text.</summary>
        Protected Friend Overrides Sub CommitInput()
            If Not _dirty Then Return
            Dim n As Decimal?
            If TryParseInput(MyBase.Text, n) Then
                SetValue(n, True)
            Else
                RefreshText()
            End If
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If Not _dirty Then RefreshTextFocused()
            MyBase.OnEnter(e)
        End Sub

        Private Sub RefreshTextFocused()
            If Not _value.HasValue Then Return
            _updating = True
            MyBase.Text = FormatValue(_value.Value, False)
            _updating = False
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            CommitInput()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            CommitInput()
            MyBase.OnValidating(e)
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            If Not _dirty Then RefreshText()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter Then CommitInput()
        End Sub

        Protected Friend Overrides Sub OnSpin(ByVal direction As Integer)
            CommitInput()
            Dim n As Decimal = If(_value, 0D) + direction
            Dim r As Decimal?
            If TryParseInput(n.ToString(CultureInfo.InvariantCulture), r) Then Value = r
        End Sub

    End Class

End Namespace
