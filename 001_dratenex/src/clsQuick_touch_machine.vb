''' <summary>
''' Holds the state of one machine as plain properties: id and description, the current stop reason
''' with its description, category and start time, status text and colour, a loaded flag, a reset
''' time and a calendar stop duration. Every property only reads or writes its private field, with
''' no validation, conversion or change notification.
''' </summary>
Public Class clsQuick_touch_machine

    Private strMachine_id As String
    Private strMachine_description As String
    Private strCurrent_stop_reason As String
    Private strCurrent_stop_reason_description As String
    ''' <summary>
    ''' The stop start time is kept as text, unlike the reset time, so callers must parse or format
    ''' it themselves.
    ''' </summary>
    Private strCurrent_stop_start_time As String
    Private strStatus As String
    ''' <summary>
    ''' The colour is an uninterpreted string; this class does not map the status to a colour.
    ''' </summary>
    Private strMachine_status_color As String
    Private strStop_reason_category As String
    ''' <summary>
    ''' Starts False, so a new instance reports its stop reasons as not loaded until a caller sets
    ''' the flag.
    ''' </summary>
    Private bolStopreasons_loaded As Boolean = False
    ''' <summary>
    ''' Holds DateTime.MinValue until assigned.
    ''' </summary>
    Private dtCurrent_stop_reason_reset_time As DateTime
    ''' <summary>
    ''' Defaults to 0; the class attaches no unit to the number.
    ''' </summary>
    Private intCalendar_stop_time_duration As Integer

    Public Property machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property

    Public Property machine_description As String
        Get
            Return strMachine_description
        End Get
        Set(value As String)
            strMachine_description = value
        End Set
    End Property

    Public Property current_stop_reason As String
        Get
            Return strCurrent_stop_reason
        End Get
        Set(value As String)
            strCurrent_stop_reason = value
        End Set
    End Property

    Public Property current_stop_reason_description As String
        Get
            Return strCurrent_stop_reason_description
        End Get
        Set(value As String)
            strCurrent_stop_reason_description = value
        End Set
    End Property

    Public Property current_stop_start_time As String
        Get
            Return strCurrent_stop_start_time
        End Get
        Set(value As String)
            strCurrent_stop_start_time = value
        End Set
    End Property

    Public Property status As String
        Get
            Return strStatus
        End Get
        Set(value As String)
            strStatus = value
        End Set
    End Property

    Public Property machine_status_color As String
        Get
            Return strMachine_status_color
        End Get
        Set(value As String)
            strMachine_status_color = value
        End Set
    End Property

    Public Property stop_reason_category As String
        Get
            Return strStop_reason_category
        End Get
        Set(value As String)
            strStop_reason_category = value
        End Set
    End Property

    Public Property stop_reasons_loaded As Boolean
        Get
            Return bolStopreasons_loaded
        End Get
        Set(value As Boolean)
            bolStopreasons_loaded = value
        End Set
    End Property

    Public Property current_stop_reason_reset_time As DateTime
        Get
            Return dtCurrent_stop_reason_reset_time
        End Get
        Set(value As DateTime)
            dtCurrent_stop_reason_reset_time = value
        End Set
    End Property

    Public Property calendar_stop_time_duration As Integer
        Get
            Return intCalendar_stop_time_duration
        End Get
        Set(value As Integer)
            intCalendar_stop_time_duration = value
        End Set
    End Property
End Class
