''' <summary>
''' Runs a PLC/PC handshake to print a pallet flag. The PLC event record set to 1 asks for a print,
''' and the PC event record at 0 means ready. When both the subscribed values and fresh OPC reads
''' agree, DoWork picks a printer from the printer record and takes the newest card_no for this
''' company, machine and part number from object_work_order. It sends a print_pallet_flag request
''' and writes 1 (printed) or 2 (failed) back to the PC event record. ReloadSettings supplies every
''' link except the PLC event link, which the constructor receives.
''' </summary>
Public Class BELVOZAPrintPalletFlagModule
    Inherits CommunicationModule

    Protected dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)

    ''' <summary>
    ''' Links are keys into dictProcess_parameters, and -1 marks an unset link.
    ''' </summary>
    Private plc_event_link As Integer = -1
    Private vb_event_link As Integer = -1
    ''' <summary>
    ''' Unlike the other links, this one starts at 0 until settings are loaded.
    ''' </summary>
    Private part_no_link As Integer
    Private printer_record_link As Integer = -1

    Private printer_record_link_module_setting As String = "printer_record_link"

    Private printer_1_name As String = ""
    Private printer_2_name As String = ""
    Private printer_1_name_module_setting As String = "printer_1"
    Private printer_2_name_module_setting As String = "printer_2"

    Private part_no_link_module_setting As String = "part_no_record_link"
    Private vb_event_link_module_setting As String = "vb_event"

    Private machine_id As String

    ''' <summary>
    ''' Used only for the work order lookup in DoWork.
    ''' </summary>
    Private connection_string As String

    'PLC events
    Private Shared PLC_EVENT_NO_FLAG As Integer = 0
    ''' <summary>
    ''' A PLC event value of 1 requests a print, and only that value triggers one.
    ''' </summary>
    Private Shared PLC_EVENT_PRINT_FLAG As Integer = 1

    'VB (PC) events
    Protected Shared VB_EVENT_READY_TO_PRINT As Integer = 0
    ''' <summary>
    ''' Values the PC writes back. 0 must already be present before a print starts, and 1 or 2
    ''' reports the outcome.
    ''' </summary>
    Protected Shared VB_EVENT_PRINTED As Integer = 1
    Protected Shared VB_EVENT_FAILED_TO_PRINT As Integer = 2

    ''' <summary>
    ''' The PLC event link must already be a key, or Item throws before the module is usable.
    ''' </summary>
    Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), plc_event_link As Integer, connection_string As String)
        MyBase.New(1000)
        Me.dictProcess_parameters = dictProcess_parameters
        moduleName = "BELVOZAPrintPalletFlagModule"
        loggFile = moduleName & "_" & dictProcess_parameters.Item(plc_event_link).Machine_id
        machine_id = dictProcess_parameters.Item(plc_event_link).Machine_id
        Me.plc_event_link = plc_event_link
        VerifyOpcWrite = False
        Me.connection_string = connection_string
    End Sub

    ''' <summary>
    ''' Each setting is read on its own, so one missing entry only logs and falls back to its
    ''' default without blocking the others.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings IsNot Nothing Then
            OnLoggValue("------------------Begin load settings------------------------")


            Try
                vb_event_link = CType(ModuleSettings(vb_event_link_module_setting), Integer)
            Catch ex As Exception
                vb_event_link = -1
                OnLoggValue("Missing " & vb_event_link_module_setting & " unable to initialize vb flag.")
            End Try


            Try
                part_no_link = CType(ModuleSettings(part_no_link_module_setting), Integer)
            Catch ex As Exception
                part_no_link = -1
                OnLoggValue("Missing " & part_no_link_module_setting & " unable to initialize work order number.")
            End Try

            Try
                printer_record_link = CType(ModuleSettings(printer_record_link_module_setting), Integer)
            Catch ex As Exception
                printer_record_link = -1
                OnLoggValue("Missing " & printer_record_link_module_setting & " unable to initialize work order number.")
            End Try

            Try
                printer_1_name = CType(ModuleSettings(printer_1_name_module_setting), String)
            Catch ex As Exception
                printer_1_name = ""
                OnLoggValue("Missing " & printer_1_name_module_setting & " unable to initialize printer number.")
            End Try

            Try
                printer_2_name = CType(ModuleSettings(printer_2_name_module_setting), String)
            Catch ex As Exception
                printer_2_name = ""
                OnLoggValue("Missing " & printer_2_name_module_setting & " unable to initialize printer number.")
            End Try

            OnLoggValue("------------------End load settings------------------------")
        End If
    End Sub

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        MyBase.DoWork(sender, e)
        Try
            ' ValidateOPCSettings runs first, so IsFlagSet and the lookups below only see links
            ' that exist as keys.
            If ValidateOPCSettings() AndAlso IsFlagSet() Then

                'wait 1 sec so that values are written before printing
                Threading.Thread.Sleep(1000)

                Dim good_qty As Double = 1

                ' The printer choice comes from a direct OPC read, not the subscribed value.
                ' Example: 1 selects printer_1_name, while 2, 0 or any other value selects
                ' printer_2_name.
                Dim printer_record As Integer = CType(ReadOpcValue(dictProcess_parameters(printer_record_link)), Integer)

                ' The part number comes from the subscribed value cached on the parameter.
                Dim part_no As String = dictProcess_parameters(part_no_link).vtqItem.Value

                Dim printer_name As String = ""
                If printer_record = 1 Then
                    printer_name = printer_1_name
                Else
                    printer_name = printer_2_name
                End If

                OnLoggValue("Print part_no " & part_no & " to printer " & printer_name)

                Dim card_no As String
                Try
                    ' Quotes are doubled to keep the literals intact. Ordering by record_no
                    ' descending with top 1 returns the card_no of the highest record_no for this
                    ' part on this machine.
                    Dim cmd_str As String = "SELECT top 1 card_no FROM object_work_order where company_id = '" & Replace(StrCompany_id, "'", "''") & "' AND machine_id = '" & Replace(machine_id, "'", "''") & "' AND part_no = '" & Replace(part_no, "'", "''") & "' order by record_no desc"
                    OnLoggValue("SQL: " & cmd_str)
                    Dim ds As DataSet = ExecuteSqlQuery(cmd_str, connection_string)

                    ' If the data set is not valid, card_no is never assigned, stays Nothing, and
                    ' is treated below like an empty result.
                    If ds_is_valid(ds) Then
                        card_no = ds.Tables(0).Rows(0).Item("card_no")
                    End If
                Catch ex As Exception
                    OnLoggValue("Exception in PalletFlagModule.DoWork when getting running orders on machine. Message: " & ex.Message)
                    card_no = ""
                End Try


                ' A missing card number reports failure to the PLC without calling the print
                ' service.
                If String.IsNullOrEmpty(card_no) Then
                    OnLoggValue("Part_no " & part_no & " not found on machine.")
                    WriteOPCFlag(VB_EVENT_FAILED_TO_PRINT)
                Else
                    OnLoggValue("Card_no: " & card_no)
                    Dim printResp As FensavoReturnData = Nothing
                    Dim printJson As New FensavoJsonSendData(FensavoJsonFunctions.Functions.print_pallet_flag)

                    ' These request fields are fixed for every print, including a single copy.
                    Dim document_type As String = "nice_label"
                    Dim pallet_flag_type As String = "label"
                    Dim pallet_flag_erp_status As String = "MT"
                    Dim number_of_copies As Integer = 1
                    printJson.AddValue("card_no", card_no)
                    printJson.AddValue("good_qty", good_qty)
                    printJson.AddValue("pallet_flag_good_machine_resp", machine_id)
                    printJson.AddValue("machine_id", machine_id)
                    printJson.AddValue("document_type", document_type)
                    printJson.AddValue("pallet_flag_type", pallet_flag_type)
                    printJson.AddValue("erp_status", pallet_flag_erp_status)
                    printJson.AddValue("number_of_copies", number_of_copies)
                    printJson.AddValue("pallet_flag_printer", printer_name)

                    OnLoggValue("DoWork - Send: " & printJson.ToString)
                    printResp = printJson.Execute()
                    OnLoggValue("DoWork - Return: " & printResp.ToString)

                    ' Only ValidReturnData decides between the printed and failed flags.
                    If printResp.ValidReturnData Then
                        OnLoggValue("Sucessfully printed.")
                        WriteOPCFlag(VB_EVENT_PRINTED)
                    Else
                        OnLoggValue("Invalid return data. Failed to print.")
                        WriteOPCFlag(VB_EVENT_FAILED_TO_PRINT)
                    End If

                End If

                'wait 2 sec so that values are written before updating control, to avoid double event.
                Threading.Thread.Sleep(2000)

            End If
        Catch ex As Exception
            ' An exception anywhere in the sequence is logged only, and this method then writes no
            ' result flag.
            OnLoggValue("Exception in BELVOZAPrintPalletFlagModule - Message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Every link the print path uses must be a key. A link left at -1 passes only if -1 happens to
    ''' be a key.
    ''' </summary>
    Private Function ValidateOPCSettings() As Boolean

        If dictProcess_parameters Is Nothing Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(plc_event_link) Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(vb_event_link) Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(printer_record_link) Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(part_no_link) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Always returns True. A failed write is only logged, so callers cannot detect it from the
    ''' result.
    ''' </summary>
    Protected Function WriteOPCFlag(VALUE As Integer) As Boolean
        If Not WriteOpcValue(dictProcess_parameters.Item(vb_event_link), VALUE) Then
            OnLoggValue("Unable to WriteFlags " & vb_event_link & " to " & VALUE)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Overridable hook that writes the printed result flag.
    ''' </summary>
    Protected Overridable Function WriteFlags() As Boolean
        Return WriteOPCFlag(VB_EVENT_PRINTED)
    End Function


    ''' <summary>
    ''' Checks the cached subscription values first, then confirms both with fresh OPC reads.
    ''' Example: cached PLC 1 and PC 0, but a read PC value of 2, returns False.
    ''' </summary>
    Private Function IsFlagSet() As Boolean

        If plc_event_link = -1 Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(plc_event_link) Then
            Return False
        ElseIf dictProcess_parameters(plc_event_link).vtqItem Is Nothing Then
            Return False
        ElseIf dictProcess_parameters.Item(plc_event_link).vtqItem.Value <> PLC_EVENT_PRINT_FLAG Then
            Return False
        ElseIf vb_event_link = -1 Then
            Return False
        ElseIf Not dictProcess_parameters.ContainsKey(vb_event_link) Then
            Return False
        ElseIf dictProcess_parameters(vb_event_link).vtqItem Is Nothing Then
            Return False
        ElseIf dictProcess_parameters.Item(vb_event_link).vtqItem.Value <> VB_EVENT_READY_TO_PRINT Then
            Return False
        Else

            OnLoggValue("Subscription - VB_EVENT: " & dictProcess_parameters.Item(vb_event_link).vtqItem.Value & ", PLC_EVENT: " & dictProcess_parameters.Item(plc_event_link).vtqItem.Value)

            Dim plc_event_value As Integer = ReadOpcValue(dictProcess_parameters.Item(plc_event_link))
            Dim vb_event_value As Integer = ReadOpcValue(dictProcess_parameters.Item(vb_event_link))

            OnLoggValue("Read - VB_EVENT: " & vb_event_value & ", PLC_EVENT: " & plc_event_value)
            ' Both reads must match, so a stale subscription value alone never starts a print.
            If vb_event_value = VB_EVENT_READY_TO_PRINT And plc_event_value = PLC_EVENT_PRINT_FLAG Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
End Class
