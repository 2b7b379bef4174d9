''' <summary>
''' One machine's running order progress and next-order planning. Unset dates stay Date.MinValue and
''' unset numbers stay zero.
''' </summary>
Public Class Attention_overview

    ''' <summary>
    ''' Machine key and a separate free-text description; the two are set independently and neither
    ''' is derived from the other.
    ''' </summary>
    Private strMachine As String
    Private strMachine_description As String
    Private intShow_description As Integer
    Private strPart As String
    ''' <summary>
    ''' Planned and run cycle counts feed RemainingCycles, RemainingCycleTimeMinutes and
    ''' PercentDoneCycles, so changing either one moves all three results at once.
    ''' </summary>
    Private dblPlannedCycles As Double
    Private dblRunCycles As Double
    Private intPercentDone As Integer
    Private strNextToolId As String
    ''' <summary>
    ''' Produced quantity is paired with dblPlannedQty below, and PercentDoneProduced compares the
    ''' two.
    ''' </summary>
    Private dblProducedQty As Double
    Private dtNextSetup As Date
    Private intPlannedCycles As Double
    ''' <summary>
    ''' Per-cycle time is reached only through CycleTimeSeconds and is multiplied into
    ''' RemainingCycleTimeMinutes.
    ''' </summary>
    Private dblCycleTime As Double
    Private dtEndTime As Date
    ''' <summary>
    ''' Held behind the NextPartNo property, so callers see that name rather than this field's name.
    ''' </summary>
    Private strNextArticleNo As String
    Private dblPlannedQty As Double
    Private dtNextOrderStart As Date
    Private intMargin As String
    Private intCavities As Integer
    Private intCavity_reduction As Integer
    Private strCard_no As String
    Private strNext_card_no As String
    ''' <summary>
    ''' Stored exactly as given; it is not derived from RemainingCycleTimeMinutes or from the dates
    ''' below.
    ''' </summary>
    Private dblOrder_remaining_hours As Double
    ''' <summary>
    ''' Both dates stay Date.MinValue until set, and Current_order_margin treats that value as
    ''' unset.
    ''' </summary>
    Private dtOrder_finished As Date
    Private dtPlanned_end_time As Date

    ''' <summary>
    ''' Hours between order finish and planned end, positive when the order finishes before the
    ''' planned end. Counted in minutes and rounded to two decimals. Example: finished 08:00,
    ''' planned end 09:30 gives 90 / 60 = 1.5.
    ''' </summary>
    Public ReadOnly Property Current_order_margin() As Double
        Get
            ' The And here evaluates both comparisons; a real margin needs both dates set.
            If dtOrder_finished <> Date.MinValue And dtPlanned_end_time <> Date.MinValue Then
                ' DateDiff subtracts the first argument from the second, so a finish after the
                ' planned end gives a negative margin. Example: finished 09:30 and planned end
                ' 08:00 gives -90 / 60 = -1.5. Only whole minutes are counted, so seconds never
                ' reach the result.
                Current_order_margin = Math.Round(DateDiff(DateInterval.Minute, Me.dtOrder_finished, Me.dtPlanned_end_time) / 60, 2)
            Else
                ' A missing date yields 0, the same value an order finishing exactly at its
                ' planned end gets, so this property alone cannot tell the two cases apart.
                Current_order_margin = Math.Round(0, 2)
            End If
        End Get
    End Property

    Public Property Planned_end_time() As Date
        Get
            Return dtPlanned_end_time
        End Get
        Set(ByVal value As Date)
            dtPlanned_end_time = value
        End Set
    End Property

    Public Property Order_finished() As Date
        Get
            Return dtOrder_finished
        End Get
        Set(ByVal value As Date)
            dtOrder_finished = value
        End Set
    End Property

    Public Property Show_description() As Integer
        Get
            Return intShow_description
        End Get
        Set(ByVal value As Integer)
            intShow_description = value
        End Set
    End Property

    Public Property Machine_Description() As String
        Get
            Return strMachine_description
        End Get

        Set(ByVal value As String)
            strMachine_description = value
        End Set
    End Property

    Public Property Order_remaining_hours() As Double
        Get
            Return dblOrder_remaining_hours
        End Get
        Set(ByVal value As Double)
            dblOrder_remaining_hours = value
        End Set
    End Property

    Public Property Next_card_no() As String
        Get
            Return strNext_card_no
        End Get
        Set(ByVal value As String)
            strNext_card_no = value
        End Set
    End Property

    Public Property Cavity_reduction() As Integer
        Get
            Return intCavity_reduction
        End Get
        Set(ByVal value As Integer)
            intCavity_reduction = value
        End Set
    End Property

    Public Property Card_no() As String
        Get
            Return strCard_no
        End Get
        Set(ByVal value As String)
            strCard_no = value
        End Set
    End Property

    Public Property Cavities() As Integer
        Get
            Return intCavities
        End Get
        Set(ByVal value As Integer)
            intCavities = value
        End Set
    End Property

    Public Property NextOrderStart() As Date
        Get
            Return dtNextOrderStart
        End Get
        Set(ByVal value As Date)
            dtNextOrderStart = value
        End Set
    End Property

    Public Property PlannedQty() As Double
        Get
            Return dblPlannedQty
        End Get
        Set(ByVal value As Double)
            dblPlannedQty = value
        End Set
    End Property

    Public Property ProducedQty() As Double
        Get
            Return dblProducedQty
        End Get
        Set(ByVal value As Double)
            dblProducedQty = value
        End Set
    End Property

    Public Property NextPartNo() As String
        Get
            Return strNextArticleNo
        End Get
        Set(ByVal value As String)
            strNextArticleNo = value
        End Set
    End Property


    Public Property EndTime() As Date
        Get
            Return dtEndTime
        End Get
        Set(ByVal value As Date)
            dtEndTime = value
        End Set
    End Property

    ''' <summary>
    ''' Remaining cycles times the value held by CycleTimeSeconds, so the result is in that value's
    ''' unit. Example: 1000 planned, 400 run, 30 per cycle gives 600 × 30 = 18000.
    ''' </summary>
    Public ReadOnly Property RemainingCycleTimeMinutes() As Double
        Get
            ' Nothing checks that run cycles stay within the planned count. When they exceed it
            ' the result turns negative. Example: 1000 planned, 1100 run and 30 per cycle gives
            ' -100 × 30 = -3000.
            Return (dblPlannedCycles - dblRunCycles) * dblCycleTime
        End Get

    End Property

    ''' <summary>
    ''' The getter and setter share dblCycleTime with RemainingCycleTimeMinutes without converting
    ''' it, so the unit a caller supplies here is the unit that comes out there.
    ''' </summary>
    Public Property CycleTimeSeconds() As Double
        Get
            Return Me.dblCycleTime
        End Get
        Set(value As Double)
            Me.dblCycleTime = value
        End Set
    End Property

    ''' <summary>
    ''' Goes negative once run cycles exceed planned cycles.
    ''' </summary>
    Public ReadOnly Property RemainingCycles() As Double
        Get
            Return dblPlannedCycles - dblRunCycles
        End Get

    End Property

    ''' <summary>
    ''' Rounded share of produced against planned quantity. It is 0 when either value is zero or
    ''' negative and can exceed 100 on overproduction. Example: 250 of 1000 gives 25. Math.Round
    ''' rounds halves to even, so 12.5 gives 12.
    ''' </summary>
    Public ReadOnly Property PercentDoneProduced() As Integer
        Get
            ' Both values must be positive. Otherwise a zero planned quantity would divide by zero
            ' and give infinity, or NaN when the produced quantity is zero too.
            If Me.dblProducedQty > 0 And Me.dblPlannedQty > 0 Then
                ' The rounded Double is narrowed to Integer on return. Example: 333 of 1000 gives
                ' 33.3, which rounds to 33.
                Return Math.Round(Me.dblProducedQty / Me.dblPlannedQty * 100)
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Same rule as PercentDoneProduced, using run against planned cycles. Example: 400 of 1000
    ''' gives 40.
    ''' </summary>
    Public ReadOnly Property PercentDoneCycles() As Integer
        Get
            ' This guard mirrors PercentDoneProduced, so zero or negative run cycles give 0 rather
            ' than a negative percentage.
            If Me.dblRunCycles > 0 And Me.dblPlannedCycles > 0 Then
                ' Example: 1500 run of 1000 planned gives 150, above 100 just as overproduction
                ' does.
                Return Math.Round(Me.dblRunCycles / Me.dblPlannedCycles * 100)
            Else
                Return 0
            End If
        End Get
    End Property


    Public Property Machine() As String
        Get
            Return Me.strMachine
        End Get
        Set(value As String)
            Me.strMachine = value
        End Set
    End Property

    Public Property Part() As String
        Get
            Return Me.strPart
        End Get
        Set(ByVal value As String)
            Me.strPart = value
        End Set
    End Property

    Public Property PlannedCycles() As Double
        Get
            Return Me.dblPlannedCycles
        End Get
        Set(value As Double)
            Me.dblPlannedCycles = value
        End Set
    End Property

    ''' <summary>
    ''' The next setup and NextOrderStart are independent dates. Nothing in this class orders them
    ''' or relates them to EndTime.
    ''' </summary>
    Public Property NextSetup() As Date
        Get
            Return Me.dtNextSetup
        End Get
        Set(value As Date)
            Me.dtNextSetup = value
        End Set
    End Property

    Public Property RunCycles() As Double
        Get
            Return Me.dblRunCycles
        End Get
        Set(value As Double)
            Me.dblRunCycles = value
        End Set
    End Property

    Public Property NextToolId() As String
        Get
            Return Me.strNextToolId
        End Get
        Set(value As String)
            Me.strNextToolId = value
        End Set
    End Property

    Public Property Margin() As Integer
        Get
            Return Me.intMargin
        End Get
        Set(value As Integer)
            Me.intMargin = value
        End Set
    End Property


End Class
