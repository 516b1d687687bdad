' ActiveReports の代わり (stand-in): the enums the report parts name.
Namespace DataDynamics.ActiveReports

    Public Enum BorderLineStyle
        None = 0
        Solid
        [Single]
        Dash
        ShortDash
        Dot
        Dotted
        [Double]
        DoubleLine
        ThickSolid
        ExtraThickSolid
    End Enum

    Public Enum LineStyle
        Solid = 0
        Dash
        Dot
        Transparent
    End Enum

    Public Enum ShapeType
        Rectangle = 0
        Ellipse
        RoundRect
    End Enum

    Public Enum SummaryType
        None = 0
        GrandTotal
        PageTotal
        SubTotal
        PageCount
    End Enum

    Public Enum SummaryRunning
        None = 0
        Group
        All
    End Enum

    Public Enum SummaryFunc
        Sum = 0
        Count
    End Enum

    Public Enum SizeModes
        Clip = 0
        Stretch
        Zoom
    End Enum

    Public Enum VerticalTextAlignment
        Top = 0
        Middle
        Bottom
    End Enum

    ''' <summary>
    ''' Friend here, so code in other assemblies cannot name it; in ActiveReports this enum is
    ''' public.
    ''' </summary>
    Friend Enum TextAlignment
        Left = 0
        Center
        Right
        Justify
    End Enum

    Public Enum NewPage
        None = 0
        Before
        After
        BeforeAfter
    End Enum

End Namespace
