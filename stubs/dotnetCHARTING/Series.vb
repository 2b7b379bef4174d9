' Stand-in for the dotnetCHARTING WinForms chart library (not served by any registry):
' series, elements and series collections keep what the code adds and hand it back; the
' Calculate methods compute their sums and linear trends from the elements held.

Namespace dotnetCHARTING.WinForms

    Public Class Element
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Sub New(name As String, yValue As Double)
            Me.Name = name
            Me.YValue = yValue
        End Sub
        Public Property Name As String = ""
        Public Property YValue As Double
        Public Property XValue As Double
        Public Property Volume As Double
        Public Property XDateTime As Date
        Public Property Color As Drawing.Color
        Public Property ShowValue As Boolean
        Public Property Transparency As Integer
        Public Property ToolTip As String
        Public Property SmartLabel As New SmartLabel
        Public Property LegendEntry As New LegendEntry
        Public Property DefaultSubValue As New SubValue
        Public Property Marker As New ElementMarker
    End Class

    Public Class ElementCollection
        Inherits List(Of Element)

        Public Overloads Sub Add(elements As ElementCollection)
            AddRange(elements)
        End Sub
    End Class

    Public Class Series
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Sub New(name As String, ParamArray elements As Element())
            Me.Name = name
            Me.Elements.AddRange(elements)
        End Sub
        Public Property Name As String = ""
        Public Property Elements As New ElementCollection
        Public Property Element As New Element
        Public Property DefaultElement As New Element
        Public Property Type As SeriesType
        Public Property Line As New Line
        Public Property YAxis As Axis
        Public Property XAxis As Axis
        Public Property LegendEntry As New LegendEntry
        Public Property Palette As Drawing.Color()
        Public Property GaugeType As GaugeType
        Public Property GaugeBorderShape As GaugeBorderShape
        Public Property GaugeBorderBox As New Box
        Public Property Background As New Background

        Public Sub AddElements(ParamArray elements As Element())
            Me.Elements.AddRange(elements)
        End Sub

        ' Sums over the elements of this one series: one element named name.
        Public Function Calculate(name As String, calc As Calculation) As Series
            Return New SeriesCollection(Me).Calculate(name, calc)
        End Function
    End Class

    Public Class SeriesCollection
        Inherits List(Of Series)

        Public Sub New()
        End Sub
        Public Sub New(ParamArray series As Series())
            AddRange(series)
        End Sub

        Public Overloads Sub Add(series As SeriesCollection)
            AddRange(series)
        End Sub

        Public Function Calculate(name As String) As Series
            Return Calculate(name, Calculation.Sum)
        End Function

        ' Sum: one element per element name (x date or position when unnamed), summing the
        ' Y values of all series. LinearTrend(Line): the least-squares line through the first
        ' series' Y values, one element for each of its elements.
        Public Function Calculate(name As String, calc As Calculation) As Series
            Dim result As New Series(name)
            Select Case calc
                Case Calculation.LinearTrend, Calculation.LinearTrendLine
                    If Count = 0 Then Return result
                    Dim src As ElementCollection = Me(0).Elements
                    Dim n As Integer = src.Count
                    Dim sx, sy, sxy, sxx As Double
                    For i As Integer = 0 To n - 1
                        Dim y As Double = ValueOf(src(i))
                        sx += i : sy += y : sxy += i * y : sxx += i * i
                    Next
                    Dim slope As Double = If(n > 1 AndAlso (n * sxx - sx * sx) <> 0, (n * sxy - sx * sy) / (n * sxx - sx * sx), 0)
                    Dim intercept As Double = If(n > 0, (sy - slope * sx) / n, 0)
                    For i As Integer = 0 To n - 1
                        result.Elements.Add(New Element With {.Name = src(i).Name, .XDateTime = src(i).XDateTime, .XValue = src(i).XValue, .YValue = intercept + slope * i})
                    Next
                Case Else
                    Dim byKey As New Dictionary(Of String, Element)
                    For Each s As Series In Me
                        For i As Integer = 0 To s.Elements.Count - 1
                            Dim e As Element = s.Elements(i)
                            Dim key As String = If(e.Name <> "", "n:" & e.Name, If(e.XDateTime <> Date.MinValue, "d:" & e.XDateTime.Ticks, "i:" & i))
                            Dim acc As Element = Nothing
                            If Not byKey.TryGetValue(key, acc) Then
                                acc = New Element With {.Name = e.Name, .XDateTime = e.XDateTime, .XValue = e.XValue, .YValue = 0}
                                byKey.Add(key, acc)
                                result.Elements.Add(acc)
                            End If
                            acc.YValue += ValueOf(e)
                        Next
                    Next
            End Select
            Return result
        End Function

        Private Shared Function ValueOf(e As Element) As Double
            Return If(Double.IsNaN(e.YValue), 0, e.YValue)
        End Function
    End Class

    Public Class SubValue
        Public Property Line As New Line
        Public Property Visible As Boolean
    End Class

    Public Class ElementMarker
        Public Property Type As ElementMarkerType
        Public Property Size As Integer
        Public Property Color As Drawing.Color
        Public Property Visible As Boolean = True
    End Class


End Namespace
