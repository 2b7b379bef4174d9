''' <summary>
''' Holds one machine's configuration as plain settable properties. These cover the department, zone
''' and category the machine belongs to, with their descriptions, and its id and description. They
''' also cover stop-reason and priority-image settings, ERP connection values, two flags, and yellow
''' and green limits for Q and for speed deviation. A day break time and a week start day complete
''' the set. Each property only reads or writes its private backing field, with no validation,
''' conversion or change notification, so callers can fill it in any order.
''' </summary>
Public Class Machine
    ''' <summary>
    ''' String fields start as Nothing until their setter runs, so code reading an unset property
    ''' receives Nothing and must allow for it.
    ''' </summary>
    Dim strDepartment As String
    Dim strDepartment_description As String
    Dim strZone As String
    Dim strZone_description As String
    Dim strCategory As String
    Dim strCategory_description As String
    Dim strMachine_id As String
    Dim strMachine_description As String
    Dim strStop_reason_category As String
    Dim strPriority_image As String
    ''' <summary>
    ''' Holds whatever integer the caller assigns and reads back as 0 if it was never set.
    ''' </summary>
    Dim intMin_stop_time_for_coding As Integer
    ''' <summary>
    ''' The ERP connection type and resource are stored and returned unchanged; this class does not
    ''' interpret them.
    ''' </summary>
    Dim strErp_connection_type As String
    Dim strErp_resource As String
    ''' <summary>
    ''' Both flags default to False until assigned.
    ''' </summary>
    Dim bolManual_machine As Boolean
    Dim bolShow_description As Boolean
    ''' <summary>
    ''' Each yellow and green limit is stored on its own. Nothing here checks that one lies above or
    ''' below the other, so any ordering must be kept by the code that sets them.
    ''' </summary>
    Dim intQ_yellow_limit As Integer
    Dim intQ_green_limit As Integer
    Dim intSpeed_deviation_yellow_limit As Integer
    Dim intSpeed_deviation_green_limit As Integer
    ''' <summary>
    ''' A Date field defaults to Date.MinValue when never assigned, and any consumer that compares
    ''' against it must tolerate that value.
    ''' </summary>
    Dim dteDay_break_time As Date
    ''' <summary>
    ''' Stored as a plain Integer with no range check, so any value, including a negative one, is
    ''' accepted.
    ''' </summary>
    Dim intWeek_start_day As Integer

    Public Property week_start_day() As Integer
        Get
            Return intWeek_start_day
        End Get
        Set(ByVal Value As Integer)
            intWeek_start_day = Value
        End Set
    End Property

    ''' <summary>
    ''' The setter keeps the full Date passed in, including its date part; nothing reduces it to a
    ''' time of day.
    ''' </summary>
    Public Property Day_break_time() As Date
        Get
            Return dteDay_break_time
        End Get
        Set(ByVal Value As Date)
            dteDay_break_time = Value
        End Set
    End Property

    Public Property Department() As String
        Get
            Return strDepartment
        End Get
        Set(ByVal Value As String)
            strDepartment = Value
        End Set
    End Property

    Public Property Department_description() As String
        Get
            Return strDepartment_description
        End Get
        Set(ByVal Value As String)
            strDepartment_description = Value
        End Set
    End Property

    Public Property Zone() As String
        Get
            Return strZone
        End Get
        Set(ByVal Value As String)
            strZone = Value
        End Set
    End Property

    Public Property Zone_description() As String
        Get
            Return strZone_description
        End Get
        Set(ByVal Value As String)
            strZone_description = Value
        End Set
    End Property

    Public Property Category() As String
        Get
            Return strCategory
        End Get
        Set(ByVal Value As String)
            strCategory = Value
        End Set
    End Property

    Public Property Category_description() As String
        Get
            Return strCategory_description
        End Get
        Set(ByVal Value As String)
            strCategory_description = Value
        End Set
    End Property

    Public Property Machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal Value As String)
            strMachine_id = Value
        End Set
    End Property

    Public Property Machine_description() As String
        Get
            Return strMachine_description
        End Get
        Set(ByVal Value As String)
            strMachine_description = Value
        End Set
    End Property

    Public Property Stop_reason_category() As String
        Get
            Return strStop_reason_category
        End Get
        Set(ByVal Value As String)
            strStop_reason_category = Value
        End Set
    End Property

    Public Property Priority_image() As String
        Get
            Return strPriority_image
        End Get
        Set(ByVal Value As String)
            strPriority_image = Value
        End Set
    End Property

    Public Property Min_stop_time_for_coding() As Integer
        Get
            Return intMin_stop_time_for_coding
        End Get
        Set(ByVal Value As Integer)
            intMin_stop_time_for_coding = Value
        End Set
    End Property

    Public Property Erp_connection_type() As String
        Get
            Return strErp_connection_type
        End Get
        Set(ByVal Value As String)
            strErp_connection_type = Value
        End Set
    End Property

    Public Property Erp_resource() As String
        Get
            Return strErp_resource
        End Get
        Set(ByVal Value As String)
            strErp_resource = Value
        End Set
    End Property

    Public Property Manual_machine() As Boolean
        Get
            Return bolManual_machine
        End Get
        Set(ByVal Value As Boolean)
            bolManual_machine = Value
        End Set
    End Property

    Public Property Show_description() As Boolean
        Get
            Return bolShow_description
        End Get
        Set(ByVal Value As Boolean)
            bolShow_description = Value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as the other limits: the value passes straight through with no clamping, so
    ''' callers see exactly what was last assigned.
    ''' </summary>
    Public Property Q_yellow_limit() As Integer
        Get
            Return intQ_yellow_limit
        End Get
        Set(ByVal Value As Integer)
            intQ_yellow_limit = Value
        End Set
    End Property

    Public Property Q_green_limit() As Integer
        Get
            Return intQ_green_limit
        End Get
        Set(ByVal Value As Integer)
            intQ_green_limit = Value
        End Set
    End Property

    Public Property Speed_deviation_yellow_limit() As Integer
        Get
            Return intSpeed_deviation_yellow_limit
        End Get
        Set(ByVal Value As Integer)
            intSpeed_deviation_yellow_limit = Value
        End Set
    End Property

    Public Property Speed_deviation_green_limit() As Integer
        Get
            Return intSpeed_deviation_green_limit
        End Get
        Set(ByVal Value As Integer)
            intSpeed_deviation_green_limit = Value
        End Set
    End Property
End Class
