' A user control that shows one integer value on a vertical linear gauge inside a captioned group
' box, with green, yellow and red bands. The public properties only store their values in private
' fields; the header is the one exception and updates the caption at once. show_me copies the
' stored bounds, bands and value onto the gauge's first scale, so property changes appear only
' after it runs. A click on the gauge also runs it. GetGaugeRangeBar looks up a range bar by gauge
' index and bar index for setup_range.
Imports DevExpress.Charts.Model
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Win.Gauges.Linear
Imports OpcLabs.EasyOpc.DataAccess

Public Class ucSingle_value_vertical_chart
    ''' <summary>
    ''' The band limits are in scale units and are read only by show_me. Nothing checks that a start
    ''' is at most its end or that a band lies inside min_value to max_value.
    ''' </summary>
    Private iGreen_range_start As Integer
    Private iGreen_range_end As Integer
    Private iYellow_range_start As Integer
    Private iYellow_range_end As Integer
    Private iRed_range_start As Integer
    Private iRed_range_end As Integer
    ''' <summary>
    ''' Becomes the gauge scale's Value in show_me.
    ''' </summary>
    Private iValue As Integer
    Private strFooter As String
    Private iMin_value As Integer
    Private iMax_value As Integer
    Private strHeader As String
    ''' <summary>
    ''' This setter is the only one that changes the display at once, because it also writes the
    ''' group box caption.
    ''' </summary>
    Public Property header_text As String
        Get
            Return strHeader
        End Get
        Set(ByVal value As String)
            strHeader = value
            gpbUcSingle_value_vertical_chart.Text = value
        End Set
    End Property
    ''' <summary>
    ''' This setter and the ones below only store the value. Call show_me afterwards to redraw the
    ''' gauge.
    ''' </summary>
    Public Property green_range_start As Integer
        Get
            Return iGreen_range_start
        End Get
        Set(value As Integer)
            iGreen_range_start = value
        End Set
    End Property
    Public Property green_range_end As Integer
        Get
            Return iGreen_range_end
        End Get
        Set(value As Integer)
            iGreen_range_end = value
        End Set
    End Property
    Public Property yellow_range_start As Integer
        Get
            Return iYellow_range_start
        End Get
        Set(value As Integer)
            iYellow_range_start = value
        End Set
    End Property
    Public Property yellow_range_end As Integer
        Get
            Return iYellow_range_end
        End Get
        Set(value As Integer)
            iYellow_range_end = value
        End Set
    End Property
    Public Property red_range_start As Integer
        Get
            Return iRed_range_start
        End Get
        Set(value As Integer)
            iRed_range_start = value
        End Set
    End Property
    Public Property red_range_end As Integer
        Get
            Return iRed_range_end
        End Get
        Set(value As Integer)
            iRed_range_end = value
        End Set
    End Property
    Public Property footer As String
        Get
            Return strFooter
        End Get
        Set(value As String)
            strFooter = value
        End Set
    End Property
    Public Property assigned_value As Integer
        Get
            Return iValue
        End Get
        Set(value As Integer)
            iValue = value
        End Set
    End Property

    Public Property min_value As Integer
        Get
            Return iMin_value
        End Get
        Set(value As Integer)
            iMin_value = value
        End Set
    End Property
    Public Property max_value As Integer
        Get
            Return iMax_value
        End Get
        Set(value As Integer)
            iMax_value = value
        End Set
    End Property
    ''' <summary>
    ''' Writes min_value, max_value, the green, yellow and red ranges and the value to the first
    ''' scale of LinearGauge1, the only scale the designer adds. All fields start at 0, so calling
    ''' this before setting them gives a 0 to 0 scale.
    ''' </summary>
    Public Sub show_me()
        Try
            ' Scales.Item(0) throws if the gauge has no scale. The Catch below logs that failure
            ' instead of letting it leave the method.
            Dim scale As LinearScaleComponent = LinearGauge1.Scales.Item(0)
            ' Each call builds new range objects and does not reuse the ones already on the scale.
            Dim ls1 As LinearScaleRange = New LinearScaleRange()
            Dim ls2 As LinearScaleRange = New LinearScaleRange()
            Dim ls3 As LinearScaleRange = New LinearScaleRange()
            Dim sb1 As SolidBrushObject = New SolidBrushObject(Color.Green)
            Dim sb2 As SolidBrushObject = New SolidBrushObject(Color.Yellow)
            Dim sb3 As SolidBrushObject = New SolidBrushObject(Color.Red)
            ' For example, min 0 and max 100 give a scale from 0 to 100 before the bands are
            ' placed on it.
            scale.MinValue = iMin_value
            scale.MaxValue = iMax_value
            ls1.StartValue = iGreen_range_start
            ls1.EndValue = iGreen_range_end
            ls1.AppearanceRange.ContentBrush = sb1
            ls2.StartValue = iYellow_range_start
            ls2.EndValue = iYellow_range_end
            ls2.AppearanceRange.ContentBrush = sb2
            ls3.StartValue = iRed_range_start
            ls3.EndValue = iRed_range_end
            ls3.AppearanceRange.ContentBrush = sb3
            ' Clearing first keeps repeated calls from piling up ranges: after two calls the scale
            ' holds 3 ranges, not 6.
            scale.Ranges.Clear()
            ' Ranges are added in a fixed order: green, then yellow, then red.
            scale.Ranges.Add(ls1)
            scale.Ranges.Add(ls2)
            scale.Ranges.Add(ls3)
            scale.Value = iValue

        Catch ex As Exception
            ' A failure partway through leaves the steps done so far in place. For example, a
            ' throw after the bounds are set keeps the new min and max.
            logg("Errors occurred in ucSingle_value_certical_chart, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    ''' <summary>
    ''' Clicking the gauge reapplies all stored values.
    ''' </summary>
    Private Sub GaugeControl1_Click(sender As Object, e As EventArgs) Handles gcGauge.Click
        show_me()
    End Sub
    ''' <summary>
    ''' Fetches range bar iRange_index of gauge 0. The lookup sits outside the Try, so a bad index
    ''' raises an error to the caller.
    ''' </summary>
    Private Sub setup_range(ByVal iRange_index As Integer, ByVal brBrush As SolidBrushObject, ByVal iStart_value As Integer, ByVal iEnd_value As Integer)
        Dim rbRange As LinearScaleRangeBarComponent = GetGaugeRangeBar(gcGauge, 0, iRange_index)
        Try

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' DirectCast throws if the gauge at gaugeIndex is not a linear gauge, and Item throws if
    ''' either index is out of range.
    ''' </summary>
    Private Function GetGaugeRangeBar(ByVal gaugeControl As GaugeControl, ByVal gaugeIndex As Int32, ByVal rangeBarIndex As Int32) As LinearScaleRangeBarComponent
        ' Get the gauge by given index
        Dim g As DevExpress.XtraGauges.Win.Base.ILinearGauge = DirectCast(gaugeControl.Gauges.Item(gaugeIndex), DevExpress.XtraGauges.Win.Base.ILinearGauge)

        ' Get the range bar by given index
        Return g.RangeBars.Item(rangeBarIndex)
    End Function
End Class
