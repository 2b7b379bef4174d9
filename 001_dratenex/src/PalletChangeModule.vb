' Watches a PLC trigger flag and, when a pallet change is signalled, reads the pallet's machine,
' flag number and delivery date from the shared process-parameter dictionary. It then produces a
' pallet flag, either as a print request to the remote service or as a text file in a primary and
' an optional backup folder, and records the run in the integration log. ReloadSettings must run
' first, because it resolves the dictionary record numbers and creates the PalletChange helper
' that DoWork depends on. DoWork then writes the trigger back to False over OPC DA, so each change
' is handled once.
Imports System.ComponentModel
Imports System.Threading

Imports Newtonsoft.Json

Public Class PalletChangeModule : Inherits CommunicationModule
    ''' <summary>
    ''' Held by reference from the constructor argument, so the module reads values that other code
    ''' keeps updating in the same dictionary.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String

    ''' <summary>
    ''' Dictionary key of the trigger parameter. A value of -1 makes IsFlagSet return False, so no
    ''' pallet change is ever handled.
    ''' </summary>
    Private flag_flag As Integer
    ''' <summary>
    ''' Together with the two fields below, this is the OPC DA address that DoWork writes the
    ''' completed value to. Reads of the trigger go through the dictionary key instead.
    ''' </summary>
    Private flag_flag_machine_name As String
    Private flag_flag_server_class As String
    Private flag_flag_item_id As String
    Private flag_flag_trigger_value As Boolean = True   '''Flag_flag is set to True in the PLC when a pallet change is detected
    Private flag_flag_completed_value As Boolean = False    '''After PalletChangeModule is finished, flag_flag is reset back to False
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)

    ''' <summary>
    ''' Chooses the output path in DoWork: True sends a print request to the remote service, False
    ''' writes text files.
    ''' </summary>
    Private Print_flag_in_fensavo As Boolean = False

    ''' <summary>
    ''' Setting names used as keys into ModuleSettings. Each one is lowercased before lookup, so the
    ''' stored keys must be lowercase.
    ''' </summary>
    Private Flag_machine_module_setting As String = "Flag_machine"
    Private Flag_number_module_setting As String = "Flag_number"
    Private Flag_delivery_date_module_setting As String = "Flag_delivery_date"
    Private Pallet_flag_folder_module_setting As String = "Pallet_flag_folder"
    Private Pallet_flag_folder_backup_module_setting As String = "Pallet_flag_folder_backup"
    Private Operationg_mode_module_setting As String = "Operating_mode"
    Private Interface_state_module_setting As String = "Interface_state"
    Private Print_flag_in_fensavo_module_setting As String = "print_flag_in_fensavo"

    ''' <summary>
    ''' Stays Nothing until ReloadSettings runs, and DoWork does nothing while it is Nothing.
    ''' </summary>
    Private pallet As PalletChange
    Private pallet_flag_folder As String
    Private pallet_flag_folder_backup As String

    ''' <summary>
    ''' Dictionary keys of the operating-mode and interface-state parameters, resolved in
    ''' ReloadSettings. The value -1 means the setting is missing and blocks the trigger.
    ''' </summary>
    Private Operating_mode_link As Integer
    Private Interface_state_link As Integer

    ''' <summary>
    ''' The operating-mode value must equal 0 and the interface-state value must equal 1 before a
    ''' pallet change is processed.
    ''' </summary>
    Private Shared OPERATING_MODE_AUTO As Integer = 0
    Private Shared INTERFACE_STATE_CONNECTED As Integer = 1

    ''' <summary>
    ''' Stores only the identifiers and the OPC address. Record numbers for the pallet fields and
    ''' folders come later from ReloadSettings.
    ''' </summary>
    Public Sub New(machine_id As String, record_link As Integer, opc_machine_name As String, opc_server_class As String, opc_item_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.moduleName = "PalletChangeModule"
        Me.loggFile = moduleName + "_" + machine_id
        Me.flag_flag = record_link
        Me.flag_flag_machine_name = opc_machine_name
        Me.flag_flag_server_class = opc_server_class
        Me.flag_flag_item_id = opc_item_id
        Me.queueProcess_parameter_changes.MaxSize = 1000
    End Sub

#Region "Integrationlog"
    ''' <summary>
    ''' Calling with record_no -1 inserts a log row stamped with a start time. A record number of 0
    ''' or more updates that row with an end time. Returns the record number parsed from the service
    ''' reply, or -1 if the reply is invalid or any step throws.
    ''' </summary>
    Private Function UpdateIntegrationLog(status As String, message As String, note As String, Optional record_no As Integer = -1) As Integer
        Try
            Dim sendData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.integration_log)
            If record_no > -1 Then
                sendData.AddValue("feature", "update")
                sendData.AddValue("record_no", record_no)
                sendData.AddValue("end_time", Now)
            Else
                sendData.AddValue("feature", "insert")
                sendData.AddValue("start_time", Now)
            End If
            sendData.AddValue("message", message)
            sendData.AddValue("note", note)
            sendData.AddValue("type", moduleName)
            sendData.AddValue("status", status)
            sendData.AddValue("machine_id", machine_id)
            sendData.AddValue("max_time_minutes", 2)

            Dim res As FensavoReturnData = sendData.Execute()
            If res.ValidReturnData Then
                ' CInt throws if call_message is not numeric; the Catch then logs the exception
                ' and the function returns -1.
                Return CInt(res.call_message)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - UpdateIntergrationLog, message: " + ex.Message)
        End Try
        Return -1
    End Function
#End Region

#Region "IsSet"
    ''' <summary>
    ''' Returns True only when all three parameters are configured, present in the dictionary and
    ''' have a value. The trigger must equal True, the operating mode must be 0 and the interface
    ''' state must be 1. Any missing piece returns False rather than throwing.
    ''' </summary>
    Private Function IsFlagSet() As Boolean
        If flag_flag = -1 Then Return False
        If dictProcess_parameters.ContainsKey(flag_flag) = False Then Return False
        If dictProcess_parameters(flag_flag).vtqItem Is Nothing Then Return False
        If dictProcess_parameters(flag_flag).vtqItem.Value <> flag_flag_trigger_value Then Return False

        If Operating_mode_link = -1 Then Return False
        If dictProcess_parameters.ContainsKey(Operating_mode_link) = False Then Return False
        If dictProcess_parameters(Operating_mode_link).vtqItem Is Nothing Then Return False
        If dictProcess_parameters(Operating_mode_link).vtqItem.Value <> OPERATING_MODE_AUTO Then Return False

        If Interface_state_link = -1 Then Return False
        If dictProcess_parameters.ContainsKey(Interface_state_link) = False Then Return False
        If dictProcess_parameters(Interface_state_link).vtqItem Is Nothing Then Return False
        If dictProcess_parameters(Interface_state_link).vtqItem.Value <> INTERFACE_STATE_CONNECTED Then Return False

        Return True
    End Function
#End Region

#Region "ProcessValueChanged"
    ''' <summary>
    ''' Returns True for any non-null parameter and False for Nothing. It does not record or queue
    ''' the value.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in PalletChangeModule - ProcessValueChanged, message: " + ex.Message)
        End Try
        Return False
    End Function

#End Region

#Region "Settings"
    ''' <summary>
    ''' Reload of all settings
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        ' Runs the base reload first so that ModuleSettings holds the current settings before they
        ' are read here.
        MyBase.ReloadSettings()

        If ModuleSettings Is Nothing = False Then
            OnLoggValue("-----Start loading module settings-----")

            ' For each record number, a missing or non-numeric setting is logged and stored as -1.
            ' PalletChange then sees -1 for that field.
            Dim Flag_machine_record_no, Flag_number_record_no, Flag_delivery_date_record_no As Integer
            Try
                Flag_machine_record_no = CInt(ModuleSettings.Item(Flag_machine_module_setting.ToLower))
            Catch ex As Exception
                OnLoggValue("PalletChangeModule settings, missing: " + Flag_machine_module_setting.ToLower)
                Flag_machine_record_no = -1
            End Try
            Try
                Flag_number_record_no = CInt(ModuleSettings.Item(Flag_number_module_setting.ToLower))
            Catch ex As Exception
                OnLoggValue("PalletChangeModule settings, missing: " + Flag_number_module_setting.ToLower)
                Flag_number_record_no = -1
            End Try
            Try
                Flag_delivery_date_record_no = CInt(ModuleSettings.Item(Flag_delivery_date_module_setting.ToLower))
            Catch ex As Exception
                OnLoggValue("PalletChangeModule settings, missing: " + Flag_delivery_date_module_setting.ToLower)
                Flag_delivery_date_record_no = -1
            End Try
            Try
                pallet_flag_folder = ModuleSettings.Item(Pallet_flag_folder_module_setting.ToLower)
                ' Adds a trailing backslash so WriteToFile can append the file name directly, e.g.
                ' "flags" becomes "flags\". A missing setting leaves an empty string, which skips
                ' that folder.
                If pallet_flag_folder.EndsWith("\") = False Then pallet_flag_folder += "\"
            Catch ex As Exception
                OnLoggValue("PalletChangeModule settings, missing: " + Pallet_flag_folder_module_setting.ToLower)
                pallet_flag_folder = ""
            End Try
            Try
                pallet_flag_folder_backup = ModuleSettings.Item(Pallet_flag_folder_backup_module_setting.ToLower)
                If pallet_flag_folder_backup.EndsWith("\") = False Then pallet_flag_folder_backup += "\"
            Catch ex As Exception
                OnLoggValue("PalletChangeModule settings, missing: " + Pallet_flag_folder_backup_module_setting.ToLower)
                pallet_flag_folder_backup = ""
            End Try
            Try
                ' Uses ContainsKey first, so a missing key and an unparsable value both end at -1
                ' with the same log line.
                If ModuleSettings.ContainsKey(Operationg_mode_module_setting.ToLower) Then
                    Operating_mode_link = CInt(ModuleSettings.Item(Operationg_mode_module_setting.ToLower))
                Else
                    Operating_mode_link = -1
                    OnLoggValue("Settings for " & "Operating_Mode" & " is missing.")
                End If
            Catch ex As Exception
                Operating_mode_link = -1
                OnLoggValue("Settings for " & "Operating_Mode" & " is missing.")
            End Try
            Try
                If ModuleSettings.ContainsKey(Interface_state_module_setting.ToLower) Then
                    Interface_state_link = CInt(ModuleSettings.Item(Interface_state_module_setting.ToLower))
                Else
                    Interface_state_link = -1
                    OnLoggValue("Settings for " & "Interface_state" & " is missing.")
                End If
            Catch ex As Exception
                Interface_state_link = -1
                OnLoggValue("Settings for " & "Interface_state" & " is missing.")
            End Try
            Try
                If ModuleSettings.ContainsKey(Print_flag_in_fensavo_module_setting.ToLower) Then
                    ' CBool accepts text such as "True" or "False" and numeric text; any other
                    ' text throws and falls back to False.
                    Print_flag_in_fensavo = CBool(ModuleSettings.Item(Print_flag_in_fensavo_module_setting.ToLower))
                Else
                    Print_flag_in_fensavo = False
                    OnLoggValue("Settings for " & Print_flag_in_fensavo_module_setting & " is missing.")
                End If
            Catch ex As Exception
                Print_flag_in_fensavo = False
                OnLoggValue("Settings for Print_flag_in_fensavo is missing.")
            End Try

            ' Creates a new PalletChange on every reload, so Synchronized and the cached pallet
            ' values start over after a settings change.
            pallet = New PalletChange(Flag_machine_record_no, Flag_number_record_no, Flag_delivery_date_record_no)

            OnLoggValue("-----Stop loading module settings-----")
        End If
    End Sub

#End Region

#Region "DoWork"
    ''' <summary>
    ''' Handles at most one pallet change per call. If the trigger is not set, the call does
    ''' nothing.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            If IsFlagSet() Then
                ' Opens a log row with record_no -1. Its returned number is passed to the closing
                ' call, and if the insert failed, that closing call inserts a second row instead
                ' of updating.
                Dim update_int_log As Integer = UpdateIntegrationLog("new", "Change pallet", "", -1)
                Thread.Sleep(500)
                ' Without settings loaded there is no pallet, so even the trigger write-back is
                ' skipped and the flag stays True.
                If pallet Is Nothing = False Then
                    OnLoggValue("Synchronizing pallet values.")
                    pallet.Synchronize(dictProcess_parameters)
                    ' Output is produced only when every pallet field was read. The trigger is
                    ' reset in either case, so an unsynchronized change is only logged.
                    If pallet.Synchronized Then
                        OnLoggValue("Writing pallet flag to " & IIf(Print_flag_in_fensavo, "fensavo", "file") & ".")
                        If Print_flag_in_fensavo Then
                            WriteToFensavo()
                        Else
                            WriteToFile()
                        End If
                    Else
                        OnLoggValue("Unable to synchronize pallet flag on machine: " + machine_id)
                    End If
                    Dim flag_written As Boolean = False
                    ' Retries every 500 ms until the OPC write succeeds. This blocks the worker,
                    ' and no further pallet changes are handled while the write keeps failing.
                    While flag_written = False
                        Try
                            flag_written = WriteOpcDaValue(flag_flag_machine_name, flag_flag_server_class, flag_flag_item_id, flag_flag_completed_value)
                            If flag_written = False Then
                                OnLoggValue("Unable to set " + flag_flag_item_id + " to " + flag_flag_completed_value.ToString)
                                Thread.Sleep(500)
                            End If
                        Catch ex As Exception
                            OnLoggValue("Exception in PalletChangeModule - bgwWorker_DoWork, when setting " + flag_flag_item_id + " to " + flag_flag_completed_value.ToString + ", " + ex.Message)
                            Thread.Sleep(500)
                        End Try
                    End While
                    If flag_written Then
                        ' Also sets the cached trigger to False, so the next pass does not see the
                        ' old True and handle the same pallet again before the dictionary is
                        ' refreshed.
                        dictProcess_parameters(flag_flag).vtqItem.Value = flag_flag_completed_value
                        OnLoggValue("Flag_flag was successfully written.")

                    Else
                        OnLoggValue("Flag_flag was not successfully written.")
                    End If
                    UpdateIntegrationLog("ok", "Change pallet", "", update_int_log)
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in PalletChangeModule - DoWork, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints against the order currently running on the pallet's machine. If no card number can be
    ''' found, nothing is sent.
    ''' </summary>
    Private Sub WriteToFensavo()
        Dim sendData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.print_pallet_flag)

        Dim card_no As String = ""
        Dim work_order_no As String = ""
        Try
            ' Only the first row of the first table is used, so with several running orders the
            ' first one returned is chosen.
            Dim ds As DataSet = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, pallet.Flag_machine, False)
            If ds_is_valid(ds) Then
                card_no = CStr(ds.Tables(0).Rows(0).Item("card_no"))
                work_order_no = CStr(ds.Tables(0).Rows(0).Item("work_order_no"))
            End If
        Catch ex As Exception
            OnLoggValue("Exception in PalletFlagModule.DoWork when getting running orders on machine.")
            card_no = ""
        End Try
        If String.IsNullOrEmpty(card_no) Then
            OnLoggValue("Card_no is empty. Unable to get work order for pallet flag. No print will occurr.")
        Else
            OnLoggValue("Card_no " + card_no + " and work_order_no: " + work_order_no)
            Dim good_qty As Double = pallet.Boxes_on_pallet
            Dim document_type As String = "nice_label"
            Dim pallet_flag_type As String = "pallet_flag"   'pallet_flag or product_change_flag
            Dim erp_status As String = "MT"
            Dim number_of_copies As Integer = 1
            ' When special function 249 is active for this module's machine, a different document
            ' type is requested.
            If objws.fensavo_get_special_function_state(StrCompany_id, StrCompany_key, machine_id, 249) Then
                document_type = "pallet_flag_SF249"
            End If

            If String.IsNullOrEmpty(card_no) Then
                sendData.AddValue("create_on_latest_order", True)
            Else
                sendData.AddValue("card_no", card_no)
            End If
            ' The good quantity is the box count found during Synchronize.
            sendData.AddValue("good_qty", good_qty)
            ' Both fields take the pallet's own machine value, which may differ from this module's
            ' machine_id.
            sendData.AddValue("pallet_flag_good_machine_resp", pallet.Flag_machine) 'Responsible machine
            sendData.AddValue("machine_id", pallet.Flag_machine) 'Customer's Machine
            sendData.AddValue("document_type", document_type)
            sendData.AddValue("pallet_flag_type", pallet_flag_type)
            sendData.AddValue("erp_status", erp_status)
            sendData.AddValue("number_of_copies", number_of_copies)
            sendData.AddValue("pallet_other_info_1", pallet.Flag_number)

            OnLoggValue("DoWork - Send: " + sendData.ToString)

            ' The reply is logged in full, and a failed print is only logged, not retried.
            Dim res As FensavoReturnData = sendData.Execute()
            OnLoggValue("DoWork - Return: " + res.ToString)
            If res.ValidReturnData Then
                OnLoggValue("Pallet successfully printed in Fensavo")

            Else
                OnLoggValue("Failed to print pallet in Fensavo")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the same semicolon-separated pallet text to the primary folder and then the backup
    ''' folder. Each folder is created if absent, and each write fails independently.
    ''' </summary>
    Private Sub WriteToFile()
        OnLoggValue("Pallet is synchronized")
        ' For this one machine ID, the values of parameters 2280 and 2281 are also logged before
        ' the file is written.
        If machine_id = "M520" Then
            LoggExtra()
        End If

        'Try to write
        Dim fileName As String = "pallet_flag_" + Now.ToString("yyyyMMddHHmmssfff") + ".txt"
        OnLoggValue("Filename: " + fileName)

        ' The name carries a timestamp down to milliseconds, so two flags written in separate
        ' passes get different names. Both folders receive the same name.
        If String.IsNullOrEmpty(pallet_flag_folder) = False Then
            Try
                If My.Computer.FileSystem.DirectoryExists(pallet_flag_folder) = False Then My.Computer.FileSystem.CreateDirectory(pallet_flag_folder)
                OnLoggValue("Writing pallet to " + pallet_flag_folder + fileName + ", value: " + pallet.ToString)
                ' ASCII encoding with append set to False, so an existing file of the same name is
                ' overwritten.
                My.Computer.FileSystem.WriteAllBytes(pallet_flag_folder + fileName, System.Text.Encoding.ASCII.GetBytes(pallet.ToString), False)
            Catch exception As Exception
                OnLoggValue("Exception in PalletChangeModule - DoWork, when writing pallet flag to [" + pallet_flag_folder + fileName + "], message: " + exception.Message)
            End Try
        Else
            OnLoggValue("Unable to write pallet flag [" + pallet.ToString + "], folder is missing in settings.")
        End If

        ' The backup write runs even if the primary write failed or its folder was not configured.
        If String.IsNullOrEmpty(pallet_flag_folder_backup) = False Then
            Try
                If My.Computer.FileSystem.DirectoryExists(pallet_flag_folder_backup) = False Then My.Computer.FileSystem.CreateDirectory(pallet_flag_folder_backup)
                OnLoggValue("Writing pallet to " + pallet_flag_folder_backup + fileName + ", value: " + pallet.ToString)
                My.Computer.FileSystem.WriteAllBytes(pallet_flag_folder_backup + fileName, System.Text.Encoding.ASCII.GetBytes(pallet.ToString), False)
            Catch exception As Exception
                OnLoggValue("Exception in PalletChangeModule - DoWork, when writing pallet flag to [" + pallet_flag_folder_backup + fileName + "], message: " + exception.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Logs the parameter name and current value for keys 2280 and 2281 when present. A missing key
    ''' logs nothing, and a missing value logs "value is nothing".
    ''' </summary>
    Private Sub LoggExtra()
        Try
            If dictProcess_parameters.ContainsKey(2280) Then
                If dictProcess_parameters(2280).vtqItem Is Nothing = False Then
                    OnLoggValue(dictProcess_parameters(2280).Parameter_name + " - " & dictProcess_parameters(2280).vtqItem.Value)
                Else
                    OnLoggValue(dictProcess_parameters(2280).Parameter_name + " - value is nothing")
                End If
            End If
            If dictProcess_parameters.ContainsKey(2281) Then
                If dictProcess_parameters(2281).vtqItem Is Nothing = False Then
                    OnLoggValue(dictProcess_parameters(2281).Parameter_name + " - " & dictProcess_parameters(2281).vtqItem.Value)
                Else
                    OnLoggValue(dictProcess_parameters(2281).Parameter_name + " - value is nothing")
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in PalletChangeModule - LoggExtra, message: " + ex.Message)
        End Try
    End Sub

#End Region

#Region "PalletChange"
    ''' <summary>
    ''' Holds one pallet's values read from the dictionary through three record numbers, plus a box
    ''' count fetched from the remote service.
    ''' </summary>
    Private Class PalletChange
        Public Flag_machine As String
        Public Flag_number As String
        Public Flag_delivery_date As Date
        Public Boxes_on_pallet As Integer
        Private Flag_machine_record_no As Integer
        Private Flag_number_record_no As Integer
        Private Flag_delivery_date_record_no As Integer
        ''' <summary>
        ''' Set to True at the start of Synchronize and cleared by any field that is missing or
        ''' fails to convert.
        ''' </summary>
        Public Synchronized As Boolean
        Public Initialized As Boolean
        Public DataSeparator As String = ";"

        ''' <summary>
        ''' Initialized is True only if none of the three record numbers is -1.
        ''' </summary>
        Public Sub New(Flag_machine_record_no As Integer, Flag_number_record_no As Integer, Flag_delivery_date_record_no As Integer)
            Me.Flag_machine_record_no = Flag_machine_record_no
            Me.Flag_number_record_no = Flag_number_record_no
            Me.Flag_delivery_date_record_no = Flag_delivery_date_record_no
            Synchronized = False
            Initialized = True
            If Flag_machine_record_no = -1 Then Initialized = False
            If Flag_number_record_no = -1 Then Initialized = False
            If Flag_delivery_date_record_no = -1 Then Initialized = False
        End Sub

        ''' <summary>
        ''' Each field is read in its own Try block, so one failure resets only that field, to an
        ''' empty string or Nothing, and the others are still read.
        ''' </summary>
        Public Sub Synchronize(ByRef dictProcess_parameter As Dictionary(Of Integer, ProcessParameter))
            Synchronized = True
            Try
                If dictProcess_parameter.ContainsKey(Flag_machine_record_no) Then
                    Flag_machine = CStr(dictProcess_parameter(Flag_machine_record_no).vtqItem.Value)
                Else
                    Synchronized = False
                    Flag_machine = ""
                End If
            Catch ex As Exception
                Synchronized = False
                Flag_machine = ""
            End Try
            ' After reading, the machine value "M50" is replaced by "84003B" and "M51" by
            ' "84003A". The replacement is what goes into the box-count query and the output.
            If Flag_machine = "M50" Then        'The old crankshaft machine
                Flag_machine = "84003B"
            End If
            If Flag_machine = "M51" Then        'The new crankshaft machine
                Flag_machine = "84003A"
            End If
            Try
                If dictProcess_parameter.ContainsKey(Flag_number_record_no) Then
                    Flag_number = dictProcess_parameter(Flag_number_record_no).vtqItem.Value.ToString
                Else
                    Synchronized = False
                    Flag_number = ""
                End If
            Catch ex As Exception
                Synchronized = False
                Flag_number = ""
            End Try
            Try
                If dictProcess_parameter.ContainsKey(Flag_delivery_date_record_no) Then
                    ' CDate accepts a Date or parseable date text; anything else throws and leaves
                    ' the date as Nothing.
                    Flag_delivery_date = CDate(dictProcess_parameter(Flag_delivery_date_record_no).vtqItem.Value)
                Else
                    Synchronized = False
                    Flag_delivery_date = Nothing
                End If
            Catch ex As Exception
                Synchronized = False
                Flag_delivery_date = Nothing
            End Try
            ' The count comes from the first row's "count" column. If the dataset is not valid,
            ' the previous count is kept and Synchronized is unchanged.
            Try
                Dim ds As DataSet = objws.fensavo_get_number_of_reportings_on_pallet(StrCompany_id, StrCompany_key, Flag_machine, Flag_number)
                If ds_is_valid(ds) Then
                    Boxes_on_pallet = CInt(ds.Tables(0).Rows(0).Item("count"))
                End If
            Catch ex As Exception
                Synchronized = False
                Boxes_on_pallet = 0
            End Try
        End Sub

        ''' <summary>
        ''' Produces number;machine;date;boxes, with the date as yyMMdd. For example, flag number
        ''' "17", machine "M7" and 12 boxes give "17;M7;" followed by the six date digits and ";12".
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Flag_number + DataSeparator + Flag_machine + DataSeparator + Flag_delivery_date.ToString("yyMMdd") + DataSeparator + Boxes_on_pallet.ToString
        End Function
    End Class

#End Region


End Class
