' Computes process capability from a window of measurements. addValue feeds a SingleQueue whose
' cap follows MaxSize. CalculateCpk copies and sorts the values, fills Average and Median,
' computes a population standard deviation, and then sets CpkValue and CpValue against UpperLimit
' and LowerLimit. Results, the validity flag, the time and the run length stay in public fields
' for callers to read after each call.
Imports System.Threading.Thread

Public Class Cpk_Queue

    Private queue As SingleQueue(Of Double)

    Private intMaxSize As Integer = 1000
    Private intMinSize As Integer = 100

    Public CpkValue As Double = -1
    Public CpValue As Double = -1

    Public CalculationDurations As Integer = -1
    Public UpperLimit As Double
    Public LowerLimit As Double

    Public StandardDeviation As Double = -1
    Public Average As Double = -1
    Public Median As Double = 0

    Public LastCalculated As DateTime

    Public ValidCalculation As Boolean = False

    Public Sub New(Optional MaxSize As Integer = 1000, Optional MinSize As Integer = 100)
        ' The queue is created before MaxSize is assigned because the MaxSize setter throws when
        ' the queue is Nothing.
        queue = New SingleQueue(Of Double)()
        Me.MaxSize = MaxSize
        intMinSize = MinSize
    End Sub

    Public Function ToArray() As Double()
        Return queue.ToArray()
    End Function

    Public Property MaxSize() As Integer
        Get
            Return intMaxSize
        End Get
        Set(ByVal value As Integer)

            If value <= 0 Then
                Throw New ArgumentException("MaxSize must be greater than 0.")
            End If

            If queue Is Nothing Then
                Throw New NullReferenceException("Queue is null.")
            End If

            queue.MaxSize = value
            intMaxSize = value
        End Set
    End Property

    Public Property MinSize() As Integer
        Get
            Return intMinSize
        End Get
        Set(ByVal value As Integer)

            If value <= 0 Then
                Throw New ArgumentException("MinSize must be greater than 0.")
            End If

            intMinSize = value
        End Set
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return queue.Count
        End Get
    End Property

    Public Sub addValue(ByVal value As Double)
        queue.addValue(value)
    End Sub

    Public Sub RemoveFirst()
        queue.Pop()
    End Sub

    Public Sub clear()
        queue.clear()
    End Sub

    Public Sub CalculateCpk()
        Dim previousDt As DateTime = Now

        ValidCalculation = False

        ' Below MinSize nothing is recomputed, so every statistic keeps its previous value while
        ' ValidCalculation stays False.
        If Count >= MinSize Then

            Dim values() As Double = queue.ToArray()

            Array.Sort(values)

            CalculateAverageAndMedian(values)
            ' Must follow CalculateAverageAndMedian, because the deviation reads the mean from the
            ' Average field.
            CalculateStandardDeviation(values)

            ' A zero deviation, or a limit left at Double.MaxValue or Double.MinValue, gives both
            ' indices Double.MaxValue and leaves ValidCalculation False.
            If StandardDeviation = 0 Or UpperLimit = Double.MaxValue Or LowerLimit = Double.MinValue Then
                CpkValue = Double.MaxValue
                CpValue = Double.MaxValue
            Else
                ' Cpk is the distance to the nearer limit in units of 3 sigma. Example: limits 4
                ' and 10, average 8 and deviation 0.5 give min(2/1.5, 4/1.5) = 1.33, and Cp = 6/3
                ' = 2.
                CpkValue = Math.Min((UpperLimit - Average) / (3 *
                                                              StandardDeviation),
                                    (Average - LowerLimit) / (3 * StandardDeviation))


                CpValue = (UpperLimit - LowerLimit) / (6 * StandardDeviation)
                ValidCalculation = True
            End If
        End If
        Dim NowDt As DateTime = Now
        Dim delta As TimeSpan = NowDt.Subtract(previousDt)
        LastCalculated = Now
        ' Records the whole elapsed time in milliseconds, so a 1.2 s run records 1200.
        CalculationDurations = CInt(delta.TotalMilliseconds)
    End Sub

    ''' <summary>
    ''' Divides by the count, not the count minus one. For example, values 2 and 4 with average 3
    ''' give sqrt((1 + 1) / 2) = 1.
    ''' </summary>
    Private Sub CalculateStandardDeviation(ByVal values() As Double)

        StandardDeviation = 0.0

        If values.Length > 0 Then

            For Each value As Double In values
                StandardDeviation += Math.Pow((value - Average), 2)
            Next

            StandardDeviation = (StandardDeviation / values.Length)
            StandardDeviation = Math.Sqrt(StandardDeviation)
        End If
    End Sub

    Private Sub CalculateAverageAndMedian(ByVal values As Double())
        Average = 0.0

        If values.Length > 0 Then
            If values.Length = 1 Then
                Median = values(0)
            Else
                ' For an even count this takes the upper of the two middle values: four sorted
                ' values give index 2, the third.
                Median = values(values.Length \ 2)
            End If

            For Each value As Double In values
                Average += value
            Next

            Average = (Average / values.Length)
        End If
    End Sub
End Class
