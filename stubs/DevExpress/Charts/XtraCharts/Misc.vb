' Stand-in for DevExpress XtraCharts (not served by any registry): legend, titles, palettes,
' option objects and enumerations. Purely visual: plain properties that keep their value;
' collections keep what the code adds.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public Class CustomLegendItem
        Public Sub New()
        End Sub
        Public Sub New(text As String, name As String)
            Me.Text = text
            Me.Name = name
        End Sub
        Public Property Text As String
        Public Property MarkerColor As Color
        Public Property Name As String
        Public Property Visible As Boolean = True
    End Class

    Public Class LegendTitle
        Public Property Text As String
        Public Property Visible As Boolean
        Public Property Font As Font = Windows.Forms.Control.DefaultFont
    End Class

    Public Class Legend
        Public Property Name As String
        Public Property Visibility As DefaultBoolean
        Public Property Visible As Boolean = True
        Public Property MaxHorizontalPercentage As Double = 100
        Public Property Direction As LegendDirection
        Public Property AlignmentVertical As LegendAlignmentVertical
        Public Property AlignmentHorizontal As LegendAlignmentHorizontal
        Public Property UseCheckBoxes As Boolean
        Public Property CustomItems As New Collection(Of CustomLegendItem)
        Public Property Title As New LegendTitle
        Public Property Font As Font = Windows.Forms.Control.DefaultFont
        Public Property TextColor As Color
        Public Property BackColor As Color
        Public Property Border As New RectangularBorder
    End Class

    Public Class ChartTitle
        Public Property Text As String
        Public Property WordWrap As Boolean
        Public Property Font As Font = Windows.Forms.Control.DefaultFont
        Public Property EnableAntialiasing As DefaultBoolean
        Public Property Dock As ChartTitleDockStyle
        Public Property Alignment As StringAlignment
        Public Property MaxLineCount As Integer
        Public Property TextColor As Color
        Public Property Visibility As DefaultBoolean
    End Class

    Public Class ChartTitleCollection
        Inherits Collection(Of ChartTitle)

        Public Sub AddRange(ParamArray titles As ChartTitle())
            For Each t As ChartTitle In titles
                Add(t)
            Next
        End Sub
    End Class

    Public Class CrosshairOptions
        Public Property HighlightPoints As Boolean = True
        Public Property CrosshairLabelMode As CrosshairLabelMode
        Public Property ShowArgumentLine As Boolean = True
        Public Property ShowValueLine As Boolean
        Public Property ShowArgumentLabels As Boolean
        Public Property ShowValueLabels As Boolean
        Public Property ArgumentLineColor As Color
        Public Property GroupHeaderPattern As String
    End Class

    Public Class ToolTipPosition
    End Class

    Public Class ToolTipRelativePosition
        Inherits ToolTipPosition
    End Class


    Public Class ToolTipOptions
        Public Property ShowForSeries As Boolean
        Public Property ShowForPoints As Boolean = True
        Public Property Tag As Object
        Public Property ToolTipPosition As ToolTipPosition
    End Class

    Public Class ChartOptionsPrint
        Public Property SizeMode As Printing.PrintSizeMode
    End Class

    Public Class BorderOptions
        Public Property Visibility As DefaultBoolean
        Public Property Color As Color
        Public Property Thickness As Integer = 1
    End Class

    Public Class PivotGridDataSourceOptions
        Public Property MaxAllowedPointCountInSeries As Integer
        Public Property RetrieveDataByColumns As Boolean = True
    End Class

    Public Class BackgroundImage
        Public Property Image As Image
        Public Property Stretch As Boolean
    End Class

    Public Class PaletteEntry
        Public Sub New()
        End Sub
        Public Sub New(color As Color)
            Me.Color = color
        End Sub
        Public Property Color As Color
    End Class

    Public Class Palette
        Inherits Collection(Of PaletteEntry)

        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Sub New(name As String, ParamArray entries As PaletteEntry())
            Me.Name = name
            For Each e As PaletteEntry In entries
                Add(e)
            Next
        End Sub

        Public Property Name As String

        Public Overloads Sub Add(color As Color)
            Add(New PaletteEntry(color))
        End Sub
    End Class

    Public Class PaletteRepository
        Private ReadOnly palettes As New Dictionary(Of String, Palette)

        Public Sub Add(name As String, palette As Palette)
            palettes(name) = palette
        End Sub

        Public Function Contains(name As String) As Boolean
            Return palettes.ContainsKey(name)
        End Function

        Default Public ReadOnly Property Item(name As String) As Palette
            Get
                Dim p As Palette = Nothing
                palettes.TryGetValue(name, p)
                Return p
            End Get
        End Property
    End Class

    Public Class Annotation
        Public Property Name As String
        Public Property Visible As Boolean = True
    End Class

    Public Class TextAnnotation
        Inherits Annotation
        Public Property Text As String
    End Class

    Public Class AnnotationCollection
        Inherits Collection(Of Annotation)

        Public Function AddTextAnnotation(name As String, text As String) As TextAnnotation
            Dim a As New TextAnnotation With {.Name = name, .Text = text}
            Add(a)
            Return a
        End Function

        Public Function AddTextAnnotation(name As String) As TextAnnotation
            Return AddTextAnnotation(name, "")
        End Function
    End Class

    ' --- Enumerations -----------------------------------------------------------------

    Public Enum ViewType
        Bar
        SideBySideStackedBar
        Point
        Line
        StackedLine
        Spline
        Area
        Pie
        Doughnut
        NestedDoughnut
        Pie3D
        Doughnut3D
        Funnel
        Funnel3D
        Gantt
        SideBySideGantt
        SwiftPlot
    End Enum

    Public Enum ScaleType
        Qualitative
        Numerical
        DateTime
        Auto
    End Enum

    Public Enum SortingMode
        None
        Ascending
        Descending
    End Enum

    Public Enum SeriesPointKey
        Argument
        Value_1
        Value_2
        Value_3
    End Enum

    Public Enum ValueLevel
        Value
        Value_1
        Value_2
        Low
        High
        Open
        Close
    End Enum

    Public Enum SeriesSelectionMode
        Series
        Point
        Argument
    End Enum

    Public Enum ElementSelectionMode
        None
        [Single]
        Multiple
        Extended
    End Enum

    Public Enum ChartTitleDockStyle
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum CrosshairLabelMode
        ShowForEachSeries
        ShowForNearestSeries
        ShowCommonForAllSeries
    End Enum

    Public Enum DashStyle
        Empty
        Solid
        Dash
        Dot
        DashDot
    End Enum

    Public Enum DateTimeGridAlignment
        Millisecond
        Second
        Minute
        Hour
        Day
        Week
        Month
        Quarter
        Year
    End Enum

    Public Enum DateTimeMeasureUnit
        Millisecond
        Second
        Minute
        Hour
        Day
        Week
        Month
        Quarter
        Year
    End Enum

    Public Enum ScaleMode
        Automatic
        Continuous
        Manual
        Interval
    End Enum

    Public Enum FillMode
        Empty
        Solid
        Gradient
    End Enum

    Public Enum PaneSizeMode
        UseWeight
        UseSizeInPixels
    End Enum

    Public Enum PaneLayoutDirection
        Vertical
        Horizontal
    End Enum

    Public Enum LegendAlignmentHorizontal
        Left
        Center
        Right
    End Enum

    Public Enum LegendAlignmentVertical
        TopOutside
        Top
        Center
        Bottom
    End Enum

    Public Enum LegendDirection
        LeftToRight
        RightToLeft
    End Enum

    Public Enum AxisAlignment
        Near
        Far
        Zero
    End Enum

    Public Enum ChartAnimationMode
        OnLoad
        OnDataChanged
    End Enum

    Public Enum ChartRangeControlClientGridMode
        Auto
        Manual
    End Enum

    Public Enum ChartRangeControlClientSnapMode
        Auto
        Manual
    End Enum

    Public Enum RangeBarLabelKind
        TwoLabels
    End Enum

End Namespace

Namespace DevExpress.XtraCharts.Printing
    Public Enum PrintSizeMode
        None
        Stretch
        Zoom
    End Enum
End Namespace
