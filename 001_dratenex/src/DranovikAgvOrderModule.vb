' Answers order requests from a PLC by looking up the order running on the requesting machine and
' writing its data back to the PLC. A change on the trigger record starts the worker. DoWork then
' checks the request flags, reads the machine number, and maps it to a machine id using the map
' that ReloadSettings loads from disk. It fetches the first running order from the web service and
' writes its fields to the linked records. Finally it writes an error code and sets the done flag.
' ReloadSettings must have filled the record links and the map first, otherwise DoWork returns
' without answering.
Imports System.Text
Imports System.Threading

Public Class DranovikAgvOrderModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Machine numbers as the PLC sends them, keyed to the machine ids the order service expects;
    ''' loaded from disk in ReloadSettings and only read afterwards.
    ''' </summary>
    Private Class MachineMap
        Public Map As Dictionary(Of Integer, String)

        ''' <summary>
        ''' Formats the map for the log; a map whose dictionary is Nothing prints as empty instead
        ''' of throwing.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim s As StringBuilder = New StringBuilder
            If (Map Is Nothing) Then
                s.AppendLine("Machine map is empty.")
            Else
                s.AppendLine("Mapped machines:")
                For Each kvp As KeyValuePair(Of Integer, String) In Me.Map
                    s.AppendLine(kvp.Key.ToString & " - " & kvp.Value)
                Next
            End If
            Return s.ToString
        End Function
    End Class

    ''' <summary>
    ''' Codes written to the PLC error record at the end of each handled request. NoError (0) is
    ''' also the value GetOrderFlagsSet requires before a new request is taken, so any other code
    ''' left in the record blocks new requests until it is cleared.
    ''' </summary>
    Private Class OrderLoadErrors
        Public Shared NoError As Integer = 0
        Public Shared UnableToMapMachine As Integer = 1
        Public Shared UnableToGetOrders As Integer = 2
        Public Shared NoOrdersFound As Integer = 3
        Public Shared UnableToCalculateNumberOfPallets As Integer = 4
        Public Shared UnknownError As Integer = 5
        Public Shared InvalidRequest As Integer = 6
        Public Shared WriteOrderError As Integer = 7
    End Class

    ''' <summary>
    ''' Built from the machine number read from the PLC; MachineId stays Nothing until DoWork finds
    ''' the number in the machine map.
    ''' </summary>
    Private Class LoadOrderRequest
        Public MachineNumber As Integer = -1
        Public MachineId As String
        Public Sub New(MachineNumber As Integer)
            Me.MachineNumber = MachineNumber
        End Sub
        Friend Function IsValid() As Boolean
            ' Valid only when the number is positive and a mapped id is present; e.g. number 0 or
            ' an unmapped number gives False.
            Return Me.MachineNumber > 0 AndAlso Not String.IsNullOrWhiteSpace(Me.MachineId)
        End Function
        Public Overrides Function ToString() As String
            Return "MachineNumber: " & Me.MachineNumber & " - MachineID: " & Me.MachineId & ", Valid: " & Me.IsValid.ToString
        End Function
    End Class

    ''' <summary>
    ''' Order data copied from the first row of the running-orders result and written field by field
    ''' in WriteOrder.
    ''' </summary>
    Private Class WorkOrder
        Public pp As String
        Public PartNo As String
        Public PartDescription As String
        ''' <summary>
        ''' Whole pallets needed, rounded up from order quantity over quantity per pallet in
        ''' GetRunningWorkOrder.
        ''' </summary>
        Public NumberOfPallets As Integer
        Public OperationNumber As Integer
        Public ProgramNumberForWrapper As Integer
        Public PalletLabelingType As Integer
        Public Overrides Function ToString() As String
            Dim s As StringBuilder = New StringBuilder
            s.AppendLine("WorkOrder:" & Me.pp)
            s.AppendLine("PartNo:" & Me.PartNo)
            s.AppendLine("PartDescription:" & Me.PartDescription)
            s.AppendLine("NumberOfPallets:" & Me.NumberOfPallets)
            s.AppendLine("OperationNumber:" & Me.OperationNumber)
            s.AppendLine("ProgramNumberForWrapper:" & Me.ProgramNumberForWrapper)
            s.AppendLine("PalletLabelingType:" & Me.PalletLabelingType)
            Return s.ToString
        End Function

    End Class

    ''' <summary>
    ''' Marker exceptions that let GetRunningWorkOrder report which step failed, so DoWork can pick
    ''' the matching OrderLoadErrors code.
    ''' </summary>
    Private Class NoOrderStartedException : Inherits Exception
    End Class
    Private Class UnableToCalculateNumberOfPalletsException : Inherits Exception
    End Class
    Private Class UnableToGetRunningOrdersException : Inherits Exception
    End Class

    ''' <summary>
    ''' Shared with the owner through the constructor; records are looked up by the record numbers
    ''' held in the link fields below.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    Private order_request_trigger As Integer
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)()

    ''' <summary>
    ''' Record numbers of the PLC values this module reads and writes, filled from module settings;
    ''' -1 marks a setting that was missing or unreadable.
    ''' </summary>
    Private write_order_data_machine_no_record_link As Integer
    Private write_error_id_record_link As Integer
    Private write_done_record_link As Integer
    Private write_work_order_record_link As Integer
    Private write_part_no_record_link As Integer
    Private write_part_description_record_link As Integer
    Private write_operation_number_record_link As Integer
    Private write_number_of_pallets_record_link As Integer
    Private write_wrapper_program_number_record_link As Integer
    Private write_pallet_label_record_link As Integer

    ''' <summary>
    ''' Setting keys used to look up each link in ModuleSettings.
    ''' </summary>
    Private write_order_data_machine_no_record_link_module_setting As String = "write_order_data_machine_no_record_link"
    Private write_error_id_record_link_module_setting As String = "write_error_id_record_link"
    Private write_done_record_link_module_setting As String = "write_done_record_link"
    Private write_work_order_record_link_module_setting As String = "write_work_order_record_link"
    Private write_part_no_record_link_module_setting As String = "write_part_no_record_link"
    Private write_part_description_record_link_module_setting As String = "write_part_description_record_link"
    Private write_operation_number_record_link_module_setting As String = "write_operation_number_record_link"
    Private write_number_of_pallets_record_link_module_setting As String = "write_number_of_pallets_record_link"
    Private write_wrapper_program_number_record_link_module_setting As String = "write_wrapper_program_number_record_link"
    Private write_pallet_label_record_link_module_setting As String = "write_pallet_label_record_link"

    Private map As MachineMap

    Public Sub New(ByVal machine_id As String, ByVal record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        ' The trigger record number is part of the module and log names, so instances watching
        ' different trigger records log separately.
        moduleName = "DranovikAgvOrderModule" & "_" & record_link
        loggFile = moduleName & "_" & machine_id
        Me.order_request_trigger = record_link
        Me.queueProcess_parameter_changes.MaxSize = 1000
    End Sub

    ''' <summary>
    ''' Reacts only to changes on the trigger record and returns False on every path. DoWork decides
    ''' from the current flag values, not from this processValue, so any change on that record just
    ''' causes the flags to be checked again.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False

            If processValue.Record_no = order_request_trigger Then
                StartWorker()
            Else
                Return False
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & Me.moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()

        ' Each link is read on its own, so one missing or non-numeric setting sets only that link
        ' to -1 and logs it. If ModuleSettings is Nothing, the links keep their previous values,
        ' which start at 0.
        If (ModuleSettings IsNot Nothing) Then
            Try
                write_order_data_machine_no_record_link = ModuleSettings.Item(write_order_data_machine_no_record_link_module_setting)
            Catch ex As Exception
                write_order_data_machine_no_record_link = -1
                OnLoggValue("Setting " & write_order_data_machine_no_record_link_module_setting & " is missing.")
            End Try
            Try
                write_error_id_record_link = ModuleSettings.Item(write_error_id_record_link_module_setting)
            Catch ex As Exception
                write_error_id_record_link = -1
                OnLoggValue("Setting " & write_error_id_record_link_module_setting & " is missing.")
            End Try
            Try
                write_done_record_link = ModuleSettings.Item(write_done_record_link_module_setting)
            Catch ex As Exception
                write_done_record_link = -1
                OnLoggValue("Setting " & write_done_record_link_module_setting & " is missing.")
            End Try
            Try
                write_work_order_record_link = ModuleSettings.Item(write_work_order_record_link_module_setting)
            Catch ex As Exception
                write_work_order_record_link = -1
                OnLoggValue("Setting " & write_work_order_record_link_module_setting & " is missing.")
            End Try
            Try
                write_part_no_record_link = ModuleSettings.Item(write_part_no_record_link_module_setting)
            Catch ex As Exception
                write_part_no_record_link = -1
                OnLoggValue("Setting " & write_part_no_record_link_module_setting & " is missing.")
            End Try
            Try
                write_part_description_record_link = ModuleSettings.Item(write_part_description_record_link_module_setting)
            Catch ex As Exception
                write_part_description_record_link = -1
                OnLoggValue("Setting " & write_part_description_record_link_module_setting & " is missing.")
            End Try
            Try
                write_operation_number_record_link = ModuleSettings.Item(write_operation_number_record_link_module_setting)
            Catch ex As Exception
                write_operation_number_record_link = -1
                OnLoggValue("Setting " & write_operation_number_record_link_module_setting & " is missing.")
            End Try
            Try
                write_number_of_pallets_record_link = ModuleSettings.Item(write_number_of_pallets_record_link_module_setting)
            Catch ex As Exception
                write_number_of_pallets_record_link = -1
                OnLoggValue("Setting " & write_number_of_pallets_record_link_module_setting & " is missing.")
            End Try
            Try
                write_wrapper_program_number_record_link = ModuleSettings.Item(write_wrapper_program_number_record_link_module_setting)
            Catch ex As Exception
                write_wrapper_program_number_record_link = -1
                OnLoggValue("Setting " & write_wrapper_program_number_record_link_module_setting & " is missing.")
            End Try
            Try
                write_pallet_label_record_link = ModuleSettings.Item(write_pallet_label_record_link_module_setting)
            Catch ex As Exception
                write_pallet_label_record_link = -1
                OnLoggValue("Setting " & write_pallet_label_record_link_module_setting & " is missing.")
            End Try
        End If

        Try
            ' A map that fails to load, or that is absent, leaves map as Nothing; DoWork then does
            ' nothing until a later reload finds one.
            map = LoadFromDisk(Of MachineMap)()
        Catch ex As Exception
            map = Nothing
            OnLoggValue("Unable to load machinemap, message: " & ex.Message)
        End Try
        If map Is Nothing Then
            OnLoggValue("No machine map found.")
        Else
            OnLoggValue("Machine map loaded: " & map.ToString)
        End If

    End Sub

    ''' <summary>
    ''' Only the trigger, error and done records are required here, because DoWork always touches
    ''' these three. The machine-number and order links are missing-checked later:
    ''' GetLoadOrderRequest catches the lookup failure, and WriteOrder checks each key.
    ''' </summary>
    Private Function ProcessValuesConfigured() As Boolean
        Return Me.dictProcess_parameters.ContainsKey(Me.order_request_trigger) _
            AndAlso Me.dictProcess_parameters.ContainsKey(Me.write_error_id_record_link) _
            AndAlso Me.dictProcess_parameters.ContainsKey(Me.write_done_record_link)
    End Function

    ''' <summary>
    ''' A request is pending when the trigger is True, the done flag is False and the error record
    ''' holds NoError. After DoWork sets done, the same request is not picked up again until done
    ''' goes back to False.
    ''' </summary>
    Private Function GetOrderFlagsSet()
        Return Me.dictProcess_parameters.Item(Me.order_request_trigger).vtqItem.Value = True _
               AndAlso Me.dictProcess_parameters.Item(Me.write_done_record_link).vtqItem.Value = False _
               AndAlso Me.dictProcess_parameters.Item(Me.write_error_id_record_link).vtqItem.Value = OrderLoadErrors.NoError
    End Function

    ''' <summary>
    ''' Any failure while looking up the machine-number record or reading it is logged and turned
    ''' into Nothing, which DoWork reports as InvalidRequest.
    ''' </summary>
    Private Function GetLoadOrderRequest() As LoadOrderRequest
        Try
            Return New LoadOrderRequest(ReadOpcValue(Me.dictProcess_parameters.Item(Me.write_order_data_machine_no_record_link)))
        Catch ex As Exception
            OnLoggValue("Error when getting load order request, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Only the first row of the result is used, even if several orders run on the machine. An
    ''' empty or invalid DataSet raises NoOrderStartedException.
    ''' </summary>
    Private Function GetRunningWorkOrder(ByRef orderRequest As LoadOrderRequest) As WorkOrder
        Try
            Dim ds As DataSet
            ds = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, orderRequest.MachineId, False)
            If IsValid(ds) AndAlso ds.Tables(0).Rows.Count > 0 Then
                Dim order As New WorkOrder
                order.pp = ds.Tables(0).Rows(0)("work_order_no")
                order.PartNo = ds.Tables(0).Rows(0)("part_no")
                order.PartDescription = ds.Tables(0).Rows(0)("part_description")
                order.OperationNumber = ds.Tables(0).Rows(0)("op_number")
                Try
                    ' Rounds up so that a partial pallet counts as a whole one: quantity 250 with
                    ' 40 per pallet gives 6.25, which becomes 7. A missing or zero per-pallet
                    ' value makes the division or the Integer conversion throw, which is reported
                    ' as UnableToCalculateNumberOfPalletsException.
                    order.NumberOfPallets = Math.Ceiling(ds.Tables(0).Rows(0)("work_order_qty") / ds.Tables(0).Rows(0)("qty_per_pallet"))
                Catch ex As Exception
                    OnLoggValue("Unable to calculate number of pallets. Message: " & ex.Message)
                    Throw New UnableToCalculateNumberOfPalletsException
                End Try
                ' These two fields are always sent as 0; nothing in the query result sets them.
                order.PalletLabelingType = 0
                order.ProgramNumberForWrapper = 0
                Return order
            Else
                OnLoggValue("No running order started.")
                Throw New NoOrderStartedException
            End If
        Catch ex As NoOrderStartedException
            Throw
        Catch ex As UnableToCalculateNumberOfPalletsException
            Throw
        Catch ex As Exception
            OnLoggValue("Exception when getting running work order for " & orderRequest.ToString & ", message: " & ex.Message)
            Throw New UnableToGetRunningOrdersException
        End Try
    End Function

    ''' <summary>
    ''' Writes the order fields one record at a time, in a fixed order, and stops at the first
    ''' missing link or failed write. Fields written before that point stay in the PLC. DoWork turns
    ''' any exception from here into WriteOrderError.
    ''' </summary>
    Private Sub WriteOrder(ByRef order As WorkOrder)
        OnLoggValue("Writing order " & order.ToString)
        If Me.dictProcess_parameters.ContainsKey(Me.write_work_order_record_link) Then
            If Not WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_work_order_record_link), order.pp) Then
                Throw New Exception("Unable to write order to PLC")
            End If
        Else
            Throw New Exception("Write order link is missing.")
        End If
        If Me.dictProcess_parameters.ContainsKey(Me.write_part_no_record_link) Then
            If Not WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_part_no_record_link), order.PartNo) Then
                Throw New Exception("Unable to write part to PLC")
            End If
        Else
            Throw New Exception("Write part number link is missing.")
        End If
        If Me.dictProcess_parameters.ContainsKey(Me.write_part_description_record_link) Then
            If Not WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_part_description_record_link), order.PartDescription) Then
                Throw New Exception("Unable to write part description to PLC")
            End If
        Else
            Throw New Exception("Write part description link is missing.")
        End If
        If Me.dictProcess_parameters.ContainsKey(Me.write_number_of_pallets_record_link) Then
            If Not WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_number_of_pallets_record_link), order.NumberOfPallets) Then
                Throw New Exception("Unable to write number of pallets to PLC")
            End If
        Else
            Throw New Exception("Write number of pallets link is missing.")
        End If
        If Me.dictProcess_parameters.ContainsKey(Me.write_operation_number_record_link) Then
            If Not WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_operation_number_record_link), order.OperationNumber) Then
                Throw New Exception("Unable to write operation number to PLC")
            End If
        Else
            Throw New Exception("Write operation number link is missing.")
        End If
        If Me.dictProcess_parameters.ContainsKey(Me.write_pallet_label_record_link) Then
            If Not WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_pallet_label_record_link), order.PalletLabelingType) Then
                Throw New Exception("Unable to write pallet labeling type to PLC")
            End If
        Else
            Throw New Exception("Write pallet label link is missing.")
        End If
        If Me.dictProcess_parameters.ContainsKey(Me.write_wrapper_program_number_record_link) Then
            If Not WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_wrapper_program_number_record_link), order.ProgramNumberForWrapper) Then
                Throw New Exception("Unable to write order to PLC")
            End If
        Else
            Throw New Exception("Write wrapper program link is missing.")
        End If

    End Sub

    ''' <summary>
    ''' Handles at most one request per pass. On every path past the flag check, the error code is
    ''' written to the error record before the done flag. When the map is missing, the pass returns
    ''' before reading the flags, so a pending request stays unanswered.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

        Try

            ' Without the parameters or the three required records there is nothing to read or
            ' answer, so the pass ends quietly.
            If Me.dictProcess_parameters Is Nothing Then Return
            If Not ProcessValuesConfigured() Then Return

            'This is a one-shot function
            If map Is Nothing OrElse map.Map Is Nothing Then Return
            If GetOrderFlagsSet() Then
                Dim orderRequest As LoadOrderRequest = GetLoadOrderRequest()
                ' Starts at NoError and is overwritten by the first failure, so a request that
                ' loads and writes successfully reports 0.
                Dim errorId As Integer = OrderLoadErrors.NoError
                If orderRequest IsNot Nothing Then
                    'map machine
                    If map.Map.ContainsKey(orderRequest.MachineNumber) Then
                        orderRequest.MachineId = map.Map.Item(orderRequest.MachineNumber)
                    End If
                    OnLoggValue("OrderRequest: " & orderRequest.ToString)
                    If Not String.IsNullOrWhiteSpace(orderRequest.MachineId) Then
                        Try
                            Dim order As WorkOrder = GetRunningWorkOrder(orderRequest)
                            ' Write failures get their own try block so they report
                            ' WriteOrderError. Otherwise the outer handlers would class them as
                            ' UnknownError.
                            Try
                                WriteOrder(order)
                            Catch ex As Exception
                                errorId = OrderLoadErrors.WriteOrderError
                                OnLoggValue("Exception while writing order. Message: " & ex.Message)
                            End Try
                        Catch ex As NoOrderStartedException
                            errorId = OrderLoadErrors.NoOrdersFound
                            OnLoggValue("NoOrdersStarted exception")
                        Catch ex As UnableToCalculateNumberOfPalletsException
                            errorId = OrderLoadErrors.UnableToCalculateNumberOfPallets
                            OnLoggValue("NoOrdersStarted exception")
                        Catch ex As UnableToGetRunningOrdersException
                            errorId = OrderLoadErrors.UnableToGetOrders
                            OnLoggValue("NoOrdersStarted exception")
                        Catch ex As Exception
                            errorId = OrderLoadErrors.UnknownError
                            OnLoggValue("Exception in DoWork - GetRunningWorkOrder. UnknownError. Message: " & ex.Message)
                        End Try
                    Else
                        errorId = OrderLoadErrors.UnableToMapMachine
                        OnLoggValue("Unable to map " & orderRequest.MachineNumber & " to a machine.")
                    End If
                Else
                    OnLoggValue("Unable to get order request.")
                    errorId = OrderLoadErrors.InvalidRequest
                End If

                ' The done flag is set only after the error code has been written. If the code
                ' cannot be written, done stays False and the request remains pending for a later
                ' pass.
                If WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_error_id_record_link), errorId) Then
                    WriteOpcValue(Me.dictProcess_parameters.Item(Me.write_done_record_link), True)
                Else
                    OnLoggValue("Unable to write error code " & errorId & " to PLC, done flag not set.")
                End If

                ' Holds the worker for five seconds after each answered request before the pass
                ' ends.
                Thread.Sleep(5000)
            End If

        Catch ex As Exception

            ' Any unexpected failure, including a lookup on a record removed from the dictionary,
            ' is logged; in that case the done flag may not be set.
            OnLoggValue("Exception in " & Me.moduleName & " - DoWork, message: " & ex.Message)
        End Try

    End Sub
End Class
