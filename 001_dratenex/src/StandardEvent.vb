' Processes one stored standard event through a fixed series of web-service steps on objws.
' handleEvent first reads tool_status for invalid and stop-work-order events, because the activity
' lookup that follows filters on it. The lookup starts every matching internal activity, subject
' to a minimum spacing between creations, and writes a summary into event_result_message. Later
' steps reset a tool service counter for finished-activity events and post an ERP order status
' change for start and stop work orders. The event is then marked "C" and committed. The public
' fields set by the constructor are the shared input for every step.
Imports System.Data.OleDb

Public Class StandardEvent
    Inherits BaseEvent
    ''' <summary>
    ''' Each field is filled by the constructor and then passed to the web-service calls and copied
    ''' onto every activity this event starts.
    ''' </summary>
    Public part_no As String
    Public tool_id As String
    Public op_number As String
    Public card_no As String
    Public p_order As String
    ''' <summary>
    ''' Integer link to an internal activity. Values above 0 trigger the reset in
    ''' checkServiceCounter. The value is also used to read the "timestamp" answer and is stored as
    ''' Other_record_link on each started activity.
    ''' </summary>
    Public event_internal_activity As Integer
    Public part_type_id As String
    Public work_order_no As String
    ''' <summary>
    ''' Written by getComplementaryInfo and read by the activity query in
    ''' checkInternalActivityEvents. It is "" for every event type except InvalidEvent and
    ''' StopWorkOrder.
    ''' </summary>
    Public tool_status As String


    ''' <summary>
    ''' getComplementaryInfo must run before checkInternalActivityEvents because the tool_status it
    ''' sets is part of the activity query. Each step catches and logs its own exceptions, so one
    ''' failing step does not stop the rest; only an activity check that fails before starting any
    ''' activity throws on. The result is commit's, or False if an exception reaches the catch
    ''' below, which leaves the event uncommitted for the next pass.
    ''' </summary>
    Public Overrides Function handleEvent() As Boolean
        Try
            getComplementaryInfo()
            checkInternalActivityEvents()
            checkServiceCounter()
            informErpOfOrderStart()
            updateOrderFinishedAndOrderRemHours()
            ' This is set to "C" even when a step above failed, as long as it only logged the
            ' failure.
            event_status = "C"
            Return commit()
        Catch ex As Exception
            logg("Exception in StandardEvent - handleEvent, message: " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Only the first row of the first table is used. If the lookup returns nothing usable,
    ''' tool_status becomes "".
    ''' </summary>
    Private Sub getComplementaryInfo()
        Try
            ' tool_status is looked up only for InvalidEvent and StopWorkOrder events. Every other type
            ' passes an empty string on.
            If event_type = BaseEvent.EventType.InvalidEvent Or event_type = BaseEvent.EventType.StopWorkOrder Then
                Dim ds As DataSet = objws.fensavo_get_work_order_information(company_id, company_key, machine_id, card_no, p_order)
                If ds_is_valid(ds) Then
                    ' A DBNull column becomes 0, which is stored as the string "0", so "0" and ""
                    ' reach the activity query as different values.
                    tool_status = IIf(IsDBNull(ds.Tables(0).Rows(0)("tool_status")), 0, ds.Tables(0).Rows(0)("tool_status"))
                Else
                    tool_status = ""
                End If
            Else
                tool_status = ""
            End If
        Catch ex As Exception
            logg("Exception in StandardEvent - getComplementaryInfo when fetching tool_status, message: " & ex.Message)
        End Try
    End Sub
    Private Sub updateOrderFinishedAndOrderRemHours()
        Try
            If event_type = BaseEvent.EventType.StartWorkOrder Or event_type = BaseEvent.EventType.StopWorkOrder Then
            End If
        Catch ex As Exception
            logg("Exception in StandardEvent - handleEvent, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs only for FinishedInternalActivity events. A link of 0 or below is skipped.
    ''' </summary>
    Private Sub checkServiceCounter()
        Try
            If event_type = BaseEvent.EventType.FinishedInternalActivity Then
                If event_internal_activity > 0 Then
                    objws.fensavo_reset_tool_service_counter_on_ia_event(company_id, company_key, event_internal_activity)
                End If
            End If
        Catch ex As Exception
            logg("Exception in StandardEvent - checkServiceCounter, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Posts for both start and stop work orders, as NotifyErpOfEvent decides. Only machines that
    ''' are ERP-connected, or that have special function state 437 on, get a post.
    ''' </summary>
    Private Sub informErpOfOrderStart()
        Try
            If NotifyErpOfEvent() Then
                If objws.fensavo_is_machine_erp_connected(company_id, company_key, machine_id) Or objws.fensavo_get_special_function_state(company_id, company_key, machine_id, 437) Then
                    Dim json_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.create_erp_order_status_changed_post)
                    json_send_data.AddValue("machine_id", machine_id)
                    json_send_data.AddValue("card_no", card_no)
                    json_send_data.AddValue("op_number", op_number)
                    json_send_data.AddValue("work_order_no", work_order_no)
                    ' The status sent is the event type as text, so the receiver can tell a start
                    ' from a stop.
                    json_send_data.AddValue("status", EventTypeString)
                    json_send_data.AddValue("part_no", part_no)
                    Dim exe_result As FensavoReturnData = json_send_data.Execute
                    ' A call_code of 0 counts as success. Success is logged only for company_id
                    ' "1001", while every failure is logged.
                    If exe_result.call_code = 0 Then
                        If company_id = "1001" Then
                            logg("Successfully created object_erp_order_status_changed-record.", "StandardEvent")
                        End If
                    Else
                        logg("FAILED creating object_erp_order_status_changed-record.", "StandardEvent")
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in StandardEvent - informErpOfOrderStart, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' True for exactly two event types, StartWorkOrder and StopWorkOrder.
    ''' </summary>
    Private Function NotifyErpOfEvent() As Boolean
        Return event_type = BaseEvent.EventType.StopWorkOrder Or event_type = BaseEvent.EventType.StartWorkOrder
    End Function
    ''' <summary>
    ''' Each returned rule row may start one internal activity. A row is skipped when its minimum
    ''' spacing has not passed since the last start on this machine. The started activity gets this
    ''' event's part, tool, operation, part type and link data, plus a source string naming this
    ''' event's record_no. Started ids and failed record numbers are collected into
    ''' event_result_message.
    ''' </summary>
    Private Sub checkInternalActivityEvents()
        ' This is declared outside the Try so the Catch can tell whether any activity had already
        ' started.
        Dim str_act_started As String = ""
        Try
            Dim bolCheck_ts As Boolean = False
            Dim ds, ds_1 As DataSet
            Dim act_resp As Integer
            Dim t As DateTime
            Dim strToMachine As String
            Dim objInternalActivity As Internal_activity
            Dim act_start_time As DateTime
            Dim int_min_time_between_creation As Integer = 0
            Dim str_act_failed As String = ""
            Dim str_result_message As String
            ds = objws.fensavo_get_internal_activity_events_active_16_1_57(company_id, company_key, company_id, machine_id, part_no, tool_id, EventTypeString, event_internal_activity, part_type_id, tool_status)
            If ds_is_valid(ds) Then
                For Each row_check As DataRow In ds.Tables(0).Rows
                    ' t is reset for each row so a timestamp read for an earlier row is never
                    ' reused.
                    t = DateTime.MinValue
                    ' Null defaults are: no inherited timestamp, no minimum spacing, and target
                    ' machine "source".
                    bolCheck_ts = IIf(IsDBNull(row_check("inherit_timestamp")), False, row_check("inherit_timestamp"))
                    int_min_time_between_creation = IIf(IsDBNull(row_check("min_time_between_creation")), 0, row_check("min_time_between_creation"))
                    strToMachine = IIf(IsDBNull(row_check("to_machine")), "source", row_check("to_machine"))
                    If int_min_time_between_creation > 0 Then
                        Try
                            ' The latest start time is expected as "yyyy-MM-dd HH:mm:ss" in
                            ' invariant culture. A missing or unparsable value becomes MinValue
                            ' and counts as never started.
                            act_start_time = DateTime.ParseExact(objws.fensavo_get_latest_started_activity(company_id, company_key, row_check("internal_activity_id"), machine_id), "yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
                        Catch exc As Exception
                            act_start_time = DateTime.MinValue
                        End Try
                    End If
                    ' Example: with a spacing of 30 and a last start at 10:00, the check at 10:20
                    ' compares 10:30 < 10:20, which is False, so the row is skipped. At 10:31 the
                    ' row starts again. Or, not OrElse, evaluates every part, which is harmless
                    ' here.
                    If int_min_time_between_creation = 0 Or act_start_time = DateTime.MinValue Or act_start_time.AddMinutes(int_min_time_between_creation) < Now Then

                        ds_1 = objws.fensavo_get_internal_activity_record_no(company_id, company_key, row_check("internal_activity_id"))
                        If ds_is_valid(ds_1) Then
                            ' The activity is built from the first row of the record lookup.
                            ' Schedule is cleared so the start does not follow a schedule.
                            objInternalActivity = New Internal_activity(ds_1.Tables(0).Rows(0))
                            objInternalActivity.Schedule = Nothing

                            If bolCheck_ts Then
                                Try
                                    ' Reads the value entered under the question note "timestamp"
                                    ' for the linked activity. Any failure falls back to a start
                                    ' without an inherited timestamp.
                                    t = objws.fensavo_get_entered_value_by_question_note(company_id, company_key, event_internal_activity, "timestamp")
                                Catch ex As Exception
                                    t = DateTime.MinValue
                                End Try
                            End If
                            objInternalActivity.Part_no = part_no
                            objInternalActivity.Tool_id = tool_id
                            objInternalActivity.Op_no = op_number

                            ' An empty value or "source" in any letter case targets this event's
                            ' machine. Any other value names the target machine directly.
                            If String.IsNullOrEmpty(strToMachine) OrElse strToMachine.ToLower = "source" Then
                                objInternalActivity.Machine_Id = machine_id
                            Else
                                objInternalActivity.Machine_Id = strToMachine
                            End If
                            objInternalActivity.Part_type_id = part_type_id
                            objInternalActivity.Other_record_link = event_internal_activity
                            objInternalActivity.Event_record_no = record_no

                            ' Example: with record_no 42 the source becomes "Scheduler;Event;42".
                            Dim strSource As String = "Scheduler;Event"
                            Try
                                strSource += ";" & record_no.ToString
                            Catch exce As Exception

                            End Try
                            objInternalActivity.Batch_record_link = -1
                            'Is it an uncheck
                            Dim check_start_id As Boolean = True
                            ' For an uncheck activity, the web service decides whether a start is
                            ' allowed. If that call throws, check_start_id stays True and the
                            ' start goes ahead.
                            If objInternalActivity.IsUnCheck Then
                                Try
                                    check_start_id = objws.fensavo_un_check_internal_activity(StrCompany_id, StrCompany_key, objInternalActivity.Machine_Id)
                                Catch ex As Exception
                                    logg("Exception in frmScheduler when determining UNCheck, message: " & ex.Message)
                                End Try
                            End If
                            If check_start_id Then
                                If bolCheck_ts AndAlso Not t = DateTime.MinValue Then
                                    ' start_activity returns -1 on failure, and otherwise an id
                                    ' that the following calls use to write the timestamp
                                    ' checklist value.
                                    act_resp = objInternalActivity.start_activity(strSource, True, t, 1)
                                    If Not act_resp = -1 Then
                                        objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(company_id, company_key, act_resp, t.ToString("yyyy-MM-dd HH:mm:ss"), 1, "timestamp", "")
                                    End If
                                Else
                                    act_resp = objInternalActivity.start_activity(strSource, True, DateTime.MinValue, 1)
                                End If
                                ' check if there is a p_order and card no
                                If Not String.IsNullOrEmpty(card_no) AndAlso Not String.IsNullOrEmpty(p_order) AndAlso Not act_resp = -1 Then
                                    objws.fensavo_updated_started_internal_activity_card_no_and_p_order(company_id, company_key, act_resp, p_order, card_no)
                                End If
                                If Not act_resp = -1 Then
                                    ' Example: starting 101 and 102 and failing record 7 gives
                                    ' "101 102 " and "7 ".
                                    str_act_started = str_act_started & act_resp.ToString() & " "
                                Else
                                    str_act_failed = str_act_failed & objInternalActivity.Record_no.ToString & " "
                                End If
                            End If

                        End If
                    End If
                Next
            End If
            ' With the example above, the message is "Started activity: 101 102 Failed to start
            ' activity: 7 ". With nothing started or failed it is "No activity started.".
            str_result_message = ""
            If Not String.IsNullOrEmpty(str_act_started) Then
                str_result_message = str_result_message & "Started activity: "
                str_result_message = str_result_message & str_act_started
            End If
            If Not String.IsNullOrEmpty(str_act_failed) Then
                str_result_message = str_result_message & "Failed to start activity: "
                str_result_message = str_result_message & str_act_failed
            End If
            event_result_message = IIf(String.IsNullOrEmpty(str_result_message), "No activity started.", str_result_message)
        Catch ex As Exception
            logg("Exception in StandardEvent - checkInternalActivityEvents, message: " & ex.Message)
            ' With no activity started yet, the event is left open for the next pass.
            If String.IsNullOrEmpty(str_act_started) Then Throw
        End Try
    End Sub
    ''' <summary>
    ''' The base constructor is given no machine_id, so it is assigned here afterwards together with
    ''' the other event-specific fields. All of them must be set before handleEvent runs.
    ''' </summary>
    Public Sub New(record_no As Integer, company_id As String, company_key As String, trans_time As DateTime, event_type As BaseEvent.EventType, event_message As String, part_no As String, machine_id As String, tool_id As String, event_status As String, event_result_message As String, op_number As String,
                   card_no As String, p_order As String, part_type_id As String, event_internal_activity As Integer, work_order_no As String)

        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_status, event_message, event_result_message, -1, "")
        Me.part_no = part_no
        Me.machine_id = machine_id
        Me.tool_id = tool_id
        Me.op_number = op_number
        Me.card_no = card_no
        Me.p_order = p_order
        Me.part_type_id = part_type_id
        Me.event_internal_activity = event_internal_activity
        Me.work_order_no = work_order_no
    End Sub


End Class
