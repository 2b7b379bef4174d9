''' <summary>
''' Periodically pulls planned orders for one machine from a JSON service and writes each order's
''' fields to PLC process parameters, coordinated by four boolean handshake flags. ReloadSettings
''' must run first: it builds a fixed number of order slots and reads three flag record numbers from
''' the module settings, while the edit-queue flag record number comes from the constructor. Each
''' DoWork pass checks that all four flags are configured, present in the shared process-parameter
''' dictionary and carrying a value, then GetOperationState picks one handshake step. The write step
''' clears every slot and refills it through LoadOrders and GetMaterials, then WriteOrderToPlc
''' writes each linked field. The nested value classes pair a data-row column name with a PLC record
''' number and fall back to an empty value between loads.
''' </summary>
Public Class FrontAutomationOrderModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Passed in ByRef and keyed by process-parameter record number; the flag values are read from
    ''' it and every PLC write target is looked up in it, so a link that is not a key either blocks
    ''' the pass (flags) or is skipped (order fields).
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    ''' <summary>
    ''' Filled by ProcessValueChanged with changes to the ok-to-write flag; the constructor caps it
    ''' at 1000 entries.
    ''' </summary>
    Private queueProcess_parameter_changes As SingleQueue(Of ProcessParameter) = New SingleQueue(Of ProcessParameter)()

    ''' <summary>
    ''' Minimum gap between two order-write cycles; each INITIALIZE_ORDER_WRITE step moves
    ''' next_order_load_time this far ahead.
    ''' </summary>
    Private time_between_order_load_seconds As Integer = 60
    ''' <summary>
    ''' Starts at construction time, so the first cycle can begin on the first pass where the flags
    ''' are valid and the edit-queue flag reads False.
    ''' </summary>
    Private next_order_load_time As Date = Now

    ''' <summary>
    ''' -1 means not configured, which makes IsFlagLinksInitialized stop every DoWork pass; the same
    ''' holds for the two flag links below.
    ''' </summary>
    Private ok_to_write_order_data_link As Integer = -1
    Private ok_to_write_order_data_link_module_settings As String = "ok_to_write_order_data_link"

    Private request_update_queue_link As Integer = -1
    Private request_update_queue_link_module_settings As String = "request_update_queue_link"

    Private order_data_updated_response_link As Integer = -1
    Private order_data_updated_response_link_module_settings As String = "order_data_updated_response_link"

    ''' <summary>
    ''' One slot per order position; ReloadSettings fixes the count, and the slots are reused,
    ''' cleared and reloaded on every write cycle.
    ''' </summary>
    Private lstFrontAutomationOrder As List(Of FrontAutomationOrder) = New List(Of FrontAutomationOrder)
    Private number_of_orders_to_load_module_settings As String = "number_of_orders_to_load"

    ''' <summary>
    ''' Sent to the order query unchanged; stays False when the setting is absent.
    ''' </summary>
    Private exclude_running_orders As Boolean = False
    Private exclude_running_orders_module_settings As String = "exclude_running_orders"

    ''' <summary>
    ''' Unlike the other three flags, this record number is supplied by the constructor and never
    ''' read from the settings.
    ''' </summary>
    Private request_edit_queue_link As Integer
    ''' <summary>
    ''' The log file name joins module name and machine id, so machine "M7" logs to
    ''' FrontAutomationOrderModule_M7.
    ''' </summary>
    Public Sub New(request_edit_queue_link As Integer, machine_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)

        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.moduleName = "FrontAutomationOrderModule"
        Me.loggFile = moduleName & "_" & machine_id

        queueProcess_parameter_changes.MaxSize = 1000
        Me.VerifyOpcWrite = False

        Me.request_edit_queue_link = request_edit_queue_link
    End Sub

    ''' <summary>
    ''' Queues only changes whose record number equals the ok-to-write flag link, and returns False
    ''' on every path, including null input and exceptions.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            If processValue.Record_no = ok_to_write_order_data_link Then
                queueProcess_parameter_changes.addValue(processValue)
            Else
                Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Rebuilds all order slots and rereads the three flag links; without loaded settings it
    ''' returns after the base reload, leaving the existing slots and links as they were.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()

        OnLoggValue("ReloadSettings - No settings needed for this module.")
        If ModuleSettings Is Nothing Then
            Return
        End If

        lstFrontAutomationOrder.Clear()

        Dim number_of_orders As Integer
        Try
            ' Example: a setting of "3" gives slots 0 to 2, "0" or "-5" is raised to one slot, and
            ' a missing or non-numeric value leaves zero slots, so no order data is written.
            number_of_orders = CType(ModuleSettings(number_of_orders_to_load_module_settings), Integer)
            If number_of_orders <= 0 Then
                number_of_orders = 1
            End If
            OnLoggValue("Running with number_of_orders: " & number_of_orders)
        Catch ex As Exception
            OnLoggValue(number_of_orders_to_load_module_settings & " is missing or not a number. Unable to initialize order list")
            number_of_orders = 0
        End Try

        For index = 0 To number_of_orders - 1
            Dim newOrder As FrontAutomationOrder = New FrontAutomationOrder()
            Try
                ' Link reads keys such as "order_number0"; if one is missing it throws, yet the
                ' slot is still added, keeping the links assigned before the failing key and 0 for
                ' the rest.
                newOrder.Link(ModuleSettings, index)
            Catch ex As Exception
                OnLoggValue("Unable to link fronAutomationOrder " & index & ", message: " & ex.Message)
            End Try
            lstFrontAutomationOrder.Add(newOrder)
        Next

        Try
            If ModuleSettings.ContainsKey(exclude_running_orders_module_settings) Then
                ' A value that cannot convert is logged and the previous setting stays in effect.
                exclude_running_orders = CType(ModuleSettings(exclude_running_orders_module_settings), Boolean)
            End If
        Catch ex As Exception
            OnLoggValue("Error when loading " & exclude_running_orders_module_settings & ", message: " & ex.Message)
        End Try
        OnLoggValue("Exclude_running_orders: " & exclude_running_orders)

        Try
            ' An absent key resets the link to -1, but a value that fails to convert keeps the
            ' link from the previous load.
            If ModuleSettings.ContainsKey(ok_to_write_order_data_link_module_settings) Then
                ok_to_write_order_data_link = CType(ModuleSettings(ok_to_write_order_data_link_module_settings), Integer)
            Else
                ok_to_write_order_data_link = -1
            End If
        Catch ex As Exception
            OnLoggValue(ok_to_write_order_data_link_module_settings & " is missing or wrong format. Message: " & ex.Message)
        End Try
        OnLoggValue(ok_to_write_order_data_link_module_settings & ": " & ok_to_write_order_data_link)

        Try
            ' Same rule as the ok-to-write link: absent gives -1, unconvertible keeps the old
            ' value.
            If ModuleSettings.ContainsKey(request_update_queue_link_module_settings) Then
                request_update_queue_link = CType(ModuleSettings(request_update_queue_link_module_settings), Integer)
            Else
                request_update_queue_link = -1
            End If
        Catch ex As Exception
            OnLoggValue(request_update_queue_link_module_settings & " is missing or wrong format. Message: " & ex.Message)
        End Try

        OnLoggValue(request_update_queue_link_module_settings & ": " & request_update_queue_link)

        Try
            ' Same rule again; this is the flag the PLC raises to confirm it took the written
            ' orders.
            If ModuleSettings.ContainsKey(order_data_updated_response_link_module_settings) Then
                order_data_updated_response_link = CType(ModuleSettings(order_data_updated_response_link_module_settings), Integer)
            Else
                order_data_updated_response_link = -1
            End If
        Catch ex As Exception
            OnLoggValue(order_data_updated_response_link_module_settings & " is missing or wrong format. Message: " & ex.Message)
        End Try
        OnLoggValue(order_data_updated_response_link_module_settings & ": " & order_data_updated_response_link)
    End Sub

    ''' <summary>
    ''' True only when all four flag record numbers are configured, that is, none is -1.
    ''' </summary>
    Private Function IsFlagLinksInitialized() As Boolean
        Return order_data_updated_response_link <> -1 AndAlso request_update_queue_link <> -1 AndAlso ok_to_write_order_data_link <> -1 AndAlso request_edit_queue_link <> -1
    End Function

    ''' <summary>
    ''' Must pass before FlagsHasValue, whose indexer lookups would throw for a record number that
    ''' is not a key.
    ''' </summary>
    Private Function FlagLinksExists() As Boolean
        Return dictProcess_parameters.ContainsKey(order_data_updated_response_link) AndAlso dictProcess_parameters.ContainsKey(request_update_queue_link) AndAlso dictProcess_parameters.ContainsKey(ok_to_write_order_data_link) AndAlso dictProcess_parameters.ContainsKey(request_edit_queue_link)
    End Function

    ''' <summary>
    ''' A flag with no vtqItem has not been read yet; GetOperationState dereferences vtqItem.Value,
    ''' so this check guards it.
    ''' </summary>
    Private Function FlagsHasValue() As Boolean
        Return dictProcess_parameters(order_data_updated_response_link).vtqItem IsNot Nothing AndAlso dictProcess_parameters(request_update_queue_link).vtqItem IsNot Nothing AndAlso dictProcess_parameters(ok_to_write_order_data_link).vtqItem IsNot Nothing AndAlso dictProcess_parameters(request_edit_queue_link).vtqItem IsNot Nothing
    End Function

    ''' <summary>
    ''' One step of the handshake per call: the guards run in order (dictionary, configured links,
    ''' links present, values present) and any failure ends the pass at once without the sleep. Each
    ''' pass that reaches the state switch then sleeps 500 ms, and every exception is logged and
    ''' swallowed so the next pass still runs.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            If dictProcess_parameters Is Nothing Then
                Return
            End If
            If Not IsFlagLinksInitialized() Then
                Return
            End If
            If Not FlagLinksExists() Then
                Return
            End If
            If Not FlagsHasValue() Then
                Return
            End If

            Select Case GetOperationState()
                Case OperationState.INITIALIZE_ORDER_WRITE
                    OnLoggValue("Time initialize order write.")
                    ' The next load time advances before the write and whether or not it succeeds,
                    ' so a failed request is retried only after another interval; a cycle started
                    ' at time T cannot start again before T plus 60 seconds.
                    next_order_load_time = Now.AddSeconds(time_between_order_load_seconds)
                    If Not WriteOpcValue(dictProcess_parameters(request_edit_queue_link), True) Then
                        OnLoggValue("Unable to write RequestEditQueueLink (" & request_edit_queue_link & ") set to True. " & "NextOrderLoadTime: " & next_order_load_time.ToString("yyyy-MM-dd HH:mm:ss"))
                    Else
                        OnLoggValue("RequestEditQueueLink (" & request_edit_queue_link & ") set to True. " & "NextOrderLoadTime: " & next_order_load_time.ToString("yyyy-MM-dd HH:mm:ss"))
                    End If

                Case OperationState.WRITE_ORDERS
                    OnLoggValue("Time to write orders.")
                    ' LoadOrders clears and refills the slots; when it fails nothing is written to
                    ' the PLC, but the update-queue flag below is still raised.
                    If LoadOrders() Then
                        ' The full slot dump is logged before writing so the log shows exactly
                        ' what was sent and to which links.
                        Dim str As System.Text.StringBuilder = New System.Text.StringBuilder()
                        For index = 0 To lstFrontAutomationOrder.Count - 1
                            str.AppendLine("Order " & index & ": ")
                            str.AppendLine(lstFrontAutomationOrder(index).ToString())
                        Next
                        OnLoggValue("Write orderlist: " & str.ToString())

                        ' Every slot is written, including slots left empty because fewer orders
                        ' came back than there are slots, which overwrites those PLC positions
                        ' with empty values.
                        If WriteOrdersToPlc() Then
                            OnLoggValue("Orders written to PLC.")
                        Else
                            OnLoggValue("Unable to write every order to PLC.")
                        End If
                    Else
                        OnLoggValue("Unable to load orders")
                    End If

                    OnLoggValue("Orders written to PLC. RequestUpdateQueueLink (" & request_update_queue_link & ") set to True")
                    ' Raising the update-queue flag moves GetOperationState out of WRITE_ORDERS,
                    ' so orders are written once per cycle; the PLC's order-data-updated response
                    ' then leads to WRITE_ORDERS_COMPLETED.
                    WriteOpcValue(dictProcess_parameters(request_update_queue_link), True)

                Case OperationState.WRITE_ORDERS_COMPLETED
                    OnLoggValue("Write orders completed. Set flags to false.")
                    ' Dropping both flags ends the cycle; with the edit flag False,
                    ' INITIALIZE_ORDER_WRITE can start the next one once next_order_load_time has
                    ' passed.
                    WriteOpcValue(dictProcess_parameters(request_update_queue_link), False)
                    WriteOpcValue(dictProcess_parameters(request_edit_queue_link), False)
                    OnLoggValue("RequestUpdateQueueLink (" & request_update_queue_link & ") and RequestEditQueueLink (" & request_edit_queue_link & ") set to false.")

                Case OperationState.NO_ACTION
                    'Do nothing
            End Select

            System.Threading.Thread.Sleep(500)
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Branches are tested in order and the first match wins: timer expired with edit False gives
    ''' INITIALIZE_ORDER_WRITE whatever the other flags are; edit True, ok-to-write True, update
    ''' False gives WRITE_ORDERS; all four True gives WRITE_ORDERS_COMPLETED; edit False before the
    ''' timer expires, or edit True with ok-to-write False, gives NO_ACTION.
    ''' </summary>
    Private Function GetOperationState() As OperationState
        ' Each flag is converted to Boolean from whatever the vtqItem holds; a value that cannot
        ' convert throws and is caught in DoWork.
        Dim RequestEditQueue As Boolean = dictProcess_parameters(request_edit_queue_link).vtqItem.Value
        Dim OkToWriteOrderData As Boolean = dictProcess_parameters(ok_to_write_order_data_link).vtqItem.Value
        Dim RequestUpdateQueue As Boolean = dictProcess_parameters(request_update_queue_link).vtqItem.Value
        Dim OrderDataUpdatedResponse As Boolean = dictProcess_parameters(order_data_updated_response_link).vtqItem.Value

        If next_order_load_time <= Now AndAlso RequestEditQueue = False Then
            Return OperationState.INITIALIZE_ORDER_WRITE
        ElseIf RequestEditQueue AndAlso OkToWriteOrderData <> False AndAlso RequestUpdateQueue = False Then
            Return OperationState.WRITE_ORDERS
        ElseIf RequestEditQueue AndAlso OkToWriteOrderData <> False AndAlso RequestUpdateQueue <> False AndAlso OrderDataUpdatedResponse <> False Then
            Return OperationState.WRITE_ORDERS_COMPLETED
        Else
            Return OperationState.NO_ACTION
        End If
    End Function

    ''' <summary>
    ''' Writes the slots in list order; an exception for one order is logged and makes the result
    ''' False, but the remaining orders are still written.
    ''' </summary>
    Private Function WriteOrdersToPlc() As Boolean
        Dim result As Boolean = True
        Dim success = True
        For Each frontOrder In Me.lstFrontAutomationOrder
            Try
                WriteOrderToPlc(frontOrder)
                success = success And result
            Catch ex As Exception
                OnLoggValue("Exception when writing frontOrder, message: " & ex.Message)
                success = False
            End Try
        Next

        Return success
    End Function

    ''' <summary>
    ''' Each field is written only when its link is a key in the process-parameter dictionary, so
    ''' unconfigured fields are skipped without a log line; the order, customer order and customer
    ''' part numbers are sent as an empty string when they loaded as Nothing from a DBNull column.
    ''' </summary>
    Private Sub WriteOrderToPlc(ByRef frontOrder As FrontAutomationOrder)
        OnLoggValue("WriteOrderToPLC, order: " & vbCrLf & frontOrder.ToString())
        If Me.dictProcess_parameters.ContainsKey(frontOrder.OrderNumber.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.OrderNumber.Link), IIf(frontOrder.OrderNumber.Value Is Nothing, "", frontOrder.OrderNumber.Value))
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.PartNumber.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.PartNumber.Link), frontOrder.PartNumber.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.CardNumber.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.CardNumber.Link), frontOrder.CardNumber.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.PlannedQuantity.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.PlannedQuantity.Link), frontOrder.PlannedQuantity.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.ProducedOpQty.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.ProducedOpQty.Link), frontOrder.ProducedOpQty.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.PlannedStartDate.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.PlannedStartDate.Link), frontOrder.PlannedStartDate.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.Priority.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.Priority.Link), frontOrder.Priority.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.CustomerOrderNumber.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.CustomerOrderNumber.Link), IIf(frontOrder.CustomerOrderNumber.Value Is Nothing, "", frontOrder.CustomerOrderNumber.Value))
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.CustomerPartNumber.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.CustomerPartNumber.Link), IIf(frontOrder.CustomerPartNumber.Value Is Nothing, "", frontOrder.CustomerPartNumber.Value))
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.PreviousPartNumber.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.PreviousPartNumber.Link), frontOrder.PreviousPartNumber.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.PartDescription.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.PartDescription.Link), frontOrder.PartDescription.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.QuantityPerBox.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.QuantityPerBox.Link), frontOrder.QuantityPerBox.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.TubeLength.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.TubeLength.Link), frontOrder.TubeLength.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.TubeLengthWithLid.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.TubeLengthWithLid.Link), frontOrder.TubeLengthWithLid.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.TubeDiameter.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.TubeDiameter.Link), frontOrder.TubeDiameter.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.BoxType.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.BoxType.Link), frontOrder.BoxType.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.TurnBox.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.TurnBox.Link), frontOrder.TurnBox.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.BottomSheet.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.BottomSheet.Link), frontOrder.BottomSheet.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.TopSheet.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.TopSheet.Link), frontOrder.TopSheet.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.Intervall.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.Intervall.Link), frontOrder.Intervall.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.GreaseproofPaper.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.GreaseproofPaper.Link), frontOrder.GreaseproofPaper.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.PalletType.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.PalletType.Link), frontOrder.PalletType.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.SwedishLabel.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.SwedishLabel.Link), frontOrder.SwedishLabel.Value)
        End If

        If Me.dictProcess_parameters.ContainsKey(frontOrder.InternalOrderNumber.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.InternalOrderNumber.Link), frontOrder.InternalOrderNumber.Value)
        End If
        If Me.dictProcess_parameters.ContainsKey(frontOrder.NumberOfBoxesFullPallet.Link) Then
            WriteOpcValue(dictProcess_parameters(frontOrder.NumberOfBoxesFullPallet.Link), frontOrder.NumberOfBoxesFullPallet.Value)
        End If

    End Sub

    ''' <summary>
    ''' Asks for this machine's planned orders sorted by priority descending, so slot 0 gets the
    ''' highest-priority order. A non-zero call_code returns False before any slot is cleared; an
    ''' exception is logged and also returns False.
    ''' </summary>
    Private Function LoadOrders() As Boolean
        Try
            Dim json = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_planned_orders_machine)
            json.AddValue("machine_id", machine_id)
            json.AddValue("exclude_running_orders", exclude_running_orders)
            json.AddValue("sort_order", "priority")
            json.AddValue("asc_desc", "desc")
            Dim ds = json.Execute()
            If ds.call_code = 0 Then
                ' Clearing first makes every slot without a matching row hold its empty values.
                ClearAllOrders()
                ' The loop stops at the smaller of slot count and row count: 3 slots and 2 rows
                ' load slots 0 and 1 and leave slot 2 empty, while extra rows beyond the slot
                ' count are ignored.
                For i = 0 To System.Math.Min(lstFrontAutomationOrder.Count, ds.GetLastAddedData().Tables(0).Rows.Count) - 1
                    Dim frontOrder As FrontAutomationOrder = lstFrontAutomationOrder(i)
                    Dim orderRow As DataRow = ds.GetLastAddedData().Tables(0).Rows(i)
                    Dim materialRow As DataRow = ds.GetLastAddedData().Tables(0).Rows(i)
                    ' GetMaterials makes one further service call per loaded order to fetch its
                    ' material rows.
                    frontOrder.Load(orderRow, GetMaterials(materialRow))
                Next
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception in LoadOrders, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Returns the material data set for the row's card number, or Nothing when the row is Nothing,
    ''' the card number is empty or DBNull, or the call does not report call_code 0.
    ''' </summary>
    Private Function GetMaterials(ByRef row As System.Data.DataRow) As DataSet
        If row Is Nothing Then
            Return Nothing
        End If
        Dim json = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_work_order_materials)

        Dim card_no As String = IIf(IsDBNull(row("card_no")), "", row("card_no"))
        Dim orderNo As String = IIf(IsDBNull(row("work_order_no")), "", row("work_order_no"))
        ' A DBNull operation number defaults to 10 and a DBNull order number is sent as an empty
        ' string.
        Dim opNo As Integer = IIf(IsDBNull(row("op_number")), 10, row("op_number"))

        ' No request is sent without a card number, so such an order keeps its material fields at
        ' their empty values.
        If String.IsNullOrEmpty(card_no) Then
            Return Nothing
        Else
            json.AddValue("machine_id", machine_id)
            json.AddValue("card_no", card_no)
            json.AddValue("work_order", orderNo)
            json.AddValue("op_no", opNo)
            json.AddValue("manufact_order_line_no", "")
            Dim ds = json.Execute()
            If ds.call_code = 0 Then
                Return ds.GetLastAddedData()
            End If
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Resets every field of every slot to its empty value; LoadOrders depends on this before
    ''' refilling.
    ''' </summary>
    Private Sub ClearAllOrders()
        For Each order In lstFrontAutomationOrder
            order.Clear()
        Next
    End Sub

    ''' <summary>
    ''' One order slot: each field couples the data-row column it loads from with the PLC record
    ''' number it is written to. Link runs once per slot when settings reload, while Clear followed
    ''' by Load runs on every write cycle.
    ''' </summary>
    Private Class FrontAutomationOrder

        Public OrderNumber As MappedValue(Of String) = New MappedValue(Of String)("work_order_no", "")
        Public PartNumber As MappedValue(Of String) = New MappedValue(Of String)("part_no", "")
        Public CardNumber As MappedValue(Of String) = New MappedValue(Of String)("card_no", "")
        Public PlannedQuantity As MappedValue(Of Integer) = New MappedValue(Of Integer)("planned_op_qty", 0)
        Public ProducedOpQty As MappedValue(Of Integer) = New MappedValue(Of Integer)("produced_op_qty", 0)

        ''' <summary>
        ''' Date.MinValue is the value restored for an unset start time.
        ''' </summary>
        Public PlannedStartDate As MappedValue(Of Date) = New MappedValue(Of Date)("planned_start_time", Date.MinValue)
        Public Priority As MappedValue(Of Integer) = New MappedValue(Of Integer)("priority", 0)
        Public CustomerOrderNumber As MappedValue(Of String) = New MappedValue(Of String)("customer_order_no", "")
        Public CustomerPartNumber As MappedValue(Of String) = New MappedValue(Of String)("customer_part_no", "")
        Public PreviousPartNumber As MappedValue(Of String) = New MappedValue(Of String)("part_info26", "")

        Public PartDescription As MappedValue(Of String) = New MappedValue(Of String)("part_description", "")
        ''' <summary>
        ''' The column name passed first is what LoadValue reads, so these fields come from generic
        ''' info columns rather than columns named like the fields.
        ''' </summary>
        Public QuantityPerBox As MappedValue(Of Integer) = New MappedValue(Of Integer)("other_info_1", 0)
        Public TubeLength As MappedValue(Of Integer) = New MappedValue(Of Integer)("part_info2", 0)
        Public TubeLengthWithLid As MappedValue(Of Integer) = New MappedValue(Of Integer)("part_info34", 0)
        Public TubeDiameter As MappedValue(Of Integer) = New MappedValue(Of Integer)("part_info1", 0)
        Public BoxType As MappedValue(Of Integer) = New MappedValue(Of Integer)("part_info33", 0)

        ''' <summary>
        ''' These two fields are not read from the order row: Load sets them from material rows
        ''' whose material number matches one of the listed pairs, and several numbers may map to
        ''' the same value; with no match they keep the empty value given last.
        ''' </summary>
        Public GreaseproofPaper As MaterialNumberSearchValue(Of Boolean) = New MaterialNumberSearchValue(Of Boolean)({New StringValuePair(Of Boolean)("1003379", True)}, False)
        Public PalletType As MaterialNumberSearchValue(Of Integer) = New MaterialNumberSearchValue(Of Integer)({New StringValuePair(Of Integer)("1002196", 1), New StringValuePair(Of Integer)("1002200", 1), New StringValuePair(Of Integer)("1002202", 3), New StringValuePair(Of Integer)("1002353", 4), New StringValuePair(Of Integer)("1006586", 1), New StringValuePair(Of Integer)("1010486", 3), New StringValuePair(Of Integer)("1010487", 4), New StringValuePair(Of Integer)("1011444", 2)}, 0)
        ''' <summary>
        ''' True when the part_info23 text contains "upp" in any letter case; SwedishLabel follows
        ''' the same pattern with "SE".
        ''' </summary>
        Public TurnBox As ContainsMappedValue = New ContainsMappedValue("upp", "part_info23")
        Public BottomSheet As MappedValue(Of Boolean) = New MappedValue(Of Boolean)("part_info35", False)
        Public TopSheet As MappedValue(Of Boolean) = New MappedValue(Of Boolean)("part_info36", False)
        Public Intervall As MappedValue(Of Integer) = New MappedValue(Of Integer)("part_info38", 0)
        Public SwedishLabel As ContainsMappedValue = New ContainsMappedValue("SE", "part_info39")
        Public NumberOfBoxesFullPallet As MappedValue(Of Integer) = New MappedValue(Of Integer)("part_info40", 0)
        Public InternalOrderNumber As MappedValue(Of String) = New MappedValue(Of String)("part_info41", 0)

        ''' <summary>
        ''' Settings keys are the base name followed by the slot index, so slot 2 reads
        ''' "tube_length2". Each setting string is converted to the Integer Link on assignment, so a
        ''' non-numeric value throws, and a missing key throws through GetFromDictionary and skips
        ''' the remaining assignments.
        ''' </summary>
        Public Sub Link(ByRef dictMappedValues As Dictionary(Of String, String), ByVal index As Integer)
            OrderNumber.Link = GetFromDictionary(dictMappedValues, "order_number" & index)
            PartNumber.Link = GetFromDictionary(dictMappedValues, "part_number" & index)
            CardNumber.Link = GetFromDictionary(dictMappedValues, "card_number" & index)
            PlannedQuantity.Link = GetFromDictionary(dictMappedValues, "planned_quantity" & index)
            ProducedOpQty.Link = GetFromDictionary(dictMappedValues, "produced_op_qty" & index)

            PlannedStartDate.Link = GetFromDictionary(dictMappedValues, "planned_start_date" & index)
            Priority.Link = GetFromDictionary(dictMappedValues, "priority" & index)
            CustomerOrderNumber.Link = GetFromDictionary(dictMappedValues, "customer_order_number" & index)
            CustomerPartNumber.Link = GetFromDictionary(dictMappedValues, "customer_part_number" & index)
            PreviousPartNumber.Link = GetFromDictionary(dictMappedValues, "previous_part_number" & index)

            PartDescription.Link = GetFromDictionary(dictMappedValues, "part_description" & index)
            QuantityPerBox.Link = GetFromDictionary(dictMappedValues, "quantity_per_box" & index)
            TubeLength.Link = GetFromDictionary(dictMappedValues, "tube_length" & index)
            TubeLengthWithLid.Link = GetFromDictionary(dictMappedValues, "tube_length_with_lid" & index)
            TubeDiameter.Link = GetFromDictionary(dictMappedValues, "tube_diameter" & index)
            BoxType.Link = GetFromDictionary(dictMappedValues, "box_type" & index)
            TurnBox.Link = GetFromDictionary(dictMappedValues, "turn_box" & index)
            BottomSheet.Link = GetFromDictionary(dictMappedValues, "bottom_sheet" & index)
            TopSheet.Link = GetFromDictionary(dictMappedValues, "top_sheet" & index)
            Intervall.Link = GetFromDictionary(dictMappedValues, "intervall" & index)

            GreaseproofPaper.Link = GetFromDictionary(dictMappedValues, "grease_proof_paper" & index)
            PalletType.Link = GetFromDictionary(dictMappedValues, "pallet_type" & index)

            SwedishLabel.Link = GetFromDictionary(dictMappedValues, "swedish_label" & index)

            NumberOfBoxesFullPallet.Link = GetFromDictionary(dictMappedValues, "number_of_boxes_full_pallet" & index)
            InternalOrderNumber.Link = GetFromDictionary(dictMappedValues, "internal_order_number" & index)
        End Sub

        ''' <summary>
        ''' Rethrows a missing key with the key name in the message, so the log in ReloadSettings
        ''' shows which setting is absent.
        ''' </summary>
        Private Function GetFromDictionary(ByRef dictMappedValues As Dictionary(Of String, String), key As String) As Object
            Try
                Return dictMappedValues(key)
            Catch ex As Exception
                Throw New Exception("GetFromDictionary - Unable to get value with key " & key, ex)
            End Try
        End Function

        ''' <summary>
        ''' Loads each mapped field from the order row first, because the material scan below
        ''' compares against the freshly loaded card number.
        ''' </summary>
        Public Sub Load(ByVal orderRow As DataRow, ByVal material As DataSet)
            OrderNumber.LoadValue(orderRow)
            PartNumber.LoadValue(orderRow)
            CardNumber.LoadValue(orderRow)
            PlannedQuantity.LoadValue(orderRow)
            ProducedOpQty.LoadValue(orderRow)

            PlannedStartDate.LoadValue(orderRow)
            Priority.LoadValue(orderRow)
            CustomerOrderNumber.LoadValue(orderRow)
            CustomerPartNumber.LoadValue(orderRow)
            PreviousPartNumber.LoadValue(orderRow)

            PartDescription.LoadValue(orderRow)
            QuantityPerBox.LoadValue(orderRow)
            TubeLength.LoadValue(orderRow)
            TubeLengthWithLid.LoadValue(orderRow)
            TubeDiameter.LoadValue(orderRow)
            BoxType.LoadValue(orderRow)
            TurnBox.LoadValue(orderRow)
            BottomSheet.LoadValue(orderRow)
            TopSheet.LoadValue(orderRow)
            Intervall.LoadValue(orderRow)

            SwedishLabel.LoadValue(orderRow)
            NumberOfBoxesFullPallet.LoadValue(orderRow)
            InternalOrderNumber.LoadValue(orderRow)

            Dim FindGreaseproofPaper = False
            Dim FindPalletType = False
            If modShared.ds_is_valid(material) Then
                For Each row As DataRow In material.Tables(0).Rows
                    ' Only material rows whose mat_rapp_nr equals this order's card number count;
                    ' rows with a DBNull card are skipped.
                    If Not IsDBNull(row("mat_rapp_nr")) AndAlso row("mat_rapp_nr") = Me.CardNumber.Value Then
                        ' Once a field has found a match it stops searching, so the first matching
                        ' material row in table order decides the value.
                        If Not FindGreaseproofPaper Then
                            FindGreaseproofPaper = GreaseproofPaper.ContainsValue(row("material_no"))
                        End If
                        If FindPalletType = False Then
                            FindPalletType = PalletType.ContainsValue(row("material_no"))
                        End If
                    End If
                Next
            Else
                ' Without valid material data the two material fields keep the empty values set by
                ' Clear.
                modShared.logg("FrontAutomationOrderModule - No materials found")
            End If
        End Sub

        ''' <summary>
        ''' Covers every field, including the two material fields, which Load itself never resets.
        ''' </summary>
        Public Sub Clear()
            OrderNumber.ClearValue()
            PartNumber.ClearValue()
            CardNumber.ClearValue()
            PlannedQuantity.ClearValue()
            PlannedStartDate.ClearValue()
            ProducedOpQty.ClearValue()

            Priority.ClearValue()
            CustomerOrderNumber.ClearValue()
            CustomerPartNumber.ClearValue()
            PreviousPartNumber.ClearValue()
            PartDescription.ClearValue()

            QuantityPerBox.ClearValue()
            TubeLength.ClearValue()
            TubeLengthWithLid.ClearValue()
            TubeDiameter.ClearValue()
            BoxType.ClearValue()

            TurnBox.ClearValue()
            BottomSheet.ClearValue()
            TopSheet.ClearValue()
            Intervall.ClearValue()

            GreaseproofPaper.ClearValue()
            PalletType.ClearValue()
            SwedishLabel.ClearValue()
            NumberOfBoxesFullPallet.ClearValue()
            InternalOrderNumber.ClearValue()
        End Sub


        ''' <summary>
        ''' Builds a multi-line dump of each field's value and link for the log; a field whose value
        ''' is Nothing prints as empty.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As System.Text.StringBuilder = New Text.StringBuilder()
            sb.AppendLine("OrderNumber: " & OrderNumber.ToString() & ", Link: " & OrderNumber.Link)
            sb.AppendLine("PartNumber: " & PartNumber.ToString() & ", Link: " & PartNumber.Link)
            sb.AppendLine("CardNumber: " & CardNumber.ToString() & ", Link: " & CardNumber.Link)
            sb.AppendLine("PlannedQuantity: " & PlannedQuantity.ToString() & ", Link: " & PlannedQuantity.Link)
            sb.AppendLine("ProducedOpQty: " & ProducedOpQty.ToString() & ", Link: " & ProducedOpQty.Link)

            sb.AppendLine("PlannedStartDate: " & PlannedStartDate.ToString() & ", Link: " & PlannedStartDate.Link)
            sb.AppendLine("Priority: " & Priority.ToString() & ", Link: " & Priority.Link)
            sb.AppendLine("CustomerOrderNumber: " & CustomerOrderNumber.ToString() & ", Link: " & CustomerOrderNumber.Link)
            sb.AppendLine("CustomerPartNumber: " & CustomerPartNumber.ToString() & ", Link: " & CustomerPartNumber.Link)
            sb.AppendLine("PreviousPartNumber: " & PreviousPartNumber.ToString() & ", Link: " & PreviousPartNumber.Link)

            sb.AppendLine("PartDescription: " & PartDescription.ToString() & ", Link: " & PartDescription.Link)
            sb.AppendLine("QuantityPerBox: " & QuantityPerBox.ToString() & ", Link: " & QuantityPerBox.Link)
            sb.AppendLine("TubeLength: " & TubeLength.ToString() & ", Link: " & TubeLength.Link)
            sb.AppendLine("TubeLengthWithLid: " & TubeLengthWithLid.ToString() & ", Link: " & TubeLengthWithLid.Link)
            sb.AppendLine("TubeDiameter: " & TubeDiameter.ToString() & ", Link: " & TubeDiameter.Link)
            sb.AppendLine("BoxType: " & BoxType.ToString() & ", Link: " & BoxType.Link)

            sb.AppendLine("TurnBox: " & TurnBox.ToString() & ", Link: " & TurnBox.Link)
            sb.AppendLine("BottomSheet: " & BottomSheet.ToString() & ", Link: " & BottomSheet.Link)
            sb.AppendLine("TopSheet: " & TopSheet.ToString() & ", Link: " & TopSheet.Link)
            sb.AppendLine("Intervall: " & Intervall.ToString() & ", Link: " & Intervall.Link)
            sb.AppendLine("PalletType: " & PalletType.ToString() & ", Link: " & PalletType.Link)

            sb.AppendLine("GreaseproofPaper: " & GreaseproofPaper.ToString() & ", Link: " & GreaseproofPaper.Link)
            sb.AppendLine("SwedishLabel:" & SwedishLabel.ToString() & ", Link: " & SwedishLabel.Link)
            sb.AppendLine("NumberOfBoxesFullPallet:" & NumberOfBoxesFullPallet.ToString() & ", Link: " & NumberOfBoxesFullPallet.Link)
            sb.AppendLine("InternalOrderNumber:" & InternalOrderNumber.ToString() & ", Link: " & InternalOrderNumber.Link)
            Return sb.ToString()
        End Function
    End Class

    ''' <summary>
    ''' Boolean field set by a case-insensitive substring test on the column text instead of by
    ''' copying the column value.
    ''' </summary>
    Private Class ContainsMappedValue
        Inherits MappedValue(Of Boolean)

        Private ContainsValue As String
        Public Sub New(ByVal ContainsValue As String, ByVal name As String)
            MyBase.New(name, False)
            Me.ContainsValue = ContainsValue
        End Sub

        Public Overrides Sub LoadValue(ByVal row As DataRow)
            Try
                ' A DBNull cell becomes an empty string and a missing column yields the empty
                ' value False; with ContainsValue "SE", a cell of "Label se" gives True.
                Dim str As String = IIf(IsDBNull(row(Name)), "", row(Name))
                Me.Value = str.ToLower().Contains(ContainsValue.ToLower())
            Catch ex As Exception
                Value = EmptyValue
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Adds the data-row column name that LoadValue reads; ContainsMappedValue overrides LoadValue
    ''' to derive the value differently.
    ''' </summary>
    Private Class MappedValue(Of t)
        Inherits LinkedValue(Of t)

        Public Name As String

        Public Sub New(name As String, EmptyValue As t)
            MyBase.New(EmptyValue)
            Me.Name = name
        End Sub

        Public Overridable Sub LoadValue(ByVal row As DataRow)
            Try
                ' DBNull stores Nothing, which converts to the type's default (Nothing for String,
                ' 0 for Integer, False for Boolean, Date.MinValue for Date); a missing column or a
                ' failed conversion stores EmptyValue instead.
                Value = IIf(IsDBNull(row(Name)), Nothing, row(Name))
            Catch ex As Exception
                Value = EmptyValue
            End Try
        End Sub
    End Class

    ''' <summary>
    ''' Field whose value comes from looking up a material number in a fixed table of pairs rather
    ''' than from a column.
    ''' </summary>
    Private Class MaterialNumberSearchValue(Of t)
        Inherits LinkedValue(Of t)

        Private SearchPairs As StringValuePair(Of t)()
        Public Sub New(ByVal SearchPairs As StringValuePair(Of t)(), ByVal EmptyValue As t)
            MyBase.New(EmptyValue)
            Me.SearchPairs = SearchPairs
        End Sub

        ''' <summary>
        ''' Linear exact-string search: the first matching pair stores its value and returns True,
        ''' so duplicate numbers resolve to the earliest pair; with no match Value is left unchanged
        ''' and False is returned.
        ''' </summary>
        Public Function ContainsValue(ByVal MaterialNumber As String)
            For i = 0 To SearchPairs.Length - 1
                If SearchPairs(i).StringValue = MaterialNumber Then
                    Value = SearchPairs(i).SetValue
                    Return True
                End If
            Next
            Return False
        End Function
    End Class

    ''' <summary>
    ''' One table entry: the material number to match and the value it sets.
    ''' </summary>
    Private Class StringValuePair(Of t)
        Public StringValue As String
        Public SetValue As t

        Public Sub New(ByVal stringValue As String, ByVal setValue As t)
            Me.StringValue = stringValue
            Me.SetValue = setValue
        End Sub
    End Class

    ''' <summary>
    ''' Base for every order field: Link is the process-parameter record number written to, Value
    ''' the current data and EmptyValue what ClearValue restores.
    ''' </summary>
    Private Class LinkedValue(Of t)
        Public Link As Integer
        Public Value As t
        Public EmptyValue As t

        Public Sub ClearValue()
            Value = EmptyValue
        End Sub

        Public Sub New(EmptyValue As t)
            Me.EmptyValue = EmptyValue
        End Sub

        ''' <summary>
        ''' Returns Nothing rather than an empty string when Value is Nothing, which string
        ''' concatenation then treats as empty.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Value Is Nothing Then
                Return Nothing
            End If
            Return Value.ToString()
        End Function
    End Class

    ''' <summary>
    ''' Handshake steps that GetOperationState chooses on each DoWork pass.
    ''' </summary>
    Private Enum OperationState
        NO_ACTION
        INITIALIZE_ORDER_WRITE
        WRITE_ORDERS
        WRITE_ORDERS_COMPLETED
    End Enum

End Class
