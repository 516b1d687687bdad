' Stand-in for GrapeCity InputMan: GrapeCity.Win.Common (bevel and text effect of the calendar styles).
Namespace Global.GrapeCity.Win.Common

    ''' <summary>Text effect of a style (kept, drawn plainly).</summary>
    Public Enum TextEffect
        None = 0
    End Enum

    ''' <summary>Bevel of a style: colour and widths (kept, drawn as a plain border).</summary>
    Public Class Bevel
        Public Property Color As Color
        Public Property Width As Integer
        Public Property HighlightLight As Integer
        Public Property ShadowDark As Integer

        Public Sub New(ByVal color As Color, ByVal width As Integer, ByVal highlightLight As Integer, ByVal shadowDark As Integer)
            Me.Color = color
            Me.Width = width
            Me.HighlightLight = highlightLight
            Me.ShadowDark = shadowDark
        End Sub
    End Class

End Namespace
