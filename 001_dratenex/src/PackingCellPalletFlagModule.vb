' Turns a batch change reported by a PLC into a pallet flag. A change on the batch-number record
' starts a background worker. The worker reads batch data over OPC, looks up the matching work
' order in the database and asks a web API to build the pallet's print structure. It then writes
' the returned SSCC and the order's stock strategy back to the PLC and records batch end on the
' order. The last handled batch number is kept on disk. The API token is cached between runs.
' ReloadSettings is the only place that assigns the record links and the file setting, so DoWork
' relies on it having run first.
Imports System.Text
Imports System.Threading
Imports eltevik
Imports Newtonsoft.Json
Imports Okuma.ToolDataSystem.ToolInventorySystem.modShared

Public Class PackingCellPalletFlagModule
    Inherits CommunicationModule

#Region "IO"
    ''' <summary>
    ''' Shared map of process parameters keyed by record number, received ByRef from the caller. All
    ''' OPC reads and writes go through it. Indexing a link that is not a key, such as an
    ''' unconfigured -1, throws, and DoWork's handler catches it.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    ''' <summary>
    ''' Record number of the batch-number parameter. It is the only record whose change starts the
    ''' worker, and it is also part of moduleName.
    ''' </summary>
    Private BatchNr_Record_Link As Integer
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)

#End Region

#Region "Initialize file settings"
    ''' <summary>
    ''' Persisted with LoadFromDisk and SaveToDisk, so the last handled batch number survives a
    ''' restart and the same batch is not printed twice.
    ''' </summary>
    Private Class FileSetting
        Public LastBatchNr As String

        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            sb.AppendLine("LastBatchNr: " & LastBatchNr)
            Return sb.ToString
        End Function
    End Class
    Private setting As FileSetting


#End Region

#Region "Initialize object settings"

    ''' <summary>
    ''' Each record link defaults to -1 for not configured, and ReloadSettings falls back to -1 when
    ''' a key is missing or its value is not numeric. The setting keys are lowercased to match the
    ''' keys in ModuleSettings.
    ''' </summary>
    Private NrInPallet_RecordLink As Integer = -1
    Private NrInPallet_RecordLink_ModuleSetting As String = "NrInPallet".ToLower
    Private BatchEnd_RecordLink As Integer = -1
    Private BatchEnd_RecordLink_ModuleSetting As String = "BatchEnd".ToLower
    Private PalletData_RecordLink As Integer = -1
    Private PalletData_RecordLink_ModuleSetting As String = "PalletData".ToLower
    Private StockStrategyOnPallet_RecordLink As Integer = -1
    Private StockStrategyOnPallet_RecordLink_ModuleSetting As String = "StockStrategyOnPallet".ToLower
    Private WarehousAdressOnPallet_RecordLink As Integer = -1
    Private WarehousAdressOnPallet_RecordLink_ModuleSetting As String = "WarehouseAdressOnPallet".ToLower
    Private connection_string As String
    Private api_url As String
    Private api_url_module_setting As String = "url"
    Private api_user As String
    Private api_user_module_setting As String = "user"
    Private api_password As String
    Private api_password_module_setting As String = "password"
    ''' <summary>
    ''' Empty or Nothing makes GetApiToken log in again. A 401 from the print call clears it so the
    ''' next attempt fetches a new one.
    ''' </summary>
    Private api_token As String
    ''' <summary>
    ''' Reset to 0 before each print so that every pallet gets its own budget of re-logins after a
    ''' 401.
    ''' </summary>
    Private RetryCounter As Integer = 0

