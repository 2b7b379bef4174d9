' Handles a tool-service event by starting one internal activity template for the serviced tool,
' then sets the event status to "C" and commits it. The activity starts only when service_counter
' is 1 to 5, the template number is non-negative and a tool id is given. Otherwise the event is
' committed with its result message left as it was. The template's part and machine context is
' blanked, then filled with the tool, the event record, the service counter and an optional name.
' For three listed company ids it also gets a machine id from the latest work order that used the
' tool.
Imports System.Data.SqlClient

Public Class ToolServiceEvent
    Inherits BaseEvent

    Public service_description As String
    ''' <summary>
    ''' The template record to start. A negative value skips starting altogether.
    ''' </summary>
    Public internal_activity_record_no As Integer
    Public tool_id As String
    Public service_counter As Integer

    Sub New(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date,
        ByVal event_message As String,
        ByVal event_status As String, ByVal event_result_message As String,
        ByVal service_description As String, ByVal internal_activity_record_no As Integer, _
        ByVal tool_id As String, ByVal service_counter As Integer)
        MyBase.New(record_no, company_id, company_key, trans_time, EventType.ToolService, event_status, _
            event_message, event_result_message, -1, "")
        Me.service_description = service_description
        Me.internal_activity_record_no = internal_activity_record_no
        Me.tool_id = tool_id
        Me.service_counter = service_counter
    End Sub

    Public Overrides Function handleEvent() As Boolean
        Try
            'hantera event  internal activities
            If isValidServiceCounter() AndAlso internal_activity_record_no >= 0 AndAlso Not String.IsNullOrEmpty(tool_id) Then
                Dim started_activities_string As String = ""
                Dim failed_to_start_activities_string As String = ""

                Dim ds As DataSet = objws.fensavo_get_internal_activity_record_no(company_id, company_key, internal_activity_record_no)
                If ds_is_valid(ds) Then
                    Dim ia As New Internal_activity(ds.Tables(0).Rows(0))
                    ia.Schedule = Nothing

                    ia.Part_no = ""
                    ia.Tool_id = tool_id
                    ia.Op_no = -1
                    ia.Machine_Id = ""
                    ia.Part_type_id = ""


                    ' This lookup uses the global StrCompany_id and StrCompany_key rather than the
                    ' event's own company fields.
                    If StrCompany_id = "1001" Or StrCompany_id = "5054" Or StrCompany_id = "5062" Then
                        Try

                            Dim ds_last_wo_with_tool_id As DataSet = objws.fensavo_get_latest_work_order_with_tool_id(StrCompany_id, StrCompany_key, tool_id)
                            If ds_is_valid(ds_last_wo_with_tool_id) Then
                                ia.Machine_Id = ds_last_wo_with_tool_id.Tables(0).Rows(0)("machine_id")
                            End If
                        Catch ex As Exception
                            ' On any failure the context is reset to the same defaults set above,
                            ' so the machine id stays empty.
                            ia.Part_no = ""
                            ia.Tool_id = tool_id
                            ia.Op_no = -1
                            ia.Machine_Id = ""
                            ia.Part_type_id = ""

                        End Try
                    End If

                    ia.Event_record_no = record_no
                    ia.Tool_service_counter = service_counter
                    ' An empty description keeps the template's own name.
                    If Not String.IsNullOrEmpty(service_description) Then
                        ia.Name = service_description
                    End If

                    Dim by As String = "Scheduler;" & "Event"
                    Try
                        by = by & ";" & record_no.ToString
                    Catch ex As Exception

                    End Try
                    ia.Batch_record_link = -1
                    Dim new_ia_id As Integer
                    ' MinValue is passed, so no inherited start time is used.
                    new_ia_id = ia.start_activity(by, True, DateTime.MinValue, 1)

                    If new_ia_id <> -1 Then
                        started_activities_string &= new_ia_id.ToString & " "
                    Else
                        failed_to_start_activities_string &= ia.Record_no.ToString & " "
                    End If
                Else
                    ' For a missing template 12 the result reads "Failed to start activity: No
                    ' activity with id 12 found".
                    failed_to_start_activities_string = "No activity with id " & internal_activity_record_no.ToString & " found"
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

                Me.event_result_message = IIf(String.IsNullOrEmpty(event_result_message), "No activity started.", event_result_message)
            End If

            event_status = "C"

            Return commit()
        Catch ex As Exception
            logg("Exception in ToolServiceEvent - handleEvent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return False
    End Function

    Private Function isValidServiceCounter() As Boolean
        ' Bounds are inclusive: 1 and 5 pass, 0 and 6 fail.
        Return service_counter <= 5 And service_counter >= 1
    End Function
End Class
