' Stand-in for GrapeCity InputMan: the style objects GrapeCity.Win.Editors designers build (kept as plain values).
Namespace Global.GrapeCity.Win.Editors

    ''' <summary>Bevel of a style: colour and widths.</summary>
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

    ''' <summary>Colours, border, font and alignment of a part of the drop-down calendar.</summary>
    Public Class Style
        Public Property BackColor As Color
        Public Property Bevel As Bevel
        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property Font As Font
        Public Property TextEffect As TextEffect
        Public Property ForeColor As Color
        Public Property Alignment As ContentAlignment

        Public Sub New(ByVal backColor As Color, ByVal bevel As Bevel, ByVal borderColor As Color, ByVal borderStyle As BorderStyle,
                       ByVal font As Font, ByVal textEffect As TextEffect, ByVal foreColor As Color, ByVal alignment As ContentAlignment)
            Me.BackColor = backColor
            Me.Bevel = bevel
            Me.BorderColor = borderColor
            Me.BorderStyle = borderStyle
            Me.Font = font
            Me.TextEffect = textEffect
            Me.ForeColor = foreColor
            Me.Alignment = alignment
        End Sub
    End Class

    ''' <summary>Back and fore colour of a day kind.</summary>
    Public Class SubStyle
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Bold As Boolean
        Public Property Italic As Boolean

        Public Sub New(ByVal backColor As Color, ByVal foreColor As Color, ByVal bold As Boolean, ByVal italic As Boolean)
            Me.BackColor = backColor
            Me.ForeColor = foreColor
            Me.Bold = bold
            Me.Italic = italic
        End Sub
    End Class

    ''' <summary>Title and colours of one weekday.</summary>
    Public Class DayOfWeekStyle
        Public Property Title As String
        Public Property ReflectToTitle As ReflectTitle
        Public Property SubStyle As SubStyle
        Public Property Flags As WeekFlags

        Public Sub New(ByVal title As String, ByVal reflectToTitle As ReflectTitle, ByVal subStyle As SubStyle, ByVal flags As WeekFlags)
            Me.Title = title
            Me.ReflectToTitle = reflectToTitle
            Me.SubStyle = subStyle
            Me.Flags = flags
        End Sub
    End Class

    ''' <summary>The seven weekday styles, Sunday first.</summary>
    Public Class WeekdaysStyle
        Private ReadOnly _days As DayOfWeekStyle()

        Public Sub New(ByVal ParamArray days As DayOfWeekStyle())
            _days = If(days, New DayOfWeekStyle() {})
        End Sub

        Default Public ReadOnly Property Item(ByVal day As DayOfWeek) As DayOfWeekStyle
            Get
                If CInt(day) < _days.Length Then Return _days(CInt(day))
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>Settings of the calendar a GcDate drops down.</summary>
    Public Class DropDownCalendar
        ''' <summary>
        ''' Only stored in this stub: of these settings the GcDate drop-down reads just
        ''' ShowTodayMark, whereas InputMan's drop-down calendar is drawn with its styles, header
        ''' format and weekday styles.
        ''' </summary>
        Public Property BorderStyle As BorderStyle = BorderStyle.Fixed3D
        Public Property ControlStyle As Style
        Public Property FlatStyle As FlatStyle = FlatStyle.Flat
        Public Property HeaderFormat As String = "ggg e年 M月"
        Public Property HeaderStyle As Style
        Public Property ItemStyle As Style
        Public Property LegendStyle As Style
        Public Property ShowTodayMark As Boolean = True
        Public Property TitleStyle As Style
        Public Property UseHeaderFormat As Boolean
        Public Property Weekdays As WeekdaysStyle
        Public Property WeekNumberStyle As Style
    End Class

    ''' <summary>Drop-down settings of an editor: whether text may be dropped onto it.</summary>
    Public Class DropDown
        Public Property AllowDrop As Boolean = True
    End Class

    ''' <summary>Texts shown in place of a value.</summary>
    Public Class AlternateText
        Public ReadOnly Property DisplayNull As AlternateTextItem = New AlternateTextItem()
    End Class

    ''' <summary>One alternate text.</summary>
    Public Class AlternateTextItem
        Public Property Text As String = ""
    End Class

End Namespace
