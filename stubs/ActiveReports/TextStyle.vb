' ActiveReports の代わり (stand-in): reads the controls' style text (font, size, alignment, colour).
Namespace DataDynamics.ActiveReports

    ''' <summary>コントロールの Style 文字列 ("font-family: ...; font-size: 9pt; text-align: center" など) を読んだもの</summary>
    Friend Class TextStyle
        Public FontFamily As String = "ＭＳ 明朝"
        Public FontSize As Single = 9
        Public Bold As Boolean
        Public Italic As Boolean
        Public Underline As Boolean
        Public HAlign As TextAlignment = TextAlignment.Left
        Public VAlign As VerticalTextAlignment = VerticalTextAlignment.Top
        Public ForeColor As Color = Color.Black
        Public BackColor As Color = Color.Empty
        Public Wrap As Boolean = True
        Public PadLeft As Single
        Public PadTop As Single
        Public PadRight As Single
        Public PadBottom As Single

        Public Shared Function Parse(ByVal style As String) As TextStyle
            Dim st As New TextStyle
            If String.IsNullOrEmpty(style) Then Return st
            For Each part As String In style.Split(";"c)
                Dim i As Integer = part.IndexOf(":"c)
                If i < 0 Then Continue For
                Dim key As String = part.Substring(0, i).Trim().ToLowerInvariant()
                Dim v As String = part.Substring(i + 1).Trim().Trim("'"c, """"c).Trim()
                Dim lv As String = v.ToLowerInvariant()
                ' inherit は下地 (Normal) の値のまま
                If lv = "inherit" OrElse lv = "" Then Continue For
                Select Case key
                    Case "font-family"
                        If lv <> "inherit" AndAlso v <> "" Then st.FontFamily = v
                    Case "font-size"
                        Dim n As Single
                        Dim num As String = lv.Replace("pt", "").Trim()
                        If Single.TryParse(num, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, n) AndAlso n > 0 Then st.FontSize = n
                    Case "font-weight"
                        st.Bold = (lv = "bold" OrElse lv = "bolder" OrElse lv = "700" OrElse lv = "800" OrElse lv = "900")
                    Case "font-style"
                        st.Italic = (lv = "italic" OrElse lv = "oblique")
                    Case "text-decoration"
                        st.Underline = lv.Contains("underline")
                    Case "text-align"
                        Select Case lv
                            Case "center" : st.HAlign = TextAlignment.Center
                            Case "right" : st.HAlign = TextAlignment.Right
                            Case "justify" : st.HAlign = TextAlignment.Justify
                            Case Else : st.HAlign = TextAlignment.Left
                        End Select
                    Case "vertical-align"
                        Select Case lv
                            Case "middle" : st.VAlign = VerticalTextAlignment.Middle
                            Case "bottom" : st.VAlign = VerticalTextAlignment.Bottom
                            Case Else : st.VAlign = VerticalTextAlignment.Top
                        End Select
                    Case "color"
                        st.ForeColor = ParseColor(lv, Color.Black)
                    Case "background-color"
                        st.BackColor = ParseColor(lv, Color.Empty)
                    Case "white-space"
                        st.Wrap = (lv <> "nowrap")
                End Select
            Next
            Return st
        End Function

        Private Shared Function ParseColor(ByVal v As String, ByVal def As Color) As Color
            Try
                If v.StartsWith("#") Then Return ColorTranslator.FromHtml(v)
                If v.StartsWith("rgb") Then
                    Dim n() As String = v.Substring(v.IndexOf("("c) + 1).TrimEnd(")"c).Split(","c)
                    Return Color.FromArgb(CInt(n(0)), CInt(n(1)), CInt(n(2)))
                End If
                Dim c As Color = Color.FromName(v)
                If c.IsKnownColor Then Return c
            Catch ex As Exception
            End Try
            Return def
        End Function

        ''' <summary>描画用のフォント (見つからない書体は既定の書体になる)</summary>
        Public Function CreateFont(ByVal scale As Single) As Font
            Dim fs As FontStyle = FontStyle.Regular
            If Bold Then fs = fs Or FontStyle.Bold
            If Italic Then fs = fs Or FontStyle.Italic
            If Underline Then fs = fs Or FontStyle.Underline
            Dim size As Single = Math.Max(1.0F, FontSize * scale)
            Try
                Return New Font(LocalFamily(FontFamily), size, fs, GraphicsUnit.Point)
            Catch ex As Exception
                Return New Font(Drawing.FontFamily.GenericSansSerif, size, fs, GraphicsUnit.Point)
            End Try
        End Function

        Private Shared _installed As HashSet(Of String)

        ''' <summary>
        ''' ここに無い Windows の書体は、ここにある日本語の書体に置き換える
        ''' (ＭＳ ゴシック など等幅 → Noto Sans Mono CJK JP、Ｐゴシック → Noto Sans CJK JP、明朝 → Noto Serif CJK JP)
        ''' </summary>
        Public Shared Function LocalFamily(ByVal name As String) As String
            If _installed Is Nothing Then
                Dim names As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Try
                    For Each f As Drawing.FontFamily In Drawing.FontFamily.Families
                        names.Add(f.Name)
                    Next
                Catch ex As Exception
                End Try
                _installed = names
            End If
            If _installed.Contains(name) Then Return name
            Dim n As String = name.Replace(" ", "").Replace("　", "").ToUpperInvariant()
            Dim proportional As Boolean = n.Contains("Ｐ") OrElse n.Contains("UI") OrElse n.Contains("MSP")
            Dim want As String
            If n.Contains("明朝") OrElse n.Contains("MINCHO") OrElse n.Contains("TIMES") OrElse n.Contains("SERIF") Then
                want = "Noto Serif CJK JP"
            ElseIf (n.Contains("ゴシック") OrElse n.Contains("GOTHIC")) AndAlso Not proportional Then
                want = "Noto Sans Mono CJK JP"
            Else
                want = "Noto Sans CJK JP"
            End If
            Return If(_installed.Contains(want), want, name)
        End Function

        Public Function Clone() As TextStyle
            Return DirectCast(MemberwiseClone(), TextStyle)
        End Function
    End Class

End Namespace
