''' <summary>
''' Holds one started assembly order as ten fields set by the constructor, of which only
''' Completed_cycles and Stop_time can change afterward. commit sends the company id and key plus
''' all ten fields through the objws call at once and returns True, while get_commit puts the same
''' twelve values, in the same order, into an Assembly_action_commit_started_order and returns it
''' without sending anything. Both methods catch any exception, log its message and return False or
''' Nothing instead of throwing.
''' </summary>
Public Class Started_Order
    Dim intRecord_no As Integer
    Dim strMachine_id As String
    Dim strPart_no As String
    Dim intPlanned_cycles As Integer
    Dim intCompleted_cycles As Integer
    Dim dtStart_time As DateTime
    Dim dtStop_time As DateTime
    Dim strUsername As String
    Dim strPart_description As String
    Dim strOrder_no As String
    Public ReadOnly Property Record_no As Integer
        Get
            Return intRecord_no
        End Get
    End Property
    Public ReadOnly Property Machine_id As String
        Get
            Return strMachine_id
        End Get
    End Property
    Public ReadOnly Property Part_no As String
        Get
            Return strPart_no
        End Get
    End Property
    Public ReadOnly Property Planned_cycles As Integer
        Get
            Return intPlanned_cycles
        End Get
    End Property
    ''' <summary>
    ''' Writable so progress can be recorded after construction; the new count reaches the server
    ''' only at the next commit or get_commit, which read the field then.
    ''' </summary>
    Public Property Completed_cycles As Integer
        Get
            Return intCompleted_cycles
        End Get
        Set(value As Integer)
            intCompleted_cycles = value
        End Set
    End Property
    Public ReadOnly Property Start_time As DateTime
        Get
            Return dtStart_time
        End Get
    End Property
    ''' <summary>
    ''' Like Completed_cycles, changed here but sent only by a later commit or get_commit.
    ''' </summary>
    Public Property Stop_time As DateTime
        Get
            Return dtStop_time
        End Get
        Set(value As DateTime)
            dtStop_time = value
        End Set
    End Property
    Public ReadOnly Property Username As String
        Get
            Return strUsername
        End Get
    End Property
    Public ReadOnly Property Part_description As String
        Get
            Return strPart_description
        End Get
    End Property
    Public ReadOnly Property Order_no As String
        Get
            Return strOrder_no
        End Get
    End Property

    ''' <summary>
    ''' Stores every argument as given, with no checks, so string fields may be Nothing.
    ''' </summary>
    Public Sub New(intRecord_no As Integer, strMachine_id As String, strPart_no As String, intPlanned_cycles As Integer, intCompleted_cycles As Integer, dtStart_time As DateTime, dtStop_time As DateTime, strUsername As String, strPart_description As String, strOrder_no As String)
        Me.intRecord_no = intRecord_no
        Me.strMachine_id = strMachine_id
        Me.strPart_no = strPart_no
        Me.intPlanned_cycles = intPlanned_cycles
        Me.intCompleted_cycles = intCompleted_cycles
        Me.dtStart_time = dtStart_time
        Me.dtStop_time = dtStop_time
        Me.strUsername = strUsername
        Me.strPart_description = strPart_description
        Me.strOrder_no = strOrder_no
    End Sub
    Public Overrides Function ToString() As String
        ' For example, order "1001" with description "Pin" gives "1001 : Pin"; a Nothing part
        ' joins as an empty string.
        Return strOrder_no + " : " + strPart_description

    End Function

    Public Function commit() As Boolean
        Try
            ' True means only that the call returned without throwing; no result of the call is
            ' examined.
            objws.fensavo_update_assembly_started_orders(StrCompany_id, StrCompany_key, intRecord_no, strMachine_id, strPart_no, intPlanned_cycles, intCompleted_cycles, dtStart_time, dtStop_time, strUsername, strPart_description, strOrder_no)
            Return True
        Catch ex As Exception
            logg("Exception in Started_Order - commit, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Reached only after an exception was caught and logged.
        Return False
    End Function
    Public Function get_commit() As Webservice_Write
        Try
            Dim wrt = New Assembly_action_commit_started_order(StrCompany_id, StrCompany_key, intRecord_no, strMachine_id, strPart_no, intPlanned_cycles, intCompleted_cycles, dtStart_time, dtStop_time, strUsername, strPart_description, strOrder_no)
            ' The write object is built without sending it, so the caller decides when and how it
            ' is sent.
            wrt.TTL = 1
            Return wrt
        Catch ex As Exception
            logg("Exception in Started_Order - get_commit, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Returned only when building the write object threw, so callers must check for Nothing.
        Return Nothing
    End Function


End Class
