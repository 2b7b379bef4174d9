' Pushes planned packing orders from the database to a PLC over OPC UA, one machine at a time,
' driven by machine events fetched through a JSON call. Each DoWork pass picks a single action
' from a handshake between two counters: a PLC node read in PLCAllowWrite, and the process
' parameter at BizTalkWritesInBatch_record_link. GetEvents queues machine ids.
' InitiateWriteOrderPlan dequeues one id and writes its code into that parameter. A later pass
' runs WriteNextMachineOrderPlan, which reads the code back, queries ERP resources and orders,
' writes them into mapped order slots and resets the parameter to 0. The event cursor and the
' write queue are persisted with SaveToDisk and reloaded in ReloadSettings.
Imports System.Text

Public Class PackingCellOrderModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Held by reference from the caller and keyed by record number; only the entry at
    ''' BizTalkWritesInBatch_record_link is read or written here.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    Private Enum Action
        NO_ACTION = 0
        WRITE_NEXT_MACHINE_ORDER_PLAN = 1
        INITIATE_WRITE_ORDER_PLAN = 2
        GET_EVENTS = 3
    End Enum
    Private order_trigger As Integer
    Private order_trigger_value As Integer = 1
    ''' <summary>
    ''' Record number of the BizTalk side of the handshake: 0 means idle, and a positive machine
    ''' code means a plan is pending for that machine.
    ''' </summary>
    Private BizTalkWritesInBatch_record_link As Integer
    Private PlcWritesInBatch_record_link As Integer
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)
    Private connection_string As String
    Private setting As FileSettings
    ''' <summary>
    ''' Persisted first-in-first-out list of machine ids waiting for a plan, plus the time of the
    ''' last dequeue, which throttles writes.
    ''' </summary>
    Private writeQueue As MachineWriteQueue
    ''' <summary>
    ''' Supplies the server URL, the machine id to code conversion both ways, and node ids per line,
    ''' slot and item; Orders.Count is the number of order slots.
    ''' </summary>
    Private opcMap As PackingCellMachineMapping
    ''' <summary>
    ''' Orders are selected only when this column is non-empty; see GetOrderSql.
    ''' </summary>
    Private FRONT_MACHINE_QUANTITY_COLUMN As String = "part_info24"

    Public Sub New(ByVal machine_id As String, ByVal record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByVal connection_string As String)
        MyBase.New(10000)
        Me.connection_string = connection_string
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        ' The record link is part of the name, so instances built for different parameters get
        ' distinct module names and log files.
        moduleName = "PackingCellOrderModule_" & record_link
        loggFile = moduleName & "_" & machine_id
        Me.BizTalkWritesInBatch_record_link = record_link
        queueProcess_parameter_changes.MaxSize = 1000
    End Sub

    ''' <summary>
    ''' Returns False on every path; the only effect is starting the worker when the changed record
    ''' matches order_trigger.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If
            If processValue.Record_no = order_trigger Then
                StartWorker()
            Else
                Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        Dim moduleSetting = ModuleSettings
        ' The settings, the queue and the map are replaced from disk on each reload, and they must
        ' be loaded before DoWork runs because GetAction and the actions dereference them without
        ' null checks.
        setting = Me.LoadFromDisk(Of FileSettings)()
        OnLoggValue("Setting: " & setting.ToString())
        writeQueue = Me.LoadFromDisk(Of MachineWriteQueue)()
        opcMap = Me.LoadFromDisk(Of PackingCellMachineMapping)()
        OnLoggValue("Using map: ")
        OnLoggValue(opcMap.ToString())
        OnLoggValue("Using nodes: ")
        OnLoggValue(opcMap.GetNodes())
    End Sub

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' Exactly one action runs per pass, so a full plan takes at least two passes:
            ' initiate, then write.
            Select Case GetAction()
                Case Action.NO_ACTION
                    OnLoggValue("No action.")
                Case Action.WRITE_NEXT_MACHINE_ORDER_PLAN
                    OnLoggValue("Write plan")
                    WriteNextMachineOrderPlan()
                Case Action.INITIATE_WRITE_ORDER_PLAN
                    OnLoggValue("Initiate write plan")
                    InitiateWriteOrderPlan()
                Case Action.GET_EVENTS
                    OnLoggValue("Get events")
                    GetEvents()
            End Select
        Catch ex As Exception
            OnLoggValue("Exception in DoWork, message: " & ex.Message)
        End Try

    End Sub

    Private Sub WriteNextMachineOrderPlan()
        Try
            OnLoggValue("Get active machine from PLC")
            ' The code read here is the one InitiateWriteOrderPlan wrote; it names the machine
            ' line whose plan is written now.
            Dim code As Integer = GetBizTalkWritesInBatch()
            OnLoggValue("Code: " & code)
            Dim machineId As String = opcMap.GetId(code)
            OnLoggValue("Id: " & machineId)
            Dim erpResources As String() = GetErpResources(machineId)
            If erpResources.Length = 0 Then
                OnLoggValue("No erp-resources found for machine " & machineId)
            Else
                OnLoggValue("Machine " & machineId & " has the following erp-resources: " & String.Join(",", erpResources))
            End If

            Dim orders As IEnumerable(Of PackingOrder) = GetOrders(erpResources)
            ' Every order, padding included, is stamped with the line code so NodeId resolves its
            ' nodes under that line.
            For i As Integer = 0 To orders.Count - 1
                orders(i).MachineLine = code
            Next
            If orders.Count = 0 Then
                OnLoggValue("No orders found on machine " & machineId)
            Else
                ' The list position is the PLC slot: row i goes to slot i.
                For i As Integer = 0 To orders.Count - 1
                    OnLoggValue(orders(i).ToString)
                    WritePackingOrder(i, orders(i))
                Next
            End If
        Catch ex As Exception
            OnLoggValue("WriteNextMachineOrderPlan, message: " & ex.Message)
        End Try

        ' The reset sits outside the Try, so the parameter returns to 0 even when the lookup or
        ' the writes failed. BZAllowWrite then allows the next machine, which means a failed plan
        ' is not retried.
        WriteBizTalkWritesInBatch(0)
        Threading.Thread.Sleep(5000)
    End Sub

    ''' <summary>
    ''' Writes every field of one order to its node, found by line code, slot index and item key
    ''' from the map. The call order is fixed, but no call depends on another.
    ''' </summary>
    Private Sub WritePackingOrder(ByVal orderIndex As Integer, ByRef order As PackingOrder)
        ' Slots beyond the mapped count are skipped; for example, with 8 mapped slots, indexes 8
        ' and 9 are only logged.
        If orderIndex < opcMap.Orders.Count Then
            OnLoggValue("Writing order " & orderIndex)
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.MachineLine), order.MachineLine, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NrToolCavities), order.NrToolCavities, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.WeightPerProd), order.WeightPerProd, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NrInInternContainer), order.NrInInternContainer, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NrProdInBox), order.NrProdInBox, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NrProdInBag), order.NrProdInBag, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NrBoxOnPallet), order.NrBoxOnPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NrBagsArcaPallet), order.NrBagsArcaPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.PallPatternBag), order.PallPatternBag, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.TypeOfCarrier), order.TypeOfCarrier, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.TypeOfPackaging), order.TypeOfPackaging, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NrInOrder), order.NrInOrder, "", "")

            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.ArticleNrOnBox), order.ArticleNrOnBox, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NameOnBox), order.NameOnBox, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.BatchNrOnBox), order.BatchNrOnBox, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.DescriptionOnBox), order.DescriptionOnBox, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.CustomerInfoOnBox), order.CustomerInfoOnBox, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.SymbolOnBox), order.SymbolOnBox, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.PrinterLayoutOnBox), order.PrinterLayoutOnBox, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.ArticleNrOnPallet), order.ArticleNrOnPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.NameOnPallet), order.NameOnPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.BatchNrOnPallet), order.BatchNrOnPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.PalletDataOnPallet), order.PalletDataOnPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.CornerProtectionOnPallet), order.CornerProtectionOnPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.WrapOnPallet), order.WrapOnPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.StockStrategyOnPallet), order.StockStrategyOnPallet, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.Prio), order.Prio, "", "")
            WriteOPCUaValue(opcMap.ServerURL, opcMap.NodeId(order.MachineLine, orderIndex, opcMap.ItemMap.TiltProgram), order.TiltProgram, "", "")
        Else
            OnLoggValue("Orderindex " & orderIndex.ToString & " is outside mapped order area.")
        End If
    End Sub

    ''' <summary>
    ''' Decides the handshake step. Case by case: PLC 0, BizTalk 0, 12 s since the last dequeue and
    ''' a non-empty queue gives INITIATE. PLC 0, BizTalk 3 and 12 s gives WRITE_NEXT. A PLC value of
    ''' 1, or under 10 s elapsed, gives GET_EVENTS.
    ''' </summary>
    Private Function GetAction() As Action
        Try
            ' Each call re-reads the OPC values, and the ElseIf reads them again, so both counters
            ' can be read twice per pass.
            If PLCAllowWrite() AndAlso BZAllowWrite() AndAlso writeQueue.IsReadyToWrite AndAlso Me.writeQueue.HasOrdersToWrite Then
                Return Action.INITIATE_WRITE_ORDER_PLAN
            ElseIf PLCAllowWrite() AndAlso Not BZAllowWrite() AndAlso writeQueue.IsReadyToWrite Then
                Return Action.WRITE_NEXT_MACHINE_ORDER_PLAN
            Else
                Return Action.GET_EVENTS

            End If
        Catch ex As Exception
            ' BZAllowWrite rethrows read errors, which land here. PLCAllowWrite instead returns
            ' False on failure, which leads to GET_EVENTS, not NO_ACTION.
            OnLoggValue("Exception while determining action. NO_ACTION will be executed.")

        End Try
        Return Action.NO_ACTION
    End Function

    Private Sub InitiateWriteOrderPlan()
        Try
            'Set active machine to be written to PLC
            Dim machineId As String = Me.writeQueue.GetNextMachine()
            OnLoggValue("Next machine to write is " & machineId)
            Dim code As Short = opcMap.GetCode(machineId)
            OnLoggValue("Converted to code: " & code)
            ' A code of 0 or below writes nothing, but the machine has already left the queue, so
            ' it is dropped.
            If code > 0 Then
                Me.WriteOpcValue(Me.dictProcess_parameters(BizTalkWritesInBatch_record_link), code)
                OnLoggValue("Written machine_code to " & Me.dictProcess_parameters(BizTalkWritesInBatch_record_link).Opc_item)
            End If
            Threading.Thread.Sleep(5000)
            OnLoggValue("Write is initiated")
        Catch ex As Exception
            OnLoggValue("Exception in InitiateWriteOrderPlan, message: " & ex.Message)
        End Try
        ' Saved even after an exception, so a dequeued machine stays removed on disk.
        SaveToDisk(writeQueue)
    End Sub

    ''' <summary>
    ''' True only when the PLC node reads exactly 0; a failed read gives False.
    ''' </summary>
    Private Function PLCAllowWrite() As Boolean
        Dim PLCWritesInBatch As Integer
        Try
            OnLoggValue("ReadingPLCWrite from " & opcMap.ServerURL & " and item " & opcMap.GetPlcWriteInBatchNode)

            PLCWritesInBatch = ReadOpcUaValue(opcMap.ServerURL, opcMap.GetPlcWriteInBatchNode, "", "")
            OnLoggValue("PLCWritesInBatch: " & PLCWritesInBatch.ToString)
        Catch ex As Exception
            OnLoggValue("Unable to read PLCWritesInBatch, message: " & ex.Message)
            Return False
        End Try

        Dim allowWrite As Integer = 0
        Return PLCWritesInBatch = allowWrite
    End Function

    Private Sub WriteBizTalkWritesInBatch(ByVal code As Short)
        WriteOpcValue(Me.dictProcess_parameters(BizTalkWritesInBatch_record_link), code)
    End Sub

    ''' <summary>
    ''' No return type is declared, so the value is Object and is converted where an Integer is
    ''' expected.
    ''' </summary>
    Private Function GetBizTalkWritesInBatch()
        Return ReadOpcValue(Me.dictProcess_parameters(BizTalkWritesInBatch_record_link))
    End Function

    ''' <summary>
    ''' True only when the BizTalk parameter reads 0. Read errors are rethrown so GetAction can fall
    ''' back to NO_ACTION.
    ''' </summary>
    Private Function BZAllowWrite() As Boolean
        Dim BizTalkWritesInBatch As Integer
        Try
            BizTalkWritesInBatch = GetBizTalkWritesInBatch()
            OnLoggValue("BizTalkWritesInBatch: " & BizTalkWritesInBatch.ToString)
        Catch ex As Exception
            OnLoggValue("Unable to read BizTalkWritesInBatch, message: " & ex.Message)
            Throw
        End Try
        Dim allowWrite As Integer = 0
        Return BizTalkWritesInBatch = allowWrite
    End Function

    Private Sub GetEvents()
        Try
            OnLoggValue("Getting events with record_no " & setting.LastEventRecordNo)
            Dim req As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_events)
            ' A value of -1 means no event has been seen yet, so the call is made without a
            ' record_no filter.
            If setting.LastEventRecordNo <> -1 Then
                req.AddValue("record_no", setting.LastEventRecordNo)

            End If

            Dim res As FensavoReturnData = req.Execute()
            If res.ValidReturnData() Then
                OnLoggValue("New events found")
                Dim ds As DataSet = res.GetReturnValue()
                For Each dr As DataRow In ds.Tables(0).Rows
                    OnLoggValue("Event: " & dr.Item("record_no").ToString())

                    If setting.Events IsNot Nothing Then
                        ' DBNull becomes an empty string, so rows without a type or machine are
                        ' not queued.
                        Dim eventType As String = IIf(IsDBNull(dr.Item("event_type")), "", dr.Item("event_type"))
                        Dim machineId As String = IIf(IsDBNull(dr.Item("machine_id")), "", dr.Item("machine_id"))
                        If setting.Events.Contains(eventType) AndAlso String.IsNullOrWhiteSpace(machineId) = False Then
                            OnLoggValue("Received event: " & eventType & " on machine: " & machineId)
                            ' AddMachine ignores ids already waiting, so repeated events for one
                            ' machine queue it once.
                            writeQueue.AddMachine(machineId)
                        End If
                    End If

                    ' The cursor advances for every row, including ignored ones, so it ends at the
                    ' last row's record_no.
                    setting.LastEventRecordNo = dr.Item("record_no")
                Next
            End If
            ' Both objects are saved on every call, even when no events came back.
            SaveToDisk(setting)
            SaveToDisk(writeQueue)
        Catch ex As Exception
            OnLoggValue("Exception when in GetEvents, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one list position per slot: valid rows first, then PackingOrder.Empty padding up to
    ''' opcMap.Orders.Count. An invalid dataset returns an empty list, which writes nothing.
    ''' </summary>
    Private Function GetOrders(ByVal erpResources As String()) As IEnumerable(Of PackingOrder)
        Dim sql As String = GetOrderSql(erpResources)
        OnLoggValue("Getting orders with sql: " & sql)
        Dim ds As DataSet = ExecuteSqlQuery(sql, Me.connection_string, "", "NewDataTable", 15)


        Dim orders As New List(Of PackingOrder)
        If ds_is_valid(ds) Then
            For Each dr As DataRow In ds.Tables(0).Rows
                Try

                    ' A row that fails conversion is skipped, and the next row moves into its
                    ' slot.
                    orders.Add(New PackingOrder(dr))
                Catch ex As Exception
                    OnLoggValue("Exception in GetOrders when converting order from row to packingorder. Message: " & ex.Message)
                End Try
            Next
            ' For example, 3 orders and 8 mapped slots add 5 empty orders, so stale data in slots
            ' 3 to 7 is overwritten.
            While orders.Count < opcMap.Orders.Count
                Dim packingOrder As PackingOrder = PackingOrder.Empty
                orders.Add(packingOrder)
            End While
        End If
        Return orders
    End Function

    ''' <summary>
    ''' Joins the erp_resource values of the machine's rows into one distinct array, and returns an
    ''' empty array when the query gives no valid data.
    ''' </summary>
    Private Function GetErpResources(ByVal machineId As String) As String()
        Dim erpResourcesList As New List(Of String)
        Dim sql As String = Me.GetErpResourcesSql(machineId)
        OnLoggValue("Getting erp-resources with sql: " & sql)
        Dim ds As DataSet = ExecuteSqlQuery(sql, Me.connection_string, "", "NewDataTable", 15)
        If ds_is_valid(ds) Then
            Dim res As New List(Of String)
            For Each dr As DataRow In ds.Tables(0).Rows
                Dim erp_resources As String = IIf(IsDBNull(dr.Item("erp_resource")), "", dr.Item("erp_resource"))
                If String.IsNullOrWhiteSpace(erp_resources) Then
                    Continue For
                End If
                ' Values are "#"-separated lists: "R1#R2" and "R2#R3" give R1, R2, R2, R3, which
                ' Distinct reduces to R1, R2, R3.
                res.AddRange(Split(erp_resources, "#"))
            Next
            erpResourcesList.AddRange(res.Distinct)

        Else
            OnLoggValue("No erp-resources found on machine " & machineId)
        End If
        Return erpResourcesList.ToArray
    End Function

    Private Function GetErpResourcesSql(ByVal machineId As String) As String
        Dim sqlstring As New StringBuilder()
        ' Single quotes in the machine id are doubled; only active machines of StrCompany_id
        ' match.
        sqlstring.AppendLine("select erp_resource from object_machines where object_no = '" & Replace(machineId, "'", "''") & "' and company_id ='" & StrCompany_id & "' and isnull(machine_active, 0) = 1")
        Return sqlstring.ToString
    End Function

    ''' <summary>
    ''' Selects the earliest planned orders per ERP resource, kept in machine_id, for the resources
    ''' given.
    ''' </summary>
    Private Function GetOrderSql(ByVal erpResources As String()) As String
        Dim sqlString As New StringBuilder()
        sqlString.AppendLine("select * from")
        sqlString.AppendLine("(")
        ' Rank gives tied start times the same number, so a resource can return more than five
        ' rows.
        sqlString.AppendLine("SELECT *, Rank() ")
        sqlString.AppendLine("over (Partition BY machine_id")
        sqlString.AppendLine("ORDER BY planned_start_time asc) AS Rank")
        sqlString.AppendLine("FROM object_planned_work_order")
        sqlString.AppendLine("where")
        sqlString.AppendLine("company_id = '" & StrCompany_id & "'")
        sqlString.AppendLine("and ISNULL(" & FRONT_MACHINE_QUANTITY_COLUMN & ", '') <> ''")
        sqlString.AppendLine("and machine_id in")
        ' An empty list becomes IN (NULL), which matches no rows, so only padding is written.
        sqlString.AppendLine("(" & If(erpResources.Length = 0, "NULL", String.Join(",", erpResources.Select(Function(t) "'" & Replace(t, "'", "''") & "'"))) & ")")
        sqlString.AppendLine("and card_no not in")
        ' Leaves out cards with a non-cancelled pallet flag from the past year, measured from the
        ' local clock.
        sqlString.AppendLine("(select distinct card_no from object_pallet_flag_history where company_id = '" & StrCompany_id & "' and pallet_flag_type = 'pallet_flag' and status <> 'cancelled' and date >= '" & Now.AddYears(-1).ToString("yyyy-MM-dd HH:mm:ss") & "')")
        ' Keeps ranks 1 to 5 per machine_id, so two resources can yield ten or more rows.
        sqlString.AppendLine(") as opwo where Rank <= 5")
        Return sqlString.ToString()
    End Function

    Private Class FileSettings
        ''' <summary>
        ''' -1 marks that no event has been processed yet.
        ''' </summary>
        Public LastEventRecordNo As Integer = -1
        ''' <summary>
        ''' When null, no machine is ever queued; GetEvents only advances the cursor.
        ''' </summary>
        Public Events As String()

        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder()
            sb.AppendLine("LastEventRecordNo: " & LastEventRecordNo.ToString())
            If Events Is Nothing Then
                sb.Append("Not listening to any events.")
            Else
                sb.Append("Events: " & String.Join(",", Events))
            End If
            Return sb.ToString()
        End Function
    End Class

    Private Class MachineWriteQueue
        ''' <summary>
        ''' Holds distinct machine ids in arrival order; GetNextMachine takes from the front.
        ''' </summary>
        Public queue As New List(Of String)
        ''' <summary>
        ''' Starting at Now means a newly constructed queue waits 10 s before its first write.
        ''' </summary>
        Public lastWrite As DateTime = Now
        Public Sub AddMachine(ByVal machine_id As String)
            If queue.Contains(machine_id) = False Then
                queue.Add(machine_id)

            End If
        End Sub
        Public Function IsReadyToWrite() As Boolean
            ' For example, a dequeue at time T makes this true from T plus 10 s.
            Return lastWrite <= Now.AddSeconds(-10)
        End Function


        Public Function HasOrdersToWrite() As Boolean
            Return queue.Count > 0
        End Function
        Public Function GetNextMachine() As String
            lastWrite = Now
            ' Throws on an empty list; GetAction checks HasOrdersToWrite before choosing the
            ' action that calls this.
            Dim returnvalue As String = queue.Item(0)
            queue.RemoveAt(0)
            Return returnvalue
        End Function

    End Class
End Class
