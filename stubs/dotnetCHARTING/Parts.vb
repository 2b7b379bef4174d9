' Stand-in for the dotnetCHARTING WinForms chart library (not served by any registry):
' axes, boxes, labels, lines and legend entries. Purely visual: plain properties that keep
' their value; tick and marker lists keep what the code adds.
Imports System.Drawing
Imports System.Windows.Forms

Namespace dotnetCHARTING.WinForms

    Public Class Axis
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Property Name As String
        Public Property Label As New Label
        Public Property TickLabelMode As TickLabelMode
        Public Property TickLabelAngle As Integer
        Public Property NumberPercision As Integer
        Public Property Scale As Scale
        Public Property Maximum As Object
        Public Property Minimum As Object
        Public Property Interval As Double
        Public Property ClusterColumns As Boolean = True
        Public Property ClearValues As Boolean
        Public Property ExtraTicks As New List(Of AxisTick)
        Public Property Markers As New List(Of AxisMarker)
        Public Property DefaultTick As New AxisTick
        Public Property ZeroTick As New AxisTick
        Public Property SmartMinorTicks As Boolean
        Public Property TimeScaleLabels As New TimeScaleLabelInfo
        Public Property TimeInterval As TimeInterval
        Public Property TimeIntervalAdvanced As New TimeIntervalAdvanced
        Public Property MinorTimeIntervalAdvanced As New TimeIntervalAdvanced
        Public Property SmartScaleBreak As Boolean
        Public Property ScaleBreakStyle As ScaleBreakStyle
        Public Property ScaleBreakLine As New Line
        Public Property ScaleRange As New ScaleRange
        Public Property Orientation As Orientation

        ' Drops the extra ticks and markers the code added.
        Public Sub Clear()
            ExtraTicks.Clear()
            Markers.Clear()
        End Sub
    End Class

    Public Class AxisTick
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(valueLow As Object, valueHigh As Object)
            Me.Value = valueLow
            Me.ValueHigh = valueHigh
        End Sub
        Public Property Value As Object
        Public Property ValueHigh As Object
        Public Property Label As New Label
        Public Property Line As New Line
        Public Property GridLine As New Line
    End Class

    Public Class AxisMarker
        Public Sub New()
        End Sub
        Public Sub New(name As String, background As Background, value As Object)
            Me.Name = name
            Me.Background = background
            Me.Value = value
        End Sub
        Public Sub New(name As String, background As Background, valueLow As Object, valueHigh As Object)
            Me.New(name, background, valueLow)
            Me.ValueHigh = valueHigh
        End Sub
        Public Property Name As String
        Public Property Background As Background
        Public Property Value As Object
        Public Property ValueHigh As Object
        Public Property Line As New Line
        Public Property Label As New Label
    End Class

    Public Class ScaleRange
        Public Property ValueLow As Object
        Public Property ValueHigh As Object
    End Class

    Public Class TimeScaleLabelInfo
        Public Property Mode As TimeScaleLabelMode
    End Class

    Public Class TimeIntervalAdvanced
        Public Property Start As Date
        Public Property Unit As TimeInterval
        Public Property TimeSpan As TimeSpan
        Public Property Multiplier As Double
    End Class

    Public Class Label
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Property Text As String
        Public Property Font As Font = Control.DefaultFont
        Public Property Truncation As New Truncation
        Public Property Color As Color
        Public Property Alignment As StringAlignment
        Public Property LineAlignment As StringAlignment
        Public Property AutoWrap As Boolean
        Public Property Padding As Integer
    End Class

    Public Class Truncation
        Public Property Length As Integer
        Public Property Mode As TruncationMode
    End Class

    Public Class SmartLabel
        Inherits Label
        Public Overloads Property Alignment As LabelAlignment
        Public Property AlignmentSecondary As New List(Of LabelAlignment)
    End Class

    Public Class Line
        Public Property Color As Color
        Public Property Width As Integer
        Public Property Length As Integer
        Public Property DashStyle As Drawing2D.DashStyle
        Public Property EndCap As Drawing2D.LineCap
        Public Property Visible As Boolean = True
    End Class

    Public Class Background
        Public Sub New()
        End Sub
        Public Sub New(color As Color)
            Me.Color = color
        End Sub
        Public Property Color As Color
        Public Property ShadingEffectMode As ShadingEffectMode
    End Class

    Public Class Shadow
        Public Property Color As Color
        Public Property Depth As Integer
        Public Property ExpandBy As Single
        Public Property Visible As Boolean
    End Class

    Public Class Box
        Public Property Background As New Background
        Public Property Header As New BoxHeaderOptions
        Public Property InteriorLine As New Line
        Public Property Line As New Line
        Public Property Shadow As New Shadow
        Public Property Label As New Label
        Public Property Padding As Integer
        Public Property Visible As Boolean = True
        Public Property Position As Object
        Public Property CornerTopLeft As BoxCorner
        Public Property CornerBottomRight As BoxCorner
        Public Property DefaultCorner As BoxCorner
    End Class

    Public Class BoxHeaderOptions
        Public Property Background As New Background
        Public Property Label As New Label
        Public Property Line As New Line
        Public Property Shadow As New Shadow
    End Class

    Public Class TitleBox
        Inherits Box
        Public Property HeaderLabel As New Label
        Public Overloads Property Position As TitleBoxPosition
    End Class

    Public Class LegendBox
        Inherits Box
        Public Overloads Property Position As LegendBoxPosition
        Public Property Template As String
        Public Property Orientation As Orientation
        Public Property ListTopToBottom As Boolean
        Public Property DefaultEntry As New LegendEntry
        Public Property HeaderEntry As New LegendEntry
        Public Property LabelStyle As New Label
        Public Property ExtraEntries As New LegendEntryCollection

        Public Function Clone() As LegendBox
            Return DirectCast(MemberwiseClone(), LegendBox)
        End Function
    End Class

    Public Class LegendEntry
        Public Sub New()
        End Sub
        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
        Public Property Name As String
        Public Property Value As String
        Public Property SortOrder As Integer
        Public Property Visible As Boolean = True
        Public Property DividerLine As New Line
        Public Property Background As New Background
        Public Property LabelStyle As New Label
        Public Property Marker As New ElementMarker
        Public Property SeriesType As SeriesType
    End Class

    Public Class LegendEntryCollection
        Inherits List(Of LegendEntry)

        Public Sub New()
        End Sub
        Public Sub New(entries As LegendEntry())
            AddRange(entries)
        End Sub

        Public Overloads Sub Add(entries As LegendEntryCollection)
            AddRange(entries)
        End Sub
    End Class

    Public Class Annotation
        Inherits Box
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Label.Text = text
        End Sub
        Public Property DynamicSize As Boolean
        Public Property Orientation As Orientation
        Public Property Size As Size
    End Class

End Namespace
