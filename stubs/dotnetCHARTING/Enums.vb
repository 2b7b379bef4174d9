' Stand-in for the dotnetCHARTING WinForms chart library (not served by any registry):
' the enumerations the code sets (values as the code names them).

Namespace dotnetCHARTING.WinForms

    Public Enum ChartType
        Combo
        ComboHorizontal
        Pie
        Gauges
        Radar
        Bar
        Line
        Dot
    End Enum

    Public Enum SeriesType
        Column
        Bar
        Line
        Spline
        Marker
        Scatter
        Bubble
        Cylinder
        StackedColumnFullAmount
        Area
    End Enum

    Public Enum Scale
        Normal
        Range
        Stacked
        Time
    End Enum

    Public Enum TickLabelMode
        Normal
        Angled
        Staggered
        Wrapped
        AutoRotate
        Automatic
    End Enum

    Public Enum Orientation
        Top
        Bottom
        Left
        Right
        TopLeft
        TopRight
        BottomLeft
        BottomRight
        TopCenter
    End Enum

    Public Enum LegendBoxPosition
        [Default]
        Top
        Bottom
        Left
        Right
        TopRight
        BottomRight
        Middle
        ChartArea
        InsideBottomRight
    End Enum

    Public Enum TitleBoxPosition
        None
        Full
        FullWithLegend
        FullWithLegendTop
        Left
        Center
        Right
        FullTopCentered
    End Enum

    Public Enum BoxCorner
        Square
        Cut
        Round
        Curved
    End Enum

    Public Enum ShadingEffectMode
        None
        One
        Two
        Three
        Four
        Five
        Six
        Seven
        Style7
        Style12
    End Enum

    Public Enum TimeInterval
        [Default]
        Milliseconds
        Seconds
        Minutes
        Hours
        Days
        Weeks
        Months
        Quarters
        Years
        Second
        Day
    End Enum

    Public Enum TimeScaleLabelMode
        Normal
        Smart
        Dynamic
        Hidden
        DateTimes
    End Enum

    Public Enum ScaleBreakStyle
        Line
        DoubleLine
        Gap
    End Enum

    Public Enum LabelAlignment
        Auto
        Top
        Bottom
        Center
        Left
        Right
        TopRight
        TopLeft
        BottomRight
        BottomLeft
    End Enum

    Public Enum ElementMarkerType
        None
        Auto
        Circle
        Square
        Diamond
        Triangle
        Star
        GoldSquare
    End Enum

    Public Enum Calculation
        Sum
        LinearTrend
        LinearTrendLine
    End Enum

    Public Enum ImageFormat
        Png
        Jpg
        Gif
        Bmp
        Pdf
    End Enum

    Public Enum GaugeType
        Circular
        Horizontal
        Vertical
        Bars
        Speedometer
    End Enum

    Public Enum GaugeBorderShape
        [Default]
        Circle
        Square
        None
    End Enum

    Public Enum TruncationMode
        NotTruncated
        Both
        SmartValueCriteria
    End Enum

End Namespace
