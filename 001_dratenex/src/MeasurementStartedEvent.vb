' Turns the files a measuring machine leaves in a folder into checklist updates. handleEvent first
' calls ReadEventMessage to take the folder, timeout and employee from the event JSON. It then
' inspects REMOTE.JALVONOR, REMOTE.ANS and Output.txt in that folder. When REMOTE.ANS starts with
' OK, the key=value lines of Output.txt are mapped through fensavo_ex_multiTable rows for
' 'measurements' onto checklist questions. Each matched question is updated, and a
' measurementCompleted event is created with the parsed values. A machine error, a PPEND without
' results, an unreadable folder or a passed timeout each create a measurementAborted event and set
' "F"; otherwise the status is set to "N" while the files are awaited.
Imports System.IO

Public Class MeasurementStartedEvent
    Inherits JsonEvent
    Private startDate As DateTime
    Private timeoutDate As DateTime
    Private folder As String
    ''' <summary>
    ''' Sent as "who" on each checklist update; it stays empty when the JSON has no employee key.
    ''' </summary>
    Private employee As String = ""
    ''' <summary>
    ''' Set when REMOTE.JALVONOR starts with PPEND. It decides whether missing result files abort at
    ''' once or are awaited until timeoutDate.
    ''' </summary>
    Private PPEND As Boolean = False


    Public Sub New(record_no As Integer, company_id As String, company_key As String, trans_time As Date, event_type As EventType, event_message As String, event_status As String, event_result_message As String, record_link As Integer, machine_id As String)
        MyBase.New(record_no, company_id, company_key, trans_time, event_type, event_message, event_status, event_result_message, record_link, machine_id)
    End Sub

    Public Overrides Function handleEvent() As Boolean

        Try
            logg("MeasurementStartedEvent, reading input ")
            ' The Boolean result is not used. If reading stops before folder is assigned, folder
            ' stays Nothing and the final Else fails the event.
            ReadEventMessage()
            If Not String.IsNullOrEmpty(folder) Then
                ' Adds a trailing separator so that later paths can be built as folder & name.
                If Not folder.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                    folder &= System.IO.Path.DirectorySeparatorChar
                End If
                If Not Directory.Exists(folder) Then
                    logg("MeasurementStartedEvent, folder does not exist, aborting ")
                    event_status = "F"
                    event_result_message = "Could not find designated folder."
                Else
                    logg("MeasurementStartedEvent, folder exist, checking for files ")
                    If System.IO.File.Exists(folder & System.IO.Path.DirectorySeparatorChar & "REMOTE.JALVONOR") Then
                        Dim jalvonor = System.IO.File.ReadAllText(folder & "REMOTE.JALVONOR")
                        ' A REMOTE.JALVONOR that does not start with "PPEND" is a machine error: all
                        ' three files are deleted and the event fails. A PPEND message only sets
                        ' the flag, and the result files decide the outcome.
                        If Not jalvonor.StartsWith("PPEND") Then
                            event_result_message = "Measurement returned an error. Aborting. "
                            event_status = "F"
                            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "Measurement returned an error.", "N", record_link, "", "measurementAborted")
                            If System.IO.File.Exists(folder & "Output.txt") Then
                                logg("StartMeasurementEvent, output files exist, deleting it")
                                System.IO.File.Delete(folder & "Output.txt")
                            End If
                            If System.IO.File.Exists(folder & "REMOTE.ANS") Then
                                logg("StartMeasurementEvent, remote.ans files exist, deleting it")
                                System.IO.File.Delete(folder & "REMOTE.ANS")
                            End If
                            If System.IO.File.Exists(folder & "REMOTE.JALVONOR") Then
                                logg("StartMeasurementEvent, remote.JALVONOR files exist, deleting it")
                                System.IO.File.Delete(folder & "REMOTE.JALVONOR")
                            End If
                            ' This returns at once, so the result-file checks below never run
                            ' after a machine error.
                            Return commit()
                        End If
                        PPEND = True
                    End If

                    ' Both files must exist. With only one of them present, control goes to the
                    ' PPEND and timeout branch instead.
                    If System.IO.File.Exists(folder & System.IO.Path.DirectorySeparatorChar & "Output.txt") AndAlso System.IO.File.Exists(folder & System.IO.Path.DirectorySeparatorChar & "REMOTE.ANS") Then
                        'file da file, leggero contenuto e prosegui
                        Dim inputFilename = folder & "REMOTE.ANS"
                        Dim outputFilename = folder & "Output.txt"
                        Dim output = IO.File.ReadAllText(inputFilename)

                        ' The OK test ignores case and surrounding whitespace, so " ok" followed
                        ' by a line break also counts as success.
                        If Trim(output.ToUpper).StartsWith("OK") Then
                            'read output file
                            Dim checklist_values As New GenericJsonDictionary
                            Dim fs = New FileStream(outputFilename, FileMode.Open, FileAccess.Read)
                            Dim sr = New StreamReader(fs)

                            'fai collection voci per le query
                            Dim fields = ""

                            While Not sr.EndOfStream
                                ' Split cuts at every "=", so only lines with exactly one "=" are
                                ' used; "a=b=c" gives three parts and is skipped. For a repeated
                                ' key the first value wins. For example, "Diameter = 12.5" stores
                                ' Diameter with 12.5 and appends 'Diameter', to fields.
                                Dim ln = sr.ReadLine.Split("=")
                                If ln.Length = 2 Then
                                    If Not checklist_values.ContainsKey(Trim(ln(0))) Then
                                        checklist_values.Add(Trim(ln(0)), Trim(ln(1)))
                                        logg("StartMEasusrementEvent, found " & Trim(ln(0)) & " with value " & Trim(ln(1)) & " in Output.txt")
                                        ' Single quotes are doubled so that each name can sit
                                        ' inside the SQL IN list.
                                        fields &= "'" & Replace(Trim(ln(0)), "'", "''") & "', "
                                    End If
                                End If
                            End While
                            sr.Close()

                            ' With no usable pairs, nothing is mapped, no event is created and the
                            ' files stay. The status keeps its loaded value and commit still runs.
                            If checklist_values.Count > 0 Then
                                ' Drops the trailing ", " left by the loop, so "'A', 'B', "
                                ' becomes "'A', 'B'".
                                fields = fields.Remove(fields.Length - 2)

                                'select and update multitable
                                Dim sql = "select * From fensavo_ex_multiTable where companyid = '" & Replace(Me.company_id, "'", "''") & "' and tableName = 'measurements' and fieldName in (" & fields & ")"
                                logg("MeasurementStartedEvent, downloading measurement mapping, sql: " & sql)

                                ' Each mapping row links an Output.txt field name (fieldName) to a
                                ' checklist question_note (value).
                                Dim measMap = objws.fensavo_execute_sql_overview_text(Me.company_id, Me.company_key, sql, "Fensavo")

                                If Not measMap Is Nothing AndAlso measMap.Tables.Count > 0 AndAlso measMap.Tables(0).Rows.Count > 0 Then

                                    Dim values = ""
                                    Dim valueItemMapping As New Dictionary(Of String, String)

                                    For Each dr As DataRow In measMap.Tables(0).Rows
                                        Dim val As String = IIf(IsDBNull(dr("value")), "", dr("value"))
                                        Dim itm As String = IIf(IsDBNull(dr("fieldName")), "", dr("fieldName"))
                                        ' The dictionary is keyed by value, so when two fields map
                                        ' to the same note only the first is kept. Rows with an
                                        ' empty value or fieldName are skipped.
                                        If Not valueItemMapping.ContainsKey(val) AndAlso Not String.IsNullOrEmpty(val) AndAlso Not String.IsNullOrEmpty(itm) Then
                                            valueItemMapping.Add(val, itm)
                                            values &= "'" & Replace(val, "'", "''") & "', "
                                        End If
                                    Next

                                    ' If every mapping row was skipped, no checklist query is
                                    ' sent, though the completed event below is still created.
                                    If values.Length > 0 Then
                                    values = values.Remove(values.Length - 2)

                                    ' Finds the checklist rows that share the record_link of the
                                    ' checklist whose record_no equals this event's record_link.
                                    ' Only questions whose note is a mapped value are kept.
                                    Dim sqlChecklists = "Select * From object_internal_activity_action_list_checklists " & vbCrLf
                                    sqlChecklists &= "Where record_link = ( " & vbCrLf
                                    sqlChecklists &= "Select top 1 record_link from object_internal_activity_action_list_checklists where record_no= " & record_link & " " & vbCrLf
                                    sqlChecklists &= ") And question_note in (" & values & ") " & vbCrLf

                                    logg("MeasurementStartedEvent, downloading sqlChecklists, sql: " & sqlChecklists)

                                    Dim qv = objws.fensavo_execute_sql_overview_text(Me.company_id, Me.company_key, sqlChecklists, "Fensavo")

                                    If Not qv Is Nothing AndAlso qv.Tables.Count > 0 AndAlso qv.Tables(0).Rows.Count > 0 Then

                                        For Each dr As DataRow In qv.Tables(0).Rows
                                            Dim record_no_checklist As Integer = IIf(IsDBNull(dr("record_no")), -1, dr("record_no"))
                                            Dim question_note As String = IIf(IsDBNull(dr("question_note")), "", dr("question_note"))
                                            Dim question_description As String = ""

                                            If Not String.IsNullOrEmpty(question_note) AndAlso valueItemMapping.ContainsKey(question_note) AndAlso record_no_checklist <> -1 Then
                                                logg("MeasurementStartedEvent, searching for " & valueItemMapping(question_note) & " in " & checklist_values.ToJson)
                                                ' The lookup goes in two steps: question_note to
                                                ' fieldName, then fieldName to the measured text.
                                                ' For example, note D1 mapped to Diameter yields
                                                ' "12.5".
                                                question_description = checklist_values(valueItemMapping(question_note))

                                                Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_checklist)
                                                Dim rd As New FensavoReturnData

                                                js.AddValue("record_no", record_no_checklist)
                                                js.AddValue("entered_value", question_description)
                                                js.AddValue("who", employee)
                                                js.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                                                ' Each matched question is marked with status 1 and
                                                ' the current time. A non-zero call_code is only
                                                ' logged, and the loop carries on.
                                                js.AddValue("status", 1)
                                                rd = js.Execute()
                                                If rd.call_code <> 0 Then
                                                    logg("MeasurementStartedEvent.handleEvent : Error(s) occurred trying to call fensavo_update_internal_activity_action_list_checklist, message : " & rd.call_message)
                                                End If
                                            End If

                                        Next

                                    End If
                                    End If

                                Else
                                    logg("MeasurementStartedEvent, No measurement mappings found")
                                End If

                                ' The completed event carries every parsed pair as JSON, even when
                                ' no mapping or checklist matched. The result files are deleted
                                ' only if creating it succeeds; otherwise they stay and the event
                                ' fails.
                                If objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), checklist_values.ToJson, "N", record_link, "", "measurementCompleted") Then
                                    event_status = "C"
                                    System.IO.File.Delete(inputFilename)
                                    System.IO.File.Delete(outputFilename)
                                Else
                                    event_status = "F"
                                End If

                            End If
                        Else
                            'error detected in response files, aborting
                            event_result_message = "REMOTE.ANS returned " & output
                            ' Any REMOTE.ANS that does not start with OK fails the event, and its
                            ' full text goes into the result message. Both files are deleted.
                            event_status = "F"
                            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), event_result_message, "N", record_link, "", "measurementAborted")
                            System.IO.File.Delete(inputFilename)
                            System.IO.File.Delete(outputFilename)
                        End If
                    Else
                        ' PPEND arrived but no result files exist, so the measurement is aborted
                        ' and REMOTE.JALVONOR is removed.
                        If (PPEND = True) Then
                            ' This branch is also reached when only one of the two result files
                            ' exists; that file is left in place here.
                            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "PPEND received with no more files.", "N", record_link, "", "measurementAborted")
                            event_status = "F"
                            event_result_message = "PPEND received with no more files."
                            If System.IO.File.Exists(folder & "REMOTE.JALVONOR") Then
                                logg("StartMeasurementEvent, remote.JALVONOR files exist, deleting it")
                                System.IO.File.Delete(folder & "REMOTE.JALVONOR")
                            End If
                        Else
                            ' Without PPEND, files are awaited until timeoutDate from the JSON.
                            ' Before it, the status becomes "N", the state MeasurementAbortedEvent
                            ' looks for.
                            If timeoutDate <= Now Then
                                logg("StartMeasurementEvent, Timeout reached, aborting measurments, record_no: " & record_no & ", record_link: " & record_link & ", timeout date: " & timeoutDate.ToString("yyyy-MM-dd HH:mm:ss"))
                                objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "Measurement timeout reached.", "N", record_link, "", "measurementAborted")
                                event_status = "F"
                                event_result_message = "Timeout reached, aborting measurments."
                            Else
                                event_status = "N"

                            End If
                        End If
                    End If
                End If
            Else
                ' Reached when folder is empty, or was never read because the JSON could not be
                ' read.
                event_result_message = "Could not find file location, aborting. "
                event_status = "F"
                objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "Could not find file location.", "N", record_link, "", "measurementAborted")
            End If


            ' Every path, success or failure, commits here, except the early return after a
            ' machine error, which commits by itself.
            Return commit()

        Catch ex As Exception
            logg("Exception in StartMeasurementEvent - handleEvent, message: " & ex.Message)
        End Try
        ' Reached only after a logged exception.
        Return False
    End Function

    ''' <summary>
    ''' start_date, timeout_date and folder are read in that order, so any failure stops the reading
    ''' and leaves the later fields unset. employee is read only when its key is present.
    ''' </summary>
    Protected Overridable Function ReadEventMessage() As Boolean
        Try
            If Not JsonDictionary Is Nothing Then
                startDate = JsonDictionary("start_date")
                timeoutDate = JsonDictionary("timeout_date")
                folder = JsonDictionary("folder")
                If JsonDictionary.ContainsKey("employee") Then
                    employee = JsonDictionary("employee")
                End If
            Else
                logg("StartMeasurementEvent - ReadEventMessage, incorrect json data")
                Return False
            End If

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
End Class
