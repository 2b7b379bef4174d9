' Models one machine with up to eight counter inputs and decides when their values should be
' written out, signalling that through WriteToFensavoLocalEvent. AddInput configures input slots
' by 1-based position and lowers the readiness flag. setCounterValue (or setIOValue) stores
' incoming values and can raise the event for the old value before overwriting it and for the new
' value afterwards. checkIfMachineShouldWrite adds timed writes based on TimeBetweenWrite. Every
' write goes through writeToFensavoLocal, which only raises the event when Initialized and
' GoodQuality both hold; Initialized also requires Loaded, which something outside this class
' sets.
Imports OpcLabs.EasyOpc.UA, OpcLabs.EasyOpc.UA.AddressSpace, OpcLabs.EasyOpc.UA.OperationModel, OpcLabs.BaseLib.ComInterop, OpcLabs.EasyOpc
''' <summary>
''' Holds up to eight counter inputs for one machine and raises WriteToFensavoLocalEvent when a
''' change or the interval calls for a write.
''' </summary>
Public Class OPC_Machine

    ''' <summary>
    ''' Previous is raised before a counter's new value is stored, so handlers still see the old
    ''' value. Current is raised after the store.
    ''' </summary>
    Public Enum ValueType
        Current
        [Previous]
    End Enum

    ''' <summary>
    ''' Fixed eight slots with indexes 0 to 7, addressed from outside as positions 1 to 8.
    ''' </summary>
    Public CounterValues(7) As OPC_CounterValue
    Public LoggingEnabled As Boolean = True
    ''' <summary>
    ''' Starts True but only means something together with Loaded and InputCount. AddInput sets it
    ''' to False, and it becomes True again once every slot reports Initialized.
    ''' </summary>
    Private _initialized As Boolean = True
    Public MachineId As String
    Public erp_connected As String
    Public OPC_Trigger_Item As String
    Public OPC_Trigger_Item_Value As String
    Public OPC_Trigger_Item_Quality As String
    Public Loaded As Boolean = False
    Private InputCount As Integer = 0
    ''' <summary>
    ''' Starting at DateTime.MinValue makes the first checkIfMachineShouldWrite call write at once,
    ''' provided the write gate passes.
    ''' </summary>
    Private LastWritten As DateTime = DateTime.MinValue
    Public LastMachineTransactionTimestamp As DateTime = DateTime.MinValue
    Public PreviousMachineTransactionTimestamp As DateTime = DateTime.MinValue
    Public CurrentMachineTransactionTimestamp As DateTime = DateTime.MinValue
    ''' <summary>
    ''' Stays -1 until the first AddInput copies that input's interval, and SetTimeBetweenWrite can
    ''' later lower it. With -1, the check adds +1 ms to Now, so every call writes.
    ''' </summary>
    Public TimeBetweenWrite As Integer = -1
    Public CheckQuality As Boolean = False

    Public Event WriteToFensavoLocalEvent(ByRef machine As OPC_Machine, ByVal ValueType As ValueType)

    Public Sub New(MachineId As String)
        Me.MachineId = MachineId

        'väldigt hårdkodat...
        For i As Integer = 0 To CounterValues.Length - 1
            CounterValues(i) = New OPC_CounterValue
        Next
    End Sub

    Public ReadOnly Property GoodQuality As Boolean
        Get
            If Not Me.CheckQuality Then Return True
            For Each value In Me.CounterValues
                If Not value Is Nothing Then
                    If Not value.GoodQuality Then
                        Return False
                    End If
                End If
            Next
            Return True
        End Get
    End Property

    Public ReadOnly Property Initialized() As Boolean
        Get
            Return (_initialized And Loaded And InputCount > 0)
        End Get
    End Property
    
    ''' <summary>
    ''' Positions are 1-based. For example, AddInput(3, ...) configures slot index 2. An
    ''' out-of-range position is ignored for the slot settings, but it still sets the machine
    ''' interval if unset and still forces a readiness recheck. InputCount counts accepted calls, so
    ''' repeating a position counts twice.
    ''' </summary>
    Public Sub AddInput(input As Integer, WriteOnChange As Boolean, TimeBetweenWrite As Integer, StorePreviousValueOnChange As Boolean)
        input -= 1 'Index 0-based

        If Me.TimeBetweenWrite = -1 Then Me.TimeBetweenWrite = TimeBetweenWrite
        If input >= 0 And input < CounterValues.Length Then
            CounterValues(input).Initialized = False
            CounterValues(input).WriteOnChange = WriteOnChange
            CounterValues(input).TimeBetweenWrite = TimeBetweenWrite
            CounterValues(input).StorePreviousValueOnChange = StorePreviousValueOnChange
            InputCount += 1
        End If
        _initialized = False
        CheckInitialized()
    End Sub
    
    ''' <summary>
    ''' Keeps the smallest interval among counters whose interval is not -1. For example, a machine
    ''' value of 5000 with counters at 5000 and 2000 ends at 2000.
    ''' </summary>
    Public Sub SetTimeBetweenWrite()
        For Each counter In Me.CounterValues
            If counter.TimeBetweenWrite <> -1 Then
                If counter.TimeBetweenWrite < Me.TimeBetweenWrite Then
                    Me.TimeBetweenWrite = counter.TimeBetweenWrite
                End If
            End If
        Next
    End Sub
    
    Public Sub setCounterValue(pos As Integer, value As Integer, goodQuality As Boolean)
        Try
            Dim index As Integer = pos - 1
            If index < CounterValues.Length And index >= 0 Then
                ' Compares against the value still in the slot, so the Previous event fires before
                ' anything is overwritten.
                If CounterValues(index).StorePreviousValueOnChange = True AndAlso CounterValues(index).Value <> value Then
                    writeToFensavoLocal(ValueType.Previous)
                End If

                Dim prev_value As Integer = CounterValues(index).Value
                CounterValues(index).Value = value
                CounterValues(index).Initialized = True
                CounterValues(index).GoodQuality = goodQuality
                ' Compares against the copy taken before the store, so Current is only raised when
                ' the value actually changed.
                If CounterValues(index).WriteOnChange = True AndAlso CounterValues(index).Value <> prev_value Then
                    writeToFensavoLocal(ValueType.Current)
                End If
                CheckInitialized()
            Else
                ' The logged index is the 0-based one. For example, position 9 is reported as 8.
                logg("OPC_machine - setCounterValue, " & index.ToString & " is out of bounds. CounterValues length = " & CounterValues.Length.ToString, LOGG_SUBSCRIPTION)
            End If
        Catch ex As Exception
            logg("Exception in OPC_Machine - setCounterValue, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    'Implemented for simplicity 
    Public Sub setIOValue(pos As Integer, value As Integer, goodQuality As Boolean)
        setCounterValue(pos, value, goodQuality)
    End Sub

    Public Sub checkIfMachineShouldWrite()
        Try
            ' Writes when the last write is older than TimeBetweenWrite milliseconds. For example,
            ' with 60000 a write happens once more than 60 seconds have passed since LastWritten.
            If LastWritten < Now.AddMilliseconds(-TimeBetweenWrite) Then
                writeToFensavoLocal(ValueType.Current)
            End If
        Catch ex As Exception
            logg("Exception in OPC_Machine - checkIfMachineShouldWrite, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    Public Sub writeToFensavoLocal(ValueType As ValueType)
        Try
            If (Initialized AndAlso GoodQuality) Then
                ' LastWritten only advances when the event is actually raised. A blocked write
                ' therefore leaves the timer expired, and the next check tries again.
                LastWritten = Now
                RaiseEvent WriteToFensavoLocalEvent(Me, ValueType)
            Else
                logg("OPC_Machine - writeToFensavoLocal, machine: " & MachineId & " is not initialized.", LOGG_COPY_TO_FENSAVO)
            End If
        Catch ex As Exception
            logg("Exception in OPC_Machine - writeToFensavoLocal, message: " & ex.Message, LOGG_EXCEPTION)
        End Try


    End Sub

    Private Sub CheckInitialized()
        If Not _initialized Then
            _initialized = IsInitialized()
        End If
    End Sub

    ''' <summary>
    ''' Once _initialized is True it short-circuits. Otherwise all eight slots must report
    ''' Initialized, including slots that never received an AddInput.
    ''' </summary>
    Private Function IsInitialized() As Boolean
        If _initialized Then Return True
        For i As Integer = 0 To CounterValues.Length - 1
            If Not CounterValues(i).Initialized Then
                Return False
            End If
        Next
        Return True
    End Function

    Public Overrides Function toString() As String
        Return MachineId
    End Function

End Class
