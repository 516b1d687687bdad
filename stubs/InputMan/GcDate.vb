' Stand-in for GrapeCity InputMan: GcDate, a date/time editor over a plain Windows Forms TextBox; Value is shown through its fields.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports GrapeCity.Win.Editors.Fields

Namespace Global.GrapeCity.Win.Editors

    ''' <summary>
    ''' Date editor. Value (Nothing when empty) is shown through Fields (era fields use the
    ''' Japanese calendar); while it has no value and no focus it shows AlternateText.DisplayNull.
    ''' Typed text becomes the value as soon as it reads as a whole date, and again on Leave,
    ''' Validating and the Enter key; text that does not read as a date is put back on Leave.
    ''' ValueChanged is raised whenever Value changes (not during the designer's initialisation).
    ''' </summary>
    Public Class GcDate
        Inherits FieldsEditorControl

        Private _value As Date?
        Private _fields As FieldCollection(Of DateField)
        Private _alternateText As AlternateText
        Private _dropDownCalendar As DropDownCalendar
        Private _updating As Boolean
        Private _dirty As Boolean
        Private _popup As ToolStripDropDown

        Public Event ValueChanged As EventHandler

        Public Sub New()
            MyBase.New()
            _fields = New FieldCollection(Of DateField)(AddressOf RefreshText)
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
            _fields = New FieldCollection(Of DateField)(AddressOf RefreshText)
        End Sub

        ''' <summary>The fields, in the order they are shown.</summary>
        Public ReadOnly Property Fields As FieldCollection(Of DateField)
            Get
                Return _fields
            End Get
        End Property

        ''' <summary>The field the caret starts in (kept; the text is typed as a whole).</summary>
        Public Property DefaultActiveField As DateField

        ''' <summary>Text shown in place of an empty value.</summary>
        Public ReadOnly Property AlternateText As AlternateText
            Get
                If _alternateText Is Nothing Then _alternateText = New AlternateText()
                Return _alternateText
            End Get
        End Property

        ''' <summary>Settings of the drop-down calendar.</summary>
        Public ReadOnly Property DropDownCalendar As DropDownCalendar
            Get
                If _dropDownCalendar Is Nothing Then _dropDownCalendar = New DropDownCalendar()
                Return _dropDownCalendar
            End Get
        End Property

        ''' <summary>The date, or Nothing when empty.</summary>
        Public Property Value As Date?
            Get
                Return _value
            End Get
            Set(ByVal v As Date?)
                SetValue(v, True)
            End Set
        End Property

        ''' <summary>The value as a number yyyyMMddHHmmss; 0 when empty. Setting 0 empties it.</summary>
        Public Property Number As Decimal
            Get
                If Not _value.HasValue Then Return 0D
                Return Decimal.Parse(_value.Value.ToString("yyyyMMddHHmmss", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
            End Get
            Set(ByVal n As Decimal)
                If n <= 0D Then
                    Value = Nothing
                    Return
                End If
                Dim s As String = Decimal.Truncate(n).ToString(CultureInfo.InvariantCulture).PadLeft(14, "0"c)
                Dim d As Date
                If Date.TryParseExact(s, "yyyyMMddHHmmss", CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Value = d
            End Set
        End Property

        ''' <summary>Empties the value.</summary>
        Public Overloads Sub Clear()
            Value = Nothing
        End Sub

        ''' <summary>The shown text of the value; "" when empty. Setting it reads it as a date.</summary>
        Public Overrides Property Text As String
            Get
                If _updating OrElse _dirty OrElse Focused Then Return MyBase.Text
                If Not _value.HasValue Then Return ""
                Return MyBase.Text
            End Get
            Set(ByVal s As String)
                If _updating OrElse _fields Is Nothing Then
                    MyBase.Text = s
                    Return
                End If
                Dim d As Date?
                If TryParseInput(s, d) Then
                    _dirty = False
                    SetValue(d, True)
                Else
                    MyBase.Text = s
                End If
            End Set
        End Property

        Private Sub SetValue(ByVal v As Date?, ByVal refresh As Boolean)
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

        ''' <summary>Shows the value (or the null text) in the box.</summary>
        Private Sub RefreshText()
            If _fields Is Nothing Then Return
            Dim s As String
            If _value.HasValue Then
                s = FormatValue(_value.Value)
            ElseIf Focused Then
                s = ""
            Else
                s = AlternateText.DisplayNull.Text
            End If
            _updating = True
            Try
                MyBase.Text = s
            Finally
                _updating = False
            End Try
            _dirty = False
        End Sub

        ''' <summary>The date as the fields show it.</summary>
        Friend Function FormatValue(ByVal d As Date) As String
            If _fields.Count = 0 Then Return d.ToString("yyyy/MM/dd", CultureInfo.InvariantCulture)
            Dim sb As New StringBuilder()
            For Each f As DateField In _fields
                sb.Append(f.FormatDate(d))
            Next
            Return sb.ToString()
        End Function

        Private Function HasField(Of T As DateField)() As Boolean
            For Each f As DateField In _fields
                If TypeOf f Is T Then Return True
            Next
            Return False
        End Function

        Private Shared ReadOnly EraNames As String()() = {
            New String() {"明治", "明", "M"}, New String() {"大正", "大", "T"}, New String() {"昭和", "昭", "S"},
            New String() {"平成", "平", "H"}, New String() {"令和", "令", "R"}}

        ''' <summary>Full-width digits and signs to half-width.</summary>
        Private Shared Function Narrow(ByVal s As String) As String
            Dim sb As New StringBuilder(s.Length)
            For Each c As Char In s
                If c >= ChrW(&HFF01) AndAlso c <= ChrW(&HFF5E) Then
                    sb.Append(ChrW(AscW(c) - &HFEE0))
                ElseIf c = ChrW(&H3000) Then
                    sb.Append(" "c)
                Else
                    sb.Append(c)
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' Reads typed text as a value: "平成22年6月7日", "H22.6.7", "22/6/7" (year of the shown
        ''' era), "2010/6/7", "20100607", "9:30", "0930". Empty text is Nothing. False if it is
        ''' not a whole, valid date for these fields.
        ''' </summary>
        Friend Function TryParseInput(ByVal text As String, ByRef result As Date?) As Boolean
            result = Nothing
            Dim s As String = Narrow(If(text, "")).Trim()
            If s = "" OrElse s = AlternateText.DisplayNull.Text Then Return True

            Dim hasEra As Boolean = HasField(Of DateEraField)() OrElse HasField(Of DateEraYearField)()
            Dim hasYear As Boolean = hasEra OrElse HasField(Of DateYearField)()
            Dim hasMonth As Boolean = HasField(Of DateMonthField)()
            Dim hasDay As Boolean = HasField(Of DateDayField)()
            Dim hasHour As Boolean = HasField(Of DateHourField)()
            Dim hasMinute As Boolean = HasField(Of DateMinuteField)()
            If _fields.Count = 0 Then
                hasYear = True : hasMonth = True : hasDay = True
            End If

            ' Era named in the text
            Dim era As Integer = 0
            For i As Integer = EraNames.Length - 1 To 0 Step -1
                For Each name As String In EraNames(i)
                    If s.StartsWith(name, StringComparison.OrdinalIgnoreCase) Then
                        era = i + 1
                        s = s.Substring(name.Length)
                        Exit For
                    End If
                Next
                If era <> 0 Then Exit For
            Next
            If s.StartsWith("元") Then s = "1" & s.Substring(1)

            Dim nums As New List(Of String)()
            For Each m As Match In Regex.Matches(s, "\d+")
                nums.Add(m.Value)
            Next
            If nums.Count = 0 Then Return False
            ' Anything but digits, separators and the literal texts means it is no date.
            Dim rest As String = Regex.Replace(s, "\d+", "")
            For Each f As DateField In _fields
                If TypeOf f Is DateLiteralField AndAlso f.Text <> "" Then rest = rest.Replace(f.Text, "")
            Next
            rest = Regex.Replace(rest, "[\s/\.\-:年月日時分]", "")
            If rest <> "" Then Return False

            Dim baseDate As Date = If(_value.HasValue, _value.Value, Date.Today)

            ' Time only
            If Not hasYear AndAlso Not hasMonth AndAlso Not hasDay Then
                Dim h, mi As Integer
                If nums.Count = 1 AndAlso nums(0).Length >= 3 AndAlso nums(0).Length <= 4 Then
                    h = CInt(nums(0).Substring(0, nums(0).Length - 2))
                    mi = CInt(nums(0).Substring(nums(0).Length - 2))
                ElseIf nums.Count >= 2 Then
                    h = CInt(nums(0)) : mi = CInt(nums(1))
                ElseIf nums.Count = 1 AndAlso Not hasMinute Then
                    h = CInt(nums(0))
                Else
                    Return False
                End If
                If h > 23 OrElse mi > 59 Then Return False
                Dim datePart As Date = If(_value.HasValue, _value.Value.Date, Date.MinValue)
                result = datePart.AddHours(h).AddMinutes(mi)
                Return True
            End If

            ' Digits typed without separators
            If nums.Count = 1 Then
                Dim n As String = nums(0)
                nums.Clear()
                Select Case n.Length
                    Case 8
                        nums.AddRange({n.Substring(0, 4), n.Substring(4, 2), n.Substring(6, 2)})
                    Case 6
                        If hasDay AndAlso (era <> 0 OrElse hasEra) Then
                            nums.AddRange({n.Substring(0, 2), n.Substring(2, 2), n.Substring(4, 2)})
                        Else
                            nums.AddRange({n.Substring(0, 4), n.Substring(4, 2)})
                        End If
                    Case 4
                        If hasDay AndAlso Not hasYear Then
                            nums.AddRange({n.Substring(0, 2), n.Substring(2, 2)})
                        ElseIf Not hasDay AndAlso (era <> 0 OrElse hasEra) Then
                            nums.AddRange({n.Substring(0, 2), n.Substring(2, 2)})
                        Else
                            Return False
                        End If
                    Case Else
                        Return False
                End Select
            End If

            Dim needed As Integer = If(hasYear, 1, 0) + If(hasMonth, 1, 0) + If(hasDay, 1, 0)
            If nums.Count < needed Then Return False
            Dim k As Integer = 0
            Dim y As Integer = baseDate.Year, mo As Integer = 1, d As Integer = 1
            Dim yearText As String = Nothing
            If hasYear Then yearText = nums(k) : k += 1
            If hasMonth Then mo = CInt(nums(k)) : k += 1 Else mo = If(hasDay, baseDate.Month, 1)
            If hasDay Then d = CInt(nums(k)) : k += 1
            Dim hh As Integer = 0, mm As Integer = 0
            If hasHour AndAlso k < nums.Count Then hh = CInt(nums(k)) : k += 1
            If hasMinute AndAlso k < nums.Count Then mm = CInt(nums(k)) : k += 1
            If mo < 1 OrElse mo > 12 OrElse d < 1 OrElse d > 31 OrElse hh > 23 OrElse mm > 59 Then Return False

            Try
                Dim cal As Global.System.Globalization.Calendar = DateField.JapaneseCulture.DateTimeFormat.Calendar
                If yearText IsNot Nothing Then
                    Dim yv As Integer = CInt(yearText)
                    If era <> 0 Then
                        result = cal.ToDateTime(yv, mo, d, hh, mm, 0, 0, era)
                        Return True
                    ElseIf yearText.Length >= 3 Then
                        y = yv
                    ElseIf hasEra Then
                        ' Era year typed alone: the era of the shown (or today's) date.
                        Dim curEra As Integer = cal.GetEra(baseDate)
                        result = cal.ToDateTime(yv, mo, d, hh, mm, 0, 0, curEra)
                        Return True
                    Else
                        y = 2000 + yv
                    End If
                End If
                If d > Date.DaysInMonth(y, mo) Then Return False
                result = New Date(y, mo, d, hh, mm, 0)
                Return True
            Catch ex As ArgumentException
                result = Nothing
                Return False
            End Try
        End Function

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _updating AndAlso _fields IsNot Nothing Then
                _dirty = True
                ' A whole date typed becomes the value at once, without touching the text.
                Dim d As Date?
                If Focused AndAlso TryParseInput(MyBase.Text, d) Then SetValue(d, False)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>Takes the typed text; text that is no date gives way to the value's text.</summary>
        Protected Friend Overrides Sub CommitInput()
            If Not _dirty Then Return
            Dim d As Date?
            If TryParseInput(MyBase.Text, d) Then
                SetValue(d, True)
            Else
                RefreshText()
            End If
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If Not _value.HasValue AndAlso Not _dirty Then
                _updating = True
                MyBase.Text = ""
                _updating = False
            End If
            MyBase.OnEnter(e)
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
            If Not _value.HasValue AndAlso Not _dirty Then RefreshText()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            ' Enter takes the typed date before the KeyDown handlers read Text (a grid ends its edit there).
            If e.KeyCode = Keys.Enter AndAlso Not Me.ReadOnly Then CommitInput()
            MyBase.OnKeyDown(e)
            If e.Handled OrElse Me.ReadOnly Then Return
            Select Case e.KeyCode
                Case Keys.Up, Keys.Down
                    If Not e.Alt Then
                        OnSpin(If(e.KeyCode = Keys.Up, 1, -1))
                        e.Handled = True
                    ElseIf DropDown IsNot Nothing Then
                        OnDropDownButtonClick()
                        e.Handled = True
                    End If
                Case Keys.F4
                    OnDropDownButtonClick()
                    e.Handled = True
            End Select
        End Sub

        ''' <summary>The field under the caret.</summary>
        Private Function FieldAtCaret() As DateField
            If Not _value.HasValue OrElse _fields.Count = 0 Then Return DefaultActiveField
            Dim pos As Integer = 0
            Dim caret As Integer = SelectionStart
            Dim last As DateField = Nothing
            For Each f As DateField In _fields
                Dim len As Integer = f.FormatDate(_value.Value).Length
                If TypeOf f Is DateInputField Then
                    last = f
                    If caret <= pos + len Then Return f
                End If
                pos += len
            Next
            Return If(last, DefaultActiveField)
        End Function

        ''' <summary>Counts the field under the caret up or down (day by default).</summary>
        Protected Friend Overrides Sub OnSpin(ByVal direction As Integer)
            CommitInput()
            If Not _value.HasValue Then
                Value = If(HasField(Of DateHourField)() AndAlso Not HasField(Of DateDayField)(), Date.MinValue.Date.AddHours(Now.Hour).AddMinutes(Now.Minute), Date.Today)
                Return
            End If
            Dim caret As Integer = SelectionStart
            Dim f As DateField = FieldAtCaret()
            Dim d As Date = _value.Value
            Try
                If TypeOf f Is DateEraField OrElse TypeOf f Is DateEraYearField OrElse TypeOf f Is DateYearField Then
                    d = d.AddYears(direction)
                ElseIf TypeOf f Is DateMonthField Then
                    d = d.AddMonths(direction)
                ElseIf TypeOf f Is DateHourField Then
                    d = d.AddHours(direction)
                ElseIf TypeOf f Is DateMinuteField Then
                    d = d.AddMinutes(direction)
                ElseIf f Is Nothing AndAlso Not HasField(Of DateDayField)() AndAlso HasField(Of DateMonthField)() Then
                    d = d.AddMonths(direction)
                Else
                    d = d.AddDays(direction)
                End If
            Catch ex As ArgumentOutOfRangeException
                Return
            End Try
            Value = d
            If Focused Then SelectionStart = Math.Min(caret, TextLength)
        End Sub

        ''' <summary>Drops down a month calendar; the date picked becomes the value.</summary>
        Protected Friend Overrides Sub OnDropDownButtonClick()
            CommitInput()
            If _popup IsNot Nothing AndAlso _popup.Visible Then
                _popup.Close()
                Return
            End If
            ' In this stub the popup is a fixed-size GcCalendar that takes only the editor's font
            ' and ShowTodayMark, and the control, header, item, title and weekday styles of
            ' DropDownCalendar are not applied, unlike InputMan, whose drop-down calendar is drawn
            ' with them.
            Dim cal As New GrapeCity.Win.Calendar.GcCalendar()
            cal.Size = New Size(210, 180)
            cal.Font = Font
            cal.ShowTodayMark = DropDownCalendar.ShowTodayMark
            cal.DisplayMonth = If(_value.HasValue AndAlso _value.Value.Year > 1900, _value.Value, Date.Today)
            If _value.HasValue Then cal.Selections.Add(_value.Value.Date)
            Dim host As New ToolStripControlHost(cal)
            host.Margin = Padding.Empty
            host.Padding = Padding.Empty
            host.AutoSize = False
            host.Size = cal.Size
            _popup = New ToolStripDropDown()
            _popup.Padding = Padding.Empty
            _popup.Items.Add(host)
            AddHandler cal.ClickDate, Sub(sender As Object, ev As GrapeCity.Win.Calendar.ClickDateEventArgs)
                                          Dim picked As Date = ev.Date
                                          If _value.HasValue Then picked = picked.Add(_value.Value.TimeOfDay)
                                          _popup.Close()
                                          Value = picked
                                          Focus()
                                      End Sub
            _popup.Show(Me, New Point(0, Height))
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _popup IsNot Nothing Then
                _popup.Dispose()
                _popup = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