#End Region


    ''' <summary>
    ''' Builds the module and log names from the record link and machine id. For example,
    ''' record_link 12 and machine "M1" give "PackingCellPalletFlagModule_12" and the log file
    ''' "PackingCellPalletFlagModule_12_M1".
    ''' </summary>
    Sub New(machine_id As String, record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String)
        MyBase.New(5000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.connection_string = connection_string
        moduleName = "PackingCellPalletFlagModule_" & record_link
        loggFile = moduleName & "_" & machine_id
        BatchNr_Record_Link = record_link

        queueProcess_parameter_changes.MaxSize = 1000
    End Sub

    ''' <summary>
    ''' Only uses the record number of the change; the value itself is reread over OPC in DoWork.
    ''' Returns False in every case, including a null argument and an exception.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False
            If processValue.Record_no = BatchNr_Record_Link Then
                StartWorker()
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Each record link is parsed in its own Try, so one bad value does not stop the others from
    ''' loading. The three API settings are read with the indexer and no ContainsKey check, so a
    ''' missing key throws and leaves that setting as "". The file setting is loaded even when
    ''' ModuleSettings is Nothing.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings IsNot Nothing Then
            Try
                If ModuleSettings.ContainsKey(NrInPallet_RecordLink_ModuleSetting) Then
                    NrInPallet_RecordLink = CInt(ModuleSettings(NrInPallet_RecordLink_ModuleSetting))
                    OnLoggValue(NrInPallet_RecordLink_ModuleSetting & ": " & NrInPallet_RecordLink)
                Else
                    OnLoggValue(NrInPallet_RecordLink_ModuleSetting & " is missing.")
                    NrInPallet_RecordLink = -1
                End If
            Catch ex As Exception
                OnLoggValue("Unable to parse NrInPallet, message: " & ex.Message & ".")
                NrInPallet_RecordLink = -1
            End Try
            Try
                If ModuleSettings.ContainsKey(BatchEnd_RecordLink_ModuleSetting) Then
                    BatchEnd_RecordLink = CInt(ModuleSettings(BatchEnd_RecordLink_ModuleSetting))
                    OnLoggValue(BatchEnd_RecordLink_ModuleSetting & ": " & BatchEnd_RecordLink)
                Else
                    OnLoggValue(BatchEnd_RecordLink_ModuleSetting & " is missing.")
                    BatchEnd_RecordLink = -1
                End If
            Catch ex As Exception
                BatchEnd_RecordLink = -1
                OnLoggValue("Unable to parse BatchEnd, message: " & ex.Message & ".")
            End Try
            Try
                If ModuleSettings.ContainsKey(PalletData_RecordLink_ModuleSetting) Then
                    PalletData_RecordLink = CInt(ModuleSettings(PalletData_RecordLink_ModuleSetting))
                    OnLoggValue(PalletData_RecordLink_ModuleSetting & ": " & PalletData_RecordLink)
                Else
                    OnLoggValue(PalletData_RecordLink_ModuleSetting & " is missing.")
                    PalletData_RecordLink = -1
                End If
            Catch ex As Exception
                PalletData_RecordLink = -1
                OnLoggValue("Unable to parse PalletData, message: " & ex.Message & ".")
            End Try
            Try
                If ModuleSettings.ContainsKey(StockStrategyOnPallet_RecordLink_ModuleSetting) Then
                    StockStrategyOnPallet_RecordLink = CInt(ModuleSettings(StockStrategyOnPallet_RecordLink_ModuleSetting))
                    OnLoggValue(StockStrategyOnPallet_RecordLink_ModuleSetting & ": " & StockStrategyOnPallet_RecordLink)
                Else
                    OnLoggValue(StockStrategyOnPallet_RecordLink_ModuleSetting & " is missing.")
                    StockStrategyOnPallet_RecordLink = -1
                End If
            Catch ex As Exception
                StockStrategyOnPallet_RecordLink = -1
                OnLoggValue("Unable to parse StockStrategyOnPallet, message: " & ex.Message & ".")
            End Try
            Try
                If ModuleSettings.ContainsKey(WarehousAdressOnPallet_RecordLink_ModuleSetting) Then
                    WarehousAdressOnPallet_RecordLink = CInt(ModuleSettings(WarehousAdressOnPallet_RecordLink_ModuleSetting))
                    OnLoggValue(WarehousAdressOnPallet_RecordLink_ModuleSetting & ": " & WarehousAdressOnPallet_RecordLink)
                Else
                    OnLoggValue(WarehousAdressOnPallet_RecordLink_ModuleSetting & " is missing.")
                    WarehousAdressOnPallet_RecordLink = -1
                End If
            Catch ex As Exception
                WarehousAdressOnPallet_RecordLink = -1
                OnLoggValue("Unable to parse WarehousAdressOnPallet, message: " & ex.Message & ".")
            End Try


            Try
                api_url = ModuleSettings(api_url_module_setting.ToLower)
                OnLoggValue("api_url: " & api_url)
            Catch ex As Exception
                OnLoggValue("api_url_module_setting settings, missing: " & api_url_module_setting.ToLower)
                api_url = ""
            End Try

            Try
                api_user = ModuleSettings(api_user_module_setting.ToLower)
                OnLoggValue("api_user: " & api_user)
            Catch ex As Exception
                OnLoggValue("api_user_module_setting settings, missing: " & api_user_module_setting.ToLower)
                api_user = ""
            End Try

            Try
                api_password = ModuleSettings(api_password_module_setting.ToLower)
                ' Only masks the password in the log; an empty password logs as an empty string.
                OnLoggValue("api_password: " & If(String.IsNullOrEmpty(api_password), "", "***"))
            Catch ex As Exception
                OnLoggValue("api_password_module_setting settings, missing: " & api_password_module_setting.ToLower)
                api_password = ""
            End Try


        Else
            OnLoggValue("Module setting is nothing.")
        End If

        'load values from file
        setting = LoadFromDisk(Of FileSetting)()
        OnLoggValue("Setting: " & setting.ToString)

    End Sub

    ''' <summary>
    ''' Handles one batch change. The new batch number is saved to disk before the order lookup and
    ''' print, so a later failure is not retried for that number; only a different number triggers
    ''' another run. For example, with "A100" saved and the PLC showing "A101", the batch is active
    ''' and new, so it is saved and processed. A second trigger with "A101" only saves it again.
    ''' Blank or "0" is also saved, so after a "0" the same batch counts as new again.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            Dim lastBatchNo As String = ReadOpcValue(dictProcess_parameters(BatchNr_Record_Link))
            OnLoggValue("CurrentBatchNr: " & lastBatchNo & ", IsActiveBatch: " & IsActiveBatch(lastBatchNo).ToString & ", IsNewBatch: " & IsNewBatch(lastBatchNo).ToString)
            If IsActiveBatch(lastBatchNo) AndAlso IsNewBatch(lastBatchNo) Then
                'update last batch
                setting.LastBatchNr = lastBatchNo
                SaveToDisk(setting)

                'collect data from 10550
                Dim plcData = GetPLCData()

                'collect order 
                Dim order = GetOrderData(plcData)
                If order Is Nothing Then
                    OnLoggValue("Unable to proceed. Order is missing.")
                    Return
                End If
                ' Gives this pallet a fresh retry budget before PrintPalletFlagStructure, which
                ' increments the counter on each 401.
                RetryCounter = 0
                Dim slist = PrintPalletFlagStructure(order, plcData)
                If slist IsNot Nothing AndAlso slist.Count > 0 Then
                    OnLoggValue("Pallet flag created in Fensavo. Return SSCC number and warehouse location to PLC.")
                    OnLoggValue("Created structure with " & slist.Count & " flags and labels.")
                    ' The root of the returned structure is the entry whose parentRecordNo is 0,
                    ' and its erpId is taken as the SSCC. If no root is present, FirstOrDefault
                    ' yields Nothing and that is what gets written.
                    Dim sscc_nr = (From t In slist Where t.parentRecordNo = 0 Select t.erpId).FirstOrDefault
                    OnLoggValue("SSCC of new pallet is " & sscc_nr)
                    'skriv pallnr
                    WriteOpcValue(dictProcess_parameters(PalletData_RecordLink), sscc_nr)
                    OnLoggValue(sscc_nr & " written to " & dictProcess_parameters(PalletData_RecordLink).Opc_item)
                    'stock_strategy
                    WriteOpcValue(dictProcess_parameters(StockStrategyOnPallet_RecordLink), order.StockStrategy)
                    OnLoggValue(order.StockStrategy & " written to " & dictProcess_parameters(StockStrategyOnPallet_RecordLink).Opc_item)
                    'stock_strategy 
                    WriteOpcValue(dictProcess_parameters(WarehousAdressOnPallet_RecordLink), order.StockStrategy)
                    OnLoggValue(order.StockStrategy & " written to " & dictProcess_parameters(WarehousAdressOnPallet_RecordLink).Opc_item)

                    'update db to end batch on order
                    If Not UpdateBatchEnd(order, plcData) Then
                        OnLoggValue("Unable to set batch end status to order")
                    End If
                    ' Holds the worker for 5000 ms after a successful pallet before DoWork
                    ' returns.
                    Thread.Sleep(5000)
                Else
                    ' Nothing is written back to the PLC in this case. The batch number is already
                    ' saved, so this batch is not tried again unless the number changes.
                    OnLoggValue("Unable to create pallet flag. Do not respond to plc. PLC will resolve.")
                End If

            Else
                'save new or empty batch
                setting.LastBatchNr = lastBatchNo
                SaveToDisk(setting)
            End If

        Catch ex As Exception
            OnLoggValue("Exception in DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes sure a token exists, then sends the order's machine id, card number, the PLC count in
    ''' pallet and the state "OnPrep". A 200 response is deserialized into the list. A 401 clears
    ''' the token and calls itself, which forces a new login. Starting from RetryCounter 0, that
    ''' allows three retries, four calls in total, before falling through to Nothing. Other status
    ''' codes and exceptions also return Nothing.
    ''' </summary>
    Private Function PrintPalletFlagStructure(ByRef order As FensavoOrder, ByRef plcData As PLCData) As List(Of PrintStructureResponse)
        Try
            GetApiToken()
            'Hämta status i palletebåndet
            Dim ps As New PrintStructure(order.MachineId, order.CardNo, plcData.NrInPallet, "OnPrep", api_token, api_url)
            Dim response = ps.Send
            Select Case response.StatusCode
                Case 200
                    Dim list = JsonConvert.DeserializeObject(Of List(Of PrintStructureResponse))(response.Response)
                    Return list
                Case 401
                    OnLoggValue("StatusCode: " & response.StatusCode & ", response: " & response.Response & ", clear api_token to get a new one.")
                    api_token = ""
                    'try again, at most three times
                    If RetryCounter < 3 Then
                        OnLoggValue("Retry counter = " & RetryCounter.ToString & ". Try again.")
                        RetryCounter += 1
                        Return PrintPalletFlagStructure(order, plcData)
                    End If
                Case Else
                    OnLoggValue("StatusCode: " & response.StatusCode & ", response: " & response.Response)
            End Select
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - SendProcessValueTAPI, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Logs in only when no token is cached. It posts the serialized user, password and company id
    ''' to api_url plus the login path. A 200 with a parsable body sets the token; every other
    ''' outcome leaves it empty or Nothing. Callers go on even without a token, so the print request
    ''' is then sent with an empty one.
    ''' </summary>
    Private Sub GetApiToken()
        If String.IsNullOrEmpty(api_token) Then
            Try

                Dim api_login_path As String = "/api/authentication/login"
                Dim api_login As New APILogin(api_user, api_password, StrCompany_id)
                'Call api to get access token.
                OnLoggValue("No token found. Fetching new from " & api_url & api_login_path)

                Dim new_api As ApiMessage = New ApiMessage(JsonConvert.SerializeObject(api_login), api_url & api_login_path)
                Dim apiRes As ApiResponse = new_api.Post("", "application/json")
                If apiRes.StatusCode = 200 Then
                    Dim response = JsonConvert.DeserializeObject(Of APILoginResponse)(apiRes.Response)
                    If response IsNot Nothing Then
                        api_token = response.token
                        OnLoggValue("New token received.")
                    Else
                        api_token = ""
                    End If
                Else
                    api_token = ""
                End If
                If String.IsNullOrEmpty(api_token) Then
                    OnLoggValue("Unable to get new api_token. HTTPCode: " & apiRes.StatusCode & ", response: " & apiRes.Response)
                End If

            Catch ex As Exception
                OnLoggValue("Exception in GetAPIToken, message: " & ex.Message)
                api_token = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs the update from GetUpdateBatchEnd and converts the returned row count to a Boolean. A
    ''' count of 0 gives False and any positive count gives True, so two order rows sharing the work
    ''' order number (count 2) still give True. An invalid dataset or an exception gives False.
    ''' </summary>
    Private Function UpdateBatchEnd(ByRef orderData As FensavoOrder, ByRef plcData As PLCData) As Boolean
        Try
            Dim sql As String = GetUpdateBatchEnd(plcData.BatchEnd, plcData.BatchNr)
            OnLoggValue("Update batchend with sql: " & sql)
            Dim ds = ExecuteSqlQuery(sql, connection_string, "", "NewDataTable", 15)
            If ds_is_valid(ds) Then
                Return CBool(ds.Tables(0).Rows(0)("count"))
            Else
                OnLoggValue("Unable to update batchend.")
            End If
        Catch ex As Exception
            OnLoggValue("Exception when getting UpdateBatchEnd, message: " & ex.Message)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Builds the order from the first row only. A blank MachineId throws inside the Try, so it is
    ''' logged like any other failure and Nothing is returned. DoWork then stops before printing.
    ''' </summary>
    Private Function GetOrderData(ByRef plcData As PLCData) As FensavoOrder
        Try
            Dim sql As String = GetOrderSql(plcData.BatchNr)
            OnLoggValue("Getting orders with sql: " & sql)
            Dim ds = ExecuteSqlQuery(sql, connection_string, "", "NewDataTable", 15)
            If ds_is_valid(ds) Then
                Dim row As DataRow = ds.Tables(0).Rows(0)
                Dim order As New FensavoOrder(row)
                OnLoggValue("Complete order: " & order.ToString)
                If String.IsNullOrWhiteSpace(order.MachineId) Then
                    Throw New Exception("Unable to get machineId from erp-resource " & order.ErpResource)
                Else
                    Return order
                End If

            Else
                OnLoggValue("No planned work order with order number: " & plcData.BatchNr & " was found.")
            End If
        Catch ex As Exception
            OnLoggValue("Exception when getting FensavoOrder, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Rereads the batch number over OPC rather than reusing the value DoWork read. BatchEnd is
    ''' True only when the PLC value equals 1. If a link is not a key in the dictionary, BatchEnd
    ''' becomes False and NrInPallet becomes 0, with no OPC read.
    ''' </summary>
    Private Function GetPLCData() As PLCData
        Dim plc_data As New PLCData
        plc_data.BatchNr = ReadOpcValue(dictProcess_parameters(BatchNr_Record_Link))
        If Not dictProcess_parameters.ContainsKey(BatchEnd_RecordLink) Then
            plc_data.BatchEnd = False
        Else
            plc_data.BatchEnd = ReadOpcValue(dictProcess_parameters(BatchEnd_RecordLink)) = 1
        End If
        If Not dictProcess_parameters.ContainsKey(NrInPallet_RecordLink) Then
            plc_data.NrInPallet = 0
        Else
            plc_data.NrInPallet = CInt(ReadOpcValue(dictProcess_parameters(NrInPallet_RecordLink)))
        End If

        Return plc_data
    End Function

    ''' <summary>
    ''' Doubles single quotes in the work order number and treats Nothing as "", so "O'12" becomes
    ''' 'O''12'. Sorting by record_no descending with top 1 picks the newest order row. The row must
    ''' be on a machine that either has line_position 0 and parent 'no', or has parent 'yes'.
    ''' </summary>
    Private Function GetOrderSql(workOrderNo As String) As String
        Dim sql As New StringBuilder
        sql.AppendLine("select top 1 * from object_work_order where work_order_no = '" & If(workOrderNo, "").Replace("'", "''") & "' and company_id = '" & StrCompany_id & "' and machine_id in (select object_no from object_machines where ((line_position = 0 and parent = 'no') or parent='yes') and company_id = '" & StrCompany_id & "') ORDER BY record_no desc")
        Return sql.ToString
    End Function
    Private Function GetUpdateBatchEnd(BatchEnd As Boolean, workOrderNo As String) As String
        Dim sql As New StringBuilder
        sql.AppendLine("BEGIN TRAN")
        sql.AppendLine("update object_work_order set other_info_6 = '" & IIf(BatchEnd, "1", "0") & "' where work_order_no = '" & If(workOrderNo, "").Replace("'", "''") & "' and company_id = '" & StrCompany_id & "'")
        sql.AppendLine("SELECT @@ROWCOUNT as count")
        sql.AppendLine("COMMIT TRAN")
        Return sql.ToString
    End Function


    ''' <summary>
    ''' Null, empty, whitespace-only and exactly "0" are inactive. A value such as " 0" is neither
    ''' whitespace-only nor "0", so it counts as active.
    ''' </summary>
    Private Function IsActiveBatch(batch_no As String) As Boolean
        If String.IsNullOrWhiteSpace(batch_no) Then
            Return False
        End If
        Return Not (batch_no = "0")
    End Function

    ''' <summary>
    ''' Compares the batch number against the one persisted in the file setting, so setting must be
    ''' loaded before this is called.
    ''' </summary>
    Private Function IsNewBatch(batch_no As String) As Boolean
        Return Not (setting.LastBatchNr = batch_no)
    End Function

    'structures
    Private Class FensavoOrder
        ''' <summary>
        ''' MachineId and ErpResource are both filled from the same machine_id column.
        ''' </summary>
        Public MachineId As String
        Public ErpResource As String
        Public CardNo As String
        Public WorkorderNo As String
        Public PartNo As String
        Public PartDescription As String
        Public StockStrategy As String

        ''' <summary>
        ''' Reads the columns by name. Only part_info32 is checked for DBNull; a DBNull in any other
        ''' column fails conversion to String, and GetOrderData catches and logs that.
        ''' </summary>
        Public Sub New(ByRef row As DataRow)
            'machine id
            ErpResource = row("machine_id")
            CardNo = row("card_no")
            WorkorderNo = row("work_order_no")
            PartNo = row("part_no")
            PartDescription = row("part_description")
            MachineId = row("machine_id")
            StockStrategy = IIf(IsDBNull(row("part_info32")), "", row("part_info32"))
        End Sub

        ''' <summary>
        ''' Used for logging only and leaves out StockStrategy.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            sb.Append("MachineId: " & MachineId)
            sb.Append(", ErpResource: " & ErpResource)
            sb.Append(", CardNo: " & CardNo)
            sb.Append(", WorkorderNo: " & WorkorderNo)
            sb.Append(", PartNo: " & PartNo)
            sb.Append(", PartDescription: " & PartDescription)
            Return sb.ToString
        End Function
    End Class

    ''' <summary>
    ''' Snapshot of the PLC values for one batch, filled by GetPLCData and passed to the order
    ''' lookup, the print request and the batch-end update.
    ''' </summary>
    Private Class PLCData
        Public NrInPallet As Integer
        Public BatchEnd As Boolean
        Public BatchNr As String
    End Class
    ''' <summary>
    ''' Field names match the keys of the API's JSON response for deserialization. The entry with
    ''' parentRecordNo 0 is treated as the pallet root.
    ''' </summary>
    Private Class PrintStructureResponse
        Public recordNo As Integer
        Public container As String
        Public amount As Integer
        Public erpId As String
        Public parentRecordNo As Integer
    End Class
End Class
