' Prepares a measurement for the checklist record named in the event's JSON. It checks the
' configured folder and removes old result files from it. It then looks up the O and T nominal
' values for the checklist's production order and writes them to Input.txt, followed by the fixed
' command text in REMOTE.ASK. ReadEventMessage has to run first, because the record number it sets
' decides whether anything happens. A "measurementStarted" event is created on success. Each
' failure path instead sets "F", records a reason and creates a "measurementAborted" event
' carrying the record number. Every path except an exception ends in commit().
Imports System.IO

Public Class StartMeasurementEvent
    Inherits JsonEvent

    ''' <summary>
    ''' -1 means no record number was read. handleEvent treats it as missing JSON data.
    ''' </summary>
    Protected activityActionListChecklistRecordNo As Integer = -1

    Public Sub New(record_no As Integer, company_id As String, company_key As String, trans_time As Date, event_type As EventType, event_message As String, event_status As String, event_result_message As String, record_link As Integer, machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub


    Public Overrides Function handleEvent() As Boolean
        Try
            ' The return value is ignored. A failed read leaves the field at -1, which is handled
            ' by the final Else branch.
            ReadEventMessage()

            If activityActionListChecklistRecordNo <> -1 Then
                Dim filePath As String = get_multitable_value("measurements", "folder")
                Dim timeoutString As String = get_multitable_value("measurements", "timeout")

                ' Empty or non-numeric settings fall back to 60. Assigning it to the String
                ' variable stores "60", which AddSeconds later converts back to a number.
                If String.IsNullOrEmpty(timeoutString) OrElse Not IsNumeric(timeoutString) Then
                    logg("StartMeasurementEvent, timeout is empty or not numeric, setting timeout to 60s, old value: " & timeoutString)
                    timeoutString = 60
                End If

                If Not String.IsNullOrEmpty(filePath) Then
                    ' The separator is added so that file names can be appended directly, for
                    ' example "C:\meas" becomes "C:\meas\".
                    If Not filePath.EndsWith(Path.DirectorySeparatorChar) Then
                        filePath = filePath & Path.DirectorySeparatorChar
                    End If

                    If Not System.IO.Directory.Exists(filePath) Then
                        logg("StartMeasurementEvent, folder does not exist, aborting ")
                        event_status = "F"
                        objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "folder does not exist", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
                        event_result_message = "Could not find designated folder."
                        Return commit()
                    End If

                    logg("StartMeasurementEvent, filePath: " & filePath & ", timeout: " & timeoutString)
                    'start the measurement
                    Dim jsonDict As New GenericJsonDictionary
                    ' The new JSON replaces event_message and is also sent as the message of the
                    ' measurementStarted event. With a timeout of 60 and a start at 10:00:00,
                    ' timeout_date is 10:01:00.
                    jsonDict.Add("record_no", activityActionListChecklistRecordNo)
                    jsonDict.Add("start_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                    jsonDict.Add("timeout_date", Now.AddSeconds(timeoutString).ToString("yyyy-MM-dd HH:mm:ss"))
                    jsonDict.Add("folder", filePath)
                    Me.event_message = jsonDict.ToJson

                    ' The earlier Output.txt, REMOTE.ANS and REMOTE.JALVONOR are removed before the
                    ' new Input.txt and REMOTE.ASK are written, so none of them is still in
                    ' the folder when the new request appears.
                    If File.Exists(filePath & "Output.txt") Then
                        logg("StartMeasurementEvent, output files exist, deleting it")
                        File.Delete(filePath & "Output.txt")
                    End If
                    If File.Exists(filePath & "REMOTE.ANS") Then
                        logg("StartMeasurementEvent, remote.ans files exist, deleting it")
                        File.Delete(filePath & "REMOTE.ANS")
                    End If
                    If File.Exists(filePath & "REMOTE.JALVONOR") Then
                        logg("StartMeasurementEvent, remote.JALVONOR files exist, deleting it")
                        File.Delete(filePath & "REMOTE.JALVONOR")
                    End If

                    ' Rows are ordered by row_number, and only the first row is used, to get
                    ' p_order.
                    Dim sql As String = "select * from object_internal_activity_action_list_checklist_view where company_id = '" & company_id & "' and record_no = " & activityActionListChecklistRecordNo & " order by row_number "
                    logg("StartMeasurementEvent, downloading internal activity action list checklist, sql: " & sql)
                    Dim dsActionListChecklist As DataSet = objws.fensavo_execute_sql_overview_text(company_id, company_key, sql, "Fensavo")
                    If dsActionListChecklist IsNot Nothing AndAlso dsActionListChecklist.Tables.Count > 0 AndAlso dsActionListChecklist.Tables(0).Rows.Count > 0 Then
                        Dim activityActionListChecklist_Row As DataRow = dsActionListChecklist.Tables(0).Rows(0)

                        ' DBNull p_order becomes -1, which aborts the measurement and commits "F".
                        Dim p_order As Integer = IIf(IsDBNull(activityActionListChecklist_Row.Item("p_order")), -1, activityActionListChecklist_Row.Item("p_order"))
                        If p_order = -1 Then
                            logg("StartMeasurementEvent, handleEvent, unable to find p order can not continue.")
                            event_status = "F"
                            event_result_message = "No p_order found when fetching checlist data."
                            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "Unable to find p order", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
                            Return commit()
                        End If

                        ' Both group links are placed into the IN list of the query. They are also
                        ' compared as text with each row's group link to decide whether a value is
                        ' O or T.
                        Dim strOValueGroupRecordLink As String = get_multitable_value("measurements", "O_value_group_record_link")
                        Dim strTValueGroupRecordLink As String = get_multitable_value("measurements", "T_value_group_record_link")
                        Dim sqlValues As String = "Select * From object_work_order_process_value_limits As owopvlv "
                        sqlValues = sqlValues & "Left outer join object_machines_process_parameters as ompp on ompp.record_no = owopvlv.record_link_process_value "
                        sqlValues = sqlValues & "and owopvlv.company_id = ompp.company_id where owopvlv.company_id = '" & company_id & "' and process_value_group_record_link In (" & strTValueGroupRecordLink & ", " & strOValueGroupRecordLink & ") "
                        sqlValues = sqlValues & "And p_order = " & p_order & " "

                        logg("StartMeasurementEvent, downloading dsValues, sql: " & sqlValues)
                        Dim dsValues As DataSet = objws.fensavo_execute_sql_overview_text(company_id, company_key, sqlValues, "Fensavo")

                        If dsValues IsNot Nothing AndAlso dsValues.Tables.Count > 0 AndAlso dsValues.Tables(0).Rows.Count > 0 Then
                            Dim dict As New Dictionary(Of String, String)
                            Dim O_nominal_value As Double = 0
                            Dim T_nominal_value As Double = 0
                            ' If several rows share a group, the last one wins. Rows of other
                            ' groups are ignored, and a group with no row stays at 0.
                            For Each values_row As DataRow In dsValues.Tables(0).Rows
                                Dim nominal_value As Double = IIf(IsDBNull(values_row.Item("nominal_value")), 0, values_row.Item("nominal_value"))
                                Dim group_record_link As String = IIf(IsDBNull(values_row.Item("process_value_group_record_link")), "", values_row.Item("process_value_group_record_link"))

                                If group_record_link = strOValueGroupRecordLink Then
                                    O_nominal_value = nominal_value
                                ElseIf group_record_link = strTValueGroupRecordLink Then
                                    T_nominal_value = nominal_value
                                End If
                            Next
                            ' "O" is added before "T", which fixes the order of the lines written
                            ' to Input.txt.
                            dict.Add("O", DoubleToString(O_nominal_value))
                            dict.Add("T", DoubleToString(T_nominal_value))

                            Dim message As String = dictionaryToString(dict)

                            logg("StartMeasurementEvent, creating input files, message: " & message)
                            ' ASCII encoding turns any non-ASCII character in the message into
                            ' "?".
                            File.WriteAllText(filePath & "Input.txt", message, Text.Encoding.ASCII)

                            ' REMOTE.ASK is written only after Input.txt is complete.
                            Dim strRemoteMessage As String = getRemoteMessage()
                            File.WriteAllText(filePath & "REMOTE.ASK", strRemoteMessage, Text.Encoding.ASCII)

                            'create event started
                            If objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, Me.event_message, "N", activityActionListChecklistRecordNo, "", "measurementStarted") Then
                                event_status = "C"
                            Else
                                logg("StartMeasurementEvent, handleEvent, unable to signal start of measurement.")
                                event_status = "F"
                                event_result_message = "Failed to create measurement started event."
                            End If
                        Else
                            logg("StartMeasurementEvent, handleEvent, unable to find values to write to file. ")
                            event_status = "F"
                            event_result_message = "Unable to find values to write to file"
                            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "Unable to find values to write to file", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
                        End If
                    Else
                        logg("StartMeasurementEvent, handleEvent, dsActionListChecklist returned empty, no action list checklist found.")
                        event_status = "F"
                        event_result_message = "No action list checklist found."
                        objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "dsActionListChecklist returned empty", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
                    End If
                Else
                    logg("StartMeasurementEvent - handleEvent, unable to handle event. filepath is empty.")
                    event_status = "F"
                    event_result_message = "Filepath is empty."
                    objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "Filepath is empty.", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
                End If
            Else
                logg("StartMeasurementEvent - handleEvent, unable to handle event. Record_link is missing in json data.")
                event_status = "F"
                event_result_message = "Record_link is missing in json data."
                objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "Record_link is missing in json data.", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
            End If

            ' Every branch above has already set event_status, so this single commit stores the
            ' outcome.
            Return commit()
        Catch ex As Exception
            ' Unlike the normal branches, an exception returns False without calling commit().
            logg("Exception in StartMeasurementEvent - handleEvent, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns False when JsonDictionary is Nothing or "record_no" cannot be read or converted. In
    ''' both cases the field keeps its previous value.
    ''' </summary>
    Protected Function ReadEventMessage() As Boolean
        Try
            If JsonDictionary IsNot Nothing Then
                Me.activityActionListChecklistRecordNo = JsonDictionary("record_no")
            Else
                logg("StartMeasurementEvent - ReadEventMessage, incorrect json data")
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#Region "helper methods"

    ''' <summary>
    ''' Writes each pair as "key = value" followed by CRLF, in dictionary order. O = 12.5 and T = 3
    ''' give "O = 12.5" and "T = 3" on two lines, each ending in CRLF.
    ''' </summary>
    Private Function dictionaryToString(ByVal dict As Dictionary(Of String, String)) As String
        Dim strData As String = ""
        For Each kvp As KeyValuePair(Of String, String) In dict
            strData = strData & kvp.Key & " = " & kvp.Value & vbCrLf
        Next
        Return strData
    End Function

    ''' <summary>
    ''' Builds eight fixed lines, each ending in CRLF. The text does not depend on the event or on
    ''' the values looked up.
    ''' </summary>
    Private Function getRemoteMessage() As String
        Dim strMessage As String = ""
        strMessage = strMessage & "EXECUTE_PART_PROGRAM" & vbCrLf
        strMessage = strMessage & "AutoPipe" & vbCrLf
        strMessage = strMessage & "0" & vbCrLf
        strMessage = strMessage & "500" & vbCrLf
        strMessage = strMessage & "1" & vbCrLf
        strMessage = strMessage & "1" & vbCrLf
        strMessage = strMessage & "0" & vbCrLf
        strMessage = strMessage & "0" & vbCrLf
        Return strMessage
    End Function

#End Region
End Class
