' Receives process value changes raised by csvReaderManager and the cadas, SQL, CSV, compare and
' UDP subscription managers, and finds the matching ProcessParameter by record number. It then
' turns the raw reading into a stored value according to the parameter's subscription type, such
' as counter deltas, accumulated totals, hex text, hex numbers or time between changes. Only when
' that step decides the value should be saved does the handler stamp FensavoTime and pass the
' result on to logging, alarm, scrap, limit and trigger handling, to the modules, and to the
' interval, arithmetic, compare, clone, CPK, heartbeat and active managers. Each ProcessParameter
' carries state between events in Last_value, Item, Accumulative_value and Update_Counter, so
' several cases depend on the values for one record arriving in order. The notify_ helpers and
' trigger each catch and log their own exceptions.
Imports System.Windows.Forms.DataVisualization.Charting
Imports dorvario.fensavo_web_service
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.IO.Compression
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports Newtonsoft.Json.Linq
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Runtime.Remoting.Messaging
Imports dratenex.modShared

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Declared WithEvents so the form can handle events these managers raise. Each notify_ helper
    ''' below checks its manager for Nothing first, so any of them may be left unset.
    ''' </summary>
    Private WithEvents heartbeatManager As HeartbeatManager
    Private WithEvents intervalSubscriptionManager As IntervalSubscriptionManager
    Private WithEvents arithmeticSubscriptionManager As ArithmeticSubscriptionManager
    Private WithEvents cloneValueSubscriptionManager As CloneValueSubscriptionManager
    Private WithEvents cpkSubscriptionManager As CPKSubscriptionManager

