' Polls a machine flag and, when it is set, reports one finished unit for the single order running
' on that machine. DoWork drives the whole report: it opens an integration log entry and fetches
' the running order. It can print a label over TCP, then loads the order's materials and matches
' them to scales from a JSON setting. It then posts the quantity and weight, and writes
' per-material rows with SQL. ReloadSettings fills the record links and printer address that
' DoWork and ShouldSendToPrinter read, and dictProcess_parameters is the shared map from record
' link numbers to live process values.
Imports System.Net.Sockets
Imports Newtonsoft.Json

Public Class CYDERIAQuantityModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Keyed by record link numbers; each link field below, and each on_report_* field of a
    ''' ScaleMap, is looked up here to read the current vtqItem value.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    Private connection_string As String
    ''' <summary>
    ''' -1 means unset, which makes DoWork return at once; the constructor replaces it with the
    ''' record_no it is given.
    ''' </summary>
    Private new_data_available_record_link As Integer = -1
    Private positive_scale_number_of_components_record_link As Integer = -1
    Private positive_scale_part_number_record_link As Integer = -1
    Private positive_scale_weight_record_link As Integer = -1

    ''' <summary>
    ''' Key names looked up in ModuleSettings by ReloadSettings; a link keeps -1 until its key is
    ''' found and converts.
    ''' </summary>
    Private positive_scale_number_of_components_record_link_module_settings As String = "positive_scale_number_of_components_record_link"
    Private positive_scale_part_number_record_link_module_settings As String = "positive_scale_part_number_record_link"
    Private positive_scale_weight_record_link_module_settings As String = "positive_scale_weight_record_link"

    ''' <summary>
    ''' When -1, no reporting station is read and DoWork reports a quantity of 1.
    ''' </summary>
    Private reporting_station_record_link As Integer = -1
    Private reporting_station_record_link_module_setting As String = "reporting_station_record_link"

    Private printer_ip As String
    Private printer_ip_module_setting As String = "printer_ip"
    ''' <summary>
    ''' Stays -1 when the setting is missing, which keeps ShouldSendToPrinter False and disables
    ''' printing.
    ''' </summary>
    Private printer_port As Integer
    Private printer_port_module_setting As String = "printer_port"

    ''' <summary>
    ''' Only stores the inputs and names the log; the record links, printer address and reporting
    ''' station are filled later by ReloadSettings. The record_no becomes the key of the flag DoWork
    ''' polls.
    ''' </summary>
    Public Sub New(ByVal record_no As Integer, ByVal machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByVal connection_string As String)
        MyBase.New(1000)

        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.connection_string = connection_string

        moduleName = "CYDERIAQuantityModule"
        loggFile = moduleName & "_" & machine_id

        'Won't verify any outgoing values.
        VerifyOpcWrite = False

        'Just setting it to the only record_no we got for now.
        new_data_available_record_link = record_no
    End Sub

    ''' <summary>
    ''' Accepts any non-null value and takes no action on it; all reporting is driven by the polling
    ''' in DoWork.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            Return True

        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAQuantityModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Assumes the key is present, which DoWork checks first; a value with no vtqItem yet counts as
    ''' no new data.
    ''' </summary>
    Private Function IsNewDataAvailable() As Boolean
        If dictProcess_parameters(new_data_available_record_link).vtqItem Is Nothing Then
            Return False
        Else
            Return dictProcess_parameters(new_data_available_record_link).vtqItem.Value = True
        End If
    End Function

    ''' <summary>
    ''' One pass of the polling loop; everything below runs only while the new-data flag reads True.
    ''' </summary>
    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' Any of these guards ends the pass quietly, with no log entry written.
            If new_data_available_record_link = -1 Then Return
            If dictProcess_parameters Is Nothing Then Return
            If Not dictProcess_parameters.ContainsKey(new_data_available_record_link) Then Return

            If IsNewDataAvailable() Then

                ' The returned number identifies this log entry, and every later
                ' UpdateIntegrationLog call in this pass passes it to close the same entry as C or
                ' F. When the insert fails it is -1, and those later calls then insert new entries
                ' instead.
                Dim integration_log_record_no As Integer = UpdateIntegrationLog("N", "Report 1 on " & machine_id, "Start report")

                ' Nothing comes back unless exactly one order is running, which leads to the "No
                ' order found" failure below.
                Dim runningWorkOrder As WorkOrder = GetWorkOrder()

                If Not runningWorkOrder Is Nothing Then
                    OnLoggValue("Machine is runnign one order. Now check for materials on this order.")
                    'A order is waiting. Check for materials
                    'Print the order before we start loading material. If loadingtime is longer than 1 second, we need to print before that.
                    Dim start_of_print As DateTime = Now
                    ' Stays 0 when printing is off or throws, so the pause below is then a full
                    ' second.
                    Dim print_time_interval As Integer = 0
                    Try
                        If ShouldSendToPrinter() Then
                            OnLoggValue("Printing is activated.")
                            If SendToPrinter(runningWorkOrder) Then
                                OnLoggValue("Print success")
                            Else
                                OnLoggValue("Print failed")
                            End If
                            print_time_interval = (Now - start_of_print).TotalMilliseconds
                            OnLoggValue("Print duration " & print_time_interval.ToString & " (ms)")
                        Else
                            OnLoggValue("Printing is not activated.")
                        End If
                    Catch ex As Exception
                        OnLoggValue("Exception while printing. Message: " & ex.Message)
                    End Try

                    ' Keeps the time from flag to material loading at about one second. For
                    ' example, a 300 ms print leaves a 700 ms sleep, while a print of 1000 ms or
                    ' more still sleeps 1 ms.
                    System.Threading.Thread.Sleep(Math.Max(1, 1000 - print_time_interval))

                    ' Adds the material rows to this fresh WorkOrder instance, so they are loaded
                    ' once per pass.
                    If LoadWorkOrderMaterials(runningWorkOrder) Then
                        Dim mappedScales As Scales = GetScaleMap()

                        If Not mappedScales Is Nothing Then
                            Try
                                ' Throws when a material's picking station matches no scale or
                                ' matches more than one, which ends the pass through the catch
                                ' below.
                                runningWorkOrder.AssignScales(mappedScales.scales)
                            Catch ex As Exception
                                OnLoggValue("Exception while assigning scales. Message: " & ex.Message)
                                OnLoggValue("Scales: " & mappedScales.ToString())
                                OnLoggValue("Stopping order and remove waiting flag.")
                                ' Clears the new-data flag and closes the integration log entry
                                ' started above before returning.
                                WriteOpcValue(dictProcess_parameters(new_data_available_record_link), False)
                                UpdateIntegrationLog("F", "Report 1 on " & machine_id, "Unable to assign scales to order materials.", integration_log_record_no)
                                Return
                            End Try

                            'We don't know which scale the print came from since we print before the product is placed on scale.
                            Dim message As New System.Text.StringBuilder
                            ' Logs only; the three positive scale values are checked with
                            ' ContainsKey, but the per-material on_report_* keys are read directly
                            ' and a missing key raises into the outer catch.
                            message.AppendLine("Positive scale: ")
                            If dictProcess_parameters.ContainsKey(positive_scale_part_number_record_link) Then
                                message.AppendLine("ArtikelnrOld: " & dictProcess_parameters(positive_scale_part_number_record_link).vtqItem.Value)
                            Else
                                message.AppendLine("ArtikelnrOld link is missing")
                            End If
                            If dictProcess_parameters.ContainsKey(positive_scale_number_of_components_record_link) Then
                                message.AppendLine("AntalKompOld: " & dictProcess_parameters(positive_scale_number_of_components_record_link).vtqItem.Value)
                            Else
                                message.AppendLine("AntalKompOld link is missing")
                            End If
                            If dictProcess_parameters.ContainsKey(positive_scale_weight_record_link) Then
                                message.AppendLine("ViktOld: " & dictProcess_parameters(positive_scale_weight_record_link).vtqItem.Value)
                            Else
                                message.AppendLine("ViktOld link is missing")
                            End If

                            ' Materials with PickingStation -1 get no ScaleMap and are skipped
                            ' here and in the SQL below.
                            For Each woMaterial As WorkOrderMaterial In runningWorkOrder.WorkOrderMaterials
                                If Not woMaterial.ScaleMap Is Nothing Then
                                    message.AppendLine("Scale: " & woMaterial.ScaleMap.name)
                                    message.AppendLine("ArtikelnrOld: " & dictProcess_parameters(woMaterial.ScaleMap.on_report_part_no).vtqItem.Value)
                                    message.AppendLine("AntalKompOld: " & dictProcess_parameters(woMaterial.ScaleMap.on_report_box_qty).vtqItem.Value)
                                    message.AppendLine("ViktOld: " & dictProcess_parameters(woMaterial.ScaleMap.on_report_weight).vtqItem.Value)
                                End If
                            Next
                            OnLoggValue(message.ToString())
                            'Collect order info from scale
                            'Create transaction with qty 1
                            Dim j As New dratenex.FensavoJsonSendData(FensavoJsonFunctions.Functions.receive_good_qty)
                            Dim returnedData As New FensavoReturnData()

                            j.AddValue("machine_id", machine_id)
                            j.AddValue("card_no", runningWorkOrder.CardNo)
                            j.AddValue("trans_time", Now)
                            j.AddValue("assign_p_order", True) 'Always true for CYDERIA

                            Dim reported_weight As Double = 0
                            Try
                                ' If the weight link is -1, is absent or cannot convert to Double,
                                ' the lookup throws and a weight of 0 is sent.
                                reported_weight = dictProcess_parameters(positive_scale_weight_record_link).vtqItem.Value 'Weight.

                            Catch ex As Exception
                                OnLoggValue("Unable to parse weight from scale. Message: " & ex.Message)
                            End Try
                            j.AddValue("weight", reported_weight)

                            ' Defaults to 1. A reporting station value of True sends 1 and False
                            ' sends 0; an unset or absent station link, or any read error, keeps
                            ' 1.
                            Dim quantity As Integer = 1
                            Try
                                If reporting_station_record_link <> -1 Then
                                    If dictProcess_parameters.ContainsKey(reporting_station_record_link) Then
                                        Dim inc As Boolean = dictProcess_parameters(reporting_station_record_link).vtqItem.Value
                                        OnLoggValue("Reporting_station: " & dictProcess_parameters(reporting_station_record_link).vtqItem.Value.ToString())
                                        If inc Then
                                            quantity = 1
                                        Else
                                            quantity = 0
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                                OnLoggValue("Unable to get quantity from reporting station. Use 1 as default. Message: " & ex.Message)
                                quantity = 1
                            End Try

                            j.AddValue("good_qty", quantity)

                            ' The call_code checked at the end of this branch decides whether the
                            ' flag is cleared, whatever happens in the SQL step between.
                            returnedData = j.Execute()

                            Dim ds As DataSet = returnedData.GetLastAddedData()
                            Dim scrap_transaction_record_no As Integer = -1
                            Try
                                ' Takes record_no from the first row of the call's last added
                                ' data; a missing table, row or data set throws here and leaves
                                ' -1, which skips the material insert.
                                scrap_transaction_record_no = ds.Tables(0).Rows(0)("record_no")
                                OnLoggValue("Scrap transaction record_no: " & scrap_transaction_record_no)
                            Catch ex As Exception
                                OnLoggValue("Exception when getting record_no. Message: " & ex.Message)
                            End Try

                            Try
                                If scrap_transaction_record_no <> -1 Then
                                    ' One batch inserts one row per mapped material and adds each
                                    ' @@ROWCOUNT to @count, so the final SELECT returns the total
                                    ' inserted inside a single transaction.
                                    Dim sql As New System.Text.StringBuilder
                                    Dim sqlCreated As Boolean = False
                                    sql.AppendLine("BEGIN TRANSACTION")
                                    sql.AppendLine("DECLARE @count int SET @count = 0")
                                    For Each item As WorkOrderMaterial In runningWorkOrder.WorkOrderMaterials
                                        If Not item.ScaleMap Is Nothing Then
                                            sqlCreated = True
                                            sql.AppendLine("INSERT INTO object_scrap_transaction_materials(record_link, material_no, weight, quantity, trace_number)")
                                            sql.Append("SELECT ")
                                            sql.Append(scrap_transaction_record_no & ", ")
                                            ' The part number is quoted as text with single quotes
                                            ' doubled, so a value such as O'Neil becomes
                                            ' 'O''Neil'.
                                            sql.Append("'" & Replace(Convert.ToString(dictProcess_parameters(item.ScaleMap.on_report_part_no).vtqItem.Value), "'", "''") & "', ")
                                            ' The weight and box quantity are written as numbers
                                            ' through modShared.DoubleToString rather than as
                                            ' quoted strings.
                                            sql.Append(modShared.DoubleToString(dictProcess_parameters(item.ScaleMap.on_report_weight).vtqItem.Value) & ", ")
                                            sql.Append(modShared.DoubleToString(dictProcess_parameters(item.ScaleMap.on_report_box_qty).vtqItem.Value) & ", ")
                                            sql.AppendLine("NULL")
                                            sql.AppendLine("SET @count = @count + @@ROWCOUNT")
                                        End If
                                    Next
                                    sql.AppendLine("SELECT @count as COUNT")
                                    sql.AppendLine("COMMIT TRANSACTION")
                                    ' Without any mapped material the batch would contain only
                                    ' BEGIN, SELECT and COMMIT, so it is not sent.
                                    If sqlCreated Then
                                        Dim dsSql As DataSet = ExecuteSqlQuery(sql.ToString(), connection_string, "", "NewDataTable", 15)
                                        If ds_is_valid(dsSql) Then
                                            OnLoggValue("Created " & dsSql.Tables(0).Rows(0)("COUNT") & " rows in object_scrap_transaction_materials.")
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                                OnLoggValue("Exception when creating object_scrap_transaction_materials, message: " & ex.Message)
                            End Try

                            'Reset flag for enabeling writing into opc.
                            If returnedData.call_code = 0 Then
                                ' The new-data flag is cleared here only when the good-quantity
                                ' call returns code 0, and above only when scale assignment
                                ' fails. On every other path through DoWork it stays
                                ' True, so IsNewDataAvailable
                                ' starts the whole report again on the next DoWork, print
                                ' included.
                                WriteOpcValue(dictProcess_parameters(new_data_available_record_link), False)
                                UpdateIntegrationLog("C", "Report 1 on " & machine_id, "", integration_log_record_no)
                            Else
                                OnLoggValue("Failed to report good quantity, returnmessage : " & returnedData.call_message)
                                UpdateIntegrationLog("F", "Report 1 on " & machine_id, "Failed to report 1.", integration_log_record_no)
                            End If
                            ' Pauses two seconds after each report, whether or not it succeeded,
                            ' before the next polling pass.
                            System.Threading.Thread.Sleep(2000)
                        Else
                            OnLoggValue("Unable to load mapped scales machine " & machine_id & ". Stopping order and remove waiting flag.")
                            UpdateIntegrationLog("F", "Report 1 on " & machine_id, "Unable to map scale to order materials.", integration_log_record_no)
                        End If
                    Else
                        OnLoggValue("Unable to load materials for order or no materials found. Stopping order and setting flag.")
                        UpdateIntegrationLog("F", "Report 1 on " & machine_id, "Unable to load material", integration_log_record_no)
                    End If
                Else
                    UpdateIntegrationLog("F", "Report 1 on " & machine_id, "No order found on machine", integration_log_record_no)
                End If

            Else
                'Nothing to do right. NOt operator has placed the object.
            End If
        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAQuantitiyModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The port must lie between 1 and 64999. A port of -1 from a missing setting, or an empty
    ''' address, turns printing off.
    ''' </summary>
    Private Function ShouldSendToPrinter() As Boolean
        Return Not String.IsNullOrWhiteSpace(printer_ip) AndAlso printer_port > 0 AndAlso printer_port < 65000
    End Function

    ''' <summary>
    ''' Opens a new TCP connection for each call, sends the label text and waits for "1OK". It
    ''' returns True only when that reply arrives; a connect, parse or read error is logged and
    ''' gives False.
    ''' </summary>
    Private Function SendToPrinter(ByRef runningWorkOrder As WorkOrder) As Boolean
        Dim stream As NetworkStream
        Dim clientSocket As TcpClient
        Dim responseMessage As String
        Try

            Dim message As String = GetPrintMessage(runningWorkOrder)
            OnLoggValue("CYDERIAQuantityModule SendToPrinter - Sending message " & message & " to " & printer_ip)
            'Should we use a printer route message queue if more CYDERIA lines use the same software.. lets isolate this problem first.
            'Use strings so we can always change the communication later without creating 2 different things.

            clientSocket = New TcpClient()
            ' IPAddress.Parse accepts only a literal address, so a host name in printer_ip throws
            ' and is logged in the catch.
            clientSocket.Connect(New System.Net.IPEndPoint(System.Net.IPAddress.Parse(printer_ip), printer_port))
            stream = clientSocket.GetStream()

            Dim data_to_send As Byte() = System.Text.ASCIIEncoding.ASCII.GetBytes(message)

            ' Logs the decimal value of every byte sent, one log line per byte.
            For Each b As Byte In data_to_send
                logg(CStr(b), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Next

            stream.Write(data_to_send, 0, data_to_send.Length)

            'Expecting a "1OK" from Linx here if message was acceptet.

            Dim i As Integer = 0
            ' Each read takes up to 1001 bytes, and the received text keeps growing across reads.
            Dim data(1000) As Byte
            Do
                'To avoid the printer to send EOL char directly after each acknowledgement we add a wait.
                stream.ReadTimeout = 1000
                'Question. Does this work if the read function is empty?
                i = stream.Read(data, 0, data.Length)
                ' A read that waits past ReadTimeout throws, so a printer that never answers gives
                ' False after about one second.
                responseMessage &= System.Text.Encoding.ASCII.GetString(data, 0, i)
                logg(responseMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Loop While i > 0 And Not responseMessage.Contains("1OK") 'Loop to receive all the data sent by the client.

            ' Also reached when the peer closes the connection (Read returns 0) before sending
            ' "1OK", which yields False.
            Return responseMessage.Contains("1OK")

        Catch ex As Exception
            logg("OnLoggValue in CYDERIAQuantityModule - SendToPrinter, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            'Adding this to avoid unclosed sockets since we create a new connection every time
            'May not be necessary but shall we really always spam open connections when we can add a new network route that will keep them open?
            Try
                ' Both closes run whether the send succeeded or failed, and errors while closing
                ' are ignored.
                If Not stream Is Nothing Then
                    stream.Close()
                End If
            Catch ex As Exception

            End Try

            Try
                If Not clientSocket Is Nothing Then
                    clientSocket.Close()
                End If
            Catch ex As Exception

            End Try

        End Try

        ' Reached only after an exception; the success path returns from inside the Try.
        Return False
    End Function


    ''' <summary>
    ''' Uses the operation description, or the part number when the description is empty or blank.
    ''' For example, PartNo A100 with no description gives STX "TZA100.00I;11" CR ETX.
    ''' </summary>
    Private Function GetPrintMessage(ByRef runningWorkOrder As WorkOrder) As String
        Dim description As String = IIf(String.IsNullOrWhiteSpace(runningWorkOrder.OpDescription), runningWorkOrder.PartNo, runningWorkOrder.OpDescription)
        Return ChrW(2) & "TZ" & description & ".00I;11" & vbCr & ChrW(3)
    End Function

    ''' <summary>
    ''' Reads the web_scale_widget_settings value stored for this machine and parses it as JSON with
    ''' a "scales" array. A missing row, empty text or bad JSON all give Nothing, which DoWork logs
    ''' as a mapping failure.
    ''' </summary>
    Private Function GetScaleMap() As Scales
        Dim sql As New Text.StringBuilder
        ' The machine id is placed in the query with single quotes doubled.
        sql.AppendLine("select string_value from object_user_settings where system_function = 'web_scale_widget_settings' and function_variable='" & Replace(machine_id, "'", "''") & "'")
        Dim ds As DataSet = ExecuteSqlQuery(sql.ToString(), connection_string, "", "NewDataTable", 15)

        If ds_is_valid(ds) Then
            ' Only the first row is used when several rows match.
            Dim json As String = ds.Tables(0).Rows(0).Item("string_value")
            If Not String.IsNullOrEmpty(json) Then
                Try
                    Dim theScales As Scales = JsonConvert.DeserializeObject(Of Scales)(json)
                    Return theScales
                Catch ex As Exception
                    OnLoggValue("Unable to parse " & json & " to list of ScaleMap")
                    Return Nothing
                End Try
            Else
                OnLoggValue("Scale map found with query: " & sql.ToString() & " is empty.")
            End If
        Else
            OnLoggValue("No scale map found with query: " & sql.ToString() & "")
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Loads every material row of the order whose record_no matches. Returns False when the query
    ''' result fails ds_is_valid or throws, and True otherwise.
    ''' </summary>
    Private Function LoadWorkOrderMaterials(ByVal waitingWorkOrder As WorkOrder) As Boolean
        Try
            Dim sql As New System.Text.StringBuilder
            sql.AppendLine("select * from object_work_order_materials owom")
            sql.AppendLine("inner join")
            ' Materials join their work order on company, p_order and card_no.
            sql.AppendLine("object_work_order owo on owo.company_id = owom.company_id")
            sql.AppendLine("and owom.p_order = owo.p_order and owom.card_no = owo.card_no")
            sql.AppendLine("where owo.record_no = " & waitingWorkOrder.RecordNo)
            Dim ds As DataSet = ExecuteSqlQuery(sql.ToString(), connection_string, "", "NewDataTable", 15)
            If ds_is_valid(ds) Then
                waitingWorkOrder.AddMaterials(ds)
                Return True
            Else
                OnLoggValue("Unable to find materials with query: " & sql.ToString())
            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetWorkOrderMaterials, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Asks the buffered web service for orders running on this machine. A row count other than
    ''' exactly one, an invalid result or an exception all give Nothing.
    ''' </summary>
    Private Function GetWorkOrder() As WorkOrder
        'Check if any order is running on machine
        Try
            Dim ds As DataSet = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)
            If ds_is_valid(ds) Then
                If ds.Tables(0).Rows.Count = 1 Then
                    Return New WorkOrder(ds.Tables(0).Rows(0))
                Else
                    OnLoggValue("Multiple orders are running. Unable to report quantity.")
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetWaitingWorkOrder, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' With record_no -1 it inserts a new entry stamped with start_time and returns its number.
    ''' With a record_no of 0 or more it updates that entry with end_time and returns -1.
    ''' </summary>
    Private Function UpdateIntegrationLog(ByVal status As String, ByVal message As String, ByVal note As String, Optional ByVal record_no As Integer = -1) As Integer
        Try
            Dim t As New FensavoJsonSendData(FensavoJsonFunctions.Functions.integration_log)
            If record_no > -1 Then
                t.AddValue("feature", "update")
                t.AddValue("record_no", record_no)
                t.AddValue("end_time", Now())
            Else
                t.AddValue("feature", "insert")
                t.AddValue("start_time", Now())
            End If
            t.AddValue("message", message)
            t.AddValue("note", note)
            t.AddValue("type", moduleName)
            t.AddValue("status", status)
            t.AddValue("machine_id", machine_id)
            ' The same type, status, machine_id and max_time_minutes of 2 are sent on every insert
            ' and update.
            t.AddValue("max_time_minutes", 2)

            Dim b As FensavoReturnData = t.Execute()
            If b.ValidReturnData() Then
                If record_no = -1 Then
                    ' On insert the call_message is converted to Integer as the new entry's
                    ' number; a failed conversion throws and the catch returns -1.
                    Return b.call_message
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAQuantityModule - UpdateIntergrationLog, message: " & ex.Message)
            Return -1
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Runs the base reload first, then skips all settings when ModuleSettings is Nothing.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings Is Nothing Then
            Return
        End If
        Try
            'This will be triggered every time we have reloaded the settings and before data is called in Worker_DoWork
            OnLoggValue("------ Loading settings ---------")

            Try
                ' An absent key keeps the previous link value; a value that fails conversion
                ' resets the link to -1.
                If ModuleSettings.ContainsKey(positive_scale_number_of_components_record_link_module_settings) Then
                    positive_scale_number_of_components_record_link = ModuleSettings(positive_scale_number_of_components_record_link_module_settings)
                End If
            Catch ex As Exception
                OnLoggValue("Exception in ReloadSettings when getting " & positive_scale_number_of_components_record_link_module_settings & ", message: " & ex.Message)
                positive_scale_number_of_components_record_link = -1
            End Try

            Try
                If ModuleSettings.ContainsKey(positive_scale_part_number_record_link_module_settings) Then
                    positive_scale_part_number_record_link = ModuleSettings(positive_scale_part_number_record_link_module_settings)
                End If
            Catch ex As Exception
                OnLoggValue("Exception in ReloadSettings when getting " & positive_scale_part_number_record_link_module_settings & ", message: " & ex.Message)
                positive_scale_part_number_record_link = -1
            End Try

            Try
                If ModuleSettings.ContainsKey(positive_scale_weight_record_link_module_settings) Then
                    positive_scale_weight_record_link = ModuleSettings(positive_scale_weight_record_link_module_settings)
                End If
            Catch ex As Exception
                OnLoggValue("Exception in ReloadSettings when getting " & positive_scale_weight_record_link_module_settings & ", message: " & ex.Message)
                positive_scale_weight_record_link = -1
            End Try

            ' Logs the Opc_item when the link resolves to a known process parameter, and the bare
            ' number otherwise.
            If dictProcess_parameters.ContainsKey(positive_scale_number_of_components_record_link) Then
                OnLoggValue("positive_scale_number_of_components_record_link: " & dictProcess_parameters(positive_scale_number_of_components_record_link).Opc_item)
            Else
                OnLoggValue("positive_scale_number_of_components_record_link: " & positive_scale_number_of_components_record_link)
            End If
            If dictProcess_parameters.ContainsKey(positive_scale_part_number_record_link) Then
                OnLoggValue("positive_scale_part_number_record_link: " & dictProcess_parameters(positive_scale_part_number_record_link).Opc_item)
            Else
                OnLoggValue("positive_scale_part_number_record_link: " & positive_scale_part_number_record_link)
            End If
            If dictProcess_parameters.ContainsKey(positive_scale_weight_record_link) Then
                OnLoggValue("positive_scale_weight_record_link: " & dictProcess_parameters(positive_scale_weight_record_link).Opc_item)
            Else
                OnLoggValue("positive_scale_weight_record_link: " & positive_scale_weight_record_link)
            End If

            Try
                ' Unlike the scale links, these three settings are read without a ContainsKey
                ' check, and any read failure sets the value that disables the feature.
                reporting_station_record_link = ModuleSettings(reporting_station_record_link_module_setting.ToLower())
                OnLoggValue("reporting_station_record_link: " & reporting_station_record_link)
            Catch ex As Exception
                OnLoggValue("reporting_station_record_link settings, missing: " & reporting_station_record_link_module_setting.ToLower() & ", No reporting station evaluation will be performed.")
                reporting_station_record_link = -1
            End Try


            Try
                printer_ip = ModuleSettings(printer_ip_module_setting.ToLower())
                OnLoggValue("printer_ip: " & printer_ip)
            Catch ex As Exception
                OnLoggValue("printer_ip settings, missing: " & printer_ip_module_setting & ", No printing will be performed.")
                printer_ip = ""
            End Try

            Try
                printer_port = ModuleSettings(printer_port_module_setting.ToLower())
                OnLoggValue("printer_port: " & printer_port)
            Catch ex As Exception
                OnLoggValue("printer_port settings, missing: " & printer_port_module_setting & ", No printing will be performed.")
                printer_port = -1
            End Try

            OnLoggValue("------ Loading settings completed ---------")
        Catch ex As Exception
            OnLoggValue("Unable to load settings.")
        End Try
    End Sub


    ''' <summary>
    ''' Holds one running order, read from a data row, and the materials loaded for it.
    ''' </summary>
    Private Class WorkOrder
        Public RecordNo As Integer

        Public MaxWeight As Double
        Public MinWeight As Double
        Public CardNo As String
        Public OpDescription As String
        Public PartNo As String
        ''' <summary>
        ''' Initialized empty, so ToString and AssignScales work before AddMaterials is called.
        ''' </summary>
        Public WorkOrderMaterials As List(Of WorkOrderMaterial) = New List(Of WorkOrderMaterial)

        ''' <summary>
        ''' DBNull op_description and part_no become empty strings, which lets GetPrintMessage fall
        ''' back to the part number.
        ''' </summary>
        Public Sub New(ByRef row As DataRow)
            RecordNo = row("record_no")
            CardNo = row("card_no")
            MaxWeight = StringToDouble(row("other_info_18"))
            MinWeight = StringToDouble(row("other_info_17"))

            OpDescription = IIf(IsDBNull(row("op_description")), "", row("op_description"))
            PartNo = IIf(IsDBNull(row("part_no")), "", row("part_no"))
        End Sub

        ''' <summary>
        ''' Appends rather than replaces, so calling it twice would list each material twice.
        ''' </summary>
        Public Sub AddMaterials(ByVal dsMaterials As DataSet)
            For Each row As DataRow In dsMaterials.Tables(0).Rows
                WorkOrderMaterials.Add(New WorkOrderMaterial(row))
            Next
        End Sub

        Public Overrides Function ToString() As String
            Dim l As New System.Text.StringBuilder
            l.AppendLine("RecordNo: " & RecordNo)
            l.AppendLine("CardNo: " & CardNo)

            l.AppendLine("MaxWeight: " & MaxWeight)
            l.AppendLine("MinWeight: " & MinWeight)
            If WorkOrderMaterials Is Nothing OrElse WorkOrderMaterials.Count = 0 Then
                l.AppendLine("No materials on order.")
            Else
                l.AppendLine("Materials:")
                ' Writes each material's index on its own line before that material's details.
                For i = 0 To WorkOrderMaterials.Count - 1
                    l.AppendLine(i)
                    l.AppendLine(WorkOrderMaterials(i).ToString())
                Next
            End If

            Return l.ToString()
        End Function

        ''' <summary>
        ''' Each material must find its own picking station among the scales; the first failing
        ''' material throws and stops the loop.
        ''' </summary>
        Public Sub AssignScales(ByVal scaleMaps As ScaleMap())
            For Each woMaterial As WorkOrderMaterial In WorkOrderMaterials
                woMaterial.AssignScaleMap(scaleMaps)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A material row with its weight limits and the scale chosen for its picking station.
    ''' </summary>
    Private Class WorkOrderMaterial
        Public MaterialNumber As String
        Public Quantity As Integer
        Public TechnicalReference As String
        Private UnitWeight As Double
        Private WeightTolerance As Double
        ''' <summary>
        ''' Computed from the unit weight and tolerance and returned as Integer. For example,
        ''' UnitWeight 200 and WeightTolerance 0.1 give MaxWeight 220 and MinWeight 180.
        ''' </summary>
        Public ReadOnly Property MaxWeight As Integer
            Get
                Return UnitWeight + UnitWeight * WeightTolerance
            End Get
        End Property
        Public ReadOnly Property MinWeight As Integer
            Get
                Return UnitWeight - UnitWeight * WeightTolerance
            End Get
        End Property

        Public ScaleMap As ScaleMap
        Public PickingStation As Integer

        Public Sub New(ByRef row As DataRow)
            MaterialNumber = row("material_no")
            Quantity = row("qty_per_unit")
            TechnicalReference = row("other_info_2")
            UnitWeight = row("unit_weight")
            WeightTolerance = row("weight_tolerance")
            ' A DBNull picking station becomes -1, which marks the material as having no scale.
            PickingStation = IIf(IsDBNull(row("picking_station")), -1, row("picking_station"))
        End Sub

        Public Overrides Function ToString() As String
            Dim l As New System.Text.StringBuilder
            l.AppendLine("MaterialNumber: " & MaterialNumber)
            l.AppendLine("Quantity: " & Quantity)
            l.AppendLine("TechnicalReference: " & TechnicalReference)
            l.AppendLine("UnitWeight: " & UnitWeight)
            l.AppendLine("WeightTolerance: " & WeightTolerance)
            l.AppendLine("MaxWeight: " & MaxWeight)
            l.AppendLine("MinWeight: " & MinWeight)
            If ScaleMap Is Nothing Then
                l.AppendLine("ScaleMap: NULL")
            Else
                l.AppendLine("ScaleMap: " & ScaleMap.ToString())
            End If
            Return l.ToString()
        End Function

        ''' <summary>
        ''' Sets ScaleMap to the one scale whose scale number equals PickingStation. With station 3
        ''' and scales numbered 1, 3 and 3, the second match throws, and with no match it also
        ''' throws.
        ''' </summary>
        Public Sub AssignScaleMap(ByVal scaleMaps As ScaleMap())
            ' A material without a picking station keeps ScaleMap Nothing and raises no error.
            If PickingStation = -1 Then Return
            For Each s In scaleMaps
                If s.scale = PickingStation Then
                    If ScaleMap Is Nothing Then
                        ScaleMap = s
                    Else
                        Throw New Exception("Scale is already assign. Pickingstation " & PickingStation & " is a duplicate.")
                    End If
                End If
            Next
            If ScaleMap Is Nothing Then
                Throw New Exception("Unable to assign pickingstation " & PickingStation & " from scalemap.")
            End If
        End Sub
    End Class


    ''' <summary>
    ''' Target of the JSON deserialization in GetScaleMap; a JSON text without a scales array leaves
    ''' the field Nothing.
    ''' </summary>
    Private Class Scales
        Public scales As ScaleMap()

        Public Overrides Function ToString() As String
            Dim l As New System.Text.StringBuilder
            If scales Is Nothing Then
                l.AppendLine("No scales.")
            Else
                For Each s In scales
                    l.AppendLine(s.ToString())
                Next
            End If
            Return l.ToString()
        End Function
    End Class

    ''' <summary>
    ''' Fields are filled by JSON deserialization through Newtonsoft.Json, which matches them to
    ''' property names in the scale settings.
    ''' </summary>
    Private Class ScaleMap
        Public name As String
        Public picked_qty As Integer
        Public picked_target As Integer
        Public quantity_box As Integer
        Public scale As Integer
        Public max_tolerance As Integer
        Public min_tolerance As Integer
        Public technical_reference As Integer
        Public part_no As Integer
        Public scan_req As Integer
        Public ok As Integer
        ''' <summary>
        ''' These three numbers are record link keys into dictProcess_parameters, read by DoWork for
        ''' the part number, box quantity and weight of this scale.
        ''' </summary>
        Public on_report_part_no As Integer
        Public on_report_box_qty As Integer
        Public on_report_weight As Integer

        Public Overrides Function ToString() As String
            Dim l As New System.Text.StringBuilder
            l.AppendLine("name: " & name)
            l.AppendLine("picked_qty: " & picked_qty)
            l.AppendLine("picked_target: " & picked_target)
            l.AppendLine("quantity_box: " & quantity_box)
            l.AppendLine("scale: " & scale)
            l.AppendLine("max_tolerance: " & max_tolerance)
            l.AppendLine("min_tolerance: " & min_tolerance)
            l.AppendLine("technical_reference: " & technical_reference)
            l.AppendLine("part_no: " & part_no)
            l.AppendLine("scan_req: " & scan_req)
            l.AppendLine("ok: " & ok)
            l.AppendLine("on_report_part_no: " & on_report_part_no)
            l.AppendLine("on_report_box_qty: " & on_report_box_qty)
            l.AppendLine("on_report_weight: " & on_report_weight)
            Return l.ToString()
        End Function
    End Class

End Class
