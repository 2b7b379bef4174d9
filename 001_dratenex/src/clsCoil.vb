''' <summary>
''' Holds the state of one coil as plain properties. These cover numbers and text for the coil, its
''' work order and card, a Boolean state, and several Double counters including a last known counter
''' value. Each property only reads or writes its backing field, with no validation, events or links
''' between properties, so keeping the counters consistent is up to callers.
''' </summary>
Public Class clsCoil
    Private coil_number As Integer
    Private coil_work_order As Integer
    Private work_order_no As String
    Private card_no As String
    Private coil_state As Boolean

    ''' <summary>
    ''' The counters and the changed-state value are Double, so they can hold fractional readings,
    ''' unlike the Integer coil and order numbers.
    ''' </summary>
    Private coil_counter As Double
    Private coil_work_order_counter As Double
    Private coil_active_order As Integer
    Private coil_changed_state_at As Double

    Private coil_last_know_coil_counter As Double

    Private strCoil_text As String
    ''' <summary>
    ''' Sets the state to False explicitly; every other field keeps its type default of 0 or Nothing
    ''' until assigned.
    ''' </summary>
    Public Sub New()
        coil_state = False
    End Sub
    Property CoilText As String
        Get
            Return strCoil_text
        End Get
        Set(value As String)
            strCoil_text = value
        End Set
    End Property
    Property CoilNumber As Integer
        Get
            Return coil_number
        End Get
        Set(value As Integer)
            coil_number = value
        End Set
    End Property
    Property CoilWorkOrder As Integer
        Get
            Return coil_work_order
        End Get
        Set(value As Integer)
            coil_work_order = value
        End Set
    End Property
    Property WorkOrderNo As String
        Get
            Return work_order_no
        End Get
        Set(value As String)
            work_order_no = value
        End Set
    End Property
    Property CardNo As String
        Get
            Return card_no
        End Get
        Set(value As String)
            card_no = value
        End Set
    End Property
    Property CoilState As Boolean
        Get
            Return coil_state
        End Get
        Set(value As Boolean)
            coil_state = value
        End Set
    End Property
    Property CoilCounter As Double
        Get
            Return coil_counter
        End Get
        Set(value As Double)
            coil_counter = value
        End Set
    End Property
    Property CoilWorkOrderCounter As Double
        Get
            Return coil_work_order_counter
        End Get
        Set(value As Double)
            coil_work_order_counter = value
        End Set
    End Property

    Property CoilActiveOrder As Integer
        Get
            Return coil_active_order
        End Get
        Set(value As Integer)
            coil_active_order = value
        End Set
    End Property

    Property CoilChangedStateAt As Double
        Get
            Return coil_changed_state_at
        End Get
        Set(value As Double)
            coil_changed_state_at = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by coil_last_know_coil_counter and kept apart from CoilCounter; nothing in this class
    ''' copies one into the other.
    ''' </summary>
    Property LastKnownCoilCounter As Double
        Get
            Return coil_last_know_coil_counter
        End Get
        Set(value As Double)
            coil_last_know_coil_counter = value
        End Set
    End Property
End Class
