' Stand-in for DevExpress XtraCharts (not served by any registry): diagrams, panes and axes.
' Purely visual settings are plain properties that keep their value; ranges, panes and
' secondary axes keep what the code sets and adds.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public MustInherit Class Diagram
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        ' The diagram a chart makes for its first series' view.
        Friend Shared Function ForView(view As SeriesViewBase) As Diagram
            If TypeOf view Is SwiftPlotSeriesView Then Return New SwiftPlotDiagram
            If TypeOf view Is GanttSeriesView Then Return New GanttDiagram
            If TypeOf view Is PieSeriesView OrElse TypeOf view Is FunnelSeriesView Then Return New SimpleDiagram
            If TypeOf view Is Pie3DSeriesView OrElse TypeOf view Is Funnel3DSeriesView Then Return New SimpleDiagram3D
            Return New XYDiagram
        End Function
    End Class

    Public Class SimpleDiagram
        Inherits Diagram
        Public Property Dimension As Integer
    End Class

    Public Class SimpleDiagram3D
        Inherits Diagram
        Public Property Dimension As Integer
    End Class

    Public Class ZoomingOptions
        Public Property UseTouchDevice As Boolean
        Public Property UseMouseWheel As Boolean
        Public Property UseKeyboardWithMouse As Boolean
        Public Property UseKeyboard As Boolean
    End Class

    Public MustInherit Class XYDiagram2D
        Inherits Diagram
        Public Property DefaultPane As New XYDiagramDefaultPane
        Public Property Panes As New XYDiagramPaneCollection
        Public Property PaneLayoutDirection As PaneLayoutDirection
        Public Property PaneDistance As Integer = 10
        Public Property ZoomingOptions As New ZoomingOptions
        Public Property EnableAxisXZooming As Boolean
        Public Property EnableAxisYZooming As Boolean
        Public Property EnableAxisXScrolling As Boolean
        Public Property EnableAxisYScrolling As Boolean
        Public Property Margins As New RectangleFillStyle

        ' The primary axes, whatever their kind in the derived diagram.
        Public ReadOnly Property AxisX As Axis2D
            Get
                Return AxisXCore()
            End Get
        End Property
        Public ReadOnly Property AxisY As Axis2D
            Get
                Return AxisYCore()
            End Get
        End Property
        Protected MustOverride Function AxisXCore() As Axis2D
        Protected MustOverride Function AxisYCore() As Axis2D
    End Class

    Public Class XYDiagram
        Inherits XYDiagram2D
        Public Shadows Property AxisX As New AxisX
        Public Shadows Property AxisY As New AxisY
        Protected Overrides Function AxisXCore() As Axis2D
            Return AxisX
        End Function
        Protected Overrides Function AxisYCore() As Axis2D
            Return AxisY
        End Function
        Public Property SecondaryAxesX As New SecondaryAxisXCollection
        Public Property SecondaryAxesY As New SecondaryAxisYCollection
        Public Property Rotated As Boolean
    End Class

    Public Class GanttDiagram
        Inherits XYDiagram
    End Class

    Public Class SwiftPlotDiagram
        Inherits XYDiagram2D
        Public Shadows Property AxisX As New SwiftPlotDiagramAxisX
        Public Shadows Property AxisY As New SwiftPlotDiagramAxisY
        Protected Overrides Function AxisXCore() As Axis2D
            Return AxisX
        End Function
        Protected Overrides Function AxisYCore() As Axis2D
            Return AxisY
        End Function
        Public Property SecondaryAxesX As New SwiftPlotDiagramSecondaryAxisXCollection
        Public Property SecondaryAxesY As New SwiftPlotDiagramSecondaryAxisYCollection
        Public Property RangeControlDateTimeGridOptions As New ChartRangeControlClientDateTimeGridOptions
    End Class

    Public Class ChartRangeControlClientDateTimeGridOptions
        Public Property SnapMode As ChartRangeControlClientSnapMode
        Public Property SnapAlignment As DateTimeGridAlignment
        Public Property GridMode As ChartRangeControlClientGridMode
        Public Property GridAlignment As DateTimeGridAlignment
    End Class

    Public Class RectangleFillStyle
        Public Property FillMode As FillMode
    End Class

    Public Class XYDiagramPaneBase
        Public Property Name As String = ""
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Visible As Boolean = True
        Public Property SizeMode As PaneSizeMode
        Public Property SizeInPixels As Integer
        Public Property Weight As Double = 1
        Public Property FillStyle As New RectangleFillStyle
        Public Property EnableAxisXZooming As DefaultBoolean
        Public Property EnableAxisYZooming As DefaultBoolean
        Public Property EnableAxisXScrolling As DefaultBoolean
        Public Property EnableAxisYScrolling As DefaultBoolean
    End Class

    Public Class XYDiagramPane
        Inherits XYDiagramPaneBase
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class XYDiagramDefaultPane
        Inherits XYDiagramPaneBase
    End Class

    Public Class XYDiagramPaneCollection
        Inherits Collection(Of XYDiagramPane)

        Default Public Overloads ReadOnly Property Item(name As String) As XYDiagramPane
            Get
                Return Me.FirstOrDefault(Function(p) p.Name = name)
            End Get
        End Property

        Public Sub AddRange(ParamArray panes As XYDiagramPane())
            For Each p As XYDiagramPane In panes
                Add(p)
            Next
        End Sub
    End Class

    ' --- Axes -----------------------------------------------------------------

    Public Class ChartRange
        Private minValueObj As Object
        Private maxValueObj As Object

        Public Property Auto As Boolean = True
        Public Property AutoSideMargins As Boolean = True
        Public Property SideMarginsValue As Double
        Public Property AlwaysShowZeroLevel As Boolean = True

        Public Property MinValue As Object
            Get
                Return minValueObj
            End Get
            Set(value As Object)
                minValueObj = value
                Auto = False
            End Set
        End Property

        Public Property MaxValue As Object
            Get
                Return maxValueObj
            End Get
            Set(value As Object)
                maxValueObj = value
                Auto = False
            End Set
        End Property

        Public Property MinValueSerializable As String
            Get
                Return Convert.ToString(minValueObj, Globalization.CultureInfo.InvariantCulture)
            End Get
            Set(value As String)
                MinValue = value
            End Set
        End Property

        Public Property MaxValueSerializable As String
            Get
                Return Convert.ToString(maxValueObj, Globalization.CultureInfo.InvariantCulture)
            End Get
            Set(value As String)
                MaxValue = value
            End Set
        End Property

        Public Sub SetMinMaxValues(minValue As Object, maxValue As Object)
            Me.MinValue = minValue
            Me.MaxValue = maxValue
        End Sub
    End Class

    Public Class WholeAxisRange
        Inherits ChartRange
    End Class

    Public Class VisualAxisRange
        Inherits ChartRange
    End Class

    Public Class ResolveOverlappingOptions
        Public Property AllowHide As Boolean = True
        Public Property MinIndent As Integer
    End Class

    Public Class AxisLabel
        Public Property TextPattern As String
        Public Property Angle As Integer
        Public Property TextColor As Color
        Public Property Font As Font = Windows.Forms.Control.DefaultFont
        Public Property Visible As Boolean = True
        Public Property Staggered As Boolean
        Public Property ResolveOverlappingOptions As New ResolveOverlappingOptions
    End Class

    Public Class GridLines
        Public Property Visible As Boolean
        Public Property MinorVisible As Boolean
        Public Property Color As Color
        Public Property LineStyle As New LineStyle
        Public Property MinorColor As Color
        Public Property MinorLineStyle As New LineStyle
    End Class

    Public Class AxisTitle
        Public Property Text As String
        Public Property Visibility As DefaultBoolean
        Public Property Font As Font = Windows.Forms.Control.DefaultFont
        Public Property TextColor As Color
    End Class

    Public Class DateTimeScaleOptions
        Public Property GridAlignment As DateTimeGridAlignment
        Public Property MeasureUnit As DateTimeMeasureUnit
        Public Property ScaleMode As ScaleMode
        Public Property AutoGrid As Boolean = True
        Public Property GridSpacing As Double = 1
        Public Property GridOffset As Double
    End Class

    Public Class NumericScaleOptions
        Public Property AutoGrid As Boolean = True
        Public Property GridSpacing As Double = 1
        Public Property GridOffset As Double
        Public Property ScaleMode As ScaleMode
    End Class

    Public Class QualitativeScaleOptions
        Public Property AutoGrid As Boolean = True
        Public Property GridSpacing As Double = 1
    End Class

    Public Class AxisTickmarks
        Public Property CrossAxis As Boolean
        Public Property Visible As Boolean = True
        Public Property MinorVisible As Boolean = True
        Public Property Thickness As Integer = 1
    End Class

    Public Class AutoScaleBreaks
        Public Property Enabled As Boolean
    End Class

    Public Class Strip
        Public Sub New()
        End Sub
        Public Sub New(name As String, minValue As Object, maxValue As Object)
            Me.Name = name
            MinLimit.AxisValue = minValue
            MaxLimit.AxisValue = maxValue
        End Sub
        Public Property MinLimit As New StripLimit
        Public Property MaxLimit As New StripLimit
        Public Property Name As String
        Public Property Color As Color
        Public Property Visible As Boolean = True
        Public Property ShowAxisLabel As Boolean
        Public Property AxisLabelText As String
        Public Property ShowInLegend As Boolean
        Public Property FillStyle As New RectangleFillStyle
    End Class

    Public Class StripLimit
        Public Property AxisValue As Object
    End Class

    Public Class StripCollection
        Inherits Collection(Of Strip)

        Public Sub AddRange(ParamArray strips As Strip())
            For Each s As Strip In strips
                Add(s)
            Next
        End Sub
    End Class

    Public Class AxisBase
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Private ReadOnly hiddenPanes As New HashSet(Of XYDiagramPaneBase)

        Public Property Name As String = ""
        Public Property AxisID As Integer
        Public Property Label As New AxisLabel
        Public Property Title As New AxisTitle
        Public Property GridLines As New GridLines
        Public Property WholeRange As New WholeAxisRange
        Public Property VisualRange As New VisualAxisRange
        Public Property DateTimeScaleOptions As New DateTimeScaleOptions
        Public Property NumericScaleOptions As New NumericScaleOptions
        Public Property QualitativeScaleOptions As New QualitativeScaleOptions
        Public Property Tickmarks As New AxisTickmarks
        Public Property AutoScaleBreaks As New AutoScaleBreaks
        Public Property Strips As New StripCollection
        Public Property Visibility As DefaultBoolean
        Public Property Visible As Boolean = True
        Public Property VisibleInPanesSerializable As String
        Public Property Alignment As AxisAlignment
        Public Property Thickness As Integer = 1
        Public Property Interlaced As Boolean
        Public Property MinorCount As Integer = 2
        Public Property Color As Color
        Public Property Reverse As Boolean

        ' Whether the axis shows in a pane: every pane unless hidden there.
        Public Sub SetVisibilityInPane(visible As Boolean, pane As XYDiagramPaneBase)
            If visible Then hiddenPanes.Remove(pane) Else hiddenPanes.Add(pane)
        End Sub

        Public Function GetVisibilityInPane(pane As XYDiagramPaneBase) As Boolean
            Return Not hiddenPanes.Contains(pane)
        End Function
    End Class

    Public Class Axis2D
        Inherits AxisBase
    End Class

    Public Class Axis
        Inherits Axis2D
    End Class

    Public Class AxisXBase
        Inherits Axis
    End Class

    Public Class AxisYBase
        Inherits Axis
    End Class

    Public Class AxisX
        Inherits AxisXBase
    End Class

    Public Class AxisY
        Inherits AxisYBase
    End Class

    Public Class SecondaryAxisX
        Inherits AxisXBase
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class SecondaryAxisY
        Inherits AxisYBase
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class SwiftPlotDiagramAxisX
        Inherits Axis2D
    End Class

    Public Class SwiftPlotDiagramAxisY
        Inherits Axis2D
    End Class

    Public Class SwiftPlotDiagramSecondaryAxisX
        Inherits SwiftPlotDiagramAxisX
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class SwiftPlotDiagramSecondaryAxisY
        Inherits SwiftPlotDiagramAxisY
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    Public Class AxisCollection(Of T As AxisBase)
        Inherits Collection(Of T)

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Return Me.FirstOrDefault(Function(a) a.Name = name)
            End Get
        End Property

        Public Sub AddRange(ParamArray axes As T())
            For Each a As T In axes
                Add(a)
            Next
        End Sub

        ' Adds the axis and gives its index.
        Public Shadows Function Add(axis As T) As Integer
            MyBase.Add(axis)
            Return Count - 1
        End Function
    End Class

    Public Class SecondaryAxisXCollection
        Inherits AxisCollection(Of SecondaryAxisX)
    End Class

    Public Class SecondaryAxisYCollection
        Inherits AxisCollection(Of SecondaryAxisY)
    End Class

    Public Class SwiftPlotDiagramSecondaryAxisXCollection
        Inherits AxisCollection(Of SwiftPlotDiagramSecondaryAxisX)
    End Class

    Public Class SwiftPlotDiagramSecondaryAxisYCollection
        Inherits AxisCollection(Of SwiftPlotDiagramSecondaryAxisY)
    End Class

End Namespace
