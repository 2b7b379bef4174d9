''' <summary>
''' Handles an event by reading a record number from the event's JSON, loading that record's
''' scrap-transaction row joined to its work order, and copying part, tool, order and packaging
''' fields into private fields. It then starts the internal activities configured as active for this
''' machine, part, tool and event type. handleEvent must fill the private fields before
''' checkInternalActivityEvents runs, because that method reads them to build each activity. Status
''' "C" or "F" is stored through commit(), except for the early parse and lookup failures, which
''' return False without committing.
''' </summary>
Public Class SF414RecordEvent
    Inherits JsonEvent
#Region "private properties"
    ''' <summary>
    ''' Set from the first row of the query in handleEvent and read by checkInternalActivityEvents.
    ''' DBNull becomes an empty string for the text fields and 0 for op_number and p_order.
    ''' </summary>
    Private part_no As String
    Private tool_id As String
    Private part_type_id As String
    Private op_number As Integer
    Private card_no As String
    Private p_order As Integer
    Private box_id As String
    Private pallet_no As String
#End Region
    ''' <summary>
    ''' Passes every argument unchanged to JsonEvent.
    ''' </summary>
    Public Sub New(record_no As Integer, company_id As String, company_key As String, trans_time As Date, event_type As EventType, event_message As String, event_status As String, event_result_message As String, record_link As Integer, machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub
    Public Overrides Function handleEvent() As Boolean
        Try
            Dim record_no As Integer
            Dim dataset As DataSet

            Try
                ' A missing key or non-numeric text lands in the Catch, which returns False before
                ' commit(), so event_status is not changed here.
                record_no = Integer.Parse(JsonDictionary("record_no"))
            Catch ex As Exception
                event_result_message = "Exception In handle SF414RecordEvent, unable To parse record_no from event_message. Message: " & ex.Message
                logg(event_result_message)
                Return False
            End Try

            ' Zero and negative numbers are rejected before any query is sent.
            If record_no <= 0 Then
                event_result_message = "Error in handle SF414RecordEvent, record_no " & record_no & " is invalid. Must be greater than 0."
                logg(event_result_message)
                Return False
            End If

            Try
                ' An invalid dataset is turned into an exception so that it shares the failure
                ' message and early False return with a failed call.
                dataset = GetGoodQuantityReporting(record_no)
                If Not ds_is_valid(dataset) Then
                    Throw New Exception("Returned dataset is not valid.")
                End If
            Catch ex As Exception
                event_result_message = "Exception in handle SF414RecordEvent, unable to get scrap reporting. Message: " & ex.Message
                logg(event_result_message)
                Return False
            End Try

            ' Only the first row is read. A column absent from the result throws, and the outer
            ' Catch then sets "F" and commits.
            part_no = IIf(IsDBNull(dataset.Tables(0).Rows(0).Item("part_no")), "", dataset.Tables(0).Rows(0).Item("part_no"))
            tool_id = IIf(IsDBNull(dataset.Tables(0).Rows(0).Item("tool_id")), "", dataset.Tables(0).Rows(0).Item("tool_id"))
            part_type_id = IIf(IsDBNull(dataset.Tables(0).Rows(0).Item("part_type_id")), "", dataset.Tables(0).Rows(0).Item("part_type_id"))
            op_number = IIf(IsDBNull(dataset.Tables(0).Rows(0).Item("op_number")), 0, dataset.Tables(0).Rows(0).Item("op_number"))
            card_no = IIf(IsDBNull(dataset.Tables(0).Rows(0).Item("card_no")), "", dataset.Tables(0).Rows(0).Item("card_no"))
            p_order = IIf(IsDBNull(dataset.Tables(0).Rows(0).Item("p_order")), 0, dataset.Tables(0).Rows(0).Item("p_order"))
            box_id = IIf(IsDBNull(dataset.Tables(0).Rows(0).Item("box_id")), "", dataset.Tables(0).Rows(0).Item("box_id"))
            pallet_no = IIf(IsDBNull(dataset.Tables(0).Rows(0).Item("pallet_no")), 0, dataset.Tables(0).Rows(0).Item("pallet_no"))
            'handle internal activity events
            If checkInternalActivityEvents() Then
                event_status = "C" ' things went ok
                Return commit()
            Else
                event_status = "F"
                Return commit()
            End If

        Catch ex As Exception
            ' Unlike the early returns above, this path falls through to commit() below so the "F"
            ' status is stored.
            logg("Exception in SF414RecordEvent - handleEvent, message: " & ex.Message)
            event_result_message = "Exception in SF414RecordEvent - handleEvent, message: " & ex.Message
            event_status = "F"
        End Try

        Return commit()
    End Function
    ''' <summary>
    ''' The left outer join still returns the transaction row when no work order matches; part_no,
    ''' tool_id, part_type_id and op_number then come back DBNull and end up as "" or 0.
    ''' objws.Timeout is divided by 1000, so 30000 becomes 30.
    ''' </summary>
    Private Function GetGoodQuantityReporting(record_no As Integer) As DataSet
        Dim sql As String = "select ostv.*, owo.part_no, owo.tool_id, owo.part_type_id, owo.op_number from object_scrap_transaction as ostv left outer join object_work_order as owo on ostv.p_order = owo.p_order and owo.company_id = ostv.company_id and ostv.card_no = owo.card_no where ostv.company_id = '" & Me.company_id & "' and ostv.record_no = " & record_no
        Return objws.fensavo_execute_sql_overview_16_1_55(StrCompany_id, StrCompany_key, sql, CType(objws.Timeout / 1000, Integer))
    End Function

    ''' <summary>
    ''' Asks the service for the active internal activity definitions that match this event. For
    ''' each one it applies the minimum-gap rule, fills an Internal_activity from the loaded fields
    ''' and starts it. It then puts the record numbers started or failed into event_result_message.
    ''' It returns True unless an exception escapes.
    ''' </summary>
    Private Function checkInternalActivityEvents() As Boolean
        Try
            Dim strStarted As String = ""
            Dim strFailed As String

            Dim NoTimeOut As Integer = 0
            Dim timeout As Date
            ' Stays -1 for the whole method. CInt(record_on) is what the definition query, the
            ' timestamp lookup and Other_record_link receive.
            Dim record_on As Object = -1
            Dim machine_id_str As String
            Dim internal_activity_record_no As Integer

            logg("Calling fensavo_get_internal_activity_events_active_16_1_57 with " & company_id & ", " & company_key & ", " & company_id & ", " & machine_id & ", " & part_no & ", " & tool_id & ", " & EventTypeString & ", " & record_on & ", " & part_type_id & " , <empty>")
            Dim internal_activity_ids As DataSet = objws.fensavo_get_internal_activity_events_active_16_1_57(company_id, company_key, company_id, machine_id, part_no, tool_id, EventTypeString, CInt(record_on), part_type_id, "")


            If ds_is_valid(internal_activity_ids) Then
                logg("Found " & internal_activity_ids.Tables(0).Rows.Count & " activities on this event.")

                For Each event_row As DataRow In internal_activity_ids.Tables(0).Rows

                    Dim timestamp As Date = Nothing

                    Dim inherit_time_stamp As Boolean = IIf(IsDBNull(event_row.Item("inherit_timestamp")), False, event_row.Item("inherit_timestamp"))
                    ' Minimum number of minutes between two starts of this activity on this
                    ' machine. A value of 0 turns the check off.
                    NoTimeOut = IIf(IsDBNull(event_row.Item("min_time_between_creation")), 0, event_row.Item("min_time_between_creation"))
                    ' When to_machine is DBNull it becomes "source", which further down selects
                    ' the event's own machine_id.
                    machine_id_str = IIf(IsDBNull(event_row.Item("to_machine")), "source", event_row.Item("to_machine"))
                    'read the closing date of the last activity of this type on this machine

                    If NoTimeOut > 0 Then
                        Try
                            ' The latest start time must match "yyyy-MM-dd HH:mm:ss" exactly. A
                            ' failed call or parse leaves timeout as Nothing, which lets the
                            ' activity start.
                            timeout = Date.ParseExact(objws.fensavo_get_latest_started_activity(company_id, company_key, event_row.Item("internal_activity_id"), machine_id), "yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
                        Catch
                            timeout = Nothing
                        End Try
                    End If

                    ' Example with NoTimeOut = 15 and a latest start at 10:00. At 10:20 the limit
                    ' 10:15 has passed, so the activity starts; at 10:10 it is skipped. OrElse
                    ' skips the time test when NoTimeOut is 0.
                    If NoTimeOut = 0 OrElse (timeout = Nothing Or timeout.AddMinutes(NoTimeOut) < Now) Then
                        ' Only the first row of the definition lookup is used to build the
                        ' activity.
                        Dim dsIntActivity As DataSet = objws.fensavo_get_internal_activity_record_no(company_id, company_key, CInt(event_row.Item("internal_activity_id")))

                        If ds_is_valid(dsIntActivity) Then
                            Dim WIP_Activity As New Internal_activity(dsIntActivity.Tables(0).Rows(0))
                            WIP_Activity.Schedule = Nothing


                            If inherit_time_stamp = True Then
                                'get the timestamp
                                Try
                                    ' Looks up the value entered under the note "timestamp". On
                                    ' failure it stays Nothing, and the activity is started
                                    ' without an inherited time below.
                                    timestamp = objws.fensavo_get_entered_value_by_question_note(company_id, company_key, CInt(record_on), "timestamp")
                                Catch
                                    timestamp = Nothing
                                End Try

                            End If

                            WIP_Activity.Part_no = Me.part_no
                            WIP_Activity.Tool_id = Me.tool_id
                            WIP_Activity.Op_no = op_number

                            ' An empty to_machine or "source" (any case) keeps the event's
                            ' machine; any other value moves the activity to that machine.
                            If String.IsNullOrEmpty(machine_id_str) OrElse machine_id_str.ToLower() = "source" Then
                                WIP_Activity.Machine_Id = machine_id
                            Else
                                WIP_Activity.Machine_Id = machine_id_str
                            End If
                            WIP_Activity.Part_type_id = Me.part_type_id
                            WIP_Activity.Other_record_link = CInt(record_on)
                            WIP_Activity.Event_record_no = record_no
                            ' An empty pallet or box shows as "<saknas>". For pallet "P7" with no
                            ' box the text is "Pall: P7, Låda: <saknas>".
                            Dim strExstraInfo As String = "Pall: " & IIf(String.IsNullOrEmpty(pallet_no), "<saknas>", pallet_no) & ", Låda: " & IIf(String.IsNullOrEmpty(box_id), "<saknas>", box_id)
                            WIP_Activity.Extra_info_1 = strExstraInfo
                            'this activity was started by the scheduler.

                            Dim Source As String = "Scheduler;Event"
                            ' For record_no 1234 the source becomes "Scheduler;Event;1234".
                            Try
                                Source = Source & ";" & record_no.ToString
                            Catch
                                'not important
                            End Try
                            WIP_Activity.Batch_record_link = -1

                            ' Defaults to True, so the activity starts unless IsUnCheck is set and
                            ' the service returns False. If that call throws, the value stays
                            ' True.
                            Dim Uncheck As Boolean = True
                            If WIP_Activity.IsUnCheck Then
                                Try
                                    Uncheck = objws.fensavo_un_check_internal_activity(StrCompany_id, StrCompany_key, WIP_Activity.Machine_Id)
                                Catch ex As Exception
                                    logg("Exception in frmScheduler when determining UNCheck, message: " & ex.Message)
                                End Try
                            End If

                            ' The three start_activity calls differ only in whether the inherited
                            ' timestamp is passed. start_activity returns -1 on failure.
                            If (Uncheck) Then
                                If inherit_time_stamp Then
                                    If timestamp <> Nothing Then
                                        internal_activity_record_no = WIP_Activity.start_activity(Source, True, timestamp, 1)
                                        If internal_activity_record_no <> -1 Then
                                            ' Runs only after a successful start. It writes the
                                            ' inherited time into the new activity's checklist
                                            ' value named "timestamp", in the same text format
                                            ' used elsewhere.
                                            objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(company_id, company_key, internal_activity_record_no, CDate(timestamp).ToString("yyyy-MM-dd HH:mm:ss"), 1, "timestamp", "")
                                        End If
                                    Else
                                        internal_activity_record_no = WIP_Activity.start_activity(Source, True, Nothing, 1)
                                    End If
                                Else
                                    internal_activity_record_no = WIP_Activity.start_activity(Source, True, Nothing, 1)
                                End If

                                ' The card and order are attached only to an activity that really
                                ' started.
                                If Not String.IsNullOrEmpty(card_no) AndAlso Not String.IsNullOrEmpty(p_order) AndAlso internal_activity_record_no <> -1 Then
                                    objws.fensavo_updated_started_internal_activity_card_no_and_p_order(company_id, company_key, internal_activity_record_no, p_order, card_no)
                                End If

                                ' Started and failed numbers are each kept as a space-separated
                                ' list, for example "501 502 ".
                                If internal_activity_record_no <> -1 Then
                                    strStarted = strStarted & internal_activity_record_no.ToString & " "
                                Else
                                    strFailed = strFailed & WIP_Activity.Record_no.ToString & " "
                                End If
                            End If
                        End If
                    End If
                Next 'loop event rows
            End If

            'build return message / event result message
            Dim jalvonor As String = ""
            ' The two parts are appended with no separator. One start and no failures gives
            ' "Started activity: 501 ".
            If Not String.IsNullOrEmpty(strStarted) Then
                jalvonor = jalvonor & "Started activity: "
                jalvonor = jalvonor & strStarted
            End If
            If Not String.IsNullOrEmpty(strFailed) Then
                jalvonor = jalvonor & "Failed to start activity: "
                jalvonor = jalvonor & strFailed
            End If
            ' Stored even when the method returns True, so the event shows "No activity started."
            ' when the loop started nothing.
            Me.event_result_message = IIf(String.IsNullOrEmpty(jalvonor), "No activity started.", jalvonor)


            Return True
        Catch ex As Exception
            ' Logs only. The caller sees False and marks the event "F".
            logg("Exception in StandardEvent - checkInternalActivityEvents, message: " & ex.Message)
        End Try
        Return False
    End Function
End Class
