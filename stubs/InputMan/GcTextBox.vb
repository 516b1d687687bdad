' Stand-in for GrapeCity InputMan: GcTextBox, a text editor over a plain Windows Forms TextBox with InputMan's Format characters.
Imports System.Text

Namespace Global.GrapeCity.Win.Editors

    ''' <summary>
    ''' Text editor. Format limits what may be typed ("9" digits, "a" lower-case letters,
    ''' "A" upper-case letters, "H" any half-width character, "K" katakana, "Z" any
    ''' full-width character, "@" symbols, "#" digits and signs); with AutoConvert a typed
    ''' character is first turned into the allowed form (half-width, katakana, case).
    ''' AllowSpace.None refuses spaces.
    ''' </summary>
    Public Class GcTextBox
        Inherits EditBase

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        ''' <summary>As on Windows, Nothing is "" and the same text raises no TextChanged.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If value Is Nothing Then value = ""
                If value = MyBase.Text Then Return
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>Characters that may be typed; "" takes any.</summary>
        Public Property Format As String = ""

        ''' <summary>Turn typed characters into the allowed form.</summary>
        Public Property AutoConvert As Boolean = True

        ''' <summary>Whether spaces may be typed.</summary>
        Public Property AllowSpace As AllowSpace

        ''' <summary>Whether the whole text is selected on entry.</summary>
        Public Property HighlightText As Boolean

        ''' <summary>Unit of MaxLength (characters).</summary>
        Public Property MaxLengthUnit As LengthUnit

        ''' <summary>Line wrapping when Multiline.</summary>
        Public Property WrapMode As WrapMode
            Get
                Return If(WordWrap, WrapMode.Character, WrapMode.NoWrap)
            End Get
            Set(ByVal value As WrapMode)
                WordWrap = (value <> WrapMode.NoWrap)
            End Set
        End Property

        Protected Overrides ReadOnly Property SelectAllOnEnter As Boolean
            Get
                Return HighlightText
            End Get
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso Not Me.ReadOnly Then
                Dim s As String = ConvertText(e.KeyChar.ToString())
                If s.Length <> 1 Then
                    ' Refused, or turned into more than one character (voiced kana): put it in by hand.
                    e.Handled = True
                    If s.Length > 1 Then
                        Dim room As Integer = If(MaxLength > 0, MaxLength - (TextLength - SelectionLength), s.Length)
                        If room >= s.Length Then SelectedText = s
                    End If
                    Return
                End If
                e.KeyChar = s(0)
            End If
            MyBase.OnKeyPress(e)
        End Sub

        ''' <summary>
        ''' The text as Format and AllowSpace allow it: characters turned into the allowed form
        ''' (when AutoConvert) and the rest left out.
        ''' </summary>
        Friend Function ConvertText(ByVal s As String) As String
            Dim sb As New StringBuilder()
            For Each c As Char In s
                If c = " "c OrElse c = ChrW(&H3000) Then
                    If AllowSpace = AllowSpace.None Then Continue For
                    sb.Append(If(FormatWantsHalf(), " "c, c))
                    Continue For
                End If
                If String.IsNullOrEmpty(Format) Then
                    sb.Append(c)
                    Continue For
                End If
                Dim fitted As String = Fit(c)
                If fitted IsNot Nothing Then sb.Append(fitted)
            Next
            Return sb.ToString()
        End Function

        Private Function FormatWantsHalf() As Boolean
            Return Not String.IsNullOrEmpty(Format) AndAlso Format.IndexOfAny("Z".ToCharArray()) < 0
        End Function

        ''' <summary>The character in a form Format allows, or Nothing.</summary>
        Private Function Fit(ByVal c As Char) As String
            If Allowed(c) Then Return c.ToString()
            If Not AutoConvert Then Return Nothing
            Dim candidates As New List(Of String)()
            candidates.Add(KanaConv.ToHalfWidth(c.ToString()))
            candidates.Add(KanaConv.ToHalfWidth(KanaConv.ToKatakana(c.ToString())))
            candidates.Add(KanaConv.ToKatakana(c.ToString()))
            candidates.Add(KanaConv.ToFullWidth(c.ToString()))
            For Each cand As String In candidates.ToArray()
                candidates.Add(cand.ToLowerInvariant())
                candidates.Add(cand.ToUpperInvariant())
            Next
            For Each cand As String In candidates
                Dim ok As Boolean = cand.Length > 0
                For Each x As Char In cand
                    If Not Allowed(x) Then ok = False
                Next
                If ok Then Return cand
            Next
            Return Nothing
        End Function

        ''' <summary>Whether Format allows the character as it is.</summary>
        Private Function Allowed(ByVal c As Char) As Boolean
            Dim half As Boolean = AscW(c) < &H80 OrElse (c >= ChrW(&HFF61) AndAlso c <= ChrW(&HFF9F))
            For Each f As Char In Format
                Select Case f
                    Case "9"c
                        If c >= "0"c AndAlso c <= "9"c Then Return True
                    Case "#"c
                        If (c >= "0"c AndAlso c <= "9"c) OrElse "+-.,".IndexOf(c) >= 0 Then Return True
                    Case "a"c
                        If c >= "a"c AndAlso c <= "z"c Then Return True
                    Case "A"c
                        If c >= "A"c AndAlso c <= "Z"c Then Return True
                    Case "@"c
                        If AscW(c) >= &H21 AndAlso AscW(c) < &H7F AndAlso Not Char.IsLetterOrDigit(c) Then Return True
                    Case "H"c
                        If half AndAlso Not Char.IsControl(c) Then Return True
                    Case "K"c
                        If c >= ChrW(&HFF66) AndAlso c <= ChrW(&HFF9F) Then Return True
                    Case "Z"c
                        If Not half Then Return True
                End Select
            Next
            Return False
        End Function

    End Class

    ''' <summary>Kana and width conversions (no dictionary: kana only).</summary>
    Friend NotInheritable Class KanaConv

        Private Const HalfKana As String = "｡｢｣､･ｦｧｨｩｪｫｬｭｮｯｰｱｲｳｴｵｶｷｸｹｺｻｼｽｾｿﾀﾁﾂﾃﾄﾅﾆﾇﾈﾉﾊﾋﾌﾍﾎﾏﾐﾑﾒﾓﾔﾕﾖﾗﾘﾙﾚﾛﾜﾝﾞﾟ"
        Private Const FullKana As String = "。「」、・ヲァィゥェォャュョッーアイウエオカキクケコサシスセソタチツテトナニヌネノハヒフヘホマミムメモヤユヨラリルレロワン゛゜"

        ''' <summary>Hiragana to katakana.</summary>
        Public Shared Function ToKatakana(ByVal s As String) As String
            Dim sb As New StringBuilder(s.Length)
            For Each c As Char In s
                If c >= ChrW(&H3041) AndAlso c <= ChrW(&H3096) Then
                    sb.Append(ChrW(AscW(c) + &H60))
                Else
                    sb.Append(c)
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Full-width letters, digits, signs and katakana to half-width (voiced kana become two characters).</summary>
        Public Shared Function ToHalfWidth(ByVal s As String) As String
            Dim sb As New StringBuilder(s.Length)
            For Each c As Char In s
                If c >= ChrW(&HFF01) AndAlso c <= ChrW(&HFF5E) Then
                    sb.Append(ChrW(AscW(c) - &HFEE0))
                ElseIf c = ChrW(&H3000) Then
                    sb.Append(" "c)
                Else
                    Dim i As Integer = FullKana.IndexOf(c)
                    If i >= 0 Then
                        sb.Append(HalfKana(i))
                    Else
                        Dim decomposed As String = c.ToString().Normalize(NormalizationForm.FormD)
                        If decomposed.Length = 2 AndAlso FullKana.IndexOf(decomposed(0)) >= 0 AndAlso
                           (decomposed(1) = ChrW(&H3099) OrElse decomposed(1) = ChrW(&H309A)) Then
                            sb.Append(HalfKana(FullKana.IndexOf(decomposed(0))))
                            sb.Append(If(decomposed(1) = ChrW(&H3099), "ﾞ"c, "ﾟ"c))
                        ElseIf c = "ヴ"c Then
                            sb.Append("ｳﾞ")
                        Else
                            sb.Append(c)
                        End If
                    End If
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>Half-width letters, digits, signs and katakana to full-width.</summary>
        Public Shared Function ToFullWidth(ByVal s As String) As String
            Dim sb As New StringBuilder(s.Length)
            For Each c As Char In s
                If AscW(c) >= &H21 AndAlso AscW(c) <= &H7E Then
                    sb.Append(ChrW(AscW(c) + &HFEE0))
                ElseIf c = " "c Then
                    sb.Append(ChrW(&H3000))
                Else
                    Dim i As Integer = HalfKana.IndexOf(c)
                    If i >= 0 Then sb.Append(FullKana(i)) Else sb.Append(c)
                End If
            Next
            Return sb.ToString().Normalize(NormalizationForm.FormC)
        End Function

        ''' <summary>Whether the character is kana (or the long sound mark) that a reading is made of.</summary>
        Public Shared Function IsKana(ByVal c As Char) As Boolean
            Return (c >= ChrW(&H3041) AndAlso c <= ChrW(&H30FF)) OrElse (c >= ChrW(&HFF66) AndAlso c <= ChrW(&HFF9F))
        End Function
    End Class

End Namespace
