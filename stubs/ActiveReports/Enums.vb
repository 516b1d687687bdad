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
        DashDot
        DashDotDot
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
        Avg
        Count
        Min
        Max
    End Enum

    Public Enum SizeModes
        Clip = 0
        Stretch
        Zoom
    End Enum

    Public Enum PictureAlignment
        TopLeft = 0
        TopRight
        Center
        BottomLeft
        BottomRight
    End Enum

    Public Enum VerticalTextAlignment
        Top = 0
        Middle
        Bottom
    End Enum

    Public Enum TextAlignment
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

    Public Enum GroupKeepTogether
        None = 0
        FirstDetail
        All
    End Enum

    Public Enum RepeatStyle
        None = 0
        OnPage
        OnColumn
        All
        OnPageIncludeNoDetail
    End Enum

    Public Enum LayoutAction
        MoveLayout = 1
        NextRecord = 2
        PrintSection = 4
    End Enum

End Namespace
