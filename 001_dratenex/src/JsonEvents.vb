' Handles a JSON-formatted event that reports boxes for a work order and starts the internal
' activities configured for it. JsonEvent's constructor parses the event message into a flat
' string dictionary. FirstLastBoxEvent.handleEvent then requires a work_order_no key and at least
' one box_id_ key. It loads the newest matching work order row and the pallet of the first box,
' and stores part, tool, operation, card and order values in fields. checkInternalActivityEvents
' reads those fields to fill each activity it starts, so it must run after they are set; the C or
' F status and result message then go through commit, except on the early returns that skip it.
Imports Newtonsoft.Json

Public Class FirstLastBoxEvent
    Inherits JsonEvent

    ''' <summary>
    ''' Fields filled by handleEvent from the work order row and the pallet lookup;
    ''' checkInternalActivityEvents reads them when it fills each started activity.
    ''' </summary>
    Private part_no As String
    Private tool_id As String
    Private part_type_id As String
    Private op_number As Integer
    Private card_no As String
    Private p_order As Integer
    Private pallet_no As String
    ''' <summary>
    ''' Values of every key starting with box_id_, in dictionary enumeration order; the first one
    ''' selects the pallet, and all of them are listed in each activity's extra info.
    ''' </summary>
    Private lstBoxId As New List(Of String)

    Public Sub New(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_type As EventType, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String, ByVal record_link As Integer, ByVal machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub

    Public Overrides Function handleEvent() As Boolean
        Try
            ' JsonDictionary is Nothing when the message was empty or failed to parse in the
            ' JsonEvent constructor; this is the only early exit that marks the event F and
            ' commits.
            If JsonDictionary Is Nothing Then
                event_result_message = "Unable to parse event_message"
                modShared.logg(event_result_message)
                event_status = "F"
                Return commit()
            End If

            ' This exit, like the empty box list, failed work order lookup and missing pallet
            ' exits below, returns False without calling commit, so the event's status is left as
            ' it was.
            If Not JsonDictionary.ContainsKey("work_order_no") Then
                event_result_message = "Event is missing work_order_no"
                modShared.logg(event_result_message)
                Return False
            End If

            ' Keys are matched by prefix only, so box_id_1 and box_id_x both count; e.g.
            ' {"work_order_no":"42","box_id_1":"A1","box_id_2":"B2"} yields the list A1, B2.
            For Each kvp As KeyValuePair(Of String, String) In JsonDictionary
                If kvp.Key.StartsWith("box_id_") Then
                    lstBoxId.Add(kvp.Value)
                End If
            Next

            If lstBoxId.Count = 0 Then
                event_result_message = "No box_id found in event."
                modShared.logg(event_result_message)
                Return False
            End If

            Dim dsWorkOrder As DataSet
            ' An invalid dataset is turned into an exception so that it shares the logging and
            ' False return of a failed query.
            Try
                dsWorkOrder = GetWorkOrder(JsonDictionary("work_order_no"))
                If Not modShared.ds_is_valid(dsWorkOrder) Then
                    Throw New Exception("Returned dataset is not valid.")
                End If
            Catch ex As Exception
                event_result_message = "Exception in handle FirstLastBoxEvent, unable to get work order. Message: " & ex.Message
                modShared.logg(event_result_message)
                Return False
            End Try

            ' Row 0 is the newest work order because the query orders by record_no descending;
            ' DBNull columns become an empty string or 0.
            part_no = CStr(IIf(IsDBNull(dsWorkOrder.Tables(0).Rows(0).Item("part_no")), "", dsWorkOrder.Tables(0).Rows(0).Item("part_no")))
            tool_id = CStr(IIf(IsDBNull(dsWorkOrder.Tables(0).Rows(0).Item("tool_id")), "", dsWorkOrder.Tables(0).Rows(0).Item("tool_id")))
            part_type_id = CStr(IIf(IsDBNull(dsWorkOrder.Tables(0).Rows(0).Item("part_type_id")), "", dsWorkOrder.Tables(0).Rows(0).Item("part_type_id")))
            op_number = CInt(IIf(IsDBNull(dsWorkOrder.Tables(0).Rows(0).Item("op_number")), 0, dsWorkOrder.Tables(0).Rows(0).Item("op_number")))
            card_no = CStr(IIf(IsDBNull(dsWorkOrder.Tables(0).Rows(0).Item("card_no")), "", dsWorkOrder.Tables(0).Rows(0).Item("card_no")))
            p_order = CInt(IIf(IsDBNull(dsWorkOrder.Tables(0).Rows(0).Item("p_order")), 0, dsWorkOrder.Tables(0).Rows(0).Item("p_order")))

            ' The pallet is looked up for the first box only, matched with the work order's
            ' card_no.
            Dim dsPallet As DataSet = GetPalletNumber(lstBoxId(0), card_no)
            If modShared.ds_is_valid(dsPallet) Then
                pallet_no = CStr(dsPallet.Tables(0).Rows(0).Item("pallet_no"))
            Else
                event_result_message = "No pallet found for box " & lstBoxId(0) & ", and card_no: " & card_no
                modShared.logg(event_result_message)
                Return False
            End If

            ' checkInternalActivityEvents returns True even when no activity starts; only an
            ' exception inside it makes the event F.
            If checkInternalActivityEvents() Then
                event_status = "C"
                Return commit()
            End If

            event_status = "F"
            Return commit()
        Catch ex As Exception
            modShared.logg("Exception in FirstLastBoxEvent - handleEvent, message: " & ex.Message)
            event_result_message = "Exception in FirstLastBoxEvent - handleEvent, message: " & ex.Message
            event_status = "F"
        End Try
        Return commit()
    End Function

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal; Nothing becomes an
    ''' empty string, e.g. O'Hara becomes O''Hara.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Renders a number with invariant culture for an unquoted SQL literal; text that does not
    ''' parse becomes NULL, e.g. "1,000" gives 1000 and "12a" gives NULL.
    ''' </summary>
    Private Function SqlNumber(ByVal value As String) As String
        Dim number As Decimal
        If Decimal.TryParse(value, Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, number) Then
            Return number.ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        Return "NULL"
    End Function

    Private Function GetWorkOrder(ByVal work_order_no As String) As DataSet
        ' Filters by this event's company and machine; the query runs with the shared company
        ' credentials and a timeout of objws.Timeout divided by 1000, e.g. 30000 gives 30.
        Dim sql As String = "select * from object_work_order where company_id = '" & SqlText(company_id) & "' and work_order_no = " & SqlNumber(work_order_no) & " and machine_id = '" & SqlText(machine_id) & "' order by record_no desc"
        Return modShared.objws.fensavo_execute_sql_overview_16_1_55(modShared.StrCompany_id, modShared.StrCompany_key, sql, CInt(modShared.objws.Timeout / 1000))
    End Function

    Private Function GetPalletNumber(ByVal boxId As String, ByVal card_no As String) As DataSet
        ' Only scrap transactions for this box, card and machine are searched; the newest comes
        ' first because of the descending order.
        Dim sql As String = "select * from object_scrap_transaction where company_id = '" & SqlText(company_id) & "' and card_no = " & SqlNumber(card_no) & " and machine_id = '" & SqlText(machine_id) & "' and box_id = '" & SqlText(boxId) & "' order by record_no desc"
        Return modShared.objws.fensavo_execute_sql_overview_16_1_55(modShared.StrCompany_id, modShared.StrCompany_key, sql, CInt(modShared.objws.Timeout / 1000))
    End Function

    ''' <summary>
    ''' Starts each active internal activity found for this event's machine, part, tool, event type
    ''' and part type, unless its minimum interval since the last start has not passed. Started
    ''' record numbers and failed activity record numbers are collected into event_result_message.
    ''' </summary>
    Private Function checkInternalActivityEvents() As Boolean
        Dim failedActivities As String
        Dim lastCreated As Date
        Dim startedRecordNo As Integer
        Try
            Dim dsActivities, dsActivity As DataSet
            Dim startedActivities, toMachine As String
            Dim inheritTimestamp As Boolean = False
            Dim minTimeBetweenCreation As Integer = 0
            Dim timestamp As Date
            ' -1 is passed both as the other-record link filter and as Other_record_link on every
            ' started activity.
            Dim otherRecordLink As Object = -1
            startedActivities = ""

            modShared.logg("Calling fensavo_get_internal_activity_events_active_16_1_57 with " & company_id & ", <hidden>, " & company_id & ", " & machine_id & ", " & part_no & ", " & tool_id & ", " & EventTypeString & ", " & otherRecordLink & ", " & part_type_id & " , <empty>")
            dsActivities = modShared.objws.fensavo_get_internal_activity_events_active_16_1_57(company_id, company_key, company_id, machine_id, part_no, tool_id, EventTypeString, CInt(otherRecordLink), part_type_id, "")

            If modShared.ds_is_valid(dsActivities) Then
                modShared.logg("Found " & dsActivities.Tables(0).Rows.Count & " activities on this event.")

                For Each row As DataRow In dsActivities.Tables(0).Rows
                    Dim activity As Internal_activity
                    timestamp = Date.MinValue
                    ' Missing settings default to no timestamp inheritance, no minimum interval
                    ' and starting on the source machine.
                    inheritTimestamp = CBool(IIf(IsDBNull(row("inherit_timestamp")), False, row("inherit_timestamp")))
                    minTimeBetweenCreation = CInt(IIf(IsDBNull(row("min_time_between_creation")), 0, row("min_time_between_creation")))
                    toMachine = CStr(IIf(IsDBNull(row("to_machine")), "source", row("to_machine")))
                    ' The last start of this activity on this machine, as StandardEvent reads it. An
                    ' unreadable answer counts as never started.
                    If minTimeBetweenCreation > 0 Then
                        Try
                            lastCreated = Date.ParseExact(modShared.objws.fensavo_get_latest_started_activity(company_id, company_key, CInt(row("internal_activity_id")), machine_id), "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            lastCreated = Date.MinValue
                        End Try
                    End If

                    ' An activity starts when no interval is set, its last start is unknown, or
                    ' the interval has passed; e.g. with 30 minutes and a last start at 10:00, it
                    ' is skipped at 10:20 and started at 10:31.
                    If minTimeBetweenCreation = 0 OrElse (lastCreated = Date.MinValue Or lastCreated.AddMinutes(minTimeBetweenCreation) < Now) Then
                        ' The full activity definition is loaded by id; an invalid dataset skips
                        ' the row without counting it as failed.
                        dsActivity = modShared.objws.fensavo_get_internal_activity_record_no(company_id, company_key, CInt(row("internal_activity_id")))
                        If modShared.ds_is_valid(dsActivity) Then
                            activity = New Internal_activity(dsActivity.Tables(0).Rows(0))
                            activity.Schedule = Nothing

                            ' With inheritance on, the timestamp is read from the entered value
                            ' noted as timestamp on the other record link; if reading or
                            ' converting fails it stays Date.MinValue and the activity starts
                            ' without it.
                            If inheritTimestamp Then
                                Try
                                    timestamp = CDate(modShared.objws.fensavo_get_entered_value_by_question_note(company_id, company_key, CInt(otherRecordLink), "timestamp"))
                                Catch ex As Exception
                                    timestamp = Date.MinValue
                                End Try
                            End If

                            activity.Part_no = part_no
                            activity.Tool_id = tool_id
                            activity.Op_no = op_number
                            ' A to_machine of source, in any letter case, or an empty one starts
                            ' the activity on this event's machine; any other value names the
                            ' target machine.
                            If String.IsNullOrEmpty(toMachine) OrElse toMachine.ToLower() = "source" Then
                                activity.Machine_Id = machine_id
                            Else
                                activity.Machine_Id = toMachine
                            End If
                            activity.Part_type_id = part_type_id
                            activity.Other_record_link = CInt(otherRecordLink)
                            activity.Event_record_no = record_no

                            ' Builds e.g. "Pall: P7, Låda: A1, B2" for pallet P7 and boxes A1 and
                            ' B2; an empty pallet shows as <saknas>.
                            Dim extraInfo As New System.Text.StringBuilder()
                            extraInfo.Append("Pall: " & IIf(String.IsNullOrEmpty(pallet_no), "<saknas>", pallet_no))
                            extraInfo.Append(", Låda: ")
                            For index As Integer = 0 To lstBoxId.Count - 1
                                extraInfo.Append(lstBoxId(index))
                                If index < lstBoxId.Count - 1 Then
                                    extraInfo.Append(", ")
                                End If
                            Next
                            activity.Extra_info_1 = extraInfo.ToString()

                            ' The source passed to start_activity becomes e.g. Scheduler;Event;123
                            ' for event record 123.
                            Dim source As String = "Scheduler;Event"
                            Try
                                source = source & ";" & record_no.ToString()
                            Catch ex As Exception
                            End Try

                            activity.Batch_record_link = -1

                            Dim canStart As Boolean = True
                            ' For un-check activities the web service decides whether the machine
                            ' allows a start; if that call throws, canStart stays True and the
                            ' start is attempted.
                            If activity.IsUnCheck Then
                                Try
                                    canStart = modShared.objws.fensavo_un_check_internal_activity(modShared.StrCompany_id, modShared.StrCompany_key, activity.Machine_Id)
                                Catch ex As Exception
                                    modShared.logg("Exception in frmScheduler when determining UNCheck, message: " & ex.Message)
                                End Try
                            End If

                            startedRecordNo = -1
                            If canStart Then
                                ' An inherited timestamp is passed to start_activity and then
                                ' written into the started checklist's timestamp value; otherwise
                                ' Date.MinValue is passed.
                                If inheritTimestamp AndAlso timestamp <> Date.MinValue Then
                                    startedRecordNo = activity.start_activity(source, True, timestamp, 1)
                                    If startedRecordNo <> -1 Then
                                        modShared.objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(company_id, company_key, startedRecordNo, timestamp.ToString("yyyy-MM-dd HH:mm:ss"), 1, "timestamp", "")
                                    End If
                                Else
                                    startedRecordNo = activity.start_activity(source, True, Date.MinValue, 1)
                                End If

                                ' Card number and production order are written to the started
                                ' activity only when it started and card_no is not empty.
                                If Not String.IsNullOrEmpty(card_no) AndAlso Not String.IsNullOrEmpty(CStr(p_order)) AndAlso startedRecordNo <> -1 Then
                                    modShared.objws.fensavo_updated_started_internal_activity_card_no_and_p_order(company_id, company_key, startedRecordNo, CStr(p_order), card_no)
                                End If
                            End If

                            ' Record numbers are joined with trailing spaces; a start refused
                            ' through canStart also lands in the failed list, under the
                            ' definition's Record_no.
                            If startedRecordNo <> -1 Then
                                startedActivities = startedActivities & startedRecordNo.ToString() & " "
                            Else
                                failedActivities = failedActivities & activity.Record_no.ToString() & " "
                            End If
                        End If
                    End If
                Next
            End If

            Dim resultMessage As String = ""
            If Not String.IsNullOrEmpty(startedActivities) Then
                resultMessage &= "Started activity: "
                resultMessage &= startedActivities
            End If
            If Not String.IsNullOrEmpty(failedActivities) Then
                resultMessage &= "Failed to start activity: "
                resultMessage &= failedActivities
            End If
            ' e.g. starts 501 and 502 give "Started activity: 501 502 "; when nothing started or
            ' failed the message is No activity started.
            event_result_message = CStr(IIf(String.IsNullOrEmpty(resultMessage), "No activity started.", resultMessage))
            Return True
        Catch ex As Exception
            ' An exception returns False, leaving event_result_message unchanged, and handleEvent
            ' then marks the event F.
            modShared.logg("Exception in StandardEvent - checkInternalActivityEvents, message: " & ex.Message)
        End Try
        Return False
    End Function
End Class

Public MustInherit Class JsonEvent
    Inherits BaseEvent

    ''' <summary>
    ''' Stays Nothing when the message is empty or is not a JSON object whose values convert to
    ''' strings; subclasses check for Nothing before use.
    ''' </summary>
    Protected JsonDictionary As Dictionary(Of String, String)

    Public Sub New(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_type As EventType, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String, ByVal record_link As Integer, ByVal machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_status, event_message, event_result_message, record_link, machine_id)
        Try
            If Not String.IsNullOrEmpty(event_message) Then
                ' Parse errors are logged and swallowed here, so construction does not fail
                ' because of a bad message.
                JsonDictionary = JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(event_message)
            Else
                modShared.logg("JsonEvent - New, Event message is empty")
            End If
        Catch ex As Exception
            modShared.logg("exception occured in JsonEvent - New, message: " & ex.Message)
        End Try
    End Sub
End Class
