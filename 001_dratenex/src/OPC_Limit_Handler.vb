''' <summary>
''' Sorts each reading for one record into a band and keeps four OPC_Limit counters that track runs
''' of consecutive readings in the upper limit, upper alarm, lower limit and lower alarm bands.
''' addValue asks getBand for the band, bumps that band's counter, zeroes the other three and feeds
''' the reading into a Cpk_Queue; unreasonable readings are only logged. Callers then poll the
''' Exceeded functions or getExceededLimit to learn which rule, if any, has reached its quantity,
''' and can act on the returned OPC_Limit.
''' </summary>
Public Class OPC_Limit_Handler
    Public record_no As Integer
    Public dblNominal_value As Double
    Public dblUpper_limit As Double
    Public dblLower_limit As Double
    Public dblUpper_reasonable_limit As Double
    Public dblLower_reasonable_limit As Double
    Public dblUpper_alarm_limit As Double
    Public dblLower_alarm_limit As Double
    Public dblCpk_limit As Double
    Public strCpk_alarm_code As String
    Public cpkQueue As Cpk_Queue
    Public intCpk_max_queue As Integer
    Public intCpk_min_queue As Integer
    Public intCpk_record_link As Integer
    Public lmtRecurring_outside_upper_limit As OPC_Limit
    Public lmtRecurring_outside_lower_limit As OPC_Limit
    Public lmtRecurring_outside_upper_alarm As OPC_Limit
    Public lmtRecurring_outside_lower_alarm As OPC_Limit
    Sub New(record_no As Integer, dblNominal_value As Double, dblUpper_limit As Double,
            dblLower_limit As Double, dblUpper_reasonable_limit As Double,
            dblLower_reasonable_limit As Double, dblUpper_alarm_limit As Double,
            dblLower_alarm_limit As Double, dblCpk_limit As Double,
            lmtRecurring_outside_upper_limit As OPC_Limit,
            lmtRecurring_outside_lower_limit As OPC_Limit,
            lmtRecurring_outside_upper_alarm As OPC_Limit,
            lmtRecurring_outside_lower_alarm As OPC_Limit,
            intCpk_maxsize As Integer, intCpk_minsize As Integer, intCpk_record_link As Integer,
            dblCpk_upper_limit As Double, dblCpk_lower_limit As Double,
            strCpk_alarm_code As String)
        Me.record_no = record_no
        Me.dblNominal_value = dblNominal_value
        Me.dblUpper_limit = dblUpper_limit
        Me.dblLower_limit = dblLower_limit
        Me.dblUpper_reasonable_limit = dblUpper_reasonable_limit
        Me.dblLower_reasonable_limit = dblLower_reasonable_limit
        Me.dblUpper_alarm_limit = dblUpper_alarm_limit
        Me.dblLower_alarm_limit = dblLower_alarm_limit
        Me.dblCpk_limit = dblCpk_limit
        Me.strCpk_alarm_code = strCpk_alarm_code
        Me.intCpk_min_queue = intCpk_minsize
        Me.intCpk_max_queue = intCpk_maxsize
        Me.intCpk_record_link = intCpk_record_link
        ' The queue is always built with fixed constructor arguments; a size argument of -1 keeps
        ' what that constructor set, any other value overrides it.
        cpkQueue = New Cpk_Queue(1000, 100)
        If Me.intCpk_max_queue <> -1 Then
            cpkQueue.MaxSize = intCpk_max_queue
        End If
        If Me.intCpk_min_queue <> -1 Then
            cpkQueue.MinSize = intCpk_min_queue
        End If
        ' The Cpk bounds go straight to the queue, while dblCpk_limit and strCpk_alarm_code are
        ' only stored on this handler.
        cpkQueue.UpperLimit = dblCpk_upper_limit
        cpkQueue.LowerLimit = dblCpk_lower_limit

        Me.lmtRecurring_outside_upper_limit = lmtRecurring_outside_upper_limit
        Me.lmtRecurring_outside_lower_limit = lmtRecurring_outside_lower_limit
        Me.lmtRecurring_outside_upper_alarm = lmtRecurring_outside_upper_alarm
        Me.lmtRecurring_outside_lower_alarm = lmtRecurring_outside_lower_alarm
    End Sub
    ''' <summary>
    ''' Because each band zeroes the counters of the other bands, a counter holds the length of the
    ''' current unbroken run in its own band: with upper limit 10, readings 11, 11 give the upper
    ''' limit counter 2, and a following nominal 9 drops it back to 0. An alarm-band reading also
    ''' zeroes the matching limit counter, so it does not extend that run. All four OPC_Limit fields
    ''' must be set, since they are used here without a Nothing check.
    ''' </summary>
    Public Sub addValue(value As Double)
        Select Case getBand(value)
            Case LimitBand.Nominal
                lmtRecurring_outside_lower_alarm.intCurrent_count = 0
                lmtRecurring_outside_lower_limit.intCurrent_count = 0
                lmtRecurring_outside_upper_alarm.intCurrent_count = 0
                lmtRecurring_outside_upper_limit.intCurrent_count = 0
                ' Nominal and out-of-limit readings alike reach the queue, in arrival order.
                If cpkQueue IsNot Nothing Then
                    cpkQueue.addValue(value)
                End If
            Case LimitBand.UpperLimit
                lmtRecurring_outside_lower_alarm.intCurrent_count = 0
                lmtRecurring_outside_lower_limit.intCurrent_count = 0
                lmtRecurring_outside_upper_alarm.intCurrent_count = 0
                lmtRecurring_outside_upper_limit.intCurrent_count += 1
                If cpkQueue IsNot Nothing Then
                    cpkQueue.addValue(value)
                End If
            Case LimitBand.UpperAlarm
                lmtRecurring_outside_lower_alarm.intCurrent_count = 0
                lmtRecurring_outside_lower_limit.intCurrent_count = 0
                lmtRecurring_outside_upper_alarm.intCurrent_count += 1
                lmtRecurring_outside_upper_limit.intCurrent_count = 0
                If cpkQueue IsNot Nothing Then
                    cpkQueue.addValue(value)
                End If
            Case LimitBand.LowerAlarm
                lmtRecurring_outside_lower_alarm.intCurrent_count += 1
                lmtRecurring_outside_lower_limit.intCurrent_count = 0
                lmtRecurring_outside_upper_alarm.intCurrent_count = 0
                lmtRecurring_outside_upper_limit.intCurrent_count = 0
                If cpkQueue IsNot Nothing Then
                    cpkQueue.addValue(value)
                End If
            Case LimitBand.LowerLimit
                lmtRecurring_outside_lower_alarm.intCurrent_count = 0
                lmtRecurring_outside_lower_limit.intCurrent_count += 1
                lmtRecurring_outside_upper_alarm.intCurrent_count = 0
                lmtRecurring_outside_upper_limit.intCurrent_count = 0
                If cpkQueue IsNot Nothing Then
                    cpkQueue.addValue(value)
                End If
            ' Leaves every counter and the queue untouched, so an unreasonable reading neither
            ' breaks nor extends a run.
            Case LimitBand.UnReasonable
                logg("Limit_Handler with record_no: " & record_no.ToString & " received " & value.ToString & " which is unreasonable. " &
                     "Upper: " & dblUpper_reasonable_limit.ToString & ", Lower: " & dblLower_reasonable_limit.ToString, LOGG_WRITE_OPC, Nothing)
        End Select
    End Sub
    Public Enum LimitBand
        Nominal
        UpperLimit
        UpperAlarm
        UnReasonable
        LowerLimit
        LowerAlarm
    End Enum
    ''' <summary>
    ''' A limit that was never set counts as not exceeded; the other three checks follow the same
    ''' rule.
    ''' </summary>
    Public Function isUpperLimitExceeded() As Boolean
        If lmtRecurring_outside_upper_limit Is Nothing Then
            Return False
        End If
        Return lmtRecurring_outside_upper_limit.isExceeded
    End Function
    Public Function isLowerLimitExceeded() As Boolean
        If lmtRecurring_outside_lower_limit Is Nothing Then
            Return False
        End If
        Return lmtRecurring_outside_lower_limit.isExceeded
    End Function
    Public Function isLowerAlarmExceeded() As Boolean
        If lmtRecurring_outside_lower_alarm Is Nothing Then
            Return False
        End If
        Return lmtRecurring_outside_lower_alarm.isExceeded
    End Function
    Public Function isUpperAlarmExceeded() As Boolean
        If lmtRecurring_outside_upper_alarm Is Nothing Then
            Return False
        End If
        Return lmtRecurring_outside_upper_alarm.isExceeded
    End Function
    ''' <summary>
    ''' Checks in fixed priority, upper alarm, upper limit, lower alarm, lower limit, and returns
    ''' Nothing when none is exceeded. While counts change only through addValue, at most one is
    ''' above zero, so the order only matters when counts were set elsewhere.
    ''' </summary>
    Public Function getExceededLimit() As OPC_Limit
        If isUpperAlarmExceeded() Then
            Return lmtRecurring_outside_upper_alarm
        ElseIf isUpperLimitExceeded Then
            Return lmtRecurring_outside_upper_limit
        ElseIf isLowerAlarmExceeded() Then
            Return lmtRecurring_outside_lower_alarm
        ElseIf isLowerLimitExceeded() Then
            Return lmtRecurring_outside_lower_limit
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Bands are tested from the outside in and every bound is inclusive, so a reading equal to a
    ''' bound lands in the outer band. With lower bounds far below, upper limit 10, upper alarm 12
    ''' and upper reasonable 20: 9 is Nominal, 10 and 11 are UpperLimit, 12 up to just below 20 are
    ''' UpperAlarm, and 20 is UnReasonable.
    ''' </summary>
    Private Function getBand(value As Double) As LimitBand
        If value >= dblUpper_reasonable_limit Or value <= dblLower_reasonable_limit Then
            Return LimitBand.UnReasonable
        ElseIf value >= dblUpper_alarm_limit Then
            Return LimitBand.UpperAlarm
        ElseIf value <= dblLower_alarm_limit Then
            Return LimitBand.LowerAlarm
        ElseIf value >= dblUpper_limit Then
            Return LimitBand.UpperLimit
        ElseIf value <= dblLower_limit Then
            Return LimitBand.LowerLimit
        Else
            Return LimitBand.Nominal
        End If
    End Function

End Class
