' Stand-in for GrapeCity InputMan: GrapeCity.Win.Calendar, a one-month calendar painted as a plain Windows Forms control, with its styles and holidays.
Imports System.Globalization

Namespace Global.GrapeCity.Win.Calendar

    Public Enum AlignHorizontal
        Left = 0
        Near = 0
        Center = 1
    End Enum

    Public Enum AlignVertical
        Middle = 0
        Center = 0
    End Enum

    ''' <summary>How clicks select days: Multiple and the Multi* kinds toggle each clicked day.</summary>
    Public Enum SelectionMode
        Multiple = 1
        MultiRange = 2
        MultiExtended = 3
    End Enum

    ''' <summary>Month navigators shown (none here).</summary>
    Public Enum CalendarNavigators
        None = 0
    End Enum

    Public Enum ReflectTitle
        None = 0
        Year = 1
        Holiday = 2
        Custom = 3
    End Enum

    <Flags>
    Public Enum WeekFlags
        None = 0
        All = 63
    End Enum

    Public Enum HolidayOverride
        None = 0
    End Enum

    ''' <summary>A date as the calendar takes it; converts to and from Date.</summary>
    Public Structure DateTimeEx
        Private ReadOnly _value As Date

        Public Sub New(ByVal value As Date)
            _value = value
        End Sub

        Public Shared Widening Operator CType(ByVal d As Date) As DateTimeEx
            Return New DateTimeEx(d)
        End Operator

        Public Shared Widening Operator CType(ByVal d As DateTimeEx) As Date
            Return d._value
        End Operator

        Public Overrides Function ToString() As String
            Return _value.ToString()
        End Function
    End Structure

    ''' <summary>Colours, border, font and alignment of a part of the calendar.</summary>
    Public Class Style
        Public Property BackColor As Color
        Public Property Bevel As GrapeCity.Win.Common.Bevel
        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property Font As Font
        Public Property TextEffect As GrapeCity.Win.Common.TextEffect
        Public Property ForeColor As Color
        Public Property AlignHorizontal As AlignHorizontal
        Public Property AlignVertical As AlignVertical

        Public Sub New(ByVal backColor As Color, ByVal bevel As GrapeCity.Win.Common.Bevel, ByVal borderColor As Color,
                       ByVal borderStyle As BorderStyle, ByVal font As Font, ByVal textEffect As GrapeCity.Win.Common.TextEffect,
                       ByVal foreColor As Color, ByVal alignHorizontal As AlignHorizontal, ByVal alignVertical As AlignVertical)
            Me.BackColor = backColor
            Me.Bevel = bevel
            Me.BorderColor = borderColor
            Me.BorderStyle = borderStyle
            Me.Font = font
            Me.TextEffect = textEffect
            Me.ForeColor = foreColor
            Me.AlignHorizontal = alignHorizontal
            Me.AlignVertical = alignVertical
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
        Friend ReadOnly Days As DayOfWeekStyle()

        Public Sub New(ByVal ParamArray days As DayOfWeekStyle())
            Me.Days = If(days, New DayOfWeekStyle() {})
        End Sub
    End Class

    ''' <summary>Whether a weekday is a holiday of a style.</summary>
    Public Class DayOfWeekHolidayPolicy
        Public Property WeekFlags As WeekFlags
        Public Property HolidayOverride As HolidayOverride

        Public Sub New(ByVal weekFlags As WeekFlags, ByVal holidayOverride As HolidayOverride)
            Me.WeekFlags = weekFlags
            Me.HolidayOverride = holidayOverride
        End Sub
    End Class

    ''' <summary>The seven weekday policies of a holiday style, Sunday first.</summary>
    Public Class Weekdays
        Friend ReadOnly Policies As DayOfWeekHolidayPolicy()

        Public Sub New(ByVal ParamArray policies As DayOfWeekHolidayPolicy())
            Me.Policies = If(policies, New DayOfWeekHolidayPolicy() {})
        End Sub
    End Class

    ''' <summary>One day of the year (month and day) marked by a holiday style.</summary>
    Public Class Holiday
        Public ReadOnly Property Month As Integer
        Public ReadOnly Property Day As Integer

        Public Sub New(ByVal month As Integer, ByVal day As Integer)
            Me.Month = month
            Me.Day = day
        End Sub
    End Class

    ''' <summary>The days a holiday style marks.</summary>
    Public Class HolidayCollection
        Inherits System.Collections.ObjectModel.Collection(Of Holiday)

        Friend Owner As GcCalendar
        Public ReadOnly Property Weekdays As Weekdays

        Public Sub New(ByVal holidays As Holiday(), ByVal weekdays As Weekdays)
            If holidays IsNot Nothing Then
                For Each h As Holiday In holidays
                    Add(h)
                Next
            End If
            Me.Weekdays = weekdays
        End Sub

        ''' <summary>Whether the day is marked.</summary>
        Friend Function Contains(ByVal d As Date) As Boolean
            For Each h As Holiday In Me
                If h.Month = d.Month AndAlso h.Day = d.Day Then Return True
            Next
            Return False
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Holiday)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.RequestRedraw()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.RequestRedraw()
        End Sub
    End Class

    ''' <summary>A named kind of marked day and its colours.</summary>
    Public Class HolidayStyle
        Public Property Title As String
        Public ReadOnly Property Holidays As HolidayCollection
        Public Property SubStyle As SubStyle

        Public Sub New(ByVal title As String, ByVal holidays As HolidayCollection, ByVal subStyle As SubStyle)
            Me.Title = title
            Me.Holidays = If(holidays, New HolidayCollection(Nothing, Nothing))
            Me.SubStyle = subStyle
        End Sub
    End Class

    ''' <summary>The holiday styles of a calendar, by index or by name.</summary>
    Public Class HolidayStyleCollection
        Private ReadOnly _names As New List(Of String)()
        Private ReadOnly _styles As New List(Of HolidayStyle)()

        Public Sub New(ByVal names As String(), ByVal styles As HolidayStyle())
            If names Is Nothing OrElse styles Is Nothing Then Return
            For i As Integer = 0 To Math.Min(names.Length, styles.Length) - 1
                _names.Add(names(i))
                _styles.Add(styles(i))
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _styles.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As HolidayStyle
            Get
                Return _styles(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As HolidayStyle
            Get
                Dim i As Integer = _names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
                If i < 0 Then Throw New ArgumentException("No holiday style named " & name, NameOf(name))
                Return _styles(i)
            End Get
        End Property

        Friend Function NameAt(ByVal index As Integer) As String
            Return _names(index)
        End Function

        Friend Sub SetOwner(ByVal owner As GcCalendar)
            For Each s As HolidayStyle In _styles
                s.Holidays.Owner = owner
            Next
        End Sub
    End Class

    ''' <summary>The clicked day.</summary>
    Public Class ClickDateEventArgs
        Inherits EventArgs

        Public ReadOnly Property [Date] As Date

        Public Sub New(ByVal d As Date)
            Me.Date = d
        End Sub
    End Class

    ''' <summary>The selected days of a calendar.</summary>
    Public Class SelectionCollection
        Inherits System.Collections.ObjectModel.Collection(Of Date)

        Private ReadOnly _owner As GcCalendar

        Friend Sub New(ByVal owner As GcCalendar)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Date)
            item = item.Date
            If Contains(item) Then Return
            If _owner.MaxSelectionCount > 0 AndAlso Count >= _owner.MaxSelectionCount Then Return
            MyBase.InsertItem(index, item)
            _owner.RequestRedraw()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            _owner.RequestRedraw()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.RequestRedraw()
        End Sub
    End Class

    ''' <summary>
    ''' One-month calendar: shows the month of MinDate (or of today) with weekday titles,
    ''' the days of the active holiday styles in their colours and the selected days
    ''' highlighted. A click raises ClickDate (before the selection changes) and then turns
    ''' the clicked day's selection over. Days outside MinDate..MaxDate cannot be clicked.
    ''' </summary>
    Public Class GcCalendar
        Inherits Control
        Implements ISupportInitialize

        Private _minDate As Date = New Date(1900, 1, 1)
        Private _maxDate As Date = New Date(2100, 12, 31)
        Private _holidayStyles As HolidayStyleCollection
        Private _redraw As Boolean = True
        Private ReadOnly _selections As SelectionCollection

        Public Event ClickDate As EventHandler(Of ClickDateEventArgs)

        Public Sub New()
            _selections = New SelectionCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = SystemColors.Window
        End Sub

        Public Property ControlStyle As Style
        Public Property HeaderStyle As Style
        Public Property ItemStyle As Style
        Public Property TitleStyle As Style
        Public Property Weekdays As WeekdaysStyle
        Public Property FlatStyle As FlatStyle
        Public Property HeaderFormat As String = "yyyy年 M月"
        Public Property UseHeaderFormat As Boolean
        Public Property ShowTodayMark As Boolean = True
        ''' <summary>
        ''' This stub only stores ShowTrailing. Cells that fall outside the shown month are always
        ''' left blank, because DayAt gives Nothing for them. InputMan's GcCalendar instead shows
        ''' the trailing days of the previous and next months while this property is True.
        ''' </summary>
        Public Property ShowTrailing As Boolean = True
        Public Property ShowNavigator As CalendarNavigators
        Public Property SelectionMode As SelectionMode = SelectionMode.Multiple
        Public Property MaxSelectionCount As Integer = 31

        ''' <summary>Names of the holiday styles whose days are shown.</summary>
        Public Property ActiveHolidayStyles As String()
            Get
                Return _activeHolidayStyles
            End Get
            Set(ByVal value As String())
                _activeHolidayStyles = If(value, New String() {})
                RequestRedraw()
            End Set
        End Property
        Private _activeHolidayStyles As String() = New String() {}

        Public Property HolidayStyles As HolidayStyleCollection
            Get
                If _holidayStyles Is Nothing Then _holidayStyles = New HolidayStyleCollection(Nothing, Nothing)
                Return _holidayStyles
            End Get
            Set(ByVal value As HolidayStyleCollection)
                _holidayStyles = value
                If value IsNot Nothing Then value.SetOwner(Me)
                RequestRedraw()
            End Set
        End Property

        ''' <summary>The selected days.</summary>
        Public ReadOnly Property Selections As SelectionCollection
            Get
                Return _selections
            End Get
        End Property

        ''' <summary>First day that can be clicked; its month is shown.</summary>
        Public Property MinDate As Date
            Get
                Return _minDate
            End Get
            Set(ByVal value As Date)
                _minDate = value.Date
                RequestRedraw()
            End Set
        End Property

        ''' <summary>Last day that can be clicked.</summary>
        Public Property MaxDate As Date
            Get
                Return _maxDate
            End Get
            Set(ByVal value As Date)
                _maxDate = value.Date
                RequestRedraw()
            End Set
        End Property

        ''' <summary>False holds painting until it is set True again.</summary>
        Public Property Redraw As Boolean
            Get
                Return _redraw
            End Get
            Set(ByVal value As Boolean)
                _redraw = value
                If value Then Invalidate()
            End Set
        End Property

        Friend Sub RequestRedraw()
            If _redraw Then Invalidate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>The month shown.</summary>
        Private ReadOnly Property ShownMonth As Date
            Get
                If _displayMonth.HasValue Then Return _displayMonth.Value
                Dim d As Date = If(_minDate.Year > 1900, _minDate, Date.Today)
                Return New Date(d.Year, d.Month, 1)
            End Get
        End Property
        Private _displayMonth As Date?

        ''' <summary>Month shown by a drop-down calendar (of a GcDate), which may be turned with the header arrows.</summary>
        Friend Property DisplayMonth As Date
            Get
                Return ShownMonth
            End Get
            Set(ByVal value As Date)
                _displayMonth = New Date(value.Year, value.Month, 1)
                Invalidate()
            End Set
        End Property

        Private Function HeaderHeight() As Integer
            Return Math.Max(18, Height \ 8)
        End Function

        Private Function CellRect(ByVal index As Integer) As Rectangle
            Dim top As Integer = HeaderHeight() * 2
            Dim cw As Single = CSng(Width) / 7.0F
            Dim ch As Single = CSng(Height - top) / 6.0F
            Dim col As Integer = index Mod 7
            Dim row As Integer = index \ 7
            Return New Rectangle(CInt(col * cw), top + CInt(row * ch), CInt(cw), CInt(ch))
        End Function

        ''' <summary>The day at a cell index, or Nothing for a cell outside the month.</summary>
        Private Function DayAt(ByVal index As Integer) As Date?
            Dim first As Date = ShownMonth
            Dim d As Date = first.AddDays(index - CInt(first.DayOfWeek))
            If d.Month <> first.Month Then Return Nothing
            Return d
        End Function

        Private Function HolidayColor(ByVal d As Date) As Color
            If _holidayStyles Is Nothing Then Return Color.Empty
            For i As Integer = 0 To _holidayStyles.Count - 1
                If Array.IndexOf(_activeHolidayStyles, _holidayStyles.NameAt(i)) < 0 Then Continue For
                Dim hs As HolidayStyle = _holidayStyles(i)
                If hs.Holidays.Contains(d) AndAlso hs.SubStyle IsNot Nothing Then Return hs.SubStyle.BackColor
            Next
            Return Color.Empty
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If Not _redraw Then Return
            Dim g As Graphics = e.Graphics
            g.Clear(If(ControlStyle IsNot Nothing, ControlStyle.BackColor, BackColor))
            Dim hh As Integer = HeaderHeight()
            Dim first As Date = ShownMonth

            ' Header: the month
            Dim headerText As String
            Try
                Dim jp As New CultureInfo("ja-JP", False)
                jp.DateTimeFormat.Calendar = New JapaneseCalendar()
                headerText = first.ToString("gg", jp) & jp.DateTimeFormat.Calendar.GetYear(first).ToString() & "年 " & first.Month.ToString() & "月"
            Catch ex As Exception
                headerText = first.ToString("yyyy/MM")
            End Try
            Dim headRect As New Rectangle(0, 0, Width, hh)
            g.FillRectangle(New SolidBrush(If(HeaderStyle IsNot Nothing, HeaderStyle.BackColor, SystemColors.Control)), headRect)
            TextRenderer.DrawText(g, headerText, If(HeaderStyle IsNot Nothing AndAlso HeaderStyle.Font IsNot Nothing, HeaderStyle.Font, Font),
                                  headRect, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            If _displayMonth.HasValue Then
                TextRenderer.DrawText(g, "◀", Font, New Rectangle(0, 0, Width \ 5, hh), SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                TextRenderer.DrawText(g, "▶", Font, New Rectangle(Width - Width \ 5, 0, Width \ 5, hh), SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If

            ' Weekday titles
            Dim titles As String() = {"日", "月", "火", "水", "木", "金", "土"}
            Dim cw As Single = CSng(Width) / 7.0F
            For i As Integer = 0 To 6
                Dim r As New Rectangle(CInt(i * cw), hh, CInt(cw), hh)
                Dim title As String = titles(i)
                Dim fore As Color = SystemColors.WindowText
                If Weekdays IsNot Nothing AndAlso i < Weekdays.Days.Length AndAlso Weekdays.Days(i) IsNot Nothing Then
                    title = Weekdays.Days(i).Title
                    If Weekdays.Days(i).SubStyle IsNot Nothing Then fore = Weekdays.Days(i).SubStyle.ForeColor
                End If
                TextRenderer.DrawText(g, title, Font, r, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next

            ' Days
            Dim itemFont As Font = If(ItemStyle IsNot Nothing AndAlso ItemStyle.Font IsNot Nothing, ItemStyle.Font, Font)
            For index As Integer = 0 To 41
                Dim day As Date? = DayAt(index)
                If Not day.HasValue Then Continue For
                Dim d As Date = day.Value
                Dim r As Rectangle = CellRect(index)
                Dim back As Color = HolidayColor(d)
                If Not back.IsEmpty Then g.FillRectangle(New SolidBrush(back), Rectangle.Inflate(r, -1, -1))
                Dim fore As Color = If(Enabled, SystemColors.WindowText, SystemColors.GrayText)
                Dim wd As Integer = CInt(d.DayOfWeek)
                If Enabled AndAlso Weekdays IsNot Nothing AndAlso wd < Weekdays.Days.Length AndAlso Weekdays.Days(wd) IsNot Nothing AndAlso
                   Weekdays.Days(wd).SubStyle IsNot Nothing Then fore = Weekdays.Days(wd).SubStyle.ForeColor
                If d < _minDate OrElse d > _maxDate Then fore = SystemColors.GrayText
                If _selections.Contains(d) Then
                    Dim sel As Rectangle = Rectangle.Inflate(r, -2, -2)
                    g.DrawRectangle(New Pen(SystemColors.Highlight, 2), sel)
                End If
                If ShowTodayMark AndAlso d = Date.Today Then g.DrawEllipse(Pens.Red, Rectangle.Inflate(r, -3, -3))
                TextRenderer.DrawText(g, d.Day.ToString(), itemFont, r, fore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            ControlPaint.DrawBorder(g, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left OrElse Not Enabled Then Return
            If _displayMonth.HasValue AndAlso e.Y < HeaderHeight() Then
                If e.X < Width \ 5 Then DisplayMonth = _displayMonth.Value.AddMonths(-1)
                If e.X > Width - Width \ 5 Then DisplayMonth = _displayMonth.Value.AddMonths(1)
                Return
            End If
            For index As Integer = 0 To 41
                If CellRect(index).Contains(e.Location) Then
                    Dim day As Date? = DayAt(index)
                    If day.HasValue Then PerformClickDate(day.Value)
                    Return
                End If
            Next
        End Sub

        ''' <summary>Clicks a day: raises ClickDate, then selects it, or unselects it if it was selected.</summary>
        Public Sub PerformClickDate(ByVal d As Date)
            d = d.Date
            If d < _minDate OrElse d > _maxDate Then Return
            Dim wasSelected As Boolean = _selections.Contains(d)
            OnClickDate(New ClickDateEventArgs(d))
            If wasSelected Then
                _selections.Remove(d)
            ElseIf Not _selections.Contains(d) Then
                _selections.Add(d)
            End If
        End Sub

        Protected Overridable Sub OnClickDate(ByVal e As ClickDateEventArgs)
            RaiseEvent ClickDate(Me, e)
        End Sub

    End Class

End Namespace
