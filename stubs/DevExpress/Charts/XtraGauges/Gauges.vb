' Stand-in for DevExpress XtraGauges (not served by any registry): gauge control, circular,
' linear and digital gauges with their scales, ranges, needles and layers. A gauge keeps its
' scales, ranges and values and hands them back; drawing is not rebuilt (the control paints
' nothing of its own). SaveLayoutToStream/Xml write the scales' values and ranges as XML,
' RestoreLayoutFromStream/Xml read them back.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports DevExpress.Utils

Namespace DevExpress.XtraGauges.Core.Base
    Public Structure PointF2D
        Public Sub New(x As Single, y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single

        Public Shared Widening Operator CType(p As Point) As PointF2D
            Return New PointF2D(p.X, p.Y)
        End Operator

        Public Shared Widening Operator CType(p As PointF) As PointF2D
            Return New PointF2D(p.X, p.Y)
        End Operator
    End Structure

    Public Structure Thickness
        Public Sub New(all As Integer)
            Left = all : Top = all : Right = all : Bottom = all
        End Sub
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Structure

    Public Structure TextSpacing
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Structure

    Public MustInherit Class BaseObject
        Public Function Clone() As BaseObject
            Return CloneCore()
        End Function
        Protected MustOverride Function CloneCore() As BaseObject
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Core.Drawing
    Public MustInherit Class BrushObject
        Public MustOverride ReadOnly Property IsEmpty As Boolean
    End Class

    ' A brush given by a colour or by a "Color:<name or #hex>" string.
    Public Class SolidBrushObject
        Inherits BrushObject
        Public Sub New()
        End Sub
        Public Sub New(color As Color)
            Me.Color = color
        End Sub
        Public Sub New(brushData As String)
            Dim v As String = If(brushData, "")
            If v.StartsWith("Color:", StringComparison.OrdinalIgnoreCase) Then v = v.Substring(6)
            If v.StartsWith("#") Then
                Color = Color.FromArgb(Convert.ToInt32(v.Substring(1).PadLeft(8, "F"c), 16))
            ElseIf v <> "" Then
                Color = Color.FromName(v)
            End If
        End Sub
        Public Property Color As Color
        Public Overrides ReadOnly Property IsEmpty As Boolean
            Get
                Return Color.IsEmpty
            End Get
        End Property
    End Class

    ' A shader recolours what a gauge element draws; nothing is drawn here, so it is only kept.
    Public MustInherit Class BaseColorShader
        Inherits Base.BaseObject
        Protected MustOverride Sub ProcessCore(ByRef sourceColor As Color)
        Protected MustOverride Function GetShaderTypeTag() As String
        Protected MustOverride Function GetShaderDataTag() As String
        Protected MustOverride Sub Assign(shaderData As String)
    End Class

    Public Class BaseTextAppearance
        Public Property TextBrush As BrushObject
        Public Property Font As Font = Control.DefaultFont
        Public Property Format As StringFormat
    End Class

    Public Class BaseShapeAppearance
        Public Property ContentBrush As BrushObject = New SolidBrushObject
        Public Property BorderBrush As BrushObject = New SolidBrushObject
        Public Property BorderWidth As Single
    End Class

    Public Class RangeShapeAppearance
        Inherits BaseShapeAppearance
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Core.Model
    Public Enum TickmarkShapeType
        [Default]
        Circular3
        Circular4
        Rectangular3
        Rectangular6
        BarFull
        BarRectangular_4_0_1
        BarRectangular_8_3_1
    End Enum

    Public Enum NeedleShapeType
        [Default]
        SimpleThin2
        NeedleShape16
    End Enum

    Public Enum SpindleCapShapeType
        [Default]
        RoundedCircular3
    End Enum

    Public Enum BackgroundLayerShapeType
        [Default]
        CircularFull4
        CircularQuarter1
        T3
    End Enum

    Public Enum DigitalBackgroundShapeSetType
        [Default]
    End Enum

    Public Enum DigitalGaugeDisplayMode
        Matrix8x14
    End Enum

    Public Enum LabelOrientation
        [Default]
        LeftToRight
        Circular
        Rotation270
        [On]
    End Enum

    Public Interface IRange
        Property Name As String
        Property StartValue As Single
        Property EndValue As Single
        Property StartThickness As Single
        Property EndThickness As Single
        Property ShapeOffset As Single
        Property AppearanceRange As Drawing.RangeShapeAppearance
    End Interface

    Public Interface ILabel
        Property Name As String
        Property Text As String
        Property Position As Base.PointF2D
        Property AppearanceText As Drawing.BaseTextAppearance
    End Interface

    Public MustInherit Class ScaleRange
        Implements IRange
        Public Property Name As String Implements IRange.Name
        Public Property StartValue As Single Implements IRange.StartValue
        Public Property EndValue As Single Implements IRange.EndValue
        Public Property StartThickness As Single Implements IRange.StartThickness
        Public Property EndThickness As Single Implements IRange.EndThickness
        Public Property ShapeOffset As Single Implements IRange.ShapeOffset
        Public Property AppearanceRange As New Drawing.RangeShapeAppearance Implements IRange.AppearanceRange
    End Class

    Public Class ArcScaleRange
        Inherits ScaleRange
    End Class

    Public Class LinearScaleRange
        Inherits ScaleRange
    End Class

    Public Class RangeCollection
        Inherits Collection(Of IRange)
        Public Sub AddRange(ranges As IRange())
            For Each r As IRange In ranges
                Add(r)
            Next
        End Sub
    End Class

    Public Class ScaleLabel
        Implements ILabel
        Public Property Name As String Implements ILabel.Name
        Public Property Text As String Implements ILabel.Text
        Public Property FormatString As String
        Public Property Size As SizeF
        Public Property Position As Base.PointF2D Implements ILabel.Position
        Public Property AppearanceText As New Drawing.BaseTextAppearance Implements ILabel.AppearanceText
    End Class

    Public Class LabelCollection
        Inherits Collection(Of ILabel)

        ' The first label's position and appearance stand for the collection's.
        Public Property Position As Base.PointF2D
        Public Property AppearanceText As New Drawing.BaseTextAppearance

        Public Sub AddRange(labels As ILabel())
            For Each l As ILabel In labels
                Add(l)
            Next
        End Sub
    End Class

    Public Class MajorTickmark
        Public Property ShapeType As TickmarkShapeType
        Public Property ShapeOffset As Single
        Public Property TextOrientation As LabelOrientation
        Public Property TextOffset As Single
        Public Property FormatString As String
        Public Property AllowTickOverlap As Boolean
        Public Property ShowText As Boolean = True
        Public Property ShowTick As Boolean = True
    End Class

    Public Class MinorTickmark
        Public Property ShapeType As TickmarkShapeType
        Public Property ShapeOffset As Single
        Public Property ShowTick As Boolean = True
    End Class

    ' What every scale keeps: limits, value, ticks and ranges.
    Public Class ScaleBase
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Name As String
        Public Property MinValue As Single
        Public Property MaxValue As Single = 100
        Public Property Value As Single
        Public Property MajorTickCount As Integer = 11
        Public Property MinorTickCount As Integer = 4
        Public Property AutoRescaling As Boolean
        Public Property MajorTickmark As New MajorTickmark
        Public Property MinorTickmark As New MinorTickmark
        Public Property Ranges As New RangeCollection
        Public Property Labels As New LabelCollection
        Public Property AppearanceTickmarkText As New Drawing.BaseTextAppearance
        Public Property AppearanceMajorTickmark As New Drawing.BaseShapeAppearance
        Public Property AppearanceMinorTickmark As New Drawing.BaseShapeAppearance
        Public Property CustomLogarithmicBase As Single
    End Class

    Public Class ArcScale
        Inherits ScaleBase
        Public Property StartAngle As Single
        Public Property EndAngle As Single
        Public Property Center As Base.PointF2D
        Public Property RadiusX As Single
        Public Property RadiusY As Single
    End Class

    Public Class LinearScale
        Inherits ScaleBase
        Public Property StartPoint As Base.PointF2D
        Public Property EndPoint As Base.PointF2D
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Base
    Public Interface IGauge
        Property Name As String
        Property Bounds As Rectangle
    End Interface

    Public Interface IGaugeContainer
        ReadOnly Property Gauges As Win.GaugeCollection
    End Interface
End Namespace

Namespace DevExpress.XtraGauges.Core
    ' The style dialogs are not rebuilt: they show nothing and change nothing.
    Public NotInheritable Class StyleManager
        Public Shared Sub Show(container As Object)
        End Sub
    End Class

    Public NotInheritable Class StyleChooser
        Public Shared Sub Show(gauge As Object)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Win
    Public Class GaugeCollection
        Inherits Collection(Of XtraGauges.Base.IGauge)
        Public Sub AddRange(gauges As XtraGauges.Base.IGauge())
            For Each g As XtraGauges.Base.IGauge In gauges
                Add(g)
            Next
        End Sub
    End Class

    Public Class GaugeControlBase
        Inherits Control
        Implements XtraGauges.Base.IGaugeContainer, System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property Gauges As New GaugeCollection Implements XtraGauges.Base.IGaugeContainer.Gauges
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles
        Public Property LayoutPadding As Core.Base.Thickness
        Public Property LayoutInterval As Integer

        Private Iterator Function AllScales() As IEnumerable(Of Core.Model.ScaleBase)
            For Each g As XtraGauges.Base.IGauge In Gauges
                Dim scales As IEnumerable = Nothing
                If TypeOf g Is Global.DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge Then scales = DirectCast(g, Global.DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge).Scales
                If TypeOf g Is Global.DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge Then scales = DirectCast(g, Global.DevExpress.XtraGauges.Win.Gauges.Linear.LinearGauge).Scales
                If scales IsNot Nothing Then
                    For Each s As Core.Model.ScaleBase In scales
                        Yield s
                    Next
                End If
            Next
        End Function

        ' Writes each scale's limits, value and ranges, in gauge order.
        Public Sub SaveLayoutToStream(stream As Stream)
            Dim x As New XElement("GaugeLayout", AllScales().Select(Function(s) New XElement("Scale",
                New XAttribute("MinValue", s.MinValue), New XAttribute("MaxValue", s.MaxValue), New XAttribute("Value", s.Value),
                s.Ranges.Select(Function(r) New XElement("Range", New XAttribute("StartValue", r.StartValue), New XAttribute("EndValue", r.EndValue))))))
            Dim bytes As Byte() = System.Text.Encoding.UTF8.GetBytes(x.ToString())
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        ' Reads back what SaveLayoutToStream wrote, scale by scale; anything else is left alone.
        Public Sub RestoreLayoutFromStream(stream As Stream)
            Dim x As XElement = XElement.Load(stream)
            If x.Name.LocalName <> "GaugeLayout" Then Return
            Dim saved As List(Of XElement) = x.Elements("Scale").ToList()
            Dim i As Integer = 0
            For Each s As Core.Model.ScaleBase In AllScales()
                If i >= saved.Count Then Exit For
                Dim e As XElement = saved(i)
                s.MinValue = CSng(e.Attribute("MinValue"))
                s.MaxValue = CSng(e.Attribute("MaxValue"))
                s.Value = CSng(e.Attribute("Value"))
                Dim rs As List(Of XElement) = e.Elements("Range").ToList()
                For j As Integer = 0 To Math.Min(rs.Count, s.Ranges.Count) - 1
                    s.Ranges(j).StartValue = CSng(rs(j).Attribute("StartValue"))
                    s.Ranges(j).EndValue = CSng(rs(j).Attribute("EndValue"))
                Next
                i += 1
            Next
        End Sub

        Public Sub SaveLayoutToXml(path As String)
            Using fs As New FileStream(path, FileMode.Create)
                SaveLayoutToStream(fs)
            End Using
        End Sub

        Public Sub RestoreLayoutFromXml(path As String)
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                RestoreLayoutFromStream(fs)
            End Using
        End Sub
    End Class

    Public Class GaugeControl
        Inherits GaugeControlBase
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Win.Base
    Public Class GaugeComponent
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Name As String
        Public Property ZOrder As Integer
    End Class

    Public Class LabelComponent
        Inherits GaugeComponent
        Public Property Text As String
        Public Property Position As Core.Base.PointF2D
        Public Property TextOrientation As Core.Model.LabelOrientation
        Public Property AppearanceText As New Core.Drawing.BaseTextAppearance
        Public Property Size As SizeF
    End Class

    Public Interface ILinearGauge
        Inherits XtraGauges.Base.IGauge
        ReadOnly Property RangeBars As List(Of Gauges.Linear.LinearScaleRangeBarComponent)
    End Interface

    ' A gauge's place in the control; nothing is drawn.
    Public Class GaugeBase
        Implements XtraGauges.Base.IGauge, System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Property Name As String Implements XtraGauges.Base.IGauge.Name
        Public Property Bounds As Rectangle Implements XtraGauges.Base.IGauge.Bounds
        Public Property AutoSize As DefaultBoolean
        Public Property ProportionalStretch As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Circular
    Public Class ArcScaleComponent
        Inherits Core.Model.ArcScale
        Public Property ZOrder As Integer
    End Class

    Public Class ArcScaleNeedleComponent
        Inherits Win.Base.GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property ShapeType As Core.Model.NeedleShapeType
        Public Property StartOffset As Single
        Public Property EndOffset As Single

        ' The needle shows its scale's value.
        Public Property Value As Single
            Get
                Return If(ArcScale Is Nothing, 0, ArcScale.Value)
            End Get
            Set(value As Single)
                If ArcScale IsNot Nothing Then ArcScale.Value = value
            End Set
        End Property
    End Class

    Public Class ArcScaleSpindleCapComponent
        Inherits Win.Base.GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property ShapeType As Core.Model.SpindleCapShapeType
        Public Property Size As SizeF
        Public Property Shader As Core.Drawing.BaseColorShader
    End Class

    Public Class ArcScaleBackgroundLayerComponent
        Inherits Win.Base.GaugeComponent
        Public Property ArcScale As ArcScaleComponent
        Public Property ShapeType As Core.Model.BackgroundLayerShapeType
        Public Property Size As SizeF
        Public Property ScaleCenterPos As Core.Base.PointF2D
    End Class

    Public Class ComponentList(Of T)
        Inherits List(Of T)
        Public Overloads Sub AddRange(ParamArray items As T())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class CircularGauge
        Inherits Win.Base.GaugeBase
        Public Property Scales As New ComponentList(Of ArcScaleComponent)
        Public Property Needles As New ComponentList(Of ArcScaleNeedleComponent)
        Public Property SpindleCaps As New ComponentList(Of ArcScaleSpindleCapComponent)
        Public Property BackgroundLayers As New ComponentList(Of ArcScaleBackgroundLayerComponent)
        Public Property Labels As New ComponentList(Of Win.Base.LabelComponent)
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Linear
    Public Class LinearScaleComponent
        Inherits Core.Model.LinearScale
        Public Property ZOrder As Integer
    End Class

    Public Class LinearScaleRangeBarComponent
        Inherits Win.Base.GaugeComponent
        Public Property LinearScale As LinearScaleComponent

        Public Property Value As Single
            Get
                Return If(LinearScale Is Nothing, 0, LinearScale.Value)
            End Get
            Set(value As Single)
                If LinearScale IsNot Nothing Then LinearScale.Value = value
            End Set
        End Property
    End Class

    Public Class LinearScaleBackgroundLayerComponent
        Inherits Win.Base.GaugeComponent
        Public Property LinearScale As LinearScaleComponent
        Public Property ShapeType As Core.Model.BackgroundLayerShapeType
        Public Property ScaleStartPos As Core.Base.PointF2D
        Public Property ScaleEndPos As Core.Base.PointF2D
    End Class

    Public Class OptionsToolTip
        Public Property TooltipTitleFormat As String
    End Class

    Public Class LinearGauge
        Inherits Win.Base.GaugeBase
        Implements Win.Base.ILinearGauge
        Public Property Scales As New Circular.ComponentList(Of LinearScaleComponent)
        Public Property BackgroundLayers As New Circular.ComponentList(Of LinearScaleBackgroundLayerComponent)
        Public Property Labels As New Circular.ComponentList(Of Win.Base.LabelComponent)
        Public Property RangeBars As New Circular.ComponentList(Of LinearScaleRangeBarComponent)
        Public Property OptionsToolTip As New OptionsToolTip

        Private ReadOnly Property RangeBarList As List(Of LinearScaleRangeBarComponent) Implements Win.Base.ILinearGauge.RangeBars
            Get
                Return RangeBars
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Digital
    Public Class DigitalBackgroundLayerComponent
        Inherits Win.Base.GaugeComponent
        Public Property ShapeType As Core.Model.DigitalBackgroundShapeSetType
        Public Property TopLeft As Core.Base.PointF2D
        Public Property BottomRight As Core.Base.PointF2D
    End Class

    Public Class DigitalGauge
        Inherits Win.Base.GaugeBase
        Public Property Text As String
        Public Property DigitCount As Integer = 5
        Public Property DisplayMode As Core.Model.DigitalGaugeDisplayMode
        Public Property Padding As Core.Base.TextSpacing
        Public Property AppearanceOn As New Core.Drawing.BaseShapeAppearance
        Public Property AppearanceOff As New Core.Drawing.BaseShapeAppearance
        Public Property BackgroundLayers As New Circular.ComponentList(Of DigitalBackgroundLayerComponent)
    End Class
End Namespace
