' Handles a pallet-flag print event by starting every internal activity configured to react to it,
' then sets the event status to "C" and commits it. handleEvent calls checkInternalActivityEvents
' first. That method reads the active configurations matching this event's machine, part, tool,
' event type and part type. It can enforce a minimum gap since the last activity started on the
' machine. For each configuration it loads the activity template, copies this event's context onto
' it and starts it. The ids that started or failed become event_result_message before commit() is
' called.
Imports System.Data.SqlClient

Public Class PrintPalletFlagEvent
    Inherits BaseEvent

    Public part_no As String
    Public machine_id As String
    Public tool_id As String
    Public op_number As String
    Public card_no As String
    Public p_order As String
    ''' <summary>
    ''' Not set by the constructor, so it stays 0 unless assigned from outside. It filters the
    ''' configuration query, is the record whose "timestamp" answer is read, and becomes each
    ''' started activity's Other_record_link.
    ''' </summary>
    Public event_internal_activity As Integer
    Public part_type_id As String

    Sub New(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date,
        ByVal event_type As EventType, ByVal event_message As String, ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String,
        ByVal event_status As String, ByVal event_result_message As String, ByVal op_number As String, ByVal card_no As String, ByVal p_order As String,
        ByVal part_type_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_status, event_message, event_result_message, -1, "")
        Me.part_no = part_no
        Me.machine_id = machine_id
        Me.tool_id = tool_id
        Me.op_number = op_number
        Me.card_no = card_no
        Me.p_order = p_order
        Me.part_type_id = part_type_id
    End Sub

    ''' <summary>
    ''' checkInternalActivityEvents logs and swallows its own exceptions, so the status change and
    ''' commit still happen when the activity check fails. False is returned only when commit itself
    ''' throws.
    ''' </summary>
    Public Overrides Function handleEvent() As Boolean
        Try
            checkInternalActivityEvents()
            event_status = "C"

            Return commit()
        Catch ex As Exception
            logg("Exception in StandardEvent - handleEvent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return False
    End Function

    Private Sub checkInternalActivityEvents()
        Try
            Dim log_status_extra_validator As Boolean = False
            Dim log_status_extra_validator_time_threshhold As Integer = 0
            Dim started_activities_string As String = ""
            Dim failed_to_start_activities_string As String = ""

            Dim ds As DataSet = objws.fensavo_get_internal_activity_events_active_16_1_15(company_id, company_key, company_id, machine_id, part_no, tool_id, EventTypeString, event_internal_activity, part_type_id)
            If ds_is_valid(ds) Then
                For Each row As DataRow In ds.Tables(0).Rows
                    Dim entered_time_value As DateTime = DateTime.MinValue
                    ' A null flag means no timestamp inheritance, and a null threshold means no
                    ' minimum interval. Both values are reset for each configuration row.
                    log_status_extra_validator = IIf(IsDBNull(row("inherit_timestamp")), False, row("inherit_timestamp"))
                    log_status_extra_validator_time_threshhold = IIf(IsDBNull(row("min_time_between_creation")), 0, row("min_time_between_creation"))

                    Dim last_created As DateTime

                    If log_status_extra_validator_time_threshhold > 0 Then
                        Try
                            ' A missing or unparsable latest-start value falls back to MinValue.
                            ' The next check treats MinValue as "never started", so the activity
                            ' is allowed to start.
                            last_created = DateTime.ParseExact(objws.fensavo_get_latest_started_activity(company_id, company_key, row("internal_activity_id"), machine_id), "yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                        Catch ex As Exception
                            last_created = DateTime.MinValue
                        End Try
                    End If

                    ' With a threshold of 30 and a last start at 10:00, 10:30 < now is false at
                    ' 10:20, so the row is skipped. At 10:31 it starts. last_created is only read
                    ' when the threshold is non-zero, because OrElse short-circuits.
                    If log_status_extra_validator_time_threshhold = 0 OrElse (DateTime.Compare(last_created, DateTime.MinValue) = 0 Or last_created.AddMinutes(log_status_extra_validator_time_threshhold) < Now) Then
                        ' When the template lookup is invalid, the row is skipped without being
                        ' added to either the started or the failed list.
                        Dim ia_ds As DataSet = objws.fensavo_get_internal_activity_record_no(company_id, company_key, row("internal_activity_id"))

                        If ds_is_valid(ia_ds) Then
                            Dim ia As New Internal_activity(ia_ds.Tables(0).Rows(0))
                            ia.Schedule = Nothing
                            If log_status_extra_validator Then
                                Try
                                    ' Reads the "timestamp" answer stored against
                                    ' event_internal_activity. A failed read or conversion gives
                                    ' MinValue, which sends the start down the path without a
                                    ' timestamp.
                                    entered_time_value = CDate(objws.fensavo_get_entered_value_by_question_note(company_id, company_key, event_internal_activity, "timestamp"))
                                Catch ex As Exception
                                    entered_time_value = DateTime.MinValue

                                End Try
                            End If
                            ia.Part_no = part_no
                            ia.Tool_id = tool_id
                            ia.Op_no = op_number
                            ia.Machine_Id = machine_id
                            ia.Part_type_id = part_type_id

                            ia.Other_record_link = event_internal_activity
                            ia.Event_record_no = record_no

                            ' For record 42 this gives "Scheduler;Event;42".
                            Dim by As String = "Scheduler;" & "Event"
                            Try
                                by = by & ";" & record_no.ToString
                            Catch ex As Exception

                            End Try
                            ia.Batch_record_link = -1
                            Dim new_ia_id As Integer
                            ' A timestamp is inherited only when the flag is set and a real value
                            ' was read. After a successful start, the same value is written into
                            ' the new activity's "timestamp" checklist entry in the fixed text
                            ' format.
                            If log_status_extra_validator AndAlso DateTime.Compare(entered_time_value, DateTime.MinValue) <> 0 Then
                                new_ia_id = ia.start_activity(by, True, entered_time_value, 1)
                                If new_ia_id <> -1 Then

                                    objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(company_id, company_key, new_ia_id, entered_time_value.ToString("yyyy-MM-dd HH:mm:ss"), 1, "timestamp", "")
                                End If
                            Else
                                new_ia_id = ia.start_activity(by, True, DateTime.MinValue, 1)
                            End If

                            ' -1 marks a failed start. Failures list the template's Record_no,
                            ' because no new id exists.
                            If new_ia_id <> -1 Then
                                started_activities_string &= new_ia_id.ToString & " "
                            Else
                                failed_to_start_activities_string &= ia.Record_no.ToString & " "
                            End If
                        End If
                    End If
                Next
            End If

            Dim event_result_message As String = ""
            If Not String.IsNullOrEmpty(started_activities_string) Then
                event_result_message &= "Started activity: "
                event_result_message &= started_activities_string
            End If
            If Not String.IsNullOrEmpty(failed_to_start_activities_string) Then
                event_result_message &= "Failed to start activity: "
                event_result_message &= failed_to_start_activities_string
            End If

            ' Started ids 101 and 102 plus failed template 7 give "Started activity: 101 102
            ' Failed to start activity: 7 ". When nothing happened, the fixed "No activity
            ' started." text is used.
            Me.event_result_message = IIf(String.IsNullOrEmpty(event_result_message), "No activity started.", event_result_message)
        Catch ex As Exception
            logg("Exception in StandardEvent - checkInternalActivityEvents, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
End Class
