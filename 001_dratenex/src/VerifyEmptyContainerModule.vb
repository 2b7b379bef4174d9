' Answers a PLC request to check whether newly presented containers are empty. When the flag value
' at process_value_record_link reads 1, the worker reads container ids from OPC items, sends each
' to a remote container validation call, and writes 2 (empty), 3 (not empty) or 4 (undetermined)
' back to that same flag item. ProcessValueChanged only starts the worker, and DoWork does nothing
' until ReloadSettings has set at least the first container link. Two machine ids use
' VerifyAllContainerIds, which covers up to four links; all other machines use the inline path for
' one or two containers. Each check is recorded through UpdateIntegrationLog, which opens a log
' entry and later updates it by the record number it returned.
Imports DevExpress.XtraGrid.Columns
Imports eltevik
Public Class VerifyEmptyContainerModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Keyed by record number. The dictionary object the caller passed in is stored, so its entries
    ''' are shared with the caller, and every OPC read and write here goes through them.
    ''' </summary>
    Dim dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Dim machine_id As String
    ''' <summary>
    ''' Record number of the flag item: IsFlagSet reads it, and every result code is written back to
    ''' it.
    ''' </summary>
    Dim process_value_record_link As Integer

    ''' <summary>
    ''' -1 means not configured. DoWork returns at once while it is -1, so ReloadSettings must set
    ''' it before any check runs.
    ''' </summary>
    Dim container_id_record_link As Integer = -1
    Dim container_id_record_link_module_setting As String = "container_id_record_link"
    ''' <summary>
    ''' Optional second container for the inline path; -1 means only container 1 is checked there.
    ''' </summary>
    Dim container_id_record_link_2 As Integer = -1
    Dim container_id_record_link_module_setting_2 As String = "container_id_record_link_2"
    Dim container_id_record_link_module_setting_3 As String = "container_id_record_link_3"
    Dim container_id_record_link_module_setting_4 As String = "container_id_record_link_4"
    ''' <summary>
    ''' Holds the links in setting order 1 to 4 and is rebuilt by ReloadSettings. Only
    ''' VerifyAllContainerIds reads it, so links 3 and 4 matter only on the list-based path.
    ''' </summary>
    Dim container_id_record_links As List(Of Integer) = New List(Of Integer)
    ''' <summary>
    ''' Fixed in the constructor from machine_id; it selects between VerifyAllContainerIds and the
    ''' inline path in DoWork.
    ''' </summary>
    Dim use_new_list As Boolean = False


    ReadOnly Property MachineId() As String
        Get
            Return machine_id
        End Get
    End Property

    ''' <summary>
    ''' Calling Stop and then Start restarts tmrTimer's count from now instead of keeping its
    ''' earlier progress.
    ''' </summary>
    Public Sub ResetTimer()
        tmrTimer.Stop()
        tmrTimer.Start()
    End Sub

    Public Sub New(ByVal machine_id As String, ByVal process_value_record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.process_value_record_link = process_value_record_link
        Me.moduleName = "VerifyEmptyContainerModule"
        Me.loggFile = moduleName + "_" + machine_id
        Me.VerifyOpcWrite = False


        ' Only these two machine ids switch to the list-based check; every other machine keeps the
        ' inline path.
        If machine_id = "84003A" Or machine_id = "84003B" Then
            use_new_list = True
        Else
            use_new_list = False
        End If

        OnLoggValue("Use new list method: " & use_new_list)

    End Sub

    ''' <summary>
    ''' Only a change on the flag record starts the worker; changes on container id records do not.
    ''' Any non-null value returns True whether or not it matched, and False comes back only for
    ''' null or an exception.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            If processValue.Record_no = process_value_record_link Then
                StartWorker()
            End If
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in VerifyEmptyContainerModule - ProcessValueChanged, message: " + ex.Message)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Result protocol on the flag item: the PLC sets 1 to ask for a check, and DoWork overwrites
    ''' it with 2, 3 or 4. These are instance fields rather than constants, but nothing here changes
    ''' them.
    ''' </summary>
    Dim NEW_CONTAINER As Integer = 1
    Dim CONTAINER_EMPTY As Integer = 2
    Dim CONTAINER_NOT_EMPTY As Integer = 3
    Dim UNABLE_TO_DETERMINE_CONTAINER As Integer = 4


    ''' <summary>
    ''' Checks each configured link in order and stops at the first container that is not empty or
    ''' cannot be judged, so later containers are not queried. Links absent from the dictionary are
    ''' skipped. Example with links [12, 15]: if 12 validates as empty and 15 gives an invalid
    ''' answer with a call_code other than 4, the result is CONTAINER_NOT_EMPTY. If 15 instead has
    ''' call_code 4, the result is UNABLE_TO_DETERMINE_CONTAINER.
    ''' </summary>
    Private Function VerifyAllContainerIds() As Integer
        Try
            For Each id As Integer In container_id_record_links
                If dictProcess_parameters.ContainsKey(id) Then
                    Try
                        Dim container_id As String = ReadOpcValue(dictProcess_parameters(id))
                        OnLoggValue("Container id from plc: " + container_id)

                        ' Opens a separate log entry for each container. The returned record
                        ' number lets later calls update that same entry, and it is -1 if the
                        ' insert failed.
                        Dim integration_log_id As Integer = UpdateIntegrationLog("new", "Verifying container " + container_id, "", -1)

                        If Not String.IsNullOrEmpty(container_id) Then


                            ' The container id goes in as the "id" value of the validation
                            ' request; ValidReturnData being true is read as empty.
                            Dim VerifyEmptyContainerData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.validate_M3_plastic_container)
                            VerifyEmptyContainerData.AddValue("id", container_id)

                            Try
                                Dim VerifyEmptyContainerDataResponse As FensavoReturnData
                                Try
                                    VerifyEmptyContainerDataResponse = VerifyEmptyContainerData.Execute()
                                Catch exe As Exception
                                    VerifyEmptyContainerDataResponse = Nothing
                                    OnLoggValue("Exception when validating container, message: " + exe.Message)
                                    ' A failed call ends the whole check as undetermined instead
                                    ' of moving on to the next container.
                                    Return UNABLE_TO_DETERMINE_CONTAINER
                                End Try

                                If VerifyEmptyContainerDataResponse.ValidReturnData Then
                                    'Container is empty
                                    OnLoggValue("Container Id " + container_id + " is empty.")
                                Else
                                    ' An invalid answer with call_code 4 counts as undetermined;
                                    ' any other invalid answer counts as not empty.
                                    If VerifyEmptyContainerDataResponse.call_code = 4 Then
                                        Return UNABLE_TO_DETERMINE_CONTAINER
                                    End If
                                    OnLoggValue("Container Id " + container_id + " is not empty. Response: " + VerifyEmptyContainerDataResponse.ToString())

                                    UpdateIntegrationLog("ok", "Verifying container " + container_id, "Container Id " + container_id + " is not empty. Response: " + VerifyEmptyContainerDataResponse.ToString(), integration_log_id)

                                    'Container is not empty
                                    Return CONTAINER_NOT_EMPTY
                                End If

                            Catch ex As Exception
                                OnLoggValue("Exception in VerifyEmptyContainerModule - DoWork, message: " + ex.Message)
                                UpdateIntegrationLog("error", "Verifying container " + container_id, "Exception in VerifyEmptyContainerModule - DoWork, message: " + ex.Message, integration_log_id)
                                Return UNABLE_TO_DETERMINE_CONTAINER
                            End Try
                        Else
                            UpdateIntegrationLog("error", "Verifying container " + container_id, "Unable to determine container", integration_log_id)
                            ' An empty or unread id cannot be validated, so the whole check is
                            ' reported as undetermined.
                            Return UNABLE_TO_DETERMINE_CONTAINER
                        End If

                    Catch ex As Exception
                        ' A failed OPC read is logged and ends the whole check as undetermined.
                        OnLoggValue("Exception when reading container id 1: " + ex.Message)
                        Return UNABLE_TO_DETERMINE_CONTAINER
                    End Try
                End If
            Next

            'All containers are empty
            OnLoggValue("All containers are empty.")

            ' Reached only when every link present in the dictionary validated as empty.
            Return CONTAINER_EMPTY
        Catch ex As Exception
            OnLoggValue("Exception in VerifyAllContainerIds, message: " + ex.Message)
        End Try
        Return UNABLE_TO_DETERMINE_CONTAINER
    End Function


    ''' <summary>
    ''' Has the BackgroundWorker DoWork signature. The guards return silently unless all of these
    ''' hold: container link 1 is configured, present and holds a value; link 2 is present when
    ''' configured; and the flag reads 1. For link 2, only its presence is checked, not its value.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            If container_id_record_link = -1 Then
                Return
            End If
            If Not dictProcess_parameters.ContainsKey(container_id_record_link) Then
                Return
            End If
            If dictProcess_parameters(container_id_record_link).vtqItem Is Nothing Then
                Return
            End If
            If container_id_record_link_2 <> -1 Then
                If Not dictProcess_parameters.ContainsKey(container_id_record_link_2) Then
                    Return
                End If
            End If
            If Not IsFlagSet() Then
                Return
            End If


            If use_new_list Then
                OnLoggValue("Validate using new list")

                ' The result of VerifyAllContainerIds is written straight to the flag item, and
                ' the worker then sleeps three seconds before returning.
                WriteOpcValue(dictProcess_parameters(process_value_record_link), VerifyAllContainerIds())
                Threading.Thread.Sleep(3000)

            Else
                OnLoggValue("Validate using old way")

                ' A failed read is only logged and leaves the id as Nothing, which the empty-id
                ' check below turns into UNABLE_TO_DETERMINE_CONTAINER.
                Dim container_id_1 As String

                Try
                    container_id_1 = ReadOpcValue(dictProcess_parameters(container_id_record_link).Opc_machine_name, dictProcess_parameters(container_id_record_link).Opc_server_class, dictProcess_parameters(container_id_record_link).Opc_item)
                    OnLoggValue("Container 1 from plc: " + container_id_1)
                Catch ex As Exception
                    OnLoggValue("Exception when reading container id 1: " + ex.Message)
                End Try

                ' Container 2 is read only when configured. A failed read is logged and leaves it
                ' Nothing, and its id is later sent without the empty check applied to container
                ' 1.
                Dim container_id_2 As String
                If container_id_record_link_2 <> -1 Then
                    Try
                        container_id_2 = ReadOpcValue(dictProcess_parameters(container_id_record_link_2).Opc_machine_name, dictProcess_parameters(container_id_record_link_2).Opc_server_class, dictProcess_parameters(container_id_record_link_2).Opc_item)
                        OnLoggValue("Container 2 from plc: " + container_id_2)
                    Catch ex As Exception
                        OnLoggValue("Exception when reading container id 2: " + ex.Message)
                    End Try
                End If

                ' IIf evaluates both branches, so the container 2 text is built even when link 2
                ' is unused. VB string concatenation treats Nothing as empty text, so an unread id
                ' adds nothing. The same description is repeated on each later update of this
                ' entry.
                Dim integration_log_id As Integer = UpdateIntegrationLog("new", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "", -1)

                If Not String.IsNullOrEmpty(container_id_1) Then


                    Dim VerifyEmptyContainerData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.validate_M3_plastic_container)
                    VerifyEmptyContainerData.AddValue("id", container_id_1)

                    ' Stays Nothing when link 2 is unused, which is how the empty branch below
                    ' decides whether to query a second container.
                    Dim VerifySecondEmptyContainerData As FensavoJsonSendData = Nothing
                    If container_id_record_link_2 <> -1 Then
                        VerifySecondEmptyContainerData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.validate_M3_plastic_container)
                        VerifySecondEmptyContainerData.AddValue("id", container_id_2)
                    End If

                    Try
                        Dim VerifyEmptyContainerDataResponse As FensavoReturnData
                        Try
                            VerifyEmptyContainerDataResponse = VerifyEmptyContainerData.Execute()
                        Catch exe As Exception
                            VerifyEmptyContainerDataResponse = Nothing
                            OnLoggValue("Exception when validating container, message: " + exe.Message)
                        End Try

                        ' Decision table: container 1 empty, with no container 2 or container 2
                        ' empty, writes 2. An invalid answer with call_code 4 for either container
                        ' writes 4, and any other invalid answer writes 3. Container 2 is queried
                        ' only after container 1 is found empty.
                        If VerifyEmptyContainerDataResponse.ValidReturnData Then
                            'Container is empty
                            OnLoggValue("Container Id 1 " + container_id_1 + " is empty. Response: " + VerifyEmptyContainerDataResponse.ToString())

                            If Not VerifySecondEmptyContainerData Is Nothing Then
                                OnLoggValue("Verify container 2")
                                Dim VerifySecondEmptyContainerDataResponse As FensavoReturnData

                                Try
                                    VerifySecondEmptyContainerDataResponse = VerifySecondEmptyContainerData.Execute()
                                Catch exe As Exception
                                    VerifySecondEmptyContainerDataResponse = Nothing
                                    OnLoggValue("Exception when verifying container, message: " + exe.Message)
                                End Try

                                If VerifySecondEmptyContainerDataResponse.ValidReturnData Then
                                    WriteOpcValue(dictProcess_parameters(process_value_record_link), CONTAINER_EMPTY)
                                    OnLoggValue("Container Id 2 " + container_id_2 + " is empty. Response: " + VerifySecondEmptyContainerDataResponse.ToString())
                                    UpdateIntegrationLog("ok", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "Container is empty", integration_log_id)
                                Else
                                    ' Same call_code rule as for container 1: 4 is undetermined,
                                    ' and anything else is not empty.
                                    If VerifySecondEmptyContainerDataResponse.call_code = 4 Then
                                        WriteOpcValue(dictProcess_parameters(process_value_record_link), UNABLE_TO_DETERMINE_CONTAINER)
                                        UpdateIntegrationLog("error", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "Unable to determine if " + container_id_2 + " is empty. Response: " + VerifySecondEmptyContainerDataResponse.ToString(), integration_log_id)
                                        OnLoggValue("Unable to determine if " + container_id_2 + " is empty. Response: " + VerifySecondEmptyContainerDataResponse.ToString())
                                    Else
                                        OnLoggValue("Container Id " + container_id_2 + " is not empty. Response: " + VerifySecondEmptyContainerDataResponse.ToString())
                                        UpdateIntegrationLog("ok", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "Container Id " + container_id_2 + " is not empty. Response: " + VerifySecondEmptyContainerDataResponse.ToString(), integration_log_id)
                                        'Container is not empty
                                        WriteOpcValue(dictProcess_parameters(process_value_record_link), CONTAINER_NOT_EMPTY)
                                    End If
                                End If

                            Else
                                UpdateIntegrationLog("ok", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "Container is empty", integration_log_id)
                                WriteOpcValue(dictProcess_parameters(process_value_record_link), CONTAINER_EMPTY)
                            End If
                        Else
                            If VerifyEmptyContainerDataResponse.call_code = 4 Then
                                WriteOpcValue(dictProcess_parameters(process_value_record_link), UNABLE_TO_DETERMINE_CONTAINER)
                                OnLoggValue("Unable to determine if " + container_id_1 + " is empty. Response: " + VerifyEmptyContainerDataResponse.ToString())
                                UpdateIntegrationLog("error", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "Unable to determine if " + container_id_1 + " is empty. Response: " + VerifyEmptyContainerDataResponse.ToString(), integration_log_id)
                            Else
                                OnLoggValue("Container Id " + container_id_1 + " is not empty. Response: " + VerifyEmptyContainerDataResponse.ToString())
                                UpdateIntegrationLog("ok", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "Container Id " + container_id_1 + " is not empty. Response: " + VerifyEmptyContainerDataResponse.ToString(), integration_log_id)
                                'Container is not empty
                                WriteOpcValue(dictProcess_parameters(process_value_record_link), CONTAINER_NOT_EMPTY)
                            End If

                        End If

                    Catch ex As Exception
                        ' Any exception during validation writes UNABLE_TO_DETERMINE_CONTAINER,
                        ' replacing the 1 on the flag item, and closes the log entry as an error.
                        OnLoggValue("Exception in VerifyEmptyContainerModule - DoWork, message: " + ex.Message)
                        UpdateIntegrationLog("error", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "Exception in VerifyEmptyContainerModule - DoWork, message: " + ex.Message, integration_log_id)
                        WriteOpcValue(dictProcess_parameters(process_value_record_link), UNABLE_TO_DETERMINE_CONTAINER)
                    End Try
                    ' This sleep follows every validated result on the inline path, but not the
                    ' empty-id branch below.
                    Threading.Thread.Sleep(3000)
                Else
                    ' An empty container 1 id skips validation entirely and answers 4.
                    UpdateIntegrationLog("error", "Verifying container_1 " + container_id_1 + IIf(container_id_record_link_2 = -1, "", " and container_2 " + container_id_2), "Unable to determine container", integration_log_id)
                    WriteOpcValue(dictProcess_parameters(process_value_record_link), UNABLE_TO_DETERMINE_CONTAINER)
                End If

            End If


        Catch ex As Exception
            ' Exceptions reaching here are only logged; no result code is written from this catch.
            OnLoggValue("Exception in VerifyEmptyContainerModule - DoWork, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts or updates an integration log entry. A record_no of -1 inserts with a start time,
    ''' and a non-negative record_no updates that entry with an end time. Example: an insert whose
    ''' call_message is "57" returns 57, and passing 57 back later sends an update for record 57 and
    ''' returns 57. An invalid answer or an exception returns -1, so a following call with that
    ''' value inserts a new entry instead of updating.
    ''' </summary>
    Private Function UpdateIntegrationLog(status As String, message As String, note As String, Optional record_no As Integer = -1) As Integer
        Try
            Dim FensavoJsonSendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.integration_log)
            If record_no > -1 Then
                FensavoJsonSendData.AddValue("feature", "update")
                FensavoJsonSendData.AddValue("record_no", record_no)
                FensavoJsonSendData.AddValue("end_time", Now())
            Else
                FensavoJsonSendData.AddValue("feature", "insert")
                FensavoJsonSendData.AddValue("start_time", Now())
            End If
            FensavoJsonSendData.AddValue("message", message)
            FensavoJsonSendData.AddValue("note", note)
            FensavoJsonSendData.AddValue("type", moduleName)
            FensavoJsonSendData.AddValue("status", status)
            FensavoJsonSendData.AddValue("machine_id", machine_id)
            FensavoJsonSendData.AddValue("max_time_minutes", 2)
            Dim FensavoReturnData As FensavoReturnData = FensavoJsonSendData.Execute()
            If FensavoReturnData.ValidReturnData Then
                If record_no = -1 Then
                    ' CInt throws if call_message is not numeric, and the catch then leads to the
                    ' -1 return.
                    Return CInt(FensavoReturnData.call_message)
                Else
                    Return record_no
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - UpdateIntergrationLog, message: " + ex.Message)
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Compares the flag item's current value with NEW_CONTAINER (1). Once 2, 3 or 4 has been
    ''' written, this test fails, so a later run on the same item writes nothing.
    ''' </summary>
    Private Function IsFlagSet() As Boolean
        Return dictProcess_parameters(process_value_record_link).vtqItem.Value = NEW_CONTAINER
    End Function

    ''' <summary>
    ''' Runs the base reload first, then rebuilds every container link from ModuleSettings. Clearing
    ''' the list and resetting the links to -1 stops repeated reloads from piling up entries.
    ''' Example: container_id_record_link = 12 and container_id_record_link_3 = 15 give link 1 = 12,
    ''' link 2 = -1 and list [12, 15], so the inline path checks only 12 while the list path checks
    ''' 12 and 15.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()

        If Not ModuleSettings Is Nothing Then
            Try
                OnLoggValue("------ Loading settings ---------")

                container_id_record_links.Clear()
                container_id_record_link = -1
                If ModuleSettings.ContainsKey(container_id_record_link_module_setting) Then
                    ' Integer.Parse throws on non-numeric text; the catch below then logs and
                    ' stops, keeping whatever links were set before the failure.
                    container_id_record_link = Integer.Parse(ModuleSettings(container_id_record_link_module_setting))
                    container_id_record_links.Add(container_id_record_link)
                Else
                    OnLoggValue(container_id_record_link_module_setting + " not provided. Unable to run module.")
                End If
                OnLoggValue("Container_id_record_link: " & container_id_record_link)

                container_id_record_link_2 = -1
                If ModuleSettings.ContainsKey(container_id_record_link_module_setting_2) Then
                    container_id_record_link_2 = Integer.Parse(ModuleSettings(container_id_record_link_module_setting_2))
                    container_id_record_links.Add(container_id_record_link_2)
                Else
                    OnLoggValue(container_id_record_link_module_setting_2 + " not provided.")
                End If
                If container_id_record_link_2 <> -1 Then
                    OnLoggValue("container_id_record_link_2: " & container_id_record_link_2)
                Else
                    OnLoggValue("container_id_record_link_2 is not used. Only one container will be identified each time.")
                End If

                If ModuleSettings.ContainsKey(container_id_record_link_module_setting_3) Then
                    container_id_record_links.Add(Integer.Parse(ModuleSettings(container_id_record_link_module_setting_3)))
                Else
                    OnLoggValue(container_id_record_link_module_setting_3 + " not provided. ")
                End If

                If ModuleSettings.ContainsKey(container_id_record_link_module_setting_4) Then
                    container_id_record_links.Add(Integer.Parse(ModuleSettings(container_id_record_link_module_setting_4)))
                Else
                    OnLoggValue(container_id_record_link_module_setting_4 + " not provided. ")
                End If

                If container_id_record_links.Count > 0 Then
                    OnLoggValue("The following container links will be monitored:")
                    For Each id As Integer In container_id_record_links
                        ' Looking up a link that has no process parameter throws and also lands in
                        ' the catch, but the links are already stored by then.
                        OnLoggValue(id & ", " & dictProcess_parameters(id).Opc_item)
                    Next
                Else
                    OnLoggValue("No container_record_links found.")
                End If

                OnLoggValue("------ Loading settings completed ---------")
            Catch ex As Exception
                ' This message always names the first setting, whichever setting or lookup
                ' actually failed.
                OnLoggValue("Unable to load " + container_id_record_link_module_setting + ".")
            End Try
        End If
    End Sub

End Class
