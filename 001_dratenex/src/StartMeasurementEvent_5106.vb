''' <summary>
''' Begins measurement monitoring for a checklist record by creating a measurementStarted event
''' whose JSON message carries the record number, start time, timeout time and folder to watch. The
''' checklist record number comes from ReadEventMessage in the base class and is checked before
''' anything else runs. Folder and timeout are read from the measurements settings. A missing record
''' number, empty folder setting or absent folder sends a measurementAborted event and marks the
''' event F, and every path that does not throw ends in commit.
''' </summary>
Public Class StartMeasurementEvent_5106
    Inherits StartMeasurementEvent


    Public Sub New(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_type As EventType, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String, ByVal record_link As Integer, ByVal machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub


    Public Overrides Function handleEvent() As Boolean
        Try

            ' We need to start the measurement monitoring...

            ReadEventMessage()

            ' -1 means no checklist record number was found in the message.
            If activityActionListChecklistRecordNo <> -1 Then

                Dim folderPath As String = modShared.get_multitable_value("measurements", "folder")
                Dim timeOut As String = modShared.get_multitable_value("measurements", "timeout")
                ' A missing or non-numeric timeout falls back to 60 seconds.
                If String.IsNullOrEmpty(timeOut) OrElse Not IsNumeric(timeOut) Then
                    modShared.logg("StartMeasurementEvent, timeout is empty or not numeric, setting timeout to 60s, old value: " & timeOut)
                    timeOut = 60
                End If

                If Not String.IsNullOrEmpty(folderPath) Then
                    If Not folderPath.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                        folderPath &= System.IO.Path.DirectorySeparatorChar
                    End If

                    ' A folder that does not exist on this computer aborts before any monitoring
                    ' event is created.
                    If Not System.IO.Directory.Exists(folderPath) Then
                        modShared.logg("StartMeasurementEvent, folder does not exist, aborting ")
                        event_status = "F"
                        modShared.objws.fensavo_create_event_21_5_0(modShared.StrCompany_id, modShared.StrCompany_key, Now, "folder does not exist", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
                        event_result_message = "Could not find designated folder."
                    Else
                        modShared.logg("StartMeasurementEvent, filePath: " & folderPath & ", timeout: " & timeOut)

                        ' e.g. a timeout of 90 at 10:00:00 gives start_date 10:00:00 and
                        ' timeout_date 10:01:30, both in yyyy-MM-dd HH:mm:ss form.
                        Dim eventData As GenericJsonDictionary = New GenericJsonDictionary()
                        eventData.Add("record_no", activityActionListChecklistRecordNo)
                        eventData.Add("start_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                        eventData.Add("timeout_date", Now.AddSeconds(timeOut).ToString("yyyy-MM-dd HH:mm:ss"))
                        eventData.Add("folder", folderPath)
                        ' event_message is replaced by the JSON that is sent on, before commit
                        ' runs.
                        event_message = eventData.ToJson()
                        ' The new event is linked to the checklist record; this event is C only
                        ' when the web service reports it was created.
                        If modShared.objws.fensavo_create_event_21_5_0(modShared.StrCompany_id, modShared.StrCompany_key, Now, event_message, "N", activityActionListChecklistRecordNo, "", "measurementStarted") Then
                            event_status = "C"
                        Else
                            modShared.logg("StartMeasurementEvent, handleEvent, unable to signal start of measurement.")
                            event_status = "F"
                            event_result_message = "Failed to create measurement started event."
                        End If
                    End If
                Else
                    modShared.logg("StartMeasurementEvent - handleEvent, unable to handle event. filepath is empty.")
                    event_status = "F"
                    event_result_message = "Filepath is empty."

                    modShared.objws.fensavo_create_event_21_5_0(modShared.StrCompany_id, modShared.StrCompany_key, Now, "Filepath is empty.", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
                End If
            Else
                modShared.logg("StartMeasurementEvent - handleEvent, unable to handle event. Record_link is missing in json data.")
                event_status = "F"
                event_result_message = "Record_link is missing in json data."

                ' Here the link passed is the value just tested, -1.
                modShared.objws.fensavo_create_event_21_5_0(modShared.StrCompany_id, modShared.StrCompany_key, Now, "Record_link is missing in json data.", "N", activityActionListChecklistRecordNo, "", "measurementAborted")
            End If


            Return commit()

        Catch ex As Exception
            modShared.logg("Exception in StartMeasurementEvent - handleEvent, message: " & ex.Message)
        End Try
        Return False
    End Function


End Class
