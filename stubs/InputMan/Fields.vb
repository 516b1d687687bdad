' Stand-in for GrapeCity InputMan: GrapeCity.Win.Editors.Fields, the date, mask and number fields the designers build.
Imports System.Globalization

Namespace Global.GrapeCity.Win.Editors.Fields

    ''' <summary>The fields of an editor, in display order.</summary>
    Public Class FieldCollection(Of T As Class)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Private ReadOnly _changed As Action

        Friend Sub New(ByVal changed As Action)
            _changed = changed
        End Sub

        Public Sub AddRange(ByVal fields As T())
            If fields Is Nothing Then Return
            For Each f As T In fields
                If f IsNot Nothing Then MyBase.Add(f)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            If item Is Nothing Then Return
            MyBase.InsertItem(index, item)
            If _changed IsNot Nothing Then _changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            If _changed IsNot Nothing Then _changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If _changed IsNot Nothing Then _changed()
        End Sub
    End Class

    '---------------------------------------------------------------- date fields

    ''' <summary>One part of a GcDate's text.</summary>
    Public MustInherit Class DateField
        ''' <summary>Fixed text of a literal field (ignored by the input fields).</summary>
        Public Property Text As String = ""

        ''' <summary>The part of the date this field shows.</summary>
        Friend MustOverride Function FormatDate(ByVal d As Date) As String

        ''' <summary>Japanese culture with the Japanese (era) calendar.</summary>
        Friend Shared ReadOnly Property JapaneseCulture As CultureInfo
            Get
                If _jpCulture Is Nothing Then
                    Dim c As New CultureInfo("ja-JP", False)
                    c.DateTimeFormat.Calendar = New JapaneseCalendar()
                    _jpCulture = c
                End If
                Return _jpCulture
            End Get
        End Property
        Private Shared _jpCulture As CultureInfo
    End Class

    ''' <summary>A field the user types into.</summary>
    Public MustInherit Class DateInputField
        Inherits DateField

        Public Property PromptChar As Char = "_"c
    End Class

    ''' <summary>Fixed text between fields ("年", "/", ":").</summary>
    Public Class DateLiteralField
        Inherits DateField

        Friend Overrides Function FormatDate(ByVal d As Date) As String
            Return Text
        End Function
    End Class

    ''' <summary>Japanese era name (平成, 令和, ...).</summary>
    Public Class DateEraField
        Inherits DateInputField

        Friend Overrides Function FormatDate(ByVal d As Date) As String
            Try
                Return d.ToString("gg", JapaneseCulture)
            Catch ex As ArgumentOutOfRangeException
                Return ""
            End Try
        End Function
    End Class

    ''' <summary>Year within the Japanese era.</summary>
    Public Class DateEraYearField
        Inherits DateInputField

        Friend Overrides Function FormatDate(ByVal d As Date) As String
            Try
                Return JapaneseCulture.DateTimeFormat.Calendar.GetYear(d).ToString()
            Catch ex As ArgumentOutOfRangeException
                Return d.Year.ToString()
            End Try
        End Function
    End Class

    ''' <summary>Western year, four digits.</summary>
    Public Class DateYearField
        Inherits DateInputField

        Friend Overrides Function FormatDate(ByVal d As Date) As String
            Return d.Year.ToString("0000")
        End Function
    End Class

    ''' <summary>Month, no leading zero.</summary>
    Public Class DateMonthField
        Inherits DateInputField

        Friend Overrides Function FormatDate(ByVal d As Date) As String
            Return d.Month.ToString()
        End Function
    End Class

    ''' <summary>Day of the month, no leading zero.</summary>
    Public Class DateDayField
        Inherits DateInputField

        Friend Overrides Function FormatDate(ByVal d As Date) As String
            Return d.Day.ToString()
        End Function
    End Class

    ''' <summary>Hour, 24-hour clock, two digits.</summary>
    Public Class DateHourField
        Inherits DateInputField

        Friend Overrides Function FormatDate(ByVal d As Date) As String
            Return d.Hour.ToString("00")
        End Function
    End Class

    ''' <summary>Minute, two digits.</summary>
    Public Class DateMinuteField
        Inherits DateInputField

        Friend Overrides Function FormatDate(ByVal d As Date) As String
            Return d.Minute.ToString("00")
        End Function
    End Class

    '---------------------------------------------------------------- mask fields

    ''' <summary>One part of a GcMask's text.</summary>
    Public MustInherit Class MaskField
    End Class

    ''' <summary>Fixed text between mask fields ("-").</summary>
    Public Class MaskLiteralField
        Inherits MaskField

        Public Property Text As String = ""
    End Class

    ''' <summary>A typed part of a mask: Pattern "\D" takes digits; MinLength..MaxLength characters.</summary>
    Public Class MaskPatternField
        Inherits MaskField

        Public Property Pattern As String = ""
        Public Property MinLength As Integer
        Public Property MaxLength As Integer = 1
        Public Property PromptChar As Char = "_"c

        ''' <summary>Whether the character fits the pattern.</summary>
        Friend Function Accepts(ByVal c As Char) As Boolean
            If Pattern.Contains("\D") Then Return c >= "0"c AndAlso c <= "9"c
            Return Not Char.IsControl(c)
        End Function
    End Class

    '---------------------------------------------------------------- number fields

    ''' <summary>The integer and decimal parts of a GcNumber.</summary>
    Public Class NumberFields
        Private ReadOnly _changed As Action

        Friend Sub New(ByVal changed As Action)
            _changed = changed
            IntegerPart = New NumberIntegerPartField(changed)
            DecimalPart = New NumberDecimalPartField(changed)
        End Sub

        Public ReadOnly Property IntegerPart As NumberIntegerPartField
        Public ReadOnly Property DecimalPart As NumberDecimalPartField
    End Class

    ''' <summary>Digits of the integer part and their grouping.</summary>
    Public Class NumberIntegerPartField
        Private ReadOnly _changed As Action
        Private _maxDigits As Integer = 9
        Private _minDigits As Integer = 1
        Private _groupSizes As Integer() = New Integer() {3}

        Friend Sub New(ByVal changed As Action)
            _changed = changed
        End Sub

        Public Property MaxDigits As Integer
            Get
                Return _maxDigits
            End Get
            Set(ByVal value As Integer)
                _maxDigits = value
                _changed()
            End Set
        End Property

        Public Property MinDigits As Integer
            Get
                Return _minDigits
            End Get
            Set(ByVal value As Integer)
                _minDigits = value
                _changed()
            End Set
        End Property

        ''' <summary>Sizes of the digit groups; {0} shows no group separator.</summary>
        Public Property GroupSizes As Integer()
            Get
                Return _groupSizes
            End Get
            Set(ByVal value As Integer())
                _groupSizes = If(value, New Integer() {0})
                _changed()
            End Set
        End Property
    End Class

    ''' <summary>Digits of the decimal part.</summary>
    Public Class NumberDecimalPartField
        Private ReadOnly _changed As Action
        Private _maxDigits As Integer = 2

        Friend Sub New(ByVal changed As Action)
            _changed = changed
        End Sub

        Public Property MaxDigits As Integer
            Get
                Return _maxDigits
            End Get
            Set(ByVal value As Integer)
                _maxDigits = value
                _changed()
            End Set
        End Property
    End Class

End Namespace