#Region "eventhandlers"

    ''' <summary>
    ''' Entry point for every value change from the six sources in the Handles clause. The event
    ''' args' VTQ is changed in place: dividing, replacing bad quality and swapping the raw reading
    ''' for a delta or total all happen before it reaches the managers, so downstream consumers see
    ''' the processed value, not the raw reading.
    ''' </summary>
    Private Sub ProcessValueChangeHandler(updatedItem As ProcessValueChangeEventArgs) Handles _
            csvReaderManager.ProcessValueChange, cadasSubscriptionManager.ProcessValueChange, sqlSubscriptionManager.ProcessValueChange,
        csvSubscriptionManager.ProcessValueChange, compareSubscriptionManager.ProcessValueChange, udpSubscriptionManager.ProcessValueChange

        ' Declared outside the Try so the outer Catch can report which parameter failed.
        Dim processParameter As ProcessParameter = Nothing

        Try
            ' Null events and record numbers of zero or below are dropped before any state is
            ' touched, including dtLatest_subscription_time.
            If updatedItem Is Nothing OrElse updatedItem.Record_no <= 0 Then Exit Sub

            If updatedItem.Record_no = 453 Then
                logg("Uppdaterat! ")
            End If

            ' Company-specific diagnostic: for record 5080 the raw value is passed straight to the
            ' log queue. If that call throws, for example because the value can't be used as log
            ' text, a fixed message is logged in its place.
            If company_id = "5119" Then
                If updatedItem.Record_no = 5080 Then
                    Try
                        add_to_logg_queue(updatedItem.VTQ.Value, LOGG_EXCEPTION, "Test", "Test")
                    Catch ex As Exception
                        add_to_logg_queue("Unable to logg custom value.", LOGG_EXCEPTION, "Test", "Test")
                    End Try

                End If
            End If

            ' Set for every valid record, even one with no matching parameter, so it records that
            ' the subscriptions are delivering data rather than that a value was saved.
            dtLatest_subscription_time = Now


            Try
                ' Values are keyed by record number. An unknown record is logged and then ignored,
                ' because everything below requires processParameter.
                If dictProcess_parameters.ContainsKey(updatedItem.Record_no) Then
                    processParameter = dictProcess_parameters(updatedItem.Record_no)
                Else
                    processParameter = Nothing
                    logg("Cant find a processParameter with record_no: " & updatedItem.Record_no.ToString)
                End If
            Catch ex As Exception
                add_to_logg_queue("Exception in frmOpc_connector - ProcessValueChangeHandler, Unable to load item descriptor from dictionary. Message: " & ex.Message)
                processParameter = Nothing
            End Try


            If processParameter IsNot Nothing Then



                Try
                    ' When Change_on_bad_quality is set, any reading whose quality isn't 192 has
                    ' its value replaced by Bad_quality_value and its quality forced to 192, so
                    ' the substitute then goes through the normal type handling. Errors here are
                    ' swallowed and the reading continues unchanged.
                    If processParameter.Change_on_bad_quality And Not updatedItem.VTQ.Quality = 192 Then
                        updatedItem.VTQ.Value = processParameter.Bad_quality_value
                        updatedItem.VTQ.Quality = 192
                    End If
                Catch ex As Exception

                End Try

                Try
                    ' For a numeric field, comparing with Nothing means comparing with zero, so
                    ' the value is divided only when the divisor is neither 0 nor 1. Example: a
                    ' reading of 2500 with Divide_value_by 100 becomes 25. If the value isn't
                    ' numeric the division throws, the error is swallowed and the raw value is
                    ' kept.
                    If processParameter.Divide_value_by <> Nothing AndAlso processParameter.Divide_value_by <> 1 Then
                        updatedItem.VTQ.Value = updatedItem.VTQ.Value / processParameter.Divide_value_by
                    End If
                Catch ex As Exception

                End Try

                Try
                    add_to_logg_queue("ProcessValueChangeHandler, Item: " & processParameter.Parameter_name.ToString & " after divide: " & updatedItem.VTQ.Value.ToString & " with quality: " & updatedItem.VTQ.Quality.ToString, LOGG_SUBSCRIPTION, processParameter.Machine_id)
                Catch ex As Exception

                End Try


                ' Each case below decides whether the processed value goes on to the save block.
                ' Any path that doesn't set this flag leaves it False.
                Dim saveValue As Boolean = False

                Select Case processParameter.Subscription_type

                    ' Reports the signed change since the last reading, in either direction. The
                    ' first reading only sets the baseline and is saved as nothing. Example:
                    ' Last_value 100, new 103, Min_counter_change 1, Max_counter_change 1000 gives
                    ' a saved value of 3 and a new baseline of 103.
                    Case opc_subscription_type.COUNTER

                        Try
                            If processParameter.Last_value Is Nothing Then
                                processParameter.Last_value = updatedItem.VTQ.Value
                                updatedItem.VTQ.Value = 0
                                processParameter.Item = updatedItem.VTQ
                                saveValue = False
                            Else
                                ' An unchanged reading leaves the baseline as it is and saves
                                ' nothing.
                                If Not processParameter.Last_value = updatedItem.VTQ.Value Then
                                    Dim latest_value = updatedItem.VTQ.Value
                                    Dim change = CDbl(updatedItem.VTQ.Value) - CDbl(processParameter.Last_value)
                                    If Math.Abs(change) >= processParameter.Min_counter_change Then
                                        ' A jump of Max_counter_change or more moves the baseline
                                        ' to the new reading without saving, so one outlier can't
                                        ' produce a huge delta. The next delta is then measured
                                        ' from the new reading.
                                        If Math.Abs(change) >= processParameter.Max_counter_change Then
                                            processParameter.Last_value = latest_value
                                            saveValue = False
                                        Else
                                            updatedItem.VTQ.Value = change
                                            processParameter.Last_value = latest_value
                                            processParameter.Item = updatedItem.VTQ
                                            saveValue = True
                                        End If
                                    Else
                                        ' Changes smaller than Min_counter_change don't move the
                                        ' baseline, so small steps add up until together they
                                        ' reach the minimum.
                                        saveValue = False
                                    End If
                                End If
                            End If
                        Catch ex As Exception
                            saveValue = False
                        End Try

                    ' Like COUNTER, but only increases are reported. A reading equal to or lower
                    ' than the baseline becomes the new baseline without saving, which treats it
                    ' as a reset. The log calls for record 1 of one company are diagnostics only
                    ' and don't affect the result.
                    Case opc_subscription_type.SUC_SUBSCRIPTION

                        Try
                            If processParameter.Last_value Is Nothing Then
                                processParameter.Last_value = updatedItem.VTQ.Value
                                updatedItem.VTQ.Value = 0
                                processParameter.Item = updatedItem.VTQ
                                saveValue = False

                                Try
                                    If company_id = "5011" And processParameter.Record_no = 1 Then
                                        add_to_logg_queue("frmOpc_connector - ProcessValueChangeHandler, Item: " & processParameter.Parameter_name & " first value. No Subscription occurrs and value is used as last value. Should only occurr on startup", LOGG_EXCEPTION, processParameter.Machine_id)
                                    End If
                                Catch ex As Exception

                                End Try

                            Else
                                ' Last_value and the reading are compared as objects through late
                                ' binding, so both must be comparable values. A failure here lands
                                ' in the Catch and the value isn't saved.
                                If processParameter.Last_value < updatedItem.VTQ.Value Then
                                    Dim latest_value = updatedItem.VTQ.Value
                                    Dim change = CDbl(updatedItem.VTQ.Value) - CDbl(processParameter.Last_value)
                                    If Math.Abs(change) >= processParameter.Min_counter_change Then
                                        If Math.Abs(change) >= processParameter.Max_counter_change Then
                                            processParameter.Last_value = latest_value
                                            saveValue = False

                                            Try
                                                If company_id = "5011" And processParameter.Record_no = 1 Then
                                                    add_to_logg_queue("frmOpc_connector - ProcessValueChangeHandler, Item: " & processParameter.Parameter_name & " change is to big. Change: " & change & " max change: " & processParameter.Max_counter_change, LOGG_EXCEPTION, processParameter.Machine_id)
                                                End If
                                            Catch ex As Exception

                                            End Try

                                        Else
                                            updatedItem.VTQ.Value = change
                                            processParameter.Last_value = latest_value
                                            processParameter.Item = updatedItem.VTQ
                                            saveValue = True
                                        End If
                                    Else

                                        Try
                                            If company_id = "5011" And processParameter.Record_no = 1 Then
                                                add_to_logg_queue("frmOpc_connector - ProcessValueChangeHandler, Item: " & processParameter.Parameter_name & " change is to small. Change: " & change & " min change: " & processParameter.Min_counter_change, LOGG_EXCEPTION, processParameter.Machine_id)
                                            End If
                                        Catch ex As Exception

                                        End Try

                                        saveValue = False
                                    End If
                                Else
                                    ' Example: baseline 500 and new reading 20. The baseline
                                    ' becomes 20 and nothing is saved, so the next increase is
                                    ' measured from 20.
                                    processParameter.Last_value = updatedItem.VTQ.Value

                                    If company_id = "5011" And processParameter.Record_no = 1 Then
                                        add_to_logg_queue("frmOpc_connector - ProcessValueChangeHandler, value lower than latest value. Reset value", LOGG_EXCEPTION, processParameter.Machine_id)
                                    End If

                                End If
                            End If
                        Catch ex As Exception
                            saveValue = False
                        End Try

                    ' Keeps a running total of increases in Accumulative_value and saves the total
                    ' rather than the delta. Unlike COUNTER, the first reading is saved, with a
                    ' total of 0.
                    Case opc_subscription_type.ONCHANGE


                        Try
                            If processParameter.Last_value Is Nothing Then
                                processParameter.Last_value = updatedItem.VTQ.Value
                                processParameter.Accumulative_value = 0
                                updatedItem.VTQ.Value = processParameter.Accumulative_value
                                processParameter.Item = updatedItem.VTQ
                                saveValue = True

                            Else
                                ' Example: Last_value 100, reading 105, min 1, max 50 gives
                                ' Accumulative_value plus 5, and that new total is the saved
                                ' value. A reading equal to or lower than the baseline only moves
                                ' the baseline, and the total is kept.
                                If processParameter.Last_value < updatedItem.VTQ.Value Then
                                    Dim latest_value = updatedItem.VTQ.Value

                                    Dim change = CDbl(updatedItem.VTQ.Value) - CDbl(processParameter.Last_value)

                                    If Math.Abs(change) >= processParameter.Min_counter_change Then
                                        If Math.Abs(change) >= processParameter.Max_counter_change Then
                                            processParameter.Last_value = latest_value
                                            saveValue = False
                                        Else
                                            processParameter.Accumulative_value += change
                                            updatedItem.VTQ.Value = processParameter.Accumulative_value

                                            processParameter.Last_value = latest_value
                                            processParameter.Item = updatedItem.VTQ
                                            saveValue = True
                                        End If
                                    Else
                                        saveValue = False
                                    End If
                                Else
                                    processParameter.Last_value = updatedItem.VTQ.Value
                                End If
                            End If
                        Catch ex As Exception
                            saveValue = False
                        End Try
                    ' Expects the value to be an Integer array where each element packs two
                    ' characters. Each non-zero element is written as four hex digits, and the low
                    ' byte is appended before the high byte; a byte of 00 is skipped. Example:
                    ' 0x4142 gives "4142", so "42" (B) is added and then "41" (A), which produces
                    ' "BA".
                    Case opc_subscription_type.HEX_TEXT
                        Try
                            Dim hex_text As String = ""
                            If updatedItem.VTQ IsNot Nothing AndAlso updatedItem.VTQ.Value IsNot Nothing Then
                                Dim arrHex As Integer() = CType(updatedItem.VTQ.Value, Integer())
                                For x = 0 To arrHex.Length - 1
                                    If Not arrHex(x) = Nothing AndAlso Not arrHex(x) = 0 Then
                                        Dim hexstring As String = arrHex(x).ToString("X4")

                                        Dim sub_hex As String = hexstring.Substring(2, 2)
                                        If Not sub_hex = "00" Then
                                            hex_text &= Convert.ToChar(Convert.ToUInt32(sub_hex, 16)).ToString
                                        End If

                                        sub_hex = hexstring.Substring(0, 2)
                                        If Not sub_hex = "00" Then
                                            hex_text &= Convert.ToChar(Convert.ToUInt32(sub_hex, 16)).ToString
                                        End If

                                    End If
                                Next
                            End If
                            ' When VTQ or its value is Nothing, the empty string is still saved. A
                            ' value that isn't an Integer array makes the cast fail, and that
                            ' failure is logged and not saved.
                            updatedItem.VTQ.Value = hex_text
                            processParameter.Item = updatedItem.VTQ
                            processParameter.Last_value = processParameter.Item.Value
                            saveValue = True
                        Catch ex As Exception
                            saveValue = False
                            add_to_logg_queue("frmOpc_connector - ProcessValueChange, unable to parse HEX-string. Message: " & ex.Message)
                        End Try

                    ' Here the reading itself is treated as the change, and it is added to the
                    ' previously stored Item value, which builds a running sum. Example: the first
                    ' reading 5 stores an Item value of 0 and saves nothing. Readings 3 and then
                    ' 4, with min 1 and max 10, save 3 and then 7.
                    Case opc_subscription_type.CREEP_SUBSCRIPTION


                        Try
                            If processParameter.Last_value Is Nothing Then
                                processParameter.Last_value = updatedItem.VTQ.Value
                                updatedItem.VTQ.Value = 0
                                processParameter.Item = updatedItem.VTQ
                                saveValue = False
                            Else
                                Dim latest_value = updatedItem.VTQ.Value

                                Dim change = CDbl(updatedItem.VTQ.Value)

                                If Math.Abs(change) >= processParameter.Min_counter_change Then
                                    ' A reading of Max_counter_change or more is dropped, and the
                                    ' stored Item keeps its old sum, so the next accepted reading
                                    ' is added to that sum.
                                    If Math.Abs(change) >= processParameter.Max_counter_change Then
                                        processParameter.Last_value = latest_value
                                        saveValue = False
                                    Else
                                        updatedItem.VTQ.Value += processParameter.Item.Value
                                        processParameter.Last_value = latest_value
                                        processParameter.Item = updatedItem.VTQ
                                        saveValue = True
                                    End If
                                Else
                                    saveValue = False
                                End If

                            End If
                        Catch ex As Exception
                            saveValue = False
                        End Try

                    ' Update_Counter tells the first event apart from later ones. The first event
                    ' only records Value_on_change_old_value and increments the counter, so it is
                    ' never saved, which skips the reading received at subscription start.
                    Case opc_subscription_type.UPDATE_TRIGGER

                        If processParameter.Update_Counter > 0 Then

                            processParameter.Item = updatedItem.VTQ
                            ' A timestamp equal to the default DateTime counts as missing. A
                            ' stamped event saves Value_on_change_new_value and is restamped with
                            ' the local time. An unstamped event saves Value_on_change_old_value
                            ' instead.
                            If Not updatedItem.VTQ.Timestamp = Nothing Then
                                processParameter.Item.Value = processParameter.Value_on_change_new_value
                                updatedItem.VTQ.Timestamp = Now
                            Else
                                processParameter.Item.Value = processParameter.Value_on_change_old_value
                            End If

                            processParameter.Last_value = processParameter.Item.Value

                            saveValue = True

                        Else

                            processParameter.Item = updatedItem.VTQ
                            processParameter.Item.Value = processParameter.Value_on_change_old_value
                            processParameter.Update_Counter += 1

                        End If

                    ' Treats the value's text as hexadecimal digits, using VB's &H literal
                    ' conversion. Example: "1A" becomes 26. Text that isn't valid hex throws, and
                    ' the error is logged with the original value and not saved.
                    Case opc_subscription_type.HEX_TO_INT
                        Try
                            add_to_logg_queue("frmOpc_connector - ProcessValueChange try converting " & updatedItem.VTQ.Value.ToString & " to Integer", LOGG_EXCEPTION)
                            Dim t = CDbl("&H" & updatedItem.VTQ.Value.ToString)
                            add_to_logg_queue("frmOpc_connector - ProcessValueChange converted to " & t.ToString, LOGG_EXCEPTION)
                            processParameter.Item = updatedItem.VTQ
                            processParameter.Item.Value = t
                            processParameter.Last_value = processParameter.Item.Value
                            saveValue = True
                        Catch ex As Exception
                            add_to_logg_queue("Exception in frmOpc_connector - ProcessValueChange when converting " & updatedItem.VTQ.Value.ToString & " to Integer, message: " & ex.Message, LOGG_EXCEPTION)
                            saveValue = False
                        End Try
                    ' Saves the number of milliseconds between successive events rather than the
                    ' reading itself. Item.Timestamp holds the time of the previous event, and
                    ' Item.Value holds the previous interval.
                    Case opc_subscription_type.TIME_BETWEEN_CHANGES
                        Try

                            ' While Update_Counter is 1 or less, the stored item is reset to value
                            ' 0, quality 0 and baseline 0, and nothing is saved.
                            If processParameter.Update_Counter <= 1 Then
                                processParameter.Item = updatedItem.VTQ
                                processParameter.Item.Value = 0
                                processParameter.Item.Quality = 0
                                processParameter.Last_value = 0
                            Else

                                ' The double from TotalMilliseconds is implicitly converted to
                                ' Integer here, which rounds it.
                                Dim ms As Integer = (Now - processParameter.Item.Timestamp).TotalMilliseconds

                                ' Both bounds are exclusive, and a bound of -1 turns that side
                                ' off. Example: min 1000, max -1 and 1500 ms elapsed passes, but
                                ' exactly 1000 ms is rejected.
                                If (ms > processParameter.Time_between_changes_minimum_value _
                                                        OrElse processParameter.Time_between_changes_minimum_value = -1) _
                                            And (ms < processParameter.Time_between_changes_maximum_value _
                                                 OrElse processParameter.Time_between_changes_maximum_value = -1) Then

                                    ' Saved only when the new interval differs from the previous
                                    ' one. The previous interval becomes Last_value before
                                    ' Item.Value is replaced by the new ms.
                                    If processParameter.Last_value <> processParameter.Item.Value Then
                                        saveValue = True
                                    End If

                                    processParameter.SetChanged(saveValue)
                                    processParameter.Last_value = processParameter.Item.Value

                                    processParameter.Item.Value = ms
                                    processParameter.Update_Counter += 1

                                    processParameter.Item.Quality = 192
                                End If

                            End If

                            ' Runs whether or not the interval was inside the window, so the next
                            ' interval is always measured from this event.
                            processParameter.Item.Timestamp = Now

                        Catch ex As Exception

                        End Try
                    ' Any other subscription type saves the value exactly as it arrived, after the
                    ' bad-quality and divide steps.
                    Case Else
                        processParameter.Item = updatedItem.VTQ
                        processParameter.Last_value = processParameter.Item.Value
                        saveValue = True
                End Select

                ' Everything below runs only for saved values. FensavoTime is set first so every
                ' consumer sees the same save time. The managers receive the event args, and the
                ' other consumers receive the parameter.
                If saveValue Then
                    processParameter.FensavoTime = Now

                    trigger(processParameter)

                    log_collector_counter_value(processParameter)
                    log_collector_io_value(processParameter)
                    log_on_machine_trigger(processParameter)
                    log_on_change(processParameter)
                    trigger_alarm(processParameter)

                    check_scrap(processParameter)
                    check_limit_breach(processParameter)

                    ' These managers receive the event args, whose VTQ now carries the processed
                    ' value, not the raw reading.
                    notify_compare_subscription_manager(updatedItem)
                    notify_arithmetic_subscription_manager(updatedItem)
                    notify_interval_subscription_manager(updatedItem)

                    ' Receives the ProcessParameter, and only when Is_heartbeat is set.
                    notify_heart_beat_manager(processParameter)

                    notify_clone_subscription_manager(updatedItem)
                    notify_cpk_subscription_manager(updatedItem)
                    log_on_other_value_change(processParameter)
                    check_good_qty(processParameter)

                    notify_modules(processParameter)

                    update_cycle_time(processParameter)

                    ' Runs last, so active managers are notified after every other consumer has
                    ' handled the saved value.
                    notify_active_managers(updatedItem)

                End If

            End If

        Catch ex As Exception
            ' processParameter is only assigned after the null check on updatedItem has passed, so
            ' updatedItem.Record_no is safe to read in this branch.
            If processParameter IsNot Nothing Then
                If processParameter.Parameter_name IsNot Nothing Then
                    add_to_logg_queue("Exception in ProcessValueChangeHandler, record_no: " & updatedItem.Record_no & ", item: " & processParameter.Parameter_name, LOGG_EXCEPTION)
                Else
                    add_to_logg_queue("Exception in ProcessValueChangeHandler, record_no: " & updatedItem.Record_no & ", item descriptor is null.", LOGG_EXCEPTION)
                End If

                If processParameter.Item IsNot Nothing Then
                    If processParameter.Item.Value IsNot Nothing Then
                        add_to_logg_queue("Exception in ProcessValueChangeHandler, value: " & processParameter.Item.Value.ToString, LOGG_EXCEPTION)
                    Else
                        add_to_logg_queue("Exception in ProcessValueChangeHandler, value is nothing.", LOGG_EXCEPTION)
                    End If
                Else
                    add_to_logg_queue("Exception in ProcessValueChangeHandler, item is null.", LOGG_EXCEPTION)
                End If

            Else
                add_to_logg_queue("Exception in ProcessValueChangeHandler, processParameter is nothing.", LOGG_EXCEPTION)
            End If
            add_to_logg_queue("Exception in ProcessValueChangeHandler, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the saved parameter to each registered module. Because the Try wraps the whole loop,
    ''' an exception in one module ends the loop, and the remaining modules aren't called for this
    ''' value.
    ''' </summary>
    Private Sub notify_modules(item As ProcessParameter)
        Try
            If lstModules.Count > 0 Then
                For Each m In lstModules
                    m.ProcessValueChanged(item)
                Next
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - notify_modules, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the processed event args. A missing manager or a null item is skipped without
    ''' logging.
    ''' </summary>
    Private Sub notify_interval_subscription_manager(item As ProcessValueChangeEventArgs)
        Try
            If item IsNot Nothing AndAlso (intervalSubscriptionManager IsNot Nothing) Then
                intervalSubscriptionManager.ProcessValueChanged(item)
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - notify_interval_subscription_manager, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    Private Sub notify_cpk_subscription_manager(item As ProcessValueChangeEventArgs)
        Try
            If item IsNot Nothing AndAlso (cpkSubscriptionManager IsNot Nothing) Then
                cpkSubscriptionManager.ProcessValueChanged(item)
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - notify_cpk_subscription_manager, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' There is no null check, so every entry in ActiveManagers must be set. As in notify_modules,
    ''' one manager that throws stops the modules after it from being notified for this value.
    ''' </summary>
    Private Sub notify_active_managers(item As ProcessValueChangeEventArgs)
        Try

            For Each s In ActiveManagers
                s.NotifyProcessValueChanged(item)
            Next

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - notify_active_managers, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    Private Sub notify_clone_subscription_manager(item As ProcessValueChangeEventArgs)
        Try
            If item IsNot Nothing AndAlso (cloneValueSubscriptionManager IsNot Nothing) Then
                cloneValueSubscriptionManager.ProcessValueChanged(item)
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - notify_clone_subscription_manager, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    Private Sub notify_compare_subscription_manager(item As ProcessValueChangeEventArgs)
        Try
            If item IsNot Nothing AndAlso (compareSubscriptionManager IsNot Nothing) Then
                compareSubscriptionManager.ProcessValueChanged(item)
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - notify_compare_subscription_manager, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    Private Sub notify_arithmetic_subscription_manager(item As ProcessValueChangeEventArgs)
        Try
            If item IsNot Nothing AndAlso (arithmeticSubscriptionManager IsNot Nothing) Then
                arithmeticSubscriptionManager.ProcessValueChanged(item)
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - notify_arithmetic_subscription_manager, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Only parameters marked Is_heartbeat reach the heartbeat manager. All other saved values are
    ''' ignored here.
    ''' </summary>
    Private Sub notify_heart_beat_manager(item As ProcessParameter)
        Try
            If item IsNot Nothing AndAlso (heartbeatManager IsNot Nothing) Then
                If item.Is_heartbeat Then
                    heartbeatManager.ProcessValueChanged(item)
                End If
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - notify_heart_beat_manager, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a stop reason for the parameter's machine when the value's text exactly matches
    ''' Trigger_stop_reason_value. This needs a value on vtqItem, both trigger fields, and the local
    ''' login, password and server settings.
    ''' </summary>
    Private Sub trigger(item As ProcessParameter)
        Try
            ' Returns silently when there is no value to compare, before the checks below that log
            ' messages.
            If item.vtqItem Is Nothing OrElse item.vtqItem.Value Is Nothing Then Exit Sub

            If Not String.IsNullOrEmpty(item.Trigger_stop_reason_value) AndAlso Not String.IsNullOrEmpty(item.Stop_reason_for_trigger) Then

                ' Each missing connection setting is logged under LOGG_READ_OPC and ends the
                ' trigger without writing a stop reason.
                If String.IsNullOrEmpty(strFensavo_local_login) Then
                    add_to_logg_queue("frmOpc_connector - trigger: Unable to execute trigger on machine " & item.Machine_id & ". No fensavo_local_login set in company settings.", LOGG_READ_OPC)
                    Exit Sub
                End If

                If String.IsNullOrEmpty(strFensavo_local_password) Then
                    add_to_logg_queue("frmOpc_connector - trigger: Unable to execute trigger on machine " & item.Machine_id & ". No fensavo_local_password set in company settings.", LOGG_READ_OPC)
                    Exit Sub
                End If

                If String.IsNullOrEmpty(strFensavo_local_server) Then
                    add_to_logg_queue("frmOpc_connector - trigger: Unable to execute trigger on machine " & item.Machine_id & ". No fensavo_local_server set in company settings.", LOGG_READ_OPC)
                    Exit Sub
                End If

                If item.vtqItem.Value IsNot Nothing Then
                    add_to_logg_queue("frmOpc_connector - trigger: Comparing OPC_Item " & item.Parameter_name & " with value: " & item.Item.Value.ToString & " to " & item.Trigger_stop_reason_value & ".", LOGG_READ_OPC, item.Machine_id)

                    ' String.Equals is an ordinal, case-sensitive comparison of the value's
                    ' ToString text. Example: an integer 3 matches "3", but "03" or " 3" does not.
                    If item.vtqItem.Value.ToString.Equals(item.Trigger_stop_reason_value) Then
                        put_stop_message_to_machine_data(item.Stop_reason_for_trigger, item.Machine_id, StrCompany_id)
                    Else
                        add_to_logg_queue("frmOpc_connector - trigger, The value was not met.", LOGG_READ_OPC, item.Machine_id)
                    End If
                Else
                    add_to_logg_queue("frmOpc_connector - trigger: Unable to compare OPC_Item " & item.Parameter_name & ". Value is nothing.", LOGG_READ_OPC, item.Machine_id)
                End If

            Else
                ' Parameters that have no trigger configured end up here on every saved value, so
                ' this message is written to the subscription log each time.
                add_to_logg_queue("No trigger selected for item: " & item.Parameter_name & " on machine: " & item.Machine_id, LOGG_SUBSCRIPTION, item.Machine_id)
            End If

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - trigger, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub


#End Region


End Class
