' Stand-in for GrapeCity InputMan: enumerations of GrapeCity.Win.Editors as the designers set them.
Namespace Global.GrapeCity.Win.Editors

    ''' <summary>Insert or overwrite typing.</summary>
    Public Enum EditMode
        Insert = 0
        Overwrite = 1
        InsertMode = 2
        InsertModeActive = 3
    End Enum

    ''' <summary>What Tab moves: the next control, or the next field first.</summary>
    Public Enum TabAction
        Control = 0
        Field = 1
    End Enum

    ''' <summary>Whether spaces may be typed.</summary>
    Public Enum AllowSpace
        Both = 0
        None = 1
    End Enum

    ''' <summary>What is selected when the control gets the focus (GcMask).</summary>
    Public Enum HighlightText
        None = 0
        All = 1
    End Enum

    ''' <summary>Which signs a GcNumber takes.</summary>
    Public Enum ValueSignControl
        Both = 0
        Positive = 1
    End Enum

    ''' <summary>Line wrapping of a multi-line GcTextBox.</summary>
    Public Enum WrapMode
        NoWrap = 0
        Character = 1
    End Enum

    ''' <summary>Unit of MaxLength.</summary>
    Public Enum LengthUnit
        [Char] = 0
    End Enum

    ''' <summary>Which parts of a calendar day title take the weekday colour.</summary>
    Public Enum ReflectTitle
        None = 0
        [Default] = 0
        Off = 0
        Both = 1
        [True] = 1
        Auto = 1
        ForeColor = 2
        Fore = 2
        Back = 3
        Header = 4
        Legend = 5
        Inherit = 6
    End Enum

    ''' <summary>Weeks of a month a weekday style applies to.</summary>
    <Flags>
    Public Enum WeekFlags
        None = 0
        FirstWeek = 1
        SecondWeek = 2
        ThirdWeek = 4
        FourthWeek = 8
        FifthWeek = 16
        LastWeek = 32
        All = 63
    End Enum

    ''' <summary>Text effect of a style (kept, drawn plainly).</summary>
    Public Enum TextEffect
        [Default] = 0
        None = 0
        Flat = 1
        Normal = 2
    End Enum

    ''' <summary>Reading output of GcIme: the reading is added to the kana control.</summary>
    Public Enum ReadingStringOutputMode
        Append = 0
    End Enum

End Namespace
