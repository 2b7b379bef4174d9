' Starts work orders for one machine. On each worker cycle the module finds the oldest unended
' order for this machine whose wait_for_machine is 1, loads its materials and maps them to scales.
' It then writes order and material values to the PLC through the shared process-parameter
' dictionary, which is keyed by record number. It reads those values back until they match or ten
' seconds pass, sets the start-cycle flag, and, when configured, passes order data to a second PLC
' and a front PLC that uses a status handshake. Any failure stops the machine's orders through a
' JSON service call and raises a notification event. From the material load onward, every branch
' clears the order's wait_for_machine flag so the order is not picked up again. Record links come
' from ReloadSettings, where -1 means not configured, and lstWritten_values carries the written
' values from the write step to validation.
Imports FensavoJsonFunctions
Imports Newtonsoft.Json
Imports System.Text
Imports System.Threading

Public Class CYDERIAOrderModule
    Inherits CommunicationModule
    ''' <summary>
    ''' Shared map from record number to process parameter, handed in by the owner. Every record
    ''' link in this class is a key into it, and a key that is absent makes the matching step skip,
    ''' log or fail.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)

    'Order settings
    Private machine_id As String
    ''' <summary>
    ''' Used by every direct SQL query here: waiting and running orders, order materials, the scale
    ''' map and the wait_for_machine update.
    ''' </summary>
    Private connection_string As String

    ''' <summary>
    ''' Each record link starts at -1, meaning not configured. ReloadSettings replaces it with the
    ''' value stored under the lowercased key in the paired *_module_setting field, or puts -1 back
    ''' when that key cannot be read. DoWork does nothing while either weight link is -1.
    ''' </summary>
    Private product_max_weight_record_link As Integer = -1
    Private product_max_weight_record_link_module_setting As String = "product_max_weight_record_link"
    Private product_min_weight_record_link As Integer = -1
    Private product_min_weight_record_link_module_setting As String = "product_min_weight_record_link"
    ''' <summary>
    ''' When this link is set and exists in the dictionary, ShouldClearData is true and ClearData
    ''' pulses this flag before each waiting order is handled.
    ''' </summary>
    Private clear_data_record_link As Integer = -1
    Private clear_data_record_link_module_setting As String = "clear_data_record_link"
    ''' <summary>
    ''' With -1, WriteStartCycle logs that the flag is not used and reports success without writing
    ''' anything.
    ''' </summary>
    Private start_cycle_record_link As Integer = -1
    Private start_cycle_record_link_module_setting As String = "start_cycle_record_link"

    'Test settings
    Private ping_test_active As Boolean = False
    ''' <summary>
    ''' When ping_test_active is read as True, ReloadSettings starts ping_thread on PingTest. That
    ''' thread keeps the response item at the inverse of the request item.
    ''' </summary>
    Private ping_test_active_module_setting As String = "ping_test_active"
    Private ping_test_request_record_link As Integer = -1
    Private ping_test_request_record_link_module_setting As String = "ping_test_request_record_link"
    Private ping_test_response_record_link As Integer = -1
    Private ping_test_response_record_link_module_setting As String = "ping_test_response_record_link"
    Private ping_thread As Thread

    'Scale mapping settings
    Private positiveScales As New List(Of ScaleMap)
    Private positive_scale_part_number_module_setting As String = "positive_scale_part_number"
    Private positive_scale_picked_target_module_setting As String = "positive_scale_picked_target"
    Private positive_scale_max_tolerance_module_setting As String = "positive_scale_max_tolerance"
    Private positive_scale_min_tolerance_module_setting As String = "positive_scale_min_tolerance"
    Private positive_scale_technical_reference_module_setting As String = "positive_scale_technical_reference"
    Private number_of_positive_scales_module_settings As String = "number_of_positive_scales"
    ''' <summary>
    ''' When this link is configured and present, WriteOrderToPlc writes True to it together with
    ''' the order-level min and max weights, and records that write for validation.
    ''' </summary>
    Private reporting_station_record_link As Integer = -1
    Private reporting_station_record_link_module_setting As String = "reporting_station_record_link"

    ''' <summary>
    ''' Record-link holders for the second PLC and the front PLC. Their fields are filled in
    ''' ReloadSettings, and ShouldWriteToPLC2 and ShouldWriteToFront decide from them whether those
    ''' steps run.
    ''' </summary>
    Private newPlc As New PLC2
    Private front As New FrontPLC

    ''' <summary>
    ''' Only stores the machine id, the shared dictionary and the connection string, and sets the
    ''' module and log names. No settings are read here, so every record link stays -1 until
    ''' ReloadSettings has run.
    ''' </summary>
    Public Sub New(machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String)
        MyBase.New(1000)

        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.connection_string = connection_string

        moduleName = "CYDERIAOrderModule"
        ' The log name is the module name followed by an underscore and the machine id, so each
        ' machine's instance writes to its own log.
        loggFile = moduleName & "_" & machine_id

        ' In this module, writes are checked by ValidatePlcData against the values recorded in
        ' lstWritten_values.
        VerifyOpcWrite = False
    End Sub

    ''' <summary>
    ''' Does nothing except reject a null parameter with False. Order handling runs from DoWork, and
    ''' the ping reply is made by polling in PingTest, not here.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If (processValue Is Nothing) Then
                Return False
            End If

            Return True

        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAOrderModule - ProcessValueChanged, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Runs on its own thread for as long as it lives. Every 10 ms it reads the request item and,
    ''' whenever the value differs from the last one seen, writes the inverse to the response item.
    ''' For example, if the first reading is True, the response gets False; when the request later
    ''' turns False, the response gets True.
    ''' </summary>
    Private Sub PingTest()
        Try
            Dim pingStart As Boolean = True
            Dim pingValue As Boolean = False
            While (True)
                ' Both links are checked on every pass, so a missing or unconfigured link leaves
                ' the thread idling rather than ending it.
                If dictProcess_parameters.ContainsKey(ping_test_response_record_link) AndAlso dictProcess_parameters.ContainsKey(ping_test_request_record_link) Then
                    If dictProcess_parameters(ping_test_request_record_link).vtqItem IsNot Nothing AndAlso dictProcess_parameters(ping_test_request_record_link).vtqItem.Value IsNot Nothing Then

                        Dim newPingValue As Boolean = dictProcess_parameters(ping_test_request_record_link).vtqItem.Value

                        ' On the first usable reading, pingValue is set to the opposite of that
                        ' reading. This makes the first observation count as a change, so it is
                        ' answered at once.
                        If pingStart Then
                            pingValue = Not newPingValue
                            pingStart = False
                        End If

                        If pingValue <> newPingValue Then
                            OnLoggValue("ProcessValueChanged, " & dictProcess_parameters(ping_test_request_record_link).Opc_item & " changed to: " & newPingValue.ToString)
                            ' The response is always the inverse of the request just read.
                            ' pingValue is then updated so the same request value is not answered
                            ' twice.
                            WriteOpcValue(dictProcess_parameters(ping_test_response_record_link), Not newPingValue)
                            OnLoggValue("ProcessValueChanged, " & dictProcess_parameters(ping_test_request_record_link).Opc_item & " written to: " & (Not newPingValue).ToString)
                            pingValue = newPingValue
                        End If
                    End If
                End If

                ' The loop has no exit of its own. Only an exception ends it, and the catch below
                ' logs it and lets the thread finish.
                Thread.Sleep(10)
            End While
        Catch ex As Exception
            OnLoggValue("Exception in PingTest, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' One worker cycle. It needs both weight links configured and present in the dictionary,
    ''' because WriteOrderToPlc indexes them directly. It then tries to start a waiting order before
    ''' checking whether any order is still running.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            If product_min_weight_record_link = -1 Or product_max_weight_record_link = -1 Then
                Return
            End If

            If dictProcess_parameters Is Nothing Then
                Return
            End If

            ' Both record links must be keys in the dictionary. A configured link that no
            ' subscription supplies stops the cycle here, just as -1 does.
            If Not dictProcess_parameters.ContainsKey(product_min_weight_record_link) Or Not dictProcess_parameters.ContainsKey(product_max_weight_record_link) Then
                Return
            End If

            ' The waiting order is handled first, so the running check below sees the database
            ' after any start attempt made in the same cycle.
            HandleWaitingWorkOrder()
            HandleRunningWorkOrder()

        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAOrderModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the machine has no unended order at all. It then writes False to both station
    ''' running flags, each only if its link is in the dictionary. When an order exists, nothing is
    ''' written here.
    ''' </summary>
    Private Sub HandleRunningWorkOrder()
        Dim runningWorkOrder As WorkOrder = GetRunningWorkOrder()

        If runningWorkOrder Is Nothing Then
            'No running workorder. Set running flags
            If dictProcess_parameters.ContainsKey(newPlc.fensavo_order_running_station1_record_link) Then
                If Not WriteOpcValue(dictProcess_parameters(newPlc.fensavo_order_running_station1_record_link), False) Then
                    OnLoggValue("Unable to write fensavo_order_running_station1 to 0")
                End If
            End If

            If dictProcess_parameters.ContainsKey(newPlc.fensavo_order_running_station2_record_link) Then
                If Not WriteOpcValue(dictProcess_parameters(newPlc.fensavo_order_running_station2_record_link), False) Then
                    OnLoggValue("Unable to write fensavo_order_running_station2 to 0")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Start sequence for the oldest waiting order: optional data clear, material load, scale
    ''' mapping, readiness check, PLC write, read-back validation, start cycle, then the optional
    ''' second-PLC and front-PLC writes. A failure at any step after the material load stops the
    ''' machine's orders and clears wait_for_machine.
    ''' </summary>
    Private Sub HandleWaitingWorkOrder()

        Dim waitingWorkOrder As WorkOrder = GetWaitingWorkOrder()

        If waitingWorkOrder IsNot Nothing Then
            ' Values recorded by a previous order are dropped, so ValidatePlcData only checks the
            ' writes made for this order.
            lstWritten_values.Clear()

            OnLoggValue("Order is running with wait_for_machine = 1. Now check for materials on this order.")

            'Get machine settings for positiontInLine
            Dim currentMachine As Machine = GetMachine()
            If currentMachine Is Nothing Then
                OnLoggValue("Unable to load machine settings for machine " & machine_id)
                Return
            End If

            ' The clear step runs before any order data is written. An exception from ClearData,
            ' such as a failed dictionary lookup, is only logged, and the order continues.
            If ShouldClearData() Then
                OnLoggValue("Data should be cleared")
                Try
                    ClearData()
                Catch ex As Exception
                    OnLoggValue("Exception when clearing data. Unable to clear data. Message: " & ex.Message)
                End Try
            Else
                OnLoggValue("Data should not be cleared")
            End If


            Thread.Sleep(2000)

            ' Materials must be loaded before GetMaxStationUsed, AssignScales or WriteOrderToPlc
            ' are used. All of them read WorkOrderMaterials, which is empty until this call.
            If LoadWorkOrderMaterials(waitingWorkOrder) Then
                Dim scaleMap As Scales = GetScaleMap()
                If scaleMap Is Nothing Then
                    StopOrder(waitingWorkOrder, "Unable to load mapped scales machine " & machine_id & ". Stopping order and remove waiting flag.")
                    UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                    Return
                End If

                Try
                    ' AssignScales throws when a material's picking station matches no scale or
                    ' matches more than one. The catch turns that into a stopped order and logs
                    ' the scale map for diagnosis.
                    waitingWorkOrder.AssignScales(scaleMap.scales)
                Catch ex As Exception
                    Dim sb As New StringBuilder
                    sb.AppendLine("Exception while assigning scales. Message: " & ex.Message)
                    sb.AppendLine("Scales: " & scaleMap.ToString)
                    sb.AppendLine("Stopping order and remove waiting flag.")
                    StopOrder(waitingWorkOrder, sb.ToString)
                    UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                    Return
                End Try


                ' The steps nest so that each runs only after the one before it succeeded: the
                ' station and front status checks, the PLC write, the read-back, and the start
                ' cycle. The second PLC and front are handled only after the main PLC has been
                ' told to start.
                If MachineIsReadyForWrite(waitingWorkOrder) Then
                    If WriteOrderToPlc(waitingWorkOrder, currentMachine) Then
                        If ValidatePlcData() Then
                            If WriteStartCycle() Then
                                OnLoggValue("Order written to PLC. Update order flag.")

                                ' The second PLC is skipped when either station status link is
                                ' missing. That counts as a completed start, so the flag is
                                ' cleared and nothing is stopped.
                                If ShouldWriteToPLC2() Then
                                    OnLoggValue("Should write to PLC2")
                                    If WriteToPLC2(waitingWorkOrder) Then
                                        OnLoggValue("Written to PLC2")

                                        ' The front PLC is reached only after a successful
                                        ' second-PLC write. If the second PLC is not configured,
                                        ' the front is never written in this cycle.
                                        If ShouldWriteToFront() Then
                                            OnLoggValue("Should write to Front")
                                            If WriteToFront(waitingWorkOrder) Then
                                                OnLoggValue("Order written to front.")
                                                UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                                            Else
                                                OnLoggValue("Unable to write all data to front.")
                                                StopOrder(waitingWorkOrder, "Unable to write all data to front.")
                                                UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                                                Return
                                            End If
                                        Else
                                            OnLoggValue("Front PLC is not initialized. Start sequence is completed.")

                                            UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                                        End If
                                    Else
                                        OnLoggValue("Unable to write order to PLC2. Update order flag and stop order.")
                                        StopOrder(waitingWorkOrder, "Unable to write order to PLC2. Update order flag and stop order.")
                                        UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                                        Return
                                    End If

                                Else
                                    OnLoggValue("No second PLC initialized. Start sequence is completed.")
                                    UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                                    Return
                                End If
                            Else
                                StopOrder(waitingWorkOrder, "Unable to write start cycle. Update order flag and stop order.")
                                UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                                Return
                            End If
                        Else
                            ' Validated values are removed from lstWritten_values as they pass, so
                            ' the count in this message is the number that still did not match
                            ' when the ten-second window ran out.
                            StopOrder(waitingWorkOrder, "Unable to validate " & lstWritten_values.Count & " written values. Stopping order and remove waiting flag.")
                            UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                            Return
                        End If
                    Else
                        StopOrder(waitingWorkOrder, "Order not written to PLC. Update order flag and stop order.")
                        UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                        Return
                    End If

                Else
                    OnLoggValue("Machine is not ready to start order for some reason.")
                    UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                    Return
                End If

            Else
                StopOrder(waitingWorkOrder, "Unable to load materials for order or no materials found. Stopping order and setting flag.")
                UpdateWaitForMachineOnRecordNo(waitingWorkOrder)
                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the order fields to the front PLC. A failed or unconfigured field is only logged. The
    ''' result depends only on the final status write, which sets ORDER_WRITTEN (1) to complete the
    ''' handshake checked in MachineIsReadyForWrite.
    ''' </summary>
    Private Function WriteToFront(ByRef workOrder As WorkOrder) As Boolean
        If Not TryWriteToPlc(front.amount_record_link, workOrder.OrderQuantity) Then
            OnLoggValue("Unable to write OrderQuantity.")
        End If


        If Not TryWriteToPlc(front.upc_record_link, workOrder.UPCCode) Then
            OnLoggValue("Unable to write UPC-Code.")
        End If

        If Not TryWriteToPlc(front.ean_record_link, workOrder.EANCode) Then
            OnLoggValue("Unable to write EAN-Code.")
        End If

        If Not TryWriteToPlc(front.part_no_record_link, workOrder.Product) Then
            OnLoggValue("Unable to write Product.")
        End If

        If Not TryWriteToPlc(front.order_record_link, workOrder.WorkOrderNumber) Then
            OnLoggValue("Unable to write WorkOrderNumber.")
        End If

        If Not TryWriteToPlc(front.location_record_link, workOrder.Location) Then
            OnLoggValue("Unable to write Location.")
        End If

        Return TryWriteToPlc(front.status_record_link, FrontPLC.ORDER_WRITTEN)

    End Function

    ''' <summary>
    ''' Checks that the stations and the front can take a new order. Each refusal calls StopOrder
    ''' itself, before the caller clears wait_for_machine. An exception returns False without
    ''' stopping the order.
    ''' </summary>
    Private Function MachineIsReadyForWrite(ByRef workOrder As WorkOrder) As Boolean
        Try
            'Check PLC2
            If ShouldWriteToPLC2() Then
                ' Station 2 is checked only when GetMaxStationUsed returns exactly 2. Station 1 is
                ' checked whenever the second PLC is configured, whichever stations the order
                ' uses.
                If workOrder.GetMaxStationUsed() = 2 Then
                    OnLoggValue("Order uses station 2")
                    If dictProcess_parameters.ContainsKey(newPlc.order_status_station2_record_link) Then
                        ' The status is read as a Boolean. A False reading is treated as a station
                        ' that already has an order, so only True lets the start continue.
                        If Not ReadOpcValue(dictProcess_parameters(newPlc.order_status_station2_record_link)) Then
                            OnLoggValue("Station 2 is already running an order. Unable to write order.")
                            StopOrder(workOrder, "Station 2 is already running an order. Unable to write order.")
                            Return False
                        End If
                    Else
                        OnLoggValue(newPlc.order_status_station2_record_link_module_settings & " is missing. Unable to determine if station 2 is already in use.")
                        StopOrder(workOrder, newPlc.order_status_station2_record_link_module_settings & " is missing. Unable to determine if station 2 is already in use.")
                        Return False
                    End If
                End If

                OnLoggValue("Order uses station 1")
                If dictProcess_parameters.ContainsKey(newPlc.order_status_station1_record_link) Then
                    If Not ReadOpcValue(dictProcess_parameters(newPlc.order_status_station1_record_link)) Then
                        OnLoggValue("Station 1 is already running an order. Unable to write order.")
                        StopOrder(workOrder, "Station 1 is already running an order. Unable to write order.")
                        Return False
                    End If

                Else
                    OnLoggValue(newPlc.order_status_station1_record_link_module_settings & " is missing. Unable to determine if station 1 is already in use.")
                    StopOrder(workOrder, newPlc.order_status_station1_record_link_module_settings & " is missing. Unable to determine if station 1 is already in use.")
                    Return False
                End If
            End If

            ' The front must read READY_TO_RECEIVE_ORDER (0) before anything is written.
            ' ShouldWriteToFront has already made sure the status key exists, so the direct index
            ' cannot fail for a missing key.
            If ShouldWriteToFront() AndAlso ReadOpcValue(dictProcess_parameters(front.status_record_link)) <> FrontPLC.READY_TO_RECEIVE_ORDER Then
                OnLoggValue("Front is not ready to recieve order. Abort start.")
                StopOrder(workOrder, "Front is not ready to recieve order. Abort start.")
                Return False
            End If

            Return True
        Catch ex As Exception
            OnLoggValue("Exception in MachineIsReadyForWrite, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' The second PLC counts as present only when both station status links resolve in the
    ''' dictionary. The same test gates MachineIsReadyForWrite and the PLC2 write.
    ''' </summary>
    Private Function ShouldWriteToPLC2() As Boolean
        Return dictProcess_parameters.ContainsKey(newPlc.order_status_station1_record_link) AndAlso dictProcess_parameters.ContainsKey(newPlc.order_status_station2_record_link)
    End Function

    ''' <summary>
    ''' The front PLC counts as present whenever its status link is in the dictionary. The other
    ''' front links may still be missing, and their writes are then only logged as failures.
    ''' </summary>
    Private Function ShouldWriteToFront() As Boolean
        Return dictProcess_parameters.ContainsKey(front.status_record_link)
    End Function

    ''' <summary>
    ''' Writes the order fields and up to four materials to the second PLC. Failed writes are only
    ''' logged, so the result is False only when an exception escapes. These writes are not added to
    ''' lstWritten_values and are not read back.
    ''' </summary>
    Private Function WriteToPLC2(ByRef workOrder As WorkOrder) As Boolean
        Try
            If Not TryWriteToPlc(newPlc.ean_code_record_link, workOrder.EANCode) Then
                OnLoggValue("Unable to write EAN-Code.")
            End If

            If Not TryWriteToPlc(newPlc.upc_code_record_link, workOrder.UPCCode) Then
                OnLoggValue("Unable to write UPC-Code.")
            End If

            If Not TryWriteToPlc(newPlc.product_record_link, workOrder.Product) Then
                OnLoggValue("Unable to write Product.")
            End If

            If Not TryWriteToPlc(newPlc.order_quantity_record_link, workOrder.OrderQuantity) Then
                OnLoggValue("Unable to write OrderQuantity.")
            End If

            If Not TryWriteToPlc(newPlc.group_technology_class_record_link, workOrder.GroupTechnologyClass) Then
                OnLoggValue("Unable to write GroupTechnologyClass.")
            End If

            ' A material goes to the second PLC when the sixth character of its technical
            ' reference is 1. For example, "110001" qualifies and "110000" does not.
            Dim materialsInPlc2 As IEnumerable(Of WorkOrderMaterial) = workOrder.WorkOrderMaterials.Where(Function(t) t.UsedInSecondPlc)

            ' Qualifying materials fill article slots 1 to 4 in list order. With six qualifying
            ' materials, the fifth and sixth are not written anywhere.
            If materialsInPlc2 IsNot Nothing AndAlso materialsInPlc2.Count > 0 Then
                If materialsInPlc2.Count >= 1 Then
                    OnLoggValue("Write material " & materialsInPlc2(0).ToString & " to position 1.")
                    If Not TryWriteToPlc(newPlc.article_number_1_record_link, materialsInPlc2(0).MaterialNumber) Then
                        OnLoggValue("Unable to write material to position 1")
                    End If
                End If

                If materialsInPlc2.Count >= 2 Then
                    OnLoggValue("Write material " & materialsInPlc2(1).ToString & " to position 2.")
                    If Not TryWriteToPlc(newPlc.article_number_2_record_link, materialsInPlc2(1).MaterialNumber) Then
                        OnLoggValue("Unable to write material to position 2")
                    End If
                End If

                If materialsInPlc2.Count >= 3 Then
                    OnLoggValue("Write material " & materialsInPlc2(2).ToString & " to position 3.")
                    If Not TryWriteToPlc(newPlc.article_number_3_record_link, materialsInPlc2(2).MaterialNumber) Then
                        OnLoggValue("Unable to write material to position 3")
                    End If
                End If

                If materialsInPlc2.Count >= 4 Then
                    OnLoggValue("Write material " & materialsInPlc2(3).ToString & " to position 4.")
                    If Not TryWriteToPlc(newPlc.article_number_4_record_link, materialsInPlc2(3).MaterialNumber) Then
                        OnLoggValue("Unable to write material to position 4")
                    End If
                End If
            Else
                OnLoggValue("No materials found to be used in the second PLC.")
            End If

            Return True
        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAOrderModule - WriteToPLC2, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Writes only when the record link is a dictionary key. An unconfigured link (-1) or an
    ''' unknown link returns False just like a failed write, and an exception is logged and returns
    ''' False.
    ''' </summary>
    Private Function TryWriteToPlc(record_no As Integer, value As Object) As Boolean
        Try
            If dictProcess_parameters.ContainsKey(record_no) Then
                Return WriteOpcValue(dictProcess_parameters(record_no), value)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAOrderModule - TryWriteToPlc, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Raises a failure notification for this machine, with sound, through the web service event
    ''' call. The record number is -1 because it is not tied to an order. Exceptions are logged and
    ''' do not reach StopOrder.
    ''' </summary>
    Private Sub CreateNotificationEvent(message As String)
        Try

            Dim serverNotification As New ServerNotification
            serverNotification.machine_id = machine_id
            serverNotification.header = "CYDERIA"
            serverNotification.message = message
            serverNotification.playSound = True
            serverNotification.relevantTime = 600000
            serverNotification.SetState(ServerNotification.NotificationState.Fail)

            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, serverNotification.ToString(), "N", -1, machine_id, serverNotification.GetEventType())
        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAOrderModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Re-reads every recorded write until all of them match or ten seconds have passed since the
    ''' start. For example, with three values where two match on the first pass, those two are
    ''' removed, the pass reports incomplete, and after 500 ms only the third is read again. If it
    ''' then matches, the result is True.
    ''' </summary>
    Private Function ValidatePlcData() As Boolean
        Dim clearValidation As Boolean = True
        Dim unclearValidation As Boolean = False

        Dim startValidation As DateTime = Now

        OnLoggValue("ValidatePlcData - " & lstWritten_values.Count & " values written. Validation started at " & startValidation.ToString("yyyy-MM-dd HH:mm:ss"))

        Dim completed As Boolean = False
        ' The time limit is checked only between passes. A pass that starts just before ten
        ' seconds runs to the end, plus its 500 ms sleep, before the loop stops.
        While Not (completed Or startValidation.AddSeconds(10) < Now)
            completed = True
            ' Iterating backwards keeps RemoveAt from shifting items that have not yet been
            ' visited. A pass with an empty list leaves completed True, so nothing written means
            ' instant success.
            For i As Integer = lstWritten_values.Count - 1 To 0 Step -1
                If ValidateWrittenValue(lstWritten_values(i)) Then
                    OnLoggValue("Validation succeded. Remove from list.")
                    ' clearValidation is True and unclearValidation is False. A single mismatch in
                    ' a pass therefore makes that pass incomplete, while matches leave it as it
                    ' was.
                    completed = completed And clearValidation
                    lstWritten_values.RemoveAt(i)
                Else
                    OnLoggValue("Validation failed.")
                    completed = completed And unclearValidation
                End If
            Next

            Thread.Sleep(500)
        End While

        Return completed
    End Function

    ''' <summary>
    ''' True only when the link is still in the dictionary and the value read back compares equal to
    ''' the recorded value. A null entry, a missing link, or an exception while reading or comparing
    ''' all give False, so that value is retried on the next pass.
    ''' </summary>
    Private Function ValidateWrittenValue(ByRef writtenValue As WrittenValue) As Boolean
        Try
            If writtenValue Is Nothing Then
                Return False
            End If

            If Not dictProcess_parameters.ContainsKey(writtenValue.Record_no) Then
                OnLoggValue("Link to writtenvalue " & writtenValue.Record_no & " is missing.")
                Return False
            End If

            OnLoggValue("Validate " & dictProcess_parameters(writtenValue.Record_no).Opc_item & " has value " & writtenValue.Value)

            Dim readValue As Object = ReadOpcValue(dictProcess_parameters(writtenValue.Record_no))
            OnLoggValue("Read value: " & readValue)

            ' Both sides are Objects, so the comparison is late-bound and the runtime converts
            ' between their types before comparing.
            Return readValue = writtenValue.Value
        Catch ex As Exception
            OnLoggValue("Exception in ValidateWrittenValue as message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Always returns a Machine. PositionInLine comes from line_position, defaults to 1 for a DB
    ''' null or an exception, and stays 0 when ds_is_valid rejects the result.
    ''' </summary>
    Private Function GetMachine() As Machine


        Dim machine As New Machine
        machine.Id = machine_id

        Try
            Dim ds As DataSet = objws.fensavo_get_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)
            If ds_is_valid(ds) Then
                ' A null line_position is treated as position 1. This position is compared with
                ' material stations and GetMaxStationUsed to decide which values this machine
                ' writes.
                machine.PositionInLine = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("line_position")), 1, ds.Tables(0).Rows(0).Item("line_position"))
            End If

        Catch ex As Exception
            OnLoggValue("Exception in CYDERIAOrderModule - GetMachine, message: " & ex.Message)
            machine.PositionInLine = 1
        End Try

        Return machine
    End Function

    ''' <summary>
    ''' Writes True to the start-cycle item. Success is reported when the link is unconfigured or
    ''' the write succeeds. A configured link that no subscription supplies returns False, and the
    ''' caller then stops the order.
    ''' </summary>
    Private Function WriteStartCycle() As Boolean
        Try
            If start_cycle_record_link = -1 Then
                OnLoggValue("Start_cycle not used.")
                Return True
            End If

            If dictProcess_parameters.ContainsKey(start_cycle_record_link) Then

                OnLoggValue("Write start_cycle to " & dictProcess_parameters(start_cycle_record_link).Opc_item)

                If WriteOpcValue(dictProcess_parameters(start_cycle_record_link), True) Then
                    OnLoggValue("Start_cycle written")
                    Return True
                Else
                    OnLoggValue("Unable to write start_cycle.")
                End If
            Else
                OnLoggValue("start_cycle " & start_cycle_record_link & " does not exist amongst subscriptions.")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in WriteStartCycle, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Sets the clear flag and then polls it every 200 ms, waiting for the PLC to drop it. It reads
    ''' at most 21 times, about 4.2 s of sleeping, and returns in the same way whether the flag fell
    ''' or the attempts ran out. Callers use ShouldClearData first, because the dictionary is
    ''' indexed directly.
    ''' </summary>
    Private Sub ClearData()
        OnLoggValue("Clear data. Set " & dictProcess_parameters(clear_data_record_link).Opc_item & " to True.")
        WriteOpcValue(dictProcess_parameters(clear_data_record_link), True)

        Dim clearDataValue As Boolean
        Dim loopCount As Integer = 0
        Do
            Thread.Sleep(200)

            clearDataValue = ReadOpcValue(dictProcess_parameters(clear_data_record_link))
            OnLoggValue("Clear data. Waiting for " & dictProcess_parameters(clear_data_record_link).Opc_item & " to be false. Value: " & clearDataValue & ", loop count: " & loopCount)

            loopCount = loopCount + 1
        Loop While clearDataValue AndAlso loopCount <= 20

        OnLoggValue("Data is cleared.")
    End Sub
    ''' <summary>
    ''' True only when the link is configured and exists in the dictionary. That guards the direct
    ''' indexing inside ClearData.
    ''' </summary>
    Private Function ShouldClearData() As Boolean
        Return clear_data_record_link <> -1 AndAlso dictProcess_parameters.ContainsKey(clear_data_record_link)
    End Function

    ''' <summary>
    ''' Logs the message and raises a failure notification. It then asks the service to stop every
    ''' order on this machine, not only this one. Only when that call returns code 0 is a
    ''' WaitForMachineChanged event raised for the order's record number.
    ''' </summary>
    Private Sub StopOrder(waitingWorkOrder As WorkOrder, errorMessage As String)
        OnLoggValue(errorMessage)

        CreateNotificationEvent(errorMessage)

        Dim stopWorkOrder As New FensavoJsonSendData(FensavoJsonFunctions.Functions.stop_work_order)
        stopWorkOrder.AddValue("machine_id", machine_id)
        ' "all" set to True is sent with the machine id, so the stop request covers all of the
        ' machine's orders.
        stopWorkOrder.AddValue("all", True)
        Dim stopWorkOrderReply As FensavoReturnData = stopWorkOrder.Execute

        If stopWorkOrderReply.call_code = 0 Then
            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "{""machine_id"":""" & machine_id & """}", "N", waitingWorkOrder.RecordNo, machine_id, "WaitForMachineChanged")
        Else
            OnLoggValue("Unable to stop all orders on machine. Message: " & stopWorkOrderReply.call_message)
        End If
    End Sub

    ''' <summary>
    ''' Reads this machine's scale widget settings and parses the stored JSON into Scales. A missing
    ''' row, an empty or null value, or JSON that fails to parse all return Nothing, and
    ''' HandleWaitingWorkOrder then stops the order.
    ''' </summary>
    Private Function GetScaleMap() As Scales

        Dim sb As New StringBuilder
        ' Single quotes in the machine id are doubled so that the id stays inside its SQL string
        ' literal.
        sb.AppendLine("select string_value from object_user_settings where system_function = 'web_scale_widget_settings' and function_variable='" & Replace(machine_id, "'", "''") & "'")
        Dim ds As DataSet = ExecuteSqlQuery(sb.ToString(), connection_string, "", "NewDataTable", 15)

        If ds_is_valid(ds) Then
            Dim mappedScales As String = IIf(IsDBNull(ds.Tables(0).Rows(0)("string_value")), "", ds.Tables(0).Rows(0)("string_value"))

            If Not String.IsNullOrEmpty(mappedScales) Then
                Try
                    ' The JSON must have a top-level "scales" array whose entries map onto
                    ' ScaleMap fields by name. Each scale's integer fields are then used as record
                    ' links.
                    Return JsonConvert.DeserializeObject(Of Scales)(mappedScales)
                Catch ex As Exception
                    OnLoggValue("Unable to parse " & mappedScales & " to list of ScaleMap")
                    Return Nothing
                End Try
            Else
                OnLoggValue("Scale map found with query: " & sb.ToString & " is empty.")
                Return Nothing
            End If
        Else
            OnLoggValue("No scale map found with query: " & sb.ToString & "")
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Records a write so that ValidatePlcData can read it back. Every call in WriteOrderToPlc
    ''' comes just before the matching WriteOpcValue, so the list holds exactly what was written for
    ''' the current order.
    ''' </summary>
    Private Sub AddToWriteList(record_no As Integer, value As Object)
        lstWritten_values.Add(New WrittenValue(record_no, value))
    End Sub
    ''' <summary>
    ''' Shared between WriteOrderToPlc (which fills it), ValidatePlcData (which empties it as values
    ''' match) and HandleWaitingWorkOrder (which clears it per order and reports what is left).
    ''' </summary>
    Private lstWritten_values As New List(Of WrittenValue)
    ''' <summary>
    ''' Writes the order-level weights when this machine is the last station the order uses. It then
    ''' writes scale values for each material planned for this station. Each value is also recorded
    ''' for validation. Any exception, such as a scale link missing from the dictionary, makes the
    ''' result False.
    ''' </summary>
    Private Function WriteOrderToPlc(waitingWorkOrder As WorkOrder, machine As Machine) As Boolean
        OnLoggValue("Starting order: " & waitingWorkOrder.ToString())

        Try
            ' The order's min and max weights belong to the last station. For example, an order
            ' whose max station is 2 writes them only on the machine at line position 2, and logs
            ' the mismatch everywhere else.
            If waitingWorkOrder.GetMaxStationUsed() = machine.PositionInLine Then
                OnLoggValue("Writing MinWeight to " & dictProcess_parameters(product_min_weight_record_link).Opc_item)
                ' The order weights are Doubles, and CInt rounds half to even. A MinWeight of
                ' 102.5 is written as 102, and 103.5 as 104.
                AddToWriteList(product_min_weight_record_link, CInt(waitingWorkOrder.MinWeight))
                WriteOpcValue(dictProcess_parameters(product_min_weight_record_link), CInt(waitingWorkOrder.MinWeight))

                OnLoggValue("Writing MaxWeight to " & dictProcess_parameters(product_max_weight_record_link).Opc_item)
                AddToWriteList(product_max_weight_record_link, CInt(waitingWorkOrder.MaxWeight))
                WriteOpcValue(dictProcess_parameters(product_max_weight_record_link), CInt(waitingWorkOrder.MaxWeight))


                If reporting_station_record_link <> -1 AndAlso dictProcess_parameters.ContainsKey(reporting_station_record_link) Then
                    OnLoggValue("Writing reporting station to " & dictProcess_parameters(reporting_station_record_link).Opc_item)
                    AddToWriteList(reporting_station_record_link, True)
                    WriteOpcValue(dictProcess_parameters(reporting_station_record_link), True)
                End If
            Else
                OnLoggValue("Max station used for work order with card_no " & waitingWorkOrder.CardNo & " is " & waitingWorkOrder.GetMaxStationUsed() & " and machine is station " & machine.PositionInLine)
            End If

            Dim currentPositiveScaleIndex As Integer = 0
            For Each item As WorkOrderMaterial In waitingWorkOrder.WorkOrderMaterials
                ' Materials with a picking-station scale from AssignScales are written to that
                ' scale's links. These dictionary lookups have no ContainsKey guard, so an unknown
                ' link ends the whole write with False.
                If item.ScaleMap IsNot Nothing Then
                    ' Station is the first digit of the technical reference. A material with
                    ' reference "21..." is written only on the machine at line position 2.
                    If item.Station = machine.PositionInLine Then
                        OnLoggValue("Writing Materialnumber to " & dictProcess_parameters(item.ScaleMap.part_no).Opc_item)
                        AddToWriteList(item.ScaleMap.part_no, item.MaterialNumber)
                        WriteOpcValue(dictProcess_parameters(item.ScaleMap.part_no), item.MaterialNumber)

                        OnLoggValue("Writing Quantity to " & dictProcess_parameters(item.ScaleMap.picked_target).Opc_item)
                        AddToWriteList(item.ScaleMap.picked_target, item.Quantity)
                        WriteOpcValue(dictProcess_parameters(item.ScaleMap.picked_target), item.Quantity)

                        OnLoggValue("Writing TechincalReference to " & dictProcess_parameters(item.ScaleMap.technical_reference).Opc_item)
                        AddToWriteList(item.ScaleMap.technical_reference, item.TechnicalReference)
                        WriteOpcValue(dictProcess_parameters(item.ScaleMap.technical_reference), item.TechnicalReference)

                        OnLoggValue("Writing MinTolerance to " & dictProcess_parameters(item.ScaleMap.min_tolerance).Opc_item)
                        AddToWriteList(item.ScaleMap.min_tolerance, item.MinWeight)
                        WriteOpcValue(dictProcess_parameters(item.ScaleMap.min_tolerance), item.MinWeight)

                        OnLoggValue("Writing MaxTolerance to " & dictProcess_parameters(item.ScaleMap.max_tolerance).Opc_item)
                        AddToWriteList(item.ScaleMap.max_tolerance, item.MaxWeight)
                        WriteOpcValue(dictProcess_parameters(item.ScaleMap.max_tolerance), item.MaxWeight)
                    Else
                        OnLoggValue("Material " & item.MaterialNumber & " is planned for station " & item.Station & " and this machine is station " & machine.PositionInLine)
                    End If
                ElseIf item.IsPositiveScale Then
                    If item.Station = machine.PositionInLine Then
                        If positiveScales.Count > currentPositiveScaleIndex Then
                            OnLoggValue("Assigning positive scale: " & currentPositiveScaleIndex)

                            ' Unlike the picking-station path, each positive-scale link is checked
                            ' first. A missing link is logged and skipped, and the other fields
                            ' are still written.
                            If dictProcess_parameters.ContainsKey(positiveScales(currentPositiveScaleIndex).part_no) Then
                                OnLoggValue("Writing Part_no to " & dictProcess_parameters(positiveScales(currentPositiveScaleIndex).part_no).Opc_item)
                                AddToWriteList(positiveScales(currentPositiveScaleIndex).part_no, item.MaterialNumber)
                                WriteOpcValue(dictProcess_parameters(positiveScales(currentPositiveScaleIndex).part_no), item.MaterialNumber)
                            Else
                                OnLoggValue("Unable to assigned part_no to " & positiveScales(currentPositiveScaleIndex).part_no)
                            End If

                            If dictProcess_parameters.ContainsKey(positiveScales(currentPositiveScaleIndex).picked_target) Then
                                OnLoggValue("Writing picked_target to " & dictProcess_parameters(positiveScales(currentPositiveScaleIndex).picked_target).Opc_item)
                                AddToWriteList(positiveScales(currentPositiveScaleIndex).picked_target, item.Quantity)
                                WriteOpcValue(dictProcess_parameters(positiveScales(currentPositiveScaleIndex).picked_target), item.Quantity)
                            Else
                                OnLoggValue("Unable to assigned picked_target to " & positiveScales(currentPositiveScaleIndex).picked_target)
                            End If

                            If dictProcess_parameters.ContainsKey(positiveScales(currentPositiveScaleIndex).technical_reference) Then
                                OnLoggValue("Writing technical_reference to " & dictProcess_parameters(positiveScales(currentPositiveScaleIndex).technical_reference).Opc_item)
                                AddToWriteList(positiveScales(currentPositiveScaleIndex).technical_reference, item.TechnicalReference)
                                WriteOpcValue(dictProcess_parameters(positiveScales(currentPositiveScaleIndex).technical_reference), item.TechnicalReference)
                            Else
                                OnLoggValue("Unable to assigned technical_reference to " & positiveScales(currentPositiveScaleIndex).technical_reference)
                            End If

                            If dictProcess_parameters.ContainsKey(positiveScales(currentPositiveScaleIndex).max_tolerance) Then
                                OnLoggValue("Writing max_tolerance to " & dictProcess_parameters(positiveScales(currentPositiveScaleIndex).max_tolerance).Opc_item)
                                AddToWriteList(positiveScales(currentPositiveScaleIndex).max_tolerance, item.MaxWeight)
                                WriteOpcValue(dictProcess_parameters(positiveScales(currentPositiveScaleIndex).max_tolerance), item.MaxWeight)
                            Else
                                OnLoggValue("Unable to assigned max_tolerance to " & positiveScales(currentPositiveScaleIndex).max_tolerance)
                            End If

                            If dictProcess_parameters.ContainsKey(positiveScales(currentPositiveScaleIndex).min_tolerance) Then
                                OnLoggValue("Writing min_tolerance to " & dictProcess_parameters(positiveScales(currentPositiveScaleIndex).min_tolerance).Opc_item)
                                AddToWriteList(positiveScales(currentPositiveScaleIndex).min_tolerance, item.MinWeight)
                                WriteOpcValue(dictProcess_parameters(positiveScales(currentPositiveScaleIndex).min_tolerance), item.MinWeight)
                            Else
                                OnLoggValue("Unable to assigned min_tolerance to " & positiveScales(currentPositiveScaleIndex).min_tolerance)
                            End If
                            ' The index moves on only after a scale has been used. With two
                            ' positive scales configured and three matching materials on this
                            ' station, the third material is not written.
                            currentPositiveScaleIndex = currentPositiveScaleIndex + 1
                        Else
                            OnLoggValue("Material " & item.MaterialNumber & " is planned for station " & item.Station & " and this machine is station " & machine.PositionInLine)
                        End If

                    Else
                        OnLoggValue("Unable to map the following material to a positive scale: " & item.ToString() & ", Positive scales used: " & currentPositiveScaleIndex & ", Positive scales configured: " & positiveScales.Count)
                    End If
                End If
            Next

            Return True
        Catch ex As Exception
            ' Logs through logg instead of OnLoggValue, with a date format argument. The False
            ' result then makes the caller stop the order.
            logg("Exception in WriteOrderToPlc, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Adds the order's material rows to waitingWorkOrder. Rows are joined to the order on company,
    ''' p_order and card_no and selected by the order's record number. When ds_is_valid rejects the
    ''' result the method returns False, which the caller treats as no materials.
    ''' </summary>
    Private Function LoadWorkOrderMaterials(waitingWorkOrder As WorkOrder) As Boolean
        Try
            Dim sb As New StringBuilder
            sb.AppendLine("select * from object_work_order_materials owom")
            sb.AppendLine("inner join")
            sb.AppendLine("object_work_order owo on owo.company_id = owom.company_id")
            sb.AppendLine("and owom.p_order = owo.p_order and owom.card_no = owo.card_no")
            sb.AppendLine("where owo.record_no = " & waitingWorkOrder.RecordNo)

            Dim ds As DataSet = ExecuteSqlQuery(sb.ToString(), connection_string, "", "NewDataTable", 15)

            If ds_is_valid(ds) Then
                ' AddMaterials appends rows, so calling this twice for the same WorkOrder would
                ' list each material twice.
                waitingWorkOrder.AddMaterials(ds)
                Return True
            Else
                OnLoggValue("Unable to find materials with query: " & sb.ToString)
            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetWorkOrderMaterials, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Returns the unended order with the lowest record number for this company and machine whose
    ''' wait_for_machine is 1. A null flag counts as 0. Returns Nothing when there is none or the
    ''' query throws.
    ''' </summary>
    Private Function GetWaitingWorkOrder() As WorkOrder

        Try
            ' Company id and machine id have single quotes doubled so that they stay inside their
            ' SQL string literals.
            Dim sqlStr As String = "SELECT TOP 1 * from object_work_order where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = '" & Replace(machine_id, "'", "''") & "' and end_time is null and isnull(wait_for_machine,0)=1 order by record_no asc"

            Dim ds As DataSet = ExecuteSqlQuery(sqlStr, connection_string, "", "NewDataTable", 15)

            If (ds_is_valid(ds)) Then
                Return New WorkOrder(ds.Tables(0).Rows(0))
            End If

        Catch ex As Exception
            OnLoggValue("Exception in GetWaitingWorkOrder, message: " & ex.Message)
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Same as GetWaitingWorkOrder without the wait_for_machine condition, so an order still
    ''' waiting to start also counts as running.
    ''' </summary>
    Private Function GetRunningWorkOrder() As WorkOrder

        Try
            Dim sqlStr As String = "SELECT TOP 1 * from object_work_order where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = '" & Replace(machine_id, "'", "''") & "' and end_time is null order by record_no asc"

            Dim ds As DataSet = ExecuteSqlQuery(sqlStr, connection_string, "", "NewDataTable", 15)

            If (ds_is_valid(ds)) Then
                Return New WorkOrder(ds.Tables(0).Rows(0))
            End If

        Catch ex As Exception
            OnLoggValue("Exception in GetRunningWorkOrder, message: " & ex.Message)
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Clears wait_for_machine so that GetWaitingWorkOrder will not return this order again. It
    ''' then raises a WaitForMachineChanged event and resets the service's work-order buffer. These
    ''' run in one Try, so a failing update skips both.
    ''' </summary>
    Private Sub UpdateWaitForMachineOnRecordNo(waitingWorkOrder As WorkOrder)
        Try

            Dim sqlStr As String = "UPDATE object_work_order set wait_for_machine = 0 where record_no = " & waitingWorkOrder.RecordNo

            ExecuteSqlQuery(sqlStr, connection_string, "", "NewDataTable", 15)

            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "{""machine_id"":""" & machine_id & """}", "N", waitingWorkOrder.RecordNo, machine_id, "WaitForMachineChanged")
            objws.fensavo_reset_work_order_buffer(StrCompany_id, StrCompany_key)
            OnLoggValue("Wait_for_machine set to 0 and event created.")
        Catch ex As Exception
            OnLoggValue("Exception in UpdateWaitForMachineOnRecordNo, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sends an integration-log entry through the JSON service. With record_no -1 it inserts a new
    ''' entry with a start time; with a record number above -1 it updates that entry with an end
    ''' time. It returns the reply's call_message converted to Integer, or -1 when the reply is not
    ''' valid or an exception occurs.
    ''' </summary>
    Private Function UpdateIntegrationLog(status As String, message As String, note As String, Optional record_no As Integer = -1) As Integer
        Try
            Dim package As New FensavoJsonSendData(FensavoJsonFunctions.Functions.integration_log)

            If record_no > -1 Then
                package.AddValue("feature", "update")
                package.AddValue("record_no", record_no)
                package.AddValue("end_time", Now)
            Else
                package.AddValue("feature", "insert")
                package.AddValue("start_time", Now)
            End If

            package.AddValue("message", message)
            package.AddValue("note", note)
            package.AddValue("type", moduleName)
            package.AddValue("status", status)
            package.AddValue("machine_id", machine_id)
            package.AddValue("max_time_minutes", 2)
            Dim reply As FensavoReturnData = package.Execute

            If reply.ValidReturnData() Then
                ' call_message is returned from a function typed Integer, so it goes through VB's
                ' implicit conversion. A non-numeric message would throw and be logged by the
                ' catch, giving -1.
                Return reply.call_message
            End If

        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - UpdateIntergrationLog, message: " & ex.Message)
        End Try

        Return -1
    End Function
    ''' <summary>
    ''' Reloads every setting from ModuleSettings after the base class has reloaded. Each value sits
    ''' in its own Try, so a missing or unconvertible key only resets that one value (usually to -1)
    ''' and logs it, and the rest still load.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings Is Nothing Then
            Return
        End If

        Try

            OnLoggValue("------ Loading settings ---------")

            Try
                ' Setting keys are lowercased before lookup. The value is converted implicitly to
                ' the Integer field, so a non-numeric entry fails in the same way as a missing
                ' one.
                product_max_weight_record_link = ModuleSettings.Item(product_max_weight_record_link_module_setting.ToLower())
                OnLoggValue("product_max_weight_record_link: " & product_max_weight_record_link)
            Catch ex As Exception
                OnLoggValue("product_max_weight_record_link settings, missing: " & product_max_weight_record_link_module_setting.ToLower() & ", unable to start module.")
                product_max_weight_record_link = -1
            End Try

            Try
                product_min_weight_record_link = ModuleSettings.Item(product_min_weight_record_link_module_setting.ToLower())
                OnLoggValue("product_min_weight_record_link: " & product_min_weight_record_link)
            Catch ex As Exception
                OnLoggValue("product_min_weight_record_link settings, missing: " & product_min_weight_record_link_module_setting.ToLower() & ", unable to start module.")
                product_min_weight_record_link = -1
            End Try

            Try
                clear_data_record_link = ModuleSettings.Item(clear_data_record_link_module_setting.ToLower())
                OnLoggValue("clear_data_record_link: " & clear_data_record_link)
            Catch ex As Exception
                OnLoggValue("clear_data_record_link settings, missing: " & clear_data_record_link_module_setting.ToLower() & ", unable to start module.")
                clear_data_record_link = -1
            End Try

            Try
                start_cycle_record_link = ModuleSettings.Item(start_cycle_record_link_module_setting.ToLower())
                OnLoggValue("start_cycle_record_link: " & start_cycle_record_link)
            Catch ex As Exception
                OnLoggValue("start_cycle_record_link settings, missing: " & start_cycle_record_link_module_setting.ToLower() & ", start cycle flag will not be written.")
                start_cycle_record_link = -1
            End Try

            Try
                ping_test_active = ModuleSettings.Item(ping_test_active_module_setting.ToLower())
                OnLoggValue("ping_test_active: " & ping_test_active)
            Catch ex As Exception
                OnLoggValue("ping_test_active settings, missing: " & ping_test_active_module_setting.ToLower() & ", No ping_test will be performed.")
                ping_test_active = False
            End Try

            Try
                ping_test_request_record_link = ModuleSettings.Item(ping_test_request_record_link_module_setting.ToLower())
                OnLoggValue("ping_test_request_record_link: " & ping_test_request_record_link)
            Catch ex As Exception
                OnLoggValue("ping_test_request_record_link settings, missing: " & ping_test_request_record_link_module_setting.ToLower() & ", No ping_test will be performed.")
                ping_test_request_record_link = -1
            End Try


            Try
                ping_test_response_record_link = ModuleSettings.Item(ping_test_response_record_link_module_setting.ToLower())
                OnLoggValue("ping_test_response_record_link: " & ping_test_response_record_link)
            Catch ex As Exception
                OnLoggValue("ping_test_response_record_link settings, missing: " & ping_test_response_record_link_module_setting.ToLower() & ", No ping_test will be performed.")
                ping_test_response_record_link = -1
            End Try

            ' The ping thread is started after both ping links have been read. A run where
            ' ping_test_active is True but a link is missing starts a thread that only idles.
            If ping_test_active Then
                OnLoggValue("Starting ping thread.")
                ping_thread = New Thread(AddressOf PingTest)
                ping_thread.Start()
            End If


            ' Positive scale links are read under numbered keys. For example, a count of 2 reads
            ' positive_scale_part_number_0 and positive_scale_part_number_1, and likewise for the
            ' other four fields.
            Dim number_of_positive_scale_mappings As Integer
            Try
                number_of_positive_scale_mappings = ModuleSettings.Item(number_of_positive_scales_module_settings.ToLower())
                OnLoggValue("number_of_positive_scales: " & number_of_positive_scale_mappings)
            Catch ex As Exception
                OnLoggValue("number_of_positive_scales settings, missing: " & number_of_positive_scales_module_settings.ToLower() & ".")
                number_of_positive_scale_mappings = -1
            End Try

            ' A count below 1, or a count that cannot be read (set to -1), adds no positive
            ' scales.
            If number_of_positive_scale_mappings < 1 Then
                OnLoggValue("No positive scales set.")
            Else
                For i As Integer = 0 To number_of_positive_scale_mappings - 1
                    Dim scaleMap As New ScaleMap

                    Try
                        ' Each field falls back to -1 on its own. A ScaleMap can therefore be
                        ' added with some links unresolved, and WriteOrderToPlc then skips those
                        ' fields through its ContainsKey checks.
                        scaleMap.part_no = ModuleSettings.Item(positive_scale_part_number_module_setting.ToLower() & "_" & i)
                    Catch ex As Exception
                        scaleMap.part_no = -1
                        OnLoggValue("Unable to get scalemap setting for part_no with " & positive_scale_part_number_module_setting.ToLower() & "_" & i & ", message: " & ex.Message)
                    End Try

                    Try
                        scaleMap.picked_target = ModuleSettings.Item(positive_scale_picked_target_module_setting.ToLower() & "_" & i)
                    Catch ex As Exception
                        scaleMap.picked_target = -1
                        OnLoggValue("Unable to get scalemap setting for part_no with " & positive_scale_picked_target_module_setting.ToLower() & "_" & i & ", message: " & ex.Message)
                    End Try

                    Try
                        scaleMap.max_tolerance = ModuleSettings.Item(positive_scale_max_tolerance_module_setting.ToLower() & "_" & i)
                    Catch ex As Exception
                        scaleMap.max_tolerance = -1
                        OnLoggValue("Unable to get scalemap setting for part_no with " & positive_scale_max_tolerance_module_setting.ToLower() & "_" & i & ", message: " & ex.Message)
                    End Try

                    Try
                        scaleMap.min_tolerance = ModuleSettings.Item(positive_scale_min_tolerance_module_setting.ToLower() & "_" & i)
                    Catch ex As Exception
                        scaleMap.min_tolerance = -1
                        OnLoggValue("Unable to get scalemap setting for part_no with " & positive_scale_min_tolerance_module_setting.ToLower() & "_" & i & ", message: " & ex.Message)
                    End Try

                    Try
                        scaleMap.technical_reference = ModuleSettings.Item(positive_scale_technical_reference_module_setting.ToLower() & "_" & i)
                    Catch ex As Exception
                        scaleMap.technical_reference = -1
                        OnLoggValue("Unable to get scalemap setting for part_no with " & number_of_positive_scales_module_settings.ToLower() & "_" & i & ", message: " & ex.Message)
                    End Try

                    ' These checks only log, showing the OPC item name when the link resolves and
                    ' the raw number otherwise. Nothing here rejects a scale.
                    If dictProcess_parameters.ContainsKey(scaleMap.part_no) Then
                        OnLoggValue("scaleMap.part_no: " & dictProcess_parameters(scaleMap.part_no).Opc_item)
                    Else
                        OnLoggValue("scaleMap.part_no: " & scaleMap.part_no)
                    End If

                    If dictProcess_parameters.ContainsKey(scaleMap.quantity_box) Then
                        OnLoggValue("scaleMap.quantity_box: " & dictProcess_parameters(scaleMap.quantity_box).Opc_item)
                    Else
                        OnLoggValue("scaleMap.quantity_box: " & scaleMap.quantity_box)
                    End If

                    If dictProcess_parameters.ContainsKey(scaleMap.max_tolerance) Then
                        OnLoggValue("scaleMap.max_tolerance: " & dictProcess_parameters(scaleMap.max_tolerance).Opc_item)
                    Else
                        OnLoggValue("scaleMap.max_tolerance: " & scaleMap.max_tolerance)
                    End If

                    If dictProcess_parameters.ContainsKey(scaleMap.min_tolerance) Then
                        OnLoggValue("scaleMap.min_tolerance: " & dictProcess_parameters(scaleMap.min_tolerance).Opc_item)
                    Else
                        OnLoggValue("scaleMap.min_tolerance: " & scaleMap.min_tolerance)
                    End If

                    If dictProcess_parameters.ContainsKey(scaleMap.technical_reference) Then
                        OnLoggValue("scaleMap.technical_reference: " & dictProcess_parameters(scaleMap.technical_reference).Opc_item)
                    Else
                        OnLoggValue("scaleMap.technical_reference: " & scaleMap.technical_reference)
                    End If

                    ' positiveScales is appended to and not cleared here.
                    positiveScales.Add(scaleMap)
                Next
            End If

            Try
                reporting_station_record_link = ModuleSettings.Item(reporting_station_record_link_module_setting.ToLower())
                OnLoggValue("reporting_station_record_link: " & reporting_station_record_link)
            Catch ex As Exception
                OnLoggValue("reporting_station_record_link settings, missing: " & reporting_station_record_link_module_setting.ToLower() & ", No reporting station evaluation will be performed.")
                reporting_station_record_link = -1
            End Try

            OnLoggValue("Getting settings for NewPlc")

            ' Second-PLC links. Any that stay -1 are skipped by TryWriteToPlc. The two
            ' order_status links together decide whether the second PLC is used at all.
            Try
                newPlc.article_number_1_record_link = ModuleSettings.Item(newPlc.article_number_1_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.article_number_1_record_link_module_settings & ": " & newPlc.article_number_1_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.article_number_1_record_link_module_settings & ", missing.")
                newPlc.article_number_1_record_link = -1
            End Try

            Try
                newPlc.article_number_2_record_link = ModuleSettings.Item(newPlc.article_number_2_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.article_number_2_record_link_module_settings & ": " & newPlc.article_number_2_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.article_number_2_record_link_module_settings & ", missing.")
                newPlc.article_number_2_record_link = -1
            End Try

            Try
                newPlc.article_number_3_record_link = ModuleSettings.Item(newPlc.article_number_3_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.article_number_3_record_link_module_settings & ": " & newPlc.article_number_3_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.article_number_3_record_link_module_settings & ", missing.")
                newPlc.article_number_3_record_link = -1
            End Try

            Try
                newPlc.article_number_4_record_link = ModuleSettings.Item(newPlc.article_number_4_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.article_number_4_record_link_module_settings & ": " & newPlc.article_number_4_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.article_number_4_record_link_module_settings & ", missing.")
                newPlc.article_number_4_record_link = -1
            End Try

            Try
                newPlc.product_record_link = ModuleSettings.Item(newPlc.product_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.product_record_link_module_settings & ": " & newPlc.product_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.product_record_link_module_settings & ", missing.")
                newPlc.product_record_link = -1
            End Try

            Try
                newPlc.fensavo_order_running_station1_record_link = ModuleSettings.Item(newPlc.fensavo_order_running_station1_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.fensavo_order_running_station1_record_link_module_settings & ": " & newPlc.fensavo_order_running_station1_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.fensavo_order_running_station1_record_link_module_settings & ", missing.")
                newPlc.fensavo_order_running_station1_record_link = -1
            End Try

            Try
                newPlc.fensavo_order_running_station2_record_link = ModuleSettings.Item(newPlc.fensavo_order_running_station2_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.fensavo_order_running_station2_record_link_module_settings & ": " & newPlc.fensavo_order_running_station2_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.fensavo_order_running_station2_record_link_module_settings & ", missing.")
                newPlc.fensavo_order_running_station2_record_link = -1
            End Try

            Try
                newPlc.ean_code_record_link = ModuleSettings.Item(newPlc.ean_code_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.ean_code_record_link_module_settings & ": " & newPlc.ean_code_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.ean_code_record_link_module_settings & ", missing.")
                newPlc.ean_code_record_link = -1
            End Try

            Try
                newPlc.upc_code_record_link = ModuleSettings.Item(newPlc.upc_code_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.upc_code_record_link_module_settings & ": " & newPlc.upc_code_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.upc_code_record_link_module_settings & ", missing.")
                newPlc.upc_code_record_link = -1
            End Try

            Try
                newPlc.group_technology_class_record_link = ModuleSettings.Item(newPlc.group_technology_class_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.group_technology_class_record_link_module_settings & ": " & newPlc.group_technology_class_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.group_technology_class_record_link_module_settings & ", missing.")
                newPlc.group_technology_class_record_link = -1
            End Try

            Try
                newPlc.order_status_station1_record_link = ModuleSettings.Item(newPlc.order_status_station1_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.order_status_station1_record_link_module_settings & ": " & newPlc.order_status_station1_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.order_status_station1_record_link_module_settings & ", missing.")
                newPlc.order_status_station1_record_link = -1
            End Try

            Try
                newPlc.order_status_station2_record_link = ModuleSettings.Item(newPlc.order_status_station2_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.order_status_station2_record_link_module_settings & ": " & newPlc.order_status_station2_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.order_status_station2_record_link_module_settings & ", missing.")
                newPlc.order_status_station2_record_link = -1
            End Try

            Try
                newPlc.order_quantity_record_link = ModuleSettings.Item(newPlc.order_quantity_record_link_module_settings.ToLower())
                OnLoggValue(newPlc.order_quantity_record_link_module_settings & ": " & newPlc.order_quantity_record_link)
            Catch ex As Exception
                OnLoggValue(newPlc.order_quantity_record_link_module_settings & ", missing.")
                newPlc.order_quantity_record_link = -1
            End Try


            OnLoggValue("Getting settings for FrontPLC")

            ' Front-PLC links. The status link alone decides whether the front handshake runs. The
            ' other links only affect which fields WriteToFront manages to write.
            Try
                front.status_record_link = ModuleSettings.Item(front.status_record_link_module_settings.ToLower())
                OnLoggValue(front.status_record_link_module_settings & ": " & front.status_record_link)
            Catch ex As Exception
                OnLoggValue(front.status_record_link_module_settings & ", missing.")
                front.status_record_link = -1
            End Try

            Try
                front.part_no_record_link = ModuleSettings.Item(front.part_no_record_link_module_settings.ToLower())
                OnLoggValue(front.part_no_record_link_module_settings & ": " & front.part_no_record_link)
            Catch ex As Exception
                OnLoggValue(front.part_no_record_link_module_settings & ", missing.")
                front.part_no_record_link = -1
            End Try

            Try
                front.ean_record_link = ModuleSettings.Item(front.ean_record_link_module_settings.ToLower())
                OnLoggValue(front.ean_record_link_module_settings & ": " & front.ean_record_link)
            Catch ex As Exception
                OnLoggValue(front.ean_record_link_module_settings & ", missing.")
                front.ean_record_link = -1
            End Try

            Try
                front.upc_record_link = ModuleSettings.Item(front.upc_record_link_module_settings.ToLower())
                OnLoggValue(front.upc_record_link_module_settings & ": " & front.upc_record_link)
            Catch ex As Exception
                OnLoggValue(front.upc_record_link_module_settings & ", missing.")
                front.upc_record_link = -1
            End Try

            Try
                front.amount_record_link = ModuleSettings.Item(front.amount_record_link_module_settings.ToLower())
                OnLoggValue(front.amount_record_link_module_settings & ": " & front.amount_record_link)
            Catch ex As Exception
                OnLoggValue(front.amount_record_link_module_settings & ", missing.")
                front.amount_record_link = -1
            End Try

            Try
                front.order_record_link = ModuleSettings.Item(front.order_record_link_module_settings.ToLower())
                OnLoggValue(front.order_record_link_module_settings & ": " & front.order_record_link)
            Catch ex As Exception
                OnLoggValue(front.order_record_link_module_settings & ", missing.")
                front.order_record_link = -1
            End Try

            Try
                front.location_record_link = ModuleSettings.Item(front.location_record_link_module_settings.ToLower())
                OnLoggValue(front.location_record_link_module_settings & ": " & front.location_record_link)
            Catch ex As Exception
                OnLoggValue(front.location_record_link_module_settings & ", missing.")
                front.location_record_link = -1
            End Try

            OnLoggValue("------ Loading settings completed ---------")
        Catch ex As Exception
            OnLoggValue("Unable to load settings.")
        End Try
    End Sub

    ''' <summary>
    ''' Record links for the second PLC, each paired with the settings key it is loaded from. All
    ''' stay -1 until ReloadSettings fills them.
    ''' </summary>
    Private Class PLC2


        ''' <summary>
        ''' Station status links. Both must be present for ShouldWriteToPLC2, and a True reading
        ''' lets an order start on that station.
        ''' </summary>
        Public order_status_station1_record_link As Integer = -1
        Public order_status_station1_record_link_module_settings As String = "order_status_station1_record_link"
        Public order_status_station2_record_link As Integer = -1
        Public order_status_station2_record_link_module_settings As String = "order_status_station2_record_link"

        'Data
        Public order_quantity_record_link As Integer = -1
        Public order_quantity_record_link_module_settings As String = "order_quantity_record_link"

        Public group_technology_class_record_link As Integer = -1
        Public group_technology_class_record_link_module_settings As String = "group_technology_class_record_link"

        Public ean_code_record_link As Integer = -1
        Public ean_code_record_link_module_settings As String = "ean_code_record_link"

        Public upc_code_record_link As Integer = -1
        Public upc_code_record_link_module_settings As String = "upc_code_record_link"

        Public article_number_1_record_link As Integer = -1
        Public article_number_1_record_link_module_settings As String = "article_number_1_record_link"

        Public article_number_2_record_link As Integer = -1
        Public article_number_2_record_link_module_settings As String = "article_number_2_record_link"

        Public article_number_3_record_link As Integer = -1
        Public article_number_3_record_link_module_settings As String = "article_number_3_record_link"

        Public article_number_4_record_link As Integer = -1
        Public article_number_4_record_link_module_settings As String = "article_number_4_record_link"

        Public product_record_link As Integer = -1
        Public product_record_link_module_settings As String = "product_record_link"

        ''' <summary>
        ''' Running flags that HandleRunningWorkOrder sets to False when the machine has no unended
        ''' order.
        ''' </summary>
        Public fensavo_order_running_station1_record_link As Integer = -1
        Public fensavo_order_running_station1_record_link_module_settings As String = "fensavo_order_running_station1_record_link"
        Public fensavo_order_running_station2_record_link As Integer = -1
        Public fensavo_order_running_station2_record_link_module_settings As String = "fensavo_order_running_station2_record_link"

    End Class

    ''' <summary>
    ''' Record links for the front PLC and the two status codes of its handshake. The status must
    ''' read READY_TO_RECEIVE_ORDER before an order starts and is set to ORDER_WRITTEN after the
    ''' data is written.
    ''' </summary>
    Public Class FrontPLC


        Public status_record_link As Integer = -1
        Public status_record_link_module_settings As String = "front_status_record_link"
        Public part_no_record_link As Integer = -1
        Public part_no_record_link_module_settings As String = "front_part_no_record_link"

        Public ean_record_link As Integer = -1
        Public ean_record_link_module_settings As String = "front_ean_record_link"
        Public upc_record_link As Integer = -1
        Public upc_record_link_module_settings As String = "front_upc_record_link"

        Public amount_record_link As Integer = -1
        Public amount_record_link_module_settings As String = "front_amount_record_link"

        Public order_record_link As Integer = -1
        Public order_record_link_module_settings As String = "front_order_record_link"
        Public location_record_link As Integer = -1
        Public location_record_link_module_settings As String = "front_location_record_link"

        Public Shared READY_TO_RECEIVE_ORDER As Integer = 0
        Public Shared ORDER_WRITTEN As Integer = 1

    End Class

    ''' <summary>
    ''' One order row plus its materials. Fields are filled from object_work_order columns in the
    ''' constructor, and materials are added later by AddMaterials.
    ''' </summary>
    Private Class WorkOrder
        Public RecordNo As Integer
        Public MaxWeight As Double
        Public MinWeight As Double
        Public CardNo As String

        ''' <summary>
        ''' Raw part_info12 text, or an empty string for DB null. GetMaxStationUsed uses it when it
        ''' parses as an integer.
        ''' </summary>
        Private MaxStationUsed As String

        Public OrderQuantity As Integer
        Public GroupTechnologyClass As String
        Public EANCode As String
        Public UPCCode As String

        Public WorkOrderNumber As String
        Public Product As String
        Public Location As String

        Public WorkOrderMaterials As New List(Of WorkOrderMaterial)


        ''' <summary>
        ''' Returns part_info12 when it parses as an integer. Otherwise it returns the highest
        ''' material Station among materials whose picking station is below 9. A result of 0 is
        ''' replaced by 9. For example, an empty part_info12 with materials (station 1, picking 3)
        ''' and (station 2, picking 10) gives 1, and with no materials it gives 9.
        ''' </summary>
        Public Function GetMaxStationUsed() As Integer

            Dim theMaxStation As Integer = 0
            ' A picking station of -1 (DB null) is below 9 and is therefore counted.
            If Not Integer.TryParse(MaxStationUsed, theMaxStation) Then
                For Each item As WorkOrderMaterial In WorkOrderMaterials
                    If item.PickingStation < 9 Then
                        theMaxStation = Math.Max(theMaxStation, item.Station)
                    End If
                Next
            End If

            If theMaxStation = 0 Then
                theMaxStation = 9
            End If

            Return theMaxStation
        End Function

        ''' <summary>
        ''' Maps the order columns. Weights go through StringToDouble, and the optional text columns
        ''' become empty strings when DB null. RecordNo, CardNo, work_order_no and part_no are
        ''' assigned directly, so a DB null in them throws, and GetWaitingWorkOrder catches that and
        ''' returns Nothing.
        ''' </summary>
        Public Sub New(ByRef row As DataRow)
            RecordNo = row("record_no")
            CardNo = row("card_no")
            MaxWeight = StringToDouble(row("other_info_18"))
            MinWeight = StringToDouble(row("other_info_17"))
            MaxStationUsed = IIf(IsDBNull(row("part_info12")), "", row("part_info12"))


            WorkOrderNumber = row("work_order_no")
            Product = row("part_no")
            EANCode = IIf(IsDBNull(row("other_info_19")), "", row("other_info_19"))
            UPCCode = IIf(IsDBNull(row("other_info_20")), "", row("other_info_20"))
            GroupTechnologyClass = IIf(IsDBNull(row("other_info_21")), "", row("other_info_21"))
            Location = IIf(IsDBNull(row("other_info_22")), "", row("other_info_22"))

        End Sub
        Public Sub AddMaterials(ByVal dsMaterials As DataSet)

            For Each row As DataRow In dsMaterials.Tables(0).Rows
                WorkOrderMaterials.Add(New WorkOrderMaterial(row))
            Next

        End Sub

        ''' <summary>
        ''' The returned text is the Newtonsoft JSON serialization of this object. It includes the
        ''' public fields, the materials with their public fields and properties, and their
        ''' ScaleMap.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            sb.AppendLine("RecordNo: " & RecordNo)
            sb.AppendLine("CardNo: " & CardNo)
            sb.AppendLine("MaxWeight: " & MaxWeight)
            sb.AppendLine("MinWeight: " & MinWeight)

            If WorkOrderMaterials Is Nothing OrElse WorkOrderMaterials.Count = 0 Then
                sb.AppendLine("No materials on order.")
            Else
                sb.AppendLine("Materials:")
                For i As Integer = 0 To WorkOrderMaterials.Count - 1
                    sb.AppendLine(i)
                    sb.AppendLine(WorkOrderMaterials(i).ToString)
                Next
            End If

            Return JsonConvert.SerializeObject(Me)
        End Function

        ''' <summary>
        ''' Lets each material pick its own scale. The first material that throws stops the loop, so
        ''' materials after it keep whatever ScaleMap they had.
        ''' </summary>
        Public Sub AssignScales(scales As ScaleMap())
            For Each item In WorkOrderMaterials
                item.AssignScaleMap(scales)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' One material row of an order. Station, second-PLC use and positive-scale status are all read
    ''' from fixed character positions in TechnicalReference, and the weight limits are derived from
    ''' unit weight and tolerance.
    ''' </summary>
    Private Class WorkOrderMaterial
        Public MaterialNumber As String
        Public Quantity As Integer
        Public TechnicalReference As String

        Private UnitWeight As Double
        Private WeightTolerance As Double

        Public ScaleMap As ScaleMap
        ''' <summary>
        ''' The scale number this material is picked on, or -1 when the column is DB null. A
        ''' material with -1 gets no ScaleMap and may go to a positive scale instead.
        ''' </summary>
        Public PickingStation As Integer

        ''' <summary>
        ''' The first character of TechnicalReference as an integer. For example, "210001" gives 2.
        ''' A null reference, an empty reference or a non-digit first character gives 0.
        ''' </summary>
        Public ReadOnly Property Station As Integer
            Get
                Try
                    Return Integer.Parse(TechnicalReference.Substring(0, 1))
                Catch ex As Exception
                    Return 0
                End Try
            End Get
        End Property
        ''' <summary>
        ''' True when the sixth character of TechnicalReference is 1. References shorter than six
        ''' characters, or with a non-digit there, give False.
        ''' </summary>
        Public ReadOnly Property UsedInSecondPlc As Boolean
            Get
                Try
                    Return Integer.Parse(TechnicalReference.Substring(5, 1)) = 1
                Catch ex As Exception
                    Return False
                End Try
            End Get
        End Property
        ''' <summary>
        ''' UnitWeight raised by its fractional tolerance and rounded with CInt. For example, a unit
        ''' weight of 200 with a tolerance of 0.05 gives 210. WriteOrderToPlc writes this as the
        ''' scale's max tolerance.
        ''' </summary>
        Public ReadOnly Property MaxWeight As Integer
            Get
                Return CInt(UnitWeight + UnitWeight * WeightTolerance)
            End Get
        End Property
        ''' <summary>
        ''' UnitWeight lowered by the same fraction. With 200 and 0.05 this gives 190, which is
        ''' written as the scale's min tolerance.
        ''' </summary>
        Public ReadOnly Property MinWeight As Integer
            Get

                Return CInt(UnitWeight - UnitWeight * WeightTolerance)
            End Get
        End Property


        ''' <summary>
        ''' unit_weight and weight_tolerance are converted with CDbl, so a DB null in either column
        ''' throws. LoadWorkOrderMaterials catches that and returns False.
        ''' </summary>
        Public Sub New(ByRef row As DataRow)
            MaterialNumber = row("material_no")
            Quantity = row("qty_per_unit")
            TechnicalReference = row("other_info_2")

            UnitWeight = CDbl(row("unit_weight"))
            WeightTolerance = CDbl(row("weight_tolerance"))

            PickingStation = IIf(IsDBNull(row("picking_station")), -1, row("picking_station"))
        End Sub


        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            sb.AppendLine("MaterialNumber: " & MaterialNumber)
            sb.AppendLine("Quantity: " & Quantity)
            sb.AppendLine("TechnicalReference: " & TechnicalReference)
            sb.AppendLine("UnitWeight: " & UnitWeight)
            sb.AppendLine("WeightTolerance: " & WeightTolerance)
            sb.AppendLine("MaxWeight: " & MaxWeight)
            sb.AppendLine("MinWeight: " & MinWeight)

            If ScaleMap Is Nothing Then
                sb.AppendLine("ScaleMap: NULL")
            Else
                sb.AppendLine("ScaleMap: " & ScaleMap.ToString)
            End If

            Return sb.ToString()
        End Function

        ''' <summary>
        ''' True when the second character of TechnicalReference is 1, for example "110001". A
        ''' one-character reference gives an empty Substring(1), which yields False.
        ''' </summary>
        Public Function IsPositiveScale() As Boolean
            Return Not String.IsNullOrWhiteSpace(TechnicalReference) AndAlso TechnicalReference.Substring(1).StartsWith("1")
        End Function
        ''' <summary>
        ''' Finds the one scale whose scale number equals PickingStation. A picking station of -1 is
        ''' left without a map. Otherwise no match, or a second match, throws, and the caller stops
        ''' the order.
        ''' </summary>
        Public Sub AssignScaleMap(scales As ScaleMap())
            If PickingStation <> -1 Then
                For Each item In scales
                    If item.scale = PickingStation Then
                        If Me.ScaleMap Is Nothing Then
                            Me.ScaleMap = item
                        Else
                            Throw New Exception("Scale is already assign. Pickingstation " & PickingStation & " is a duplicate.")
                        End If
                    End If
                Next

                If Me.ScaleMap Is Nothing Then
                    Throw New Exception("Unable to assign pickingstation " & PickingStation & " from scalemap.")
                End If
            End If
        End Sub

    End Class

    ''' <summary>
    ''' Wrapper that matches the JSON shape of the stored scale widget settings, a top-level
    ''' "scales" array.
    ''' </summary>
    Private Class Scales
        Public scales As ScaleMap()
        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            If scales Is Nothing Then
                sb.AppendLine("No scales.")
            Else
                For Each scaleMap As ScaleMap In scales
                    sb.AppendLine(scaleMap.ToString)
                Next
            End If

            Return sb.ToString()
        End Function
    End Class
    ''' <summary>
    ''' One scale from the scale map JSON. Its integer fields other than scale are record links into
    ''' the process-parameter dictionary. scale is matched against a material's picking station.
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

        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            sb.AppendLine("name: " & name)
            sb.AppendLine("picked_qty: " & picked_qty)
            sb.AppendLine("picked_target: " & picked_target)
            sb.AppendLine("quantity_box: " & quantity_box)
            sb.AppendLine("scale: " & scale)
            sb.AppendLine("max_tolerance: " & max_tolerance)
            sb.AppendLine("min_tolerance: " & min_tolerance)
            sb.AppendLine("technical_reference: " & technical_reference)
            sb.AppendLine("part_no: " & part_no)
            sb.AppendLine("scan_req: " & scan_req)
            sb.AppendLine("ok: " & ok)

            Return sb.ToString()
        End Function

    End Class

    ''' <summary>
    ''' Only PositionInLine is used: it is compared with material stations and the order's max
    ''' station to choose what this machine writes.
    ''' </summary>
    Private Class Machine
        Public Id As String
        Public PositionInLine As Integer
    End Class

    ''' <summary>
    ''' A record link paired with the exact value written to it, kept until ValidatePlcData reads
    ''' back a value that compares equal.
    ''' </summary>
    Private Class WrittenValue
        Public Record_no As Integer
        Public Value As Object

        Public Sub New(record_no As Integer, value As Object)
            Me.Record_no = record_no
            Me.Value = value
        End Sub
    End Class
End Class
