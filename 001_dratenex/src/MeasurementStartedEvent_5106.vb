' Watches for the result of a measurement started earlier and turns it into a measurementCompleted
' or measurementAborted event. handleEvent first calls ReadEventMessage, which loads the start and
' timeout dates, the folder and the checklist record number, and copies all message keys for
' forwarding. It then asks the ogp_measurement function how many measurements already exist for
' record_link; if any exist the event completes at once. Otherwise it reads InsertionAid.txt from
' the folder and parses and stores it through OGPMeasurement. On success it sends
' measurementCompleted and deletes the file; when the folder exists but the timeout has passed, it
' sends measurementAborted instead.
Imports System.IO

Public Class MeasurementStartedEvent_5106
    Inherits MeasurementStartedEvent

    Private startDate As Date
    Private timeoutDate As Date
    Private folder As String
    Private employee As String = ""
    Private internalActivityRecordLink As Integer
    ''' <summary>
    ''' Fixed file name appended to the folder, so GetNextFile returns the folder followed by this
    ''' name.
    ''' </summary>
    Private fileName As String = "InsertionAid.txt"
    Private measurementCompletedFlag As String = "End!"
    ''' <summary>
    ''' Copy of every incoming message key, sent as the message of the measurementCompleted event.
    ''' </summary>
    Private dictOutputData As New GenericJsonDictionary()
    Private Function GetNextFile(folder As String) As String
        Return folder & fileName
    End Function


    Public Sub New(ByVal record_no As Integer, ByVal company_id As String, ByVal company_key As String, ByVal trans_time As Date, ByVal event_type As EventType, ByVal event_message As String, ByVal event_status As String, ByVal event_result_message As String, ByVal record_link As Integer, ByVal machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub

    Public Overrides Function handleEvent() As Boolean
        Try
            modShared.logg("MeasurementStartedEvent_5106, reading input ")
            ReadEventMessage()

            ' Counts stored measurements for this event's record_link; any failure, including an
            ' invalid dataset, leaves the count at 0 and falls through to the file check.
            Dim json As New FensavoJsonSendData(FensavoJsonFunctions.Functions.ogp_measurement)
            json.AddValue("command", "count")
            json.AddValue("record_link", record_link)
            Dim countValue As Integer = 0
            Try
                Dim ret As FensavoReturnData = json.Execute()
                If ret.ValidReturnData Then
                    Dim ds As DataSet = ret.GetLastAddedData
                    If modShared.ds_is_valid(ds) Then
                        countValue = CInt(ds.Tables(0).Rows(0).Item("count"))
                    End If
                End If
            Catch ex As Exception
                countValue = 0
            End Try

            ' A positive count means the result is already stored, so only the completion event is
            ' sent; if creating it fails the status is not changed.
            If countValue > 0 Then
                ' Measurement completed.

                If modShared.objws.fensavo_create_event_21_5_0(modShared.StrCompany_id, modShared.StrCompany_key, Now, dictOutputData.ToJson(), "N", record_link, "", "measurementCompleted") Then
                    event_status = "C"
                End If
            Else

                ' An empty folder, e.g. when the message lacked that key, sends measurementAborted
                ' and fails the event.
                If Not String.IsNullOrEmpty(Me.folder) Then
                    ' A separator is appended so the file name can be concatenated, e.g. C:\meas
                    ' becomes C:\meas\.
                    If Not Me.folder.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                        Me.folder &= System.IO.Path.DirectorySeparatorChar
                    End If
                    If Not System.IO.Directory.Exists(Me.folder) Then
                        modShared.logg("MeasurementStartedEvent_5106, folder does not exist, aborting ")
                        event_status = "F"
                        event_result_message = "Could not find designated folder."
                    Else
                        modShared.logg("MeasurementStartedEvent_5106, folder exist, checking for files ")

                        Dim nextFile As String = GetNextFile(Me.folder)
                        If Not String.IsNullOrEmpty(nextFile) Then
                            ' When the file is not there yet nothing is changed, so only the
                            ' timeout check below can end the event.
                            If System.IO.File.Exists(Me.folder & Me.fileName) Then
                                Dim measurement As String = System.IO.File.ReadAllText(nextFile)
                                modShared.logg("MeasurementStartedEvent_5106, measurement read. " & vbCrLf & measurement)

                                ' The parsed values are tied to the internal activity record
                                ' number read from the message's record_no key.
                                Dim measurementClass As New OGPMeasurement(Me.internalActivityRecordLink)

                                Try
                                    measurementClass.ParseMeasurement(measurement)

                                    ' The file is deleted only after the measurement was complete
                                    ' and stored and the completion event was created; otherwise
                                    ' it stays for a later read.
                                    If measurementClass.CompletedMeasurement Then
                                        modShared.logg("Measurement is completed. Sync to database.")
                                        If measurementClass.StoreInDatabase Then
                                            ' Check if we need to create an activity event to signal the completion?
                                            ' It should not really be needed. 
                                            If modShared.objws.fensavo_create_event_21_5_0(modShared.StrCompany_id, modShared.StrCompany_key, Now, dictOutputData.ToJson(), "N", record_link, "", "measurementCompleted") Then
                                                event_status = "C"
                                                My.Computer.FileSystem.DeleteFile(nextFile)
                                            End If

                                        End If
                                    End If
                                Catch ex As Exception
                                    ' A parse or storage error is only logged; the event stays
                                    ' open unless the timeout below applies.
                                    modShared.logg("Exception in MeasurementStartedEvent_5106, message: " & ex.Message)
                                End Try


                                modShared.logg("MeasurementStartedEvent_5106: " & measurementClass.ToString())
                            End If
                        Else
                            modShared.logg("MeasurementStartedEvent_5106, no next file found, aborting ")
                            event_status = "F"
                            event_result_message = "Could not find file in folder."
                        End If
                        ' This runs after the file check in the same pass, so a timed-out event
                        ' ends as F unless the measurement was just completed.
                        If event_status <> "C" AndAlso Me.timeoutDate <= Now Then
                            modShared.logg("StartMeasurementEvent, Timeout reached, aborting measurments, record_no: " & record_no & ", record_link: " & record_link & ", timeout date: " & timeoutDate.ToString("yyyy-MM-dd HH:mm:ss"))
                            modShared.objws.fensavo_create_event_21_5_0(modShared.StrCompany_id, modShared.StrCompany_key, Now, "Measurement timeout reached.", "N", record_link, "", "measurementAborted")
                            event_status = "F"
                            event_result_message = "Timeout reached, aborting measurments."
                        End If
                    End If
                Else
                    event_result_message = "Could not find file location, aborting. "
                    event_status = "F"

                    modShared.objws.fensavo_create_event_21_5_0(modShared.StrCompany_id, modShared.StrCompany_key, Now, "Could not find file location.", "N", record_link, "", "measurementAborted")
                End If
            End If

            ' Every path above ends in commit; only an exception returns False without it.
            Return commit()
        Catch ex As Exception
            modShared.logg("Exception in MeasurementStartedEvent_5106 - handleEvent, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Keys start_date, timeout_date, folder and record_no are required and converted implicitly
    ''' from strings; a missing or unconvertible one throws and returns False, leaving the later
    ''' fields at their defaults. handleEvent ignores this result.
    ''' </summary>
    Protected Overrides Function ReadEventMessage() As Boolean
        Try
            If Not JsonDictionary Is Nothing Then
                startDate = JsonDictionary("start_date")
                timeoutDate = JsonDictionary("timeout_date")
                folder = JsonDictionary("folder")
                internalActivityRecordLink = JsonDictionary("record_no")
                If JsonDictionary.ContainsKey("employee") Then
                    employee = JsonDictionary("employee")
                End If
                ' Keys already in dictOutputData are kept, so a second call adds nothing twice.
                For Each kvp In JsonDictionary
                    If Not dictOutputData.ContainsKey(kvp.Key) Then
                        dictOutputData.Add(kvp.Key, kvp.Value)
                    End If
                Next
            Else
                modShared.logg("StartMeasurementEvent - ReadEventMessage, incorrect json data")
                Return False
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
