' Queues changes of process values and, on a background work pass, decides whether each change
' marks a machine stop and then sends a stop-reason message through the objws web service.
' ProcessValueChanged only snapshots the record number and value into a queue and starts the
' worker. DoWork drains that queue, drops monitored stops whose parameter quality is not 192, then
' rechecks the remaining monitored stops, in that order. A change is matched either against one
' trigger value or against a lower-inclusive, upper-exclusive interval. Stops flagged as
' continuous are kept in a dictionary keyed by record number and re-sent when the machine status
' view shows a stop with a different reason.
Option Strict Off

Public Class StopReasonModule
    Inherits dratenex.CommunicationModule
    ''' <summary>
    ''' Raised only when HandleChangedValue sends a stop message, not when HandleContinousStops
    ''' re-sends one.
    ''' </summary>
    Public Event StopChangedEvent(machine_id As String, stop_code As String)

    ''' <summary>
    ''' Immutable snapshot of one change, so evaluation later uses the value as it was when it
    ''' changed, not the parameter's current value.
    ''' </summary>
    Private Class ChangedValue

        Public Record_no As Integer
        Public Value As Object

        Public Sub New(Record_no As Integer, Value As Object)
            Me.Record_no = Record_no
            Me.Value = Value
        End Sub
    End Class

    ''' <summary>
    ''' One stop being monitored: the code and note to keep on the machine, plus the time it was
    ''' last checked against the status view.
    ''' </summary>
    Private Class ContinousStop
        Public record_no As Integer
        Public last_check As DateTime
        Public stop_code As String
        Public stop_note As String
        ''' <summary>
        ''' Nothing in this class sets this to False, so a monitored stop is only re-sent while the
        ''' status view shows the stop as uncoded ("-").
        ''' </summary>
        Public only_code_uncoded_stop As Boolean = True
        Public Sub New(record_no As Integer, last_check As DateTime, stop_code As String, stop_note As String)
            Me.record_no = record_no
            Me.last_check = last_check
            Me.stop_code = stop_code
            Me.stop_note = stop_note

        End Sub
    End Class

    ''' <summary>
    ''' The caller's dictionary, keyed by record number; holding the reference means configuration
    ''' and current vtqItem values are read live on every pass.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Keyed by the trigger parameter's record number, so each parameter has at most one monitored
    ''' stop.
    ''' </summary>
    Private dictContinous_stops As New Dictionary(Of Integer, ContinousStop)
    Private queueChangeValues As New SingleQueue(Of ChangedValue)
    Private dmDataManager As clsDataManager
    ''' <summary>
    ''' Stop code that means an uncoded stop; HandleContinousStops maps it to "-" so it compares
    ''' equal to the status view's uncoded marker.
    ''' </summary>
    Private valueAsUncodedStop As String = "0"

    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByRef dmDataManager As clsDataManager)
        MyBase.New(100)
        Me.dmDataManager = dmDataManager
        Me.dictProcess_parameters = dictProcess_parameters
        Me.moduleName = "StopReasonModule"
        Me.loggFile = Me.moduleName
    End Sub
    ''' <summary>
    ''' Returns True once the change is queued, and False for Nothing or on an exception; the actual
    ''' evaluation happens later in DoWork.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            queueChangeValues.addValue(New ChangedValue(processValue.Record_no, processValue.vtqItem.Value))
            StartWorker()
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in StopReasonModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Order matters: changes are handled first so a changed parameter leaves or re-enters
    ''' monitoring before the quality filter and the recheck run over the dictionary.
    ''' </summary>
    Protected Overrides Sub DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        Try
            HandleChangedValue()
            RemoveContinousStopsWithBadQuality()
            HandleContinousStops()
        Catch ex As Exception
            OnLoggValue("Exception in StopReasonModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pops until the queue returns Nothing, so one pass handles every change queued so far, in
    ''' queue order.
    ''' </summary>
    Private Sub HandleChangedValue()
        Dim changedValue As ChangedValue
        Do
            changedValue = queueChangeValues.Pop
            If Not changedValue Is Nothing Then
                ' Process parameter was changed, check if it should be removed from monitoring.
                If dictContinous_stops.ContainsKey(changedValue.Record_no) Then
                    OnLoggValue("HandleChangedValue, processparameter " & changedValue.Record_no & " was monitored for a continous stop. Remove it from monitoring.")
                    ' Any change ends monitoring, even one that sets the same stop again; removing
                    ' it here also keeps the later dictionary Add from hitting an existing key.
                    dictContinous_stops.Remove(changedValue.Record_no)
                End If

                ' Changes to parameters that are unknown or not marked with Set_stop_reason are
                ' consumed without any further effect.
                If dictProcess_parameters.ContainsKey(changedValue.Record_no) AndAlso dictProcess_parameters(changedValue.Record_no).Set_stop_reason Then
                    OnLoggValue("--------------------- Begin HandleChangedValue ---------------------")
                    OnLoggValue("HandleChangedValue, Process value with record_no " & changedValue.Record_no & " with value " & changedValue.Value & " has changed and should be evaluated for stop reason.")

                    Dim setStopCode As Boolean = False
                    Dim triggerUpdateCounter As Boolean = False
                    ' In trigger mode only an exact match sets the stop and allows the confirm
                    ' write; in interval mode, for example, lower "10" and upper "20" give 15 as a
                    ' stop while 20 is not, because the upper limit is exclusive.
                    If dictProcess_parameters(changedValue.Record_no).Use_stop_reason_interval = False Then
                        OnLoggValue("HandleChangedValue, Use trigger value")
                        If StringEquals(changedValue.Value, dictProcess_parameters(changedValue.Record_no).Stop_reason_trigger_value) Then
                            setStopCode = True
                            triggerUpdateCounter = True
                        End If
                    Else
                        OnLoggValue("HandleChangedValue, Use stop reason interval, lower limit = " & dictProcess_parameters(changedValue.Record_no).Stop_reason_lower_value & ", upper limit = " & dictProcess_parameters(changedValue.Record_no).Stop_reason_upper_value)
                        If StringIsValue1BiggerOrEquals(changedValue.Value, dictProcess_parameters(changedValue.Record_no).Stop_reason_lower_value) AndAlso Not StringIsValue1BiggerOrEquals(changedValue.Value, dictProcess_parameters(changedValue.Record_no).Stop_reason_upper_value) Then
                            setStopCode = True
                        End If
                    End If
                    If setStopCode Then
                        OnLoggValue("HandleChangedValue, Set stop code")
                    Else
                        OnLoggValue("HandleChangedValue, Don't set stop code")
                    End If

                    If setStopCode Then
                        ' just do it
                        Dim stop_code As String
                        Dim stop_note As String = ""

                        ' With Stop_reason_use_process_value, the stop code is the current value
                        ' of another parameter whose record number is in
                        ' Stop_reason_stop_code_record_link; a link to an unknown record gives ""
                        ' and nothing is sent.
                        If dictProcess_parameters(changedValue.Record_no).Stop_reason_use_process_value = True Then
                            If dictProcess_parameters.ContainsKey(dictProcess_parameters(changedValue.Record_no).Stop_reason_stop_code_record_link) Then
                                stop_code = dictProcess_parameters(dictProcess_parameters(changedValue.Record_no).Stop_reason_stop_code_record_link).vtqItem.Value()
                            Else
                                stop_code = ""
                            End If

                        Else
                            stop_code = dictProcess_parameters(changedValue.Record_no).Stop_reason_stop_code_constant
                        End If
                        OnLoggValue("HandleChangedValue, Stop code: " & stop_code)

                        If (Not String.IsNullOrEmpty(stop_code)) Then
                            ' The prefix is trimmed before joining, so prefix " P " with code "12"
                            ' gives "P12".
                            If Not String.IsNullOrEmpty(dictProcess_parameters(changedValue.Record_no).Stop_reason_stop_code_prefix) Then
                                stop_code = dictProcess_parameters(changedValue.Record_no).Stop_reason_stop_code_prefix.Trim() & stop_code
                            End If
                            OnLoggValue("HandleChangedValue, Stopp code with prefix: " & stop_code)
                            OnLoggValue("Continously set stop: " & dictProcess_parameters(changedValue.Record_no).Contionusly_set_stop)
                            If dictProcess_parameters(changedValue.Record_no).Contionusly_set_stop Then
                                ' Add this count to the list of continously monitored stops
                                OnLoggValue("HandleChangedValue, stop is continous. Set it for monitoring.")
                                ' Starts the one-minute timer from now, so the first recheck of
                                ' this stop comes no sooner than one minute later.
                                dictContinous_stops.Add(changedValue.Record_no, New ContinousStop(changedValue.Record_no, Now, stop_code, stop_note))
                            End If
                            ' No stop code must be resent withhis message
                            ' When an opc value is changed an initial read is done of all values, the stop should not be resent
                            ' NOT THE STOP REPLAY MEANS THAT THE STOP IS SET ON THE MACHINE
                            ' BUT THE OPERATOR'S HANDLING WILL NOT CONSIDER IT AS A NEW STOP
                            ' AND WILL NOT ASK FOR CODING
                            If dictProcess_parameters(changedValue.Record_no).Update_Counter > 1 Then
                                ' Semicolon-separated message: RSR, company id, #OPC, machine id,
                                ' local timestamp, stop code, stop note (always "" on this path),
                                ' and a trailing separator.
                                Dim message = "RSR;" & StrCompany_id & ";#OPC;" & dictProcess_parameters(changedValue.Record_no).Machine_id & ";" & Now.ToString("yyyy-MM-dd HH:mm:ss") & ";" & stop_code & ";" & stop_note & ";"
                                OnLoggValue("HandleChangedValue, fensavo_set_automatic_stop_reasons, message: " & message)
                                objws.fensavo_receive_data_3_0(StrCompany_id, StrCompany_key, message)
                                RaiseEvent StopChangedEvent(dictProcess_parameters(changedValue.Record_no).Machine_id, stop_code)
                            Else
                                OnLoggValue("HandleChangedValue, don't set stop code because this was first change.")
                            End If

                        Else
                            OnLoggValue("HandleChangedValue, stop code is empty and no stop code will be sent.")
                        End If
                        ' The confirm value is written after a trigger match even when the stop
                        ' code was empty, but only after the first change, and it goes to the same
                        ' triggering parameter.
                        If (triggerUpdateCounter) Then
                            If dictProcess_parameters(changedValue.Record_no).Update_Counter > 1 Then
                                ' Set trigger value
                                If Not String.IsNullOrEmpty(dictProcess_parameters(changedValue.Record_no).Stop_reason_confirm_value) Then
                                    ' reset or trigger presentation counter to ERP
                                    If Not WriteOpcValue(dictProcess_parameters(changedValue.Record_no), dictProcess_parameters(changedValue.Record_no).Stop_reason_confirm_value) Then
                                        OnLoggValue("StopReasonModule - Unable to write " & dictProcess_parameters(changedValue.Record_no).Stop_reason_confirm_value & " to " & changedValue.Record_no)
                                    End If
                                Else
                                    OnLoggValue("StopReasonModule - No trigger value set to write.")
                                End If
                            Else
                                OnLoggValue("HandleChangedValue, skip writing to trigger since this was the first change.")
                            End If

                        End If
                    End If
                    OnLoggValue("--------------------- End HandleChangedValue ---------------------")
                End If
            End If
        Loop Until changedValue Is Nothing

    End Sub
    ''' <summary>
    ''' Collects keys first and removes them after the loop, because removing entries from a
    ''' dictionary while enumerating it throws.
    ''' </summary>
    Private Sub RemoveContinousStopsWithBadQuality()

        Dim removeList As List(Of Integer) = New List(Of Integer)


        For Each continousStop In dictContinous_stops
            Dim pp As ProcessParameter = Nothing
            Dim cs As ContinousStop = continousStop.Value

            If dictProcess_parameters.ContainsKey(cs.record_no) Then
                pp = dictProcess_parameters(cs.record_no)
            End If

            ' Any quality other than 192 ends monitoring for that stop; it is only added back when
            ' the parameter changes again and matches.
            If Not pp.vtqItem.Quality = 192 Then
                OnLoggValue("RemoveContinousStopsWithBadQuality - process parameter " & cs.record_no & " has bad quality (" & pp.vtqItem.Quality.ToString & ")")
                removeList.Add(continousStop.Key)
            End If
        Next

        For Each record_no In removeList
            If dictContinous_stops.ContainsKey(record_no) Then
                OnLoggValue("RemoveContinousStopsWithBadQuality - process parameter " & record_no & " has been removed from continous monitoring.")
                dictContinous_stops.Remove(record_no)
            End If
        Next

    End Sub
    Private Sub HandleContinousStops()
        ' Check that the stop is till active
        ' get status view
        ' Check if  the status is stop
        ' Check if the stop code has been set
        ' Set the stop code
        ' Update last time it was controled for stop
        For Each continousStop As KeyValuePair(Of Integer, ContinousStop) In dictContinous_stops
            Dim dsStatus As DataSet = Nothing
            Dim cs As ContinousStop = continousStop.Value
            Dim pp As ProcessParameter = Nothing
            If dictProcess_parameters.ContainsKey(cs.record_no) Then
                pp = dictProcess_parameters(cs.record_no)
            End If

            If Not cs Is Nothing AndAlso Not dictProcess_parameters Is Nothing Then
                ' Each stop is rechecked at most once a minute; last_check is updated before the
                ' status query, so a failed query still waits a full minute before the next try.
                If cs.last_check <= Now.AddMinutes(-1) Then
                    cs.last_check = Now
                    OnLoggValue("--------------------- Begin HandleContinousStops ---------------------")
                    OnLoggValue("HandleContinousStops, check if stop for processparameter is set: " & cs.record_no)
                    ' get status view
                    If dsStatus Is Nothing Then
                        ' Loads the status view once for each stop that is due, so every check
                        ' sees fresh machine status.
                        dsStatus = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.StatusViewClient, False))
                    End If
                    If (Not ds_is_valid(dsStatus)) Then
                        OnLoggValue("HandleContinousStops, unable to get a valid status data set. Unable to keep stop as continous.")
                    Else
                        OnLoggValue("HandleContinousStops, found status data")

                        ' find row for machine_id
                        Dim idx_machine As Integer = Me.GetIndexOfMachine(dsStatus, pp.Machine_id)
                        ' A negative index means the dataset was invalid, had no machine_id
                        ' column, or had no row for this machine, and the stop is left unsent this
                        ' round.
                        If idx_machine >= 0 Then
                            'find current stop reason
                            Dim current_stop_reason As String = IIf(IsDBNull(dsStatus.Tables(0).Rows(idx_machine)("current_stop_reason")), "-", dsStatus.Tables(0).Rows(idx_machine)("current_stop_reason"))
                            ' A null status becomes "", which never equals "S", so such a machine
                            ' is never re-coded.
                            Dim current_status As String = IIf(IsDBNull(dsStatus.Tables(0).Rows(idx_machine)("status")), "", dsStatus.Tables(0).Rows(idx_machine)("status"))

                            ' Get stop code that should be in the fensavo server
                            Dim fensavo_stop_code As String = cs.stop_code
                            ' "convert" the value that indicates uncoded stop, "0" or "-", to "-", so it can be compared to the current stop code.
                            If (fensavo_stop_code = valueAsUncodedStop) Then
                                fensavo_stop_code = "-"
                            End If
                            OnLoggValue("HandleContinousStops, machine: " & pp.Machine_id & ", status: " & current_status & ", current_stop_reason: " & current_stop_reason & ", should be: " & fensavo_stop_code)
                            ' if the current stop reason in the fensavo server does not match the current stoper reason of the machien, a new stop code must be sent
                            If current_status = "S" AndAlso current_stop_reason <> fensavo_stop_code Then
                                ' With only_code_uncoded_stop True, a stop already coded by
                                ' someone else (reason not "-") is left alone, even if it differs
                                ' from the monitored code.
                                If cs.only_code_uncoded_stop = False Or current_stop_reason = "-" Then
                                    Dim message = "RSR;" & StrCompany_id & ";#OPC;" & pp.Machine_id & ";" & Now.ToString("yyyy-MM-dd HH:mm:ss") & ";" & cs.stop_code & ";" & cs.stop_note & ";"

                                    OnLoggValue("HandleContinousStops, machine is in stop with stop reason " & current_stop_reason & ", and should be " & cs.stop_code & ", set stop code using message: " & message)

                                    objws.fensavo_receive_data_3_0(StrCompany_id, StrCompany_key, message)
                                Else
                                    OnLoggValue("HandleContinousStops, machine is not in uncoded stop and should not be coded. Code only uncoded stop [" & cs.only_code_uncoded_stop & "], current_stop_reason [" & current_stop_reason & "]")
                                End If
                            End If
                        Else
                            OnLoggValue("HandleContinousStops, unable to find machine " & pp.Machine_id & " in the statusdata. Unable to keep stop as continous.")
                        End If
                    End If
                    OnLoggValue("--------------------- End HandleContinousStops ---------------------")

                End If

            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns the first row whose machine_id equals the given id, with a null machine_id read as
    ''' ""; otherwise -1.
    ''' </summary>
    Private Function GetIndexOfMachine(ByRef ds As DataSet, machine_id As String) As Integer
        If ds_is_valid(ds) Then
            If ds.Tables(0).Columns.Contains("machine_id") Then
                Dim idx As Integer
                For idx = 0 To ds.Tables(0).Rows.Count - 1
                    If IIf(IsDBNull(ds.Tables(0).Rows(idx)("machine_id")), "", ds.Tables(0).Rows(idx).Item("machine_id")) = machine_id Then
                        Return idx
                    End If
                Next
            End If
        End If

        Return -1
    End Function

    ''' <summary>
    ''' Compares the raw value by its runtime type; for example Integer 3 against "3" is compared as
    ''' 3 = 3.0 and gives True, and types not listed fall back to comparing ToString text.
    ''' </summary>
    Private Function StringEquals(Value1 As Object, Value2 As String) As Boolean
        If Value1 Is Nothing Then
            Return False
        ElseIf TypeOf Value1 Is Double Then
            Return CDbl(Value1) = StringToDouble(Value2)
        ElseIf TypeOf Value1 Is Integer Then
            Return CInt(Value1) = StringToDouble(Value2)
        ElseIf TypeOf Value1 Is String Then
            Return CStr(Value1) = Value2
        ElseIf TypeOf Value1 Is Boolean Then
            Return CBool(Value1) = StringToBoolean(Value2)
        End If
        'Last resort, compare by string
        Return (Value1.ToString = Value2)
    End Function
    ''' <summary>
    ''' Used for both interval limits: the lower limit needs True and the upper limit needs False,
    ''' which makes the interval include the lower limit and exclude the upper one.
    ''' </summary>
    Private Function StringIsValue1BiggerOrEquals(Value1 As Object, Value2 As String) As Boolean

        If Value1 Is Nothing Then
            Return False
        ElseIf TypeOf Value1 Is Double Then
            Return Value1 >= StringToDouble(Value2)
        ElseIf TypeOf Value1 Is Integer Then
            Return Value1 >= StringToDouble(Value2)
        ElseIf TypeOf Value1 Is String Then
            ' For String values this is a text comparison, so "9" counts as bigger than "10".
            Return Value1 >= Value2
        ElseIf TypeOf Value1 Is Boolean Then
            Return Value1 <= StringToBoolean(Value2)
        End If
        'Last resort, compare by string
        Return (Value1.ToString >= Value2)
    End Function



    ''' <summary>
    ''' Only "1" or "true" in any letter case give True; null, "" and every other text such as "yes"
    ''' give False.
    ''' </summary>
    Private Function StringToBoolean(Value1 As String) As Boolean

        If String.IsNullOrEmpty(Value1) Then
            Return False
        ElseIf Value1.ToLower = "1" OrElse Value1.ToLower = "true" Then
            Return True
        Else
            Return False
        End If

    End Function

End Class
