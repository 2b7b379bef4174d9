' Stand-in for DevExpress XtraCharts (not served by any registry): series views, labels and
' indicators. Purely visual: plain properties that keep their value; the view's kind is
' kept as its class, which SeriesViewFactory maps to and from ViewType.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public Class LineStyle
        Public Property Thickness As Integer = 1
        Public Property DashStyle As DashStyle
    End Class

    Public Class BorderBase
        Public Property Visibility As DefaultBoolean
        Public Property Thickness As Integer = 1
        Public Property Color As Color
    End Class

    Public Class RectangularBorder
        Inherits BorderBase
    End Class

    Public Class Shadow
        Public Property Visible As Boolean
        Public Property Color As Color
        Public Property Size As Integer
    End Class

    Public Class FillStyle2D
        Public Property FillMode As FillMode
    End Class

    Public Class SeriesViewBase
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Color As Color
        Public Property Animation As SeriesAnimationBase

        ' The series that shows this view, whose chart's diagram gives the default axes and pane.
        Friend Property OwnerSeries As Series

        Friend Function OwnerDiagram() As Diagram
            If OwnerSeries Is Nothing OrElse OwnerSeries.Owner Is Nothing Then Return Nothing
            Return OwnerSeries.Owner.Diagram
        End Function
    End Class

    Public Class SeriesAnimationBase
    End Class

    Public Class BarSlideAnimation
        Inherits SeriesAnimationBase
        Public Property Direction As Integer
    End Class

    Public Class XYDiagramSeriesViewBase
        Inherits SeriesViewBase
        Private paneValue As XYDiagramPaneBase
        Private axisXValue As AxisXBase
        Private axisYValue As AxisYBase

        ' Unless set, the pane and axes are the diagram's default pane and primary axes.
        Public Property Pane As XYDiagramPaneBase
            Get
                Dim d As XYDiagram = TryCast(OwnerDiagram(), XYDiagram)
                Return If(paneValue, d?.DefaultPane)
            End Get
            Set(value As XYDiagramPaneBase)
                paneValue = value
            End Set
        End Property
        Public Property AxisX As AxisXBase
            Get
                Dim d As XYDiagram = TryCast(OwnerDiagram(), XYDiagram)
                Return If(axisXValue, d?.AxisX)
            End Get
            Set(value As AxisXBase)
                axisXValue = value
            End Set
        End Property
        Public Property AxisY As AxisYBase
            Get
                Dim d As XYDiagram = TryCast(OwnerDiagram(), XYDiagram)
                Return If(axisYValue, d?.AxisY)
            End Get
            Set(value As AxisYBase)
                axisYValue = value
            End Set
        End Property
        Public Property AxisYName As String
        Public Property Indicators As New IndicatorCollection
        Public Property Shadow As New Shadow
    End Class

    Public Class SeriesViewColorEachSupportBase
        Inherits XYDiagramSeriesViewBase
        Public Property ColorEach As Boolean
    End Class

    Public Class LineSeriesView
        Inherits SeriesViewColorEachSupportBase
        Public Property LineStyle As New LineStyle
        Public Property MarkerVisibility As DefaultBoolean
    End Class

    Public Class StackedLineSeriesView
        Inherits LineSeriesView
    End Class

    Public Class SplineSeriesView
        Inherits LineSeriesView
    End Class

    Public Class PointSeriesView
        Inherits SeriesViewColorEachSupportBase
    End Class

    Public Class AreaSeriesView
        Inherits SeriesViewColorEachSupportBase
        Public Property Transparency As Byte
        Public Property Border As New RectangularBorder
        Public Property FillStyle As New FillStyle2D
    End Class

    Public Class SwiftPlotSeriesViewBase
        Inherits SeriesViewBase
        Private paneValue As XYDiagramPaneBase
        Private axisXValue As SwiftPlotDiagramAxisX
        Private axisYValue As SwiftPlotDiagramAxisY

        ' Unless set, the pane and axes are the diagram's default pane and primary axes.
        Public Property Pane As XYDiagramPaneBase
            Get
                Dim d As SwiftPlotDiagram = TryCast(OwnerDiagram(), SwiftPlotDiagram)
                Return If(paneValue, d?.DefaultPane)
            End Get
            Set(value As XYDiagramPaneBase)
                paneValue = value
            End Set
        End Property
        Public Property AxisX As SwiftPlotDiagramAxisX
            Get
                Dim d As SwiftPlotDiagram = TryCast(OwnerDiagram(), SwiftPlotDiagram)
                Return If(axisXValue, d?.AxisX)
            End Get
            Set(value As SwiftPlotDiagramAxisX)
                axisXValue = value
            End Set
        End Property
        Public Property AxisY As SwiftPlotDiagramAxisY
            Get
                Dim d As SwiftPlotDiagram = TryCast(OwnerDiagram(), SwiftPlotDiagram)
                Return If(axisYValue, d?.AxisY)
            End Get
            Set(value As SwiftPlotDiagramAxisY)
                axisYValue = value
            End Set
        End Property
        Public Property Indicators As New IndicatorCollection
    End Class

    Public Class SwiftPlotSeriesView
        Inherits SwiftPlotSeriesViewBase
        Public Property LineStyle As New LineStyle
    End Class

    Public Class BarSeriesView
        Inherits SeriesViewColorEachSupportBase
        Public Property BarWidth As Double = 0.6
        Public Property Border As New RectangularBorder
        Public Property FillStyle As New FillStyle2D
        Public Property Transparency As Byte
    End Class

    Public Class SideBySideBarSeriesView
        Inherits BarSeriesView
        Public Property BarDistance As Double
    End Class

    Public Class SideBySideStackedBarSeriesView
        Inherits BarSeriesView
        Public Property BarDistance As Double
    End Class

    Public Class RangeBarSeriesView
        Inherits BarSeriesView
    End Class

    Public Class GanttSeriesView
        Inherits RangeBarSeriesView
    End Class

    Public Class SideBySideGanttSeriesView
        Inherits GanttSeriesView
    End Class

    Public Class OverlappedGanttSeriesView
        Inherits GanttSeriesView
    End Class

    Public Class PieSeriesViewBase
        Inherits SeriesViewBase
        Public Property Titles As New SeriesTitleCollection
        Public Property Border As New RectangularBorder
    End Class

    Public Class PieSeriesView
        Inherits PieSeriesViewBase
    End Class

    Public Class DoughnutSeriesView
        Inherits PieSeriesView
    End Class

    Public Class NestedDoughnutSeriesView
        Inherits DoughnutSeriesView
    End Class

    Public Class Pie3DSeriesView
        Inherits PieSeriesViewBase
    End Class

    Public Class Doughnut3DSeriesView
        Inherits Pie3DSeriesView
    End Class

    Public Class FunnelSeriesView
        Inherits SeriesViewBase
        Public Property Titles As New SeriesTitleCollection
    End Class

    Public Class Funnel3DSeriesView
        Inherits FunnelSeriesView
    End Class

    Public Class SeriesTitle
        Public Property Text As String
        Public Property Visibility As DefaultBoolean
    End Class

    Public Class SeriesTitleCollection
        Inherits Collection(Of SeriesTitle)
    End Class

    ' --- Labels -----------------------------------------------------------------

    Public Class SeriesLabelBase
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property TextPattern As String
        Public Property Visible As Boolean
        Public Property TextColor As Color
        Public Property BackColor As Color
        Public Property Font As Font = Windows.Forms.Control.DefaultFont
        Public Property Border As New RectangularBorder
    End Class

    Public Class BarSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Public Class SideBySideBarSeriesLabel
        Inherits BarSeriesLabel
    End Class

    Public Class PointSeriesLabel
        Inherits SeriesLabelBase
        Public Property Angle As Integer
    End Class

    Public Class PieSeriesLabel
        Inherits SeriesLabelBase
    End Class

    Public Class RangeBarSeriesLabel
        Inherits SeriesLabelBase
        Public Property Kind As RangeBarLabelKind
        Public Property Indent As Integer
    End Class

    ' --- Indicators -----------------------------------------------------------------

    Public Class Indicator
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Name As String
        Public Property Color As Color
        Public Property Visible As Boolean = True
        Public Property ShowInLegend As Boolean
        Public Property LineStyle As New LineStyle
    End Class

    Public Class RegressionLine
        Inherits Indicator
        Public Sub New()
        End Sub
        Public Sub New(valueLevel As ValueLevel)
            Me.ValueLevel = valueLevel
        End Sub
        Public Property ValueLevel As ValueLevel
    End Class

    Public Class TrendLine
        Inherits Indicator
    End Class

    Public Class IndicatorCollection
        Inherits Collection(Of Indicator)

        Public Sub AddRange(ParamArray indicators As Indicator())
            For Each i As Indicator In indicators
                Add(i)
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraCharts.Native
    ' Maps a view to its ViewType and back.
    Public NotInheritable Class SeriesViewFactory
        Private Shared ReadOnly map As New Dictionary(Of ViewType, Type) From {
            {ViewType.Bar, GetType(SideBySideBarSeriesView)}, {ViewType.SideBySideStackedBar, GetType(SideBySideStackedBarSeriesView)},
            {ViewType.Point, GetType(PointSeriesView)}, {ViewType.Line, GetType(LineSeriesView)}, {ViewType.StackedLine, GetType(StackedLineSeriesView)},
            {ViewType.Spline, GetType(SplineSeriesView)}, {ViewType.Area, GetType(AreaSeriesView)}, {ViewType.Pie, GetType(PieSeriesView)}, {ViewType.Doughnut, GetType(DoughnutSeriesView)}, {ViewType.NestedDoughnut, GetType(NestedDoughnutSeriesView)},
            {ViewType.Pie3D, GetType(Pie3DSeriesView)}, {ViewType.Doughnut3D, GetType(Doughnut3DSeriesView)},
            {ViewType.Funnel, GetType(FunnelSeriesView)}, {ViewType.Funnel3D, GetType(Funnel3DSeriesView)},
            {ViewType.Gantt, GetType(OverlappedGanttSeriesView)}, {ViewType.SideBySideGantt, GetType(SideBySideGanttSeriesView)},
            {ViewType.SwiftPlot, GetType(SwiftPlotSeriesView)}}

        Public Shared Function GetViewType(view As SeriesViewBase) As ViewType
            If view IsNot Nothing Then
                For Each kv As KeyValuePair(Of ViewType, Type) In map
                    If kv.Value Is view.GetType() Then Return kv.Key
                Next
            End If
            Return ViewType.Bar
        End Function

        Public Shared Function CreateView(viewType As ViewType) As SeriesViewBase
            Return DirectCast(Activator.CreateInstance(map(viewType)), SeriesViewBase)
        End Function
    End Class
End Namespace
