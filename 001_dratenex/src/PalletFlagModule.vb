''' <summary>
''' Requests a pallet flag print when a watched process value changes, and writes the outcome back
''' to a response parameter. ProcessValueChanged queues changes of the trigger record. DoWork then
''' pops them one at a time and uses the parameter's own print settings to decide whether to print.
''' For each print it resolves a card number from the work order parameter and the machine's running
''' orders, reads an optional Id, and sends a print_pallet_flag request. The record links come from
''' ReloadSettings; while a link is -1, the work order lookup or the response write it serves is
''' skipped. HandleResponse writes 1 when the server accepts the request, and 2 when the server
''' rejects it or a lookup fails.
''' </summary>
Public Class PalletFlagModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Shared process-parameter table passed in by the constructor, keyed by record number; DoWork
    ''' reads both current values and OPC addresses from it.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    ''' <summary>
    ''' Record number whose changes are queued; taken from the constructor's record_link.
    ''' </summary>
    Private pallet_flag_trigger As Integer
    ''' <summary>
    ''' Filled by ProcessValueChanged and drained by DoWork; the constructor caps it at 1000
    ''' entries.
    ''' </summary>
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)

    ''' <summary>
    ''' -1 means no work order lookup: card_no stays empty and the print request asks for the latest
    ''' order instead.
    ''' </summary>
    Private work_order_record_link As Integer = -1
    Private work_order_record_link_module_setting As String = "work_order_record_link"
    ''' <summary>
    ''' -1 makes HandleResponse do nothing.
    ''' </summary>
    Private pallet_flag_response_record_link As Integer = -1
    Private pallet_flag_response_record_link_module_setting As String = "pallet_flag_response_record_link"
    ''' <summary>
    ''' Result codes that HandleResponse writes to the response parameter.
    ''' </summary>
    Private PALLET_FLAG_SUCCESS As Integer = 1
    Private PALLET_FLAG_FAILED As Integer = 2

    ''' <summary>
    ''' When True, any change of a parameter flagged Print_pallet_flag_on_change prints, not only a
    ''' change to its configured value.
    ''' </summary>
    Private print_on_all_changes As Boolean = False
    Private print_on_all_changes_module_settings As String = "print_on_all_changes"

    ''' <summary>
    ''' -1 normally matches no dictionary key, so no Id is read and pallet_other_info_1 is left out
    ''' of the request.
    ''' </summary>
    Private id_link As Integer = -1
    Private id_link_module_setting As String = "id_link"

    Public Sub New(ByVal machine_id As String, ByVal record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(100)

        Me.machine_id = machine_id

        Me.dictProcess_parameters = dictProcess_parameters
        Me.moduleName = "PalletFlagModule_" & record_link
        Me.loggFile = moduleName & "_" & machine_id

        Me.pallet_flag_trigger = record_link
        queueProcess_parameter_changes.MaxSize = 1000
    End Sub

    ''' <summary>
    ''' Queues only changes whose Record_no equals the trigger record; every path returns False,
    ''' including after a value has been queued.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Try
            If Not processValue Is Nothing Then
                If processValue.Record_no = pallet_flag_trigger Then
                    queueProcess_parameter_changes.addValue(processValue)
                Else
                    Return False
                End If
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & Me.moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Each setting is read in its own Try, so a missing or unconvertible value falls back to its
    ''' default without stopping the settings after it.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("ReloadSettings - No settings needed for this module.")

        If Not ModuleSettings Is Nothing Then
            OnLoggValue("-----Start loading module settings-----")

            Try
                work_order_record_link = ModuleSettings(work_order_record_link_module_setting.ToLower)
                OnLoggValue("work_order_record_link: " & work_order_record_link)
            Catch ex As Exception
                OnLoggValue("work_order_record_link_module_setting settings, missing: " & work_order_record_link_module_setting.ToLower)
                work_order_record_link = -1
            End Try

            Try
                pallet_flag_response_record_link = ModuleSettings(pallet_flag_response_record_link_module_setting.ToLower)
                OnLoggValue("pallet_flag_response_record_link: " & pallet_flag_response_record_link)
            Catch ex As Exception
                OnLoggValue("pallet_flag_response_record_link_module_setting settings, missing: " & pallet_flag_response_record_link_module_setting.ToLower)
                pallet_flag_response_record_link = -1
            End Try

            Try
                print_on_all_changes = ModuleSettings(print_on_all_changes_module_settings.ToLower)
                OnLoggValue("print_on_all_changes: " & print_on_all_changes)
            Catch ex As Exception
                OnLoggValue("print_on_all_changes_module_setting settings, missing: " & print_on_all_changes_module_settings.ToLower)
                print_on_all_changes = False
            End Try

            Try
                id_link = ModuleSettings(id_link_module_setting)
                OnLoggValue("id_link: " & id_link)
            Catch ex As Exception
                id_link = -1
                OnLoggValue("Missing " & id_link_module_setting & ", no Id will be stored on print.")
            End Try

            OnLoggValue("-----Stop loading module settings-----")
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when the response link is -1 or absent from the dictionary, so callers can
    ''' report a result without checking the configuration first.
    ''' </summary>
    Private Sub HandleResponse(ByVal response As Integer)
        If pallet_flag_response_record_link <> -1 Then
            If dictProcess_parameters.ContainsKey(pallet_flag_response_record_link) Then
                Me.WriteOpcValue(dictProcess_parameters(pallet_flag_response_record_link), response)
            End If
        End If
    End Sub

    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' Returning here leaves any queued changes in the queue for a later run.
            If dictProcess_parameters Is Nothing Then Exit Sub
            If Not dictProcess_parameters.ContainsKey(pallet_flag_trigger) Then Exit Sub

            ' Pop returns Nothing once the queue is empty, which ends the loop.
            Dim processParameter As ProcessParameter = queueProcess_parameter_changes.Pop
            While Not processParameter Is Nothing
                OnLoggValue("DoWork - " & processParameter.Record_no & " - " & processParameter.Parameter_name & " changed to " & processParameter.vtqItem.Value)
                ' Values compare as strings. Example: with Print_pallet_flag_on_change_value "1",
                ' a new value of 1 prints and 0 is skipped, unless print_on_all_changes is set.
                If processParameter.Print_pallet_flag_on_change AndAlso (processParameter.vtqItem.Value.ToString = processParameter.Print_pallet_flag_on_change_value Or print_on_all_changes) Then
                    If print_on_all_changes Then
                        OnLoggValue("DoWork - " & processParameter.Record_no & " - " & processParameter.Parameter_name & " and print_on_all_changes is active. Create a pallet flag.")
                    Else
                        OnLoggValue("DoWork - " & processParameter.Record_no & " - " & processParameter.Parameter_name & " equals " & processParameter.Print_pallet_flag_on_change_value & ". Create a pallet flag.")
                    End If

                    Dim palletFlagData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.print_pallet_flag)
                    Dim card_no As String = ""

                    If Me.work_order_record_link <> -1 Then
                        Dim work_order_no As String = ""
                        If Not dictProcess_parameters.ContainsKey(work_order_record_link) Then
                            OnLoggValue("Work_order_link " & work_order_record_link & " does not exist amongst subscription. Unable to get work order for pallet flag. No print will occurr.")
                            HandleResponse(PALLET_FLAG_FAILED)
                            ' Exit Sub abandons the rest of the loop; changes still queued wait
                            ' for the next DoWork.
                            Exit Sub
                        Else
                            ' The subscription value is only logged; the direct OPC read below
                            ' replaces it and is the value actually used.
                            work_order_no = dictProcess_parameters(work_order_record_link).vtqItem.Value
                            OnLoggValue("Work_order_no from subscription: " & work_order_no)
                            work_order_no = ReadOpcValue(dictProcess_parameters(work_order_record_link).Opc_machine_name, dictProcess_parameters(work_order_record_link).Opc_server_class, dictProcess_parameters(work_order_record_link).Opc_item)
                            OnLoggValue("Work_order_no from read: " & work_order_no)

                            If String.IsNullOrEmpty(work_order_no) Then
                                OnLoggValue("Work_order_no is empty. Unable to get work order for pallet flag. No print will occurr.")
                                HandleResponse(PALLET_FLAG_FAILED)
                                Exit Sub
                            Else
                                OnLoggValue("Work_order_no " & work_order_no)
                                Try
                                    ' The card number is found by matching the work order among
                                    ' the running orders on this machine; if several rows match,
                                    ' the last one wins.
                                    Dim ds As DataSet = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)

                                    If ds_is_valid(ds) Then
                                        For Each dr As DataRow In ds.Tables(0).Rows
                                            If dr.Item("work_order_no") = work_order_no Then
                                                card_no = dr.Item("card_no")
                                            End If
                                        Next
                                    End If

                                Catch ex As Exception
                                    OnLoggValue("Exception in PalletFlagModule.DoWork when getting running orders on machine.")
                                    card_no = ""
                                End Try
                                ' An invalid data set, no matching row or a web-service exception
                                ' all end here as a failed print.
                                If String.IsNullOrEmpty(card_no) Then
                                    OnLoggValue("Card_no is empty. Unable to get work order for pallet flag. No print will occurr.")
                                    HandleResponse(PALLET_FLAG_FAILED)
                                    Exit Sub
                                Else
                                    OnLoggValue("Card_no " & card_no)
                                End If
                            End If
                        End If
                    End If

                    Dim id As String = ""
                    Try
                        ' A failed read is only logged; the flag is still printed, without the Id.
                        If dictProcess_parameters.ContainsKey(id_link) Then
                            id = ReadOpcValue(dictProcess_parameters(id_link))
                            OnLoggValue("Id: " & id)
                        End If
                    Catch ex As Exception
                        OnLoggValue("Error when reading Id, message: " & ex.Message)
                    End Try

                    Dim good_qty As Double = 1
                    Dim document_type As String = Me.GetDocumentType
                    Dim pallet_flag_type As String = "label"
                    Dim erp_status As String = "MT"
                    Dim number_of_copies As Integer = 1

                    ' With no work order link configured, card_no is empty and the server is asked
                    ' to attach the flag to the latest order.
                    If String.IsNullOrEmpty(card_no) Then
                        palletFlagData.AddValue("create_on_latest_order", True)
                    Else
                        palletFlagData.AddValue("card_no", card_no)
                    End If
                    palletFlagData.AddValue("good_qty", good_qty)
                    palletFlagData.AddValue("pallet_flag_good_machine_resp", machine_id)
                    palletFlagData.AddValue("machine_id", machine_id)
                    palletFlagData.AddValue("document_type", document_type)
                    palletFlagData.AddValue("pallet_flag_type", pallet_flag_type)
                    palletFlagData.AddValue("erp_status", erp_status)
                    palletFlagData.AddValue("number_of_copies", number_of_copies)
                    If Not String.IsNullOrEmpty(id) Then
                        palletFlagData.AddValue("pallet_other_info_1", id)
                    End If

                    OnLoggValue("DoWork - Send: " & palletFlagData.ToString)
                    ' Execute sends the request; ValidReturnData decides whether success (1) or
                    ' failure (2) is written back.
                    Dim retData As FensavoReturnData = palletFlagData.Execute
                    OnLoggValue("DoWork - Return: " & retData.ToString)

                    If retData.ValidReturnData Then
                        Me.HandleResponse(PALLET_FLAG_SUCCESS)
                    Else
                        Me.HandleResponse(PALLET_FLAG_FAILED)
                    End If
                End If

                processParameter = queueProcess_parameter_changes.Pop
            End While
        Catch ex As Exception
            OnLoggValue("Exception in " & Me.moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns sf444_print only when special function 444 is active for this machine; a false
    ''' result, or any exception from the call, gives nice_label.
    ''' </summary>
    Private Function GetDocumentType() As String
        Try
            If objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 444) Then
                Return "sf444_print"

            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetDocumentType, message: " & ex.Message)
        End Try
        Return "nice_label"
    End Function
End Class
