''' <summary>
''' Holds one threshold rule: a quantity that a caller-driven counter must reach, the action it
''' calls for, an alarm code, two OPC record links with values to write, and a minimum spacing in
''' seconds between alarms. A caller raises intCurrent_count and asks isExceeded. Before raising an
''' alarm it checks isAlarmAllowed, then calls AlarmTriggered to set the time from which the next
''' alarm is allowed.
''' </summary>
Public Class OPC_Limit
    Public intLimit_qty As Integer
    Public intLimit_action As OPC_Action
    Public strLimit_alarm_code As String
    Public intLimit_opc_record_link As Integer
    Public strLimit_opc_set_value As String

    Public intLimit_opc_record_link1 As Integer
    Public strLimit_opc_set_value1 As String

    Public intTime_between_alarm As Integer
    ''' <summary>
    ''' Only changed from outside or by clear; isExceeded compares it against intLimit_qty.
    ''' </summary>
    Public intCurrent_count As Integer = 0
    Public Next_alarm_allowed_at As DateTime
    Sub New(intLimit_qty As Integer, intLimit_action As OPC_Action, strLimit_alarm_code As String, intLimit_opc_record_link As Integer, strLimit_opc_set_value As String, intLimit_opc_record_link1 As Integer, strLimit_opc_set_value1 As String, intTime_between_alarm As Integer)
        Me.intLimit_qty = intLimit_qty
        Me.intLimit_action = intLimit_action
        Me.strLimit_alarm_code = strLimit_alarm_code
        Me.intLimit_opc_record_link = intLimit_opc_record_link
        Me.strLimit_opc_set_value = strLimit_opc_set_value
        Me.intLimit_opc_record_link1 = intLimit_opc_record_link1
        Me.strLimit_opc_set_value1 = strLimit_opc_set_value1
        Me.intTime_between_alarm = intTime_between_alarm
        ' Nothing is the default DateTime, which isAlarmAllowed and AlarmTriggered both read as no
        ' alarm raised yet, so the first alarm is always allowed.
        Me.Next_alarm_allowed_at = Nothing
    End Sub
    Public Enum OPC_Action
        NoAction
        Alarm
        AlarmAndOPC
        OPC
    End Enum

    ''' <summary>
    ''' Resets only the count; Next_alarm_allowed_at keeps its value, so a rule cleared right after
    ''' an alarm still waits out its spacing.
    ''' </summary>
    Public Sub clear()
        intCurrent_count = 0
    End Sub
    ''' <summary>
    ''' With intLimit_qty 3 the rule trips on the third count and stays tripped until the count is
    ''' reset; a quantity of zero or less never trips.
    ''' </summary>
    Public Function isExceeded() As Boolean
        Return intCurrent_count >= intLimit_qty And intLimit_qty > 0
    End Function
    Public Function isAlarmAllowed() As Boolean

        If Next_alarm_allowed_at = Nothing Then
            Return True
        End If
        Return Now >= Next_alarm_allowed_at
    End Function
    ''' <summary>
    ''' The first alarm measures the spacing from Now. Later alarms measure it from Now as well, so
    ''' after a long quiet spell the new slot still lies ahead. A spacing of zero or
    ''' less leaves the slot unchanged.
    ''' </summary>
    Public Sub AlarmTriggered()

        If Next_alarm_allowed_at = Nothing Then
            If intTime_between_alarm > 0 Then
                Next_alarm_allowed_at = Now.AddSeconds(intTime_between_alarm)
            End If

        Else
            If intTime_between_alarm > 0 Then
                Next_alarm_allowed_at = Now.AddSeconds(intTime_between_alarm)
            End If

        End If
    End Sub

End Class
