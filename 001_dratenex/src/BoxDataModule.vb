' Each cycle checks a box-read flag and, when it is set, reports the counted quantity of every
' configured box. Box settings come from ModuleSettings through ReloadSettings, which rebuilds one
' MachineBox per cavity. On each DoWork cycle, IsFlagSet gates the work, each MachineBox reads its
' values from the shared process-parameter dictionary, and each synchronized box with a positive
' quantity becomes an SQL write. The cycle then optionally raises FirstBox/LastBox events and a
' grouped email about orders not currently running. Finally it writes the flag back to its
' completed value over OPC DA and closes the integration-log entry opened at the start.
Imports System.ComponentModel
Imports System.Threading
Imports System.Threading.Thread
Imports Newtonsoft.Json

Public Class BoxDataModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Shared with the caller and keyed by integer record number; every link field and every
    ''' MachineBox record number below is a key into this dictionary.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    ''' <summary>
    ''' Record number of the flag parameter; -1 makes IsFlagSet return False, so no reporting ever
    ''' happens.
    ''' </summary>
    Private box_read_flag As Integer
    ''' <summary>
    ''' These three values, with the item id below, are used only when writing the completed value
    ''' back to the flag over OPC DA at the end of a cycle.
    ''' </summary>
    Private box_read_flag_machine_name As String
    Private box_read_flag_server_class As String
    Private box_read_flag_item_id As String

    ''' <summary>
    ''' Starts with four empty slots; both box loops in DoWork skip Nothing entries, so nothing is
    ''' reported until ReloadSettings has filled the array.
    ''' </summary>
    Private machineBoxes() As MachineBox = New MachineBox(3) {}

    ''' <summary>
    ''' IsFlagSet only passes when the flag reads exactly -1; after reporting, DoWork writes the
    ''' completed value 0 back to the flag.
    ''' </summary>
    Private box_read_flag_trigger_value As Integer = -1
    Private box_read_flag_completed_value As Integer = 0

    ''' <summary>
    ''' Capped at 1000 entries by the constructor.
    ''' </summary>
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)

    Private connection_string As String

    ''' <summary>
    ''' Base names of the per-box settings: ReloadSettings lowercases them and appends the 1-based
    ''' box number, so box index 0 reads "order_run_id1", "box_id1" and so on.
    ''' </summary>
    Public Order_run_id_module_setting As String = "Order_run_id"
    Public Machine_module_setting As String = "Machine"
    Public Box_id_module_setting As String = "Box_id"
    Public Box_qty_module_setting As String = "Box_qty"
    Public Part_no_module_setting As String = "Part_no"
    Public Order_no_module_setting As String = "Order_no"
    Public Pallet_no_module_setting As String = "Pallet_no"
    Public Cavity_no_module_setting As String = "Cavity_no"

    ''' <summary>
    ''' Module-level settings read once per reload without a box number; a missing or non-numeric
    ''' value leaves the matching link at -1.
    ''' </summary>
    Private Operationg_mode_module_setting As String = "Operating_mode"
    Private Interface_state_module_setting As String = "Interface_state"
    Private Message_group_module_setting As String = "Message_group"
    Private Number_of_cavities_setting As String = "Number_of_cavities"

    ''' <summary>
    ''' Record numbers resolved by ReloadSettings, or -1 when the setting is missing or fails CInt;
    ''' IsFlagSet and DoWork treat -1 as "not configured".
    ''' </summary>
    Private Operating_mode_link As Integer
    Private Interface_state_link As Integer
    Private Message_group_link As Integer
    Private First_box_link As Integer
    Private Last_box_link As Integer

    Private First_box_link_module_setting As String = "First_box"
    Private Last_box_link_module_setting As String = "Last_box"

    ''' <summary>
    ''' Only a value above 0 turns on the running-order quantity check for FirstBox events; -1 or 0
    ''' means every FirstBox event is created.
    ''' </summary>
    Private Minimum_order_quantity_for_first_box As Integer = -1
    Private Minimum_order_quantity_for_first_box_module_setting As String = "Minimum_order_quantity_for_first_box"

    ''' <summary>
    ''' IsFlagSet compares the cached values of the operating-mode and interface-state parameters
    ''' against these two constants.
    ''' </summary>
    Private Shared OPERATING_MODE_AUTO As Integer = 0
    Private Shared INTERFACE_STATE_CONNECTED As Integer = 1

    ''' <summary>
    ''' Stores the identifiers and the shared dictionary only; the links and boxes stay unset until
    ''' ReloadSettings runs.
    ''' </summary>
    Public Sub New(machine_id As String, box_read_flag As Integer, box_read_flag_machine_name As String, box_read_flag_server_class As String, box_read_flag_item_id As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String)
        MyBase.New(1000)

        Me.machine_id = machine_id
        Me.box_read_flag = box_read_flag
        Me.dictProcess_parameters = dictProcess_parameters
        Me.box_read_flag_machine_name = box_read_flag_machine_name
        Me.box_read_flag_server_class = box_read_flag_server_class
        Me.box_read_flag_item_id = box_read_flag_item_id

        Me.connection_string = connection_string

        ' The log file name joins the module name and machine id, so machine "M1" logs to
        ' "BoxDataModule_M1".
        Me.moduleName = "BoxDataModule"
        Me.loggFile = Me.moduleName + "_" + machine_id


        queueProcess_parameter_changes.MaxSize = 1000


    End Sub

    ''' <summary>
    ''' One reporting cycle. It only acts when IsFlagSet passes. The order inside a cycle is:
    ''' synchronize boxes, open the integration log, read the first/last flags, write each box, send
    ''' events and the email, clear the flag, then close the log.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As DoWorkEventArgs)
        MyBase.DoWork(sender, e)

        Try
            ' Nothing below runs unless the flag, operating mode and interface state all match;
            ' otherwise the cycle ends at once.
            If IsFlagSet() = True Then
                ' Blocks this worker for five seconds before any box value is read.
                Thread.Sleep(5000)

                'check machine boxes.

                For Each mb In Me.machineBoxes
                    ' A box whose settings were incomplete was built with Initialized False, so it
                    ' is only logged here and never synchronized. Its Synchronized field therefore
                    ' stays False and it is reported as failed in the loop below.
                    If mb Is Nothing = False Then
                        If mb.Initialized = True Then
                            mb.Synchronize(dictProcess_parameters)
                        Else
                            OnLoggValue("Box is not initialized. " + mb.ToString)
                        End If
                    End If
                Next



                'synchronisera ut alla rader om det inte fungerar
                'kolla även orderkörningarna den aktuella maskinen.
                'hitta order som inte körs.

                'strorder -> orderkörningar på maskinen.
                'system-message om så har skett.

                Dim jalvonor As String = ""




                ' Extra parameter logging runs only for this one machine id.
                If machine_id = "M520" Then
                    LoggExtra()
                End If


                ' Opens an insert entry and keeps its record number, so the closing call at the
                ' end of the cycle can update the same entry. If the insert fails this is -1, and
                ' the closing call then takes the insert branch instead.
                Dim integrationLogId As Integer = UpdateIntegrationLog("new", "Reporting " + machineBoxes.Length.ToString + " boxes.", "")




                Dim firstBox As Boolean = False
                ' A missing link (-1) is simply absent from the dictionary, so firstBox stays
                ' False; a read failure also leaves it False.
                If dictProcess_parameters.ContainsKey(Me.First_box_link) Then
                    Try
                        firstBox = ReadOpcValue(dictProcess_parameters(Me.First_box_link))
                    Catch ex As Exception
                        OnLoggValue("Exception when reading firstBox. Message: " + ex.Message)
                        firstBox = False
                    End Try
                End If


                Dim lastBox As Boolean = False
                If dictProcess_parameters.ContainsKey(Me.Last_box_link) Then
                    Try
                        lastBox = ReadOpcValue(dictProcess_parameters(Me.Last_box_link))
                    Catch ex As Exception
                        OnLoggValue("Exception when reading lastBox. Message: " + ex.Message)
                        lastBox = False
                    End Try
                End If

                ' Groups the reported boxes by order number so that each order gets one event. For
                ' example, boxes 0 and 2 on order "A" with ids "X" and "Z" give
                ' {"work_order_no":"A","box_id_0":"X","box_id_2":"Z"}.
                Dim foundLartarPerOrder As New Dictionary(Of String, Dictionary(Of String, String))

                For i = 0 To machineBoxes.Length - 1
                    If machineBoxes(i) Is Nothing = False Then

                        ' Boxes that failed to synchronize are neither written nor included in
                        ' events; they are only logged in the Else branch.
                        If machineBoxes(i).Synchronized = True Then

                            ' A box with zero quantity, which is also the value left after a
                            ' failed quantity read, produces no SQL write, no event entry and no
                            ' running-order check.
                            If machineBoxes(i).Box_qty > 0 Then

                                Try
                                    ' The first box seen for an order creates its inner dictionary
                                    ' and stores the order number once.
                                    If foundLartarPerOrder.ContainsKey(machineBoxes(i).Order_no) = False Then
                                        foundLartarPerOrder.Add(machineBoxes(i).Order_no, New Dictionary(Of String, String))
                                        foundLartarPerOrder(machineBoxes(i).Order_no).Add("work_order_no", machineBoxes(i).Order_no)
                                    End If

                                    ' The key includes the box index, so each box keeps its own
                                    ' entry even when several boxes share an order.
                                    If foundLartarPerOrder(machineBoxes(i).Order_no).ContainsKey("box_id_" + i.ToString) = False Then
                                        foundLartarPerOrder(machineBoxes(i).Order_no).Add("box_id_" + i.ToString, machineBoxes(i).Box_id)
                                    End If
                                Catch ex As Exception
                                    OnLoggValue("Exception when preparing FirstBox/LastBox event message. Message: " + ex.Message)
                                End Try


                                ' The flag parameter builds the good-quantity write for this box.
                                ' It is safe to index it here because IsFlagSet already checked
                                ' that the key exists.
                                Dim sqlWrite As SQL_Write = dictProcess_parameters(Me.box_read_flag).get_good_qty_sql_write(Me.connection_string, machineBoxes(i).Box_qty, machineBoxes(i).Order_no, machineBoxes(i).Box_id, machineBoxes(i).Pallet_no, machineBoxes(i).Cavity_no, machineBoxes(i).Order_run_id)
                                OnExecuteSQL(sqlWrite)



                                'check if order is running.
                                If Me.Message_group_link <> -1 Then
                                    ' The running-order check, and the email it feeds, only
                                    ' happens when a message group is configured.
                                    OnLoggValue("Reporting on order " + machineBoxes(i).Order_no + " on machine " + dictProcess_parameters(Me.box_read_flag).Machine_id + ", check if this order is currently running on this machine.")


                                    Dim dsRunningOrdersMachine As DataSet
                                    Dim currentlyRunning As Boolean = False

                                    Try
                                        ' Queried once per reported box; if the call throws, the
                                        ' set is Nothing and the box counts as not running.
                                        dsRunningOrdersMachine = objws.fensavo_get_running_orders_machine_ds(StrCompany_id, StrCompany_key, dictProcess_parameters(Me.box_read_flag).Machine_id)
                                    Catch dException As Exception
                                        dsRunningOrdersMachine = Nothing
                                        OnLoggValue("Exception in BoxDataModule when looking for running orders.")
                                    End Try

                                    If ds_is_valid(dsRunningOrdersMachine) Then
                                        OnLoggValue("Running orders found")
                                        For Each dr As DataRow In dsRunningOrdersMachine.Tables(0).Rows

                                            ' A DBNull order number becomes "" and is skipped
                                            ' below, so it can never match a box.
                                            Dim order_no As String = IIf(IsDBNull(dr("work_order_no")) = True, "", dr("work_order_no"))

                                            OnLoggValue("Checking on running order: " + order_no)
                                            If String.IsNullOrEmpty(order_no) = False Then
                                                ' Plain string equality; the box counts as running
                                                ' if any row matches.
                                                If order_no = machineBoxes(i).Order_no Then
                                                    currentlyRunning = True
                                                    OnLoggValue("Order is running")
                                                End If
                                            End If
                                        Next
                                    Else
                                        OnLoggValue("No running orders found.")
                                    End If

                                    ' A box on an order that is not running is added to jalvonor.
                                    ' The heading is written only when jalvonor is still empty, so
                                    ' all such boxes share one message built from their ToText
                                    ' output.
                                    If currentlyRunning = False Then
                                        OnLoggValue("Order is no running when reporting: " + vbNewLine + machineBoxes(i).ToString)

                                        If String.IsNullOrEmpty(jalvonor) Then
                                            jalvonor = "Följande rapportering har gjorts på en order som nu inte körs i maskinen: " + vbNewLine + vbNewLine
                                        End If
                                        jalvonor = jalvonor + vbNewLine + "Låda " + (i + 1).ToString + vbNewLine
                                        jalvonor = jalvonor + machineBoxes(i).ToText + vbNewLine
                                    End If
                                End If

                            End If

                            ' The box detail is logged for every synchronized box, including boxes
                            ' with zero quantity.
                            Me.OnLoggValue("[Begin Box " + i.ToString + "]")
                            Me.OnLoggValue(machineBoxes(i).ToString)
                            Me.OnLoggValue("[End Box " + i.ToString + "]")
                        Else
                            OnLoggValue("Machine box: " + i.ToString + " failed to synchronize.")
                        End If
                    End If
                Next

                Try
                    ' Handles FirstBox. The running orders are fetched once here, and only when a
                    ' positive minimum quantity is configured; otherwise the set stays Nothing and
                    ' no order is suppressed.
                    If firstBox = True Then
                        Dim dsRunningOrdersMachine As DataSet = Nothing

                        If Minimum_order_quantity_for_first_box > 0 Then

                            Try
                                dsRunningOrdersMachine = objws.fensavo_get_running_orders_machine_ds(StrCompany_id, StrCompany_key, dictProcess_parameters(Me.box_read_flag).Machine_id)
                                If ds_is_valid(dsRunningOrdersMachine) = False Then
                                    OnLoggValue("No running orders found.")
                                Else
                                    OnLoggValue(dsRunningOrdersMachine.Tables(0).Rows.Count.ToString + " running orders found.")
                                End If
                            Catch dException As Exception
                                OnLoggValue("Exception in BoxDataModule when looking for running orders due to FBK.")
                            End Try
                        End If


                        ' One event per order group in foundLartarPerOrder. An order is suppressed
                        ' only when a running row with the same order number has card_good_qty
                        ' below the minimum. For example, with a minimum of 100, a running
                        ' quantity of 40 skips the event and 150 creates it.
                        For Each kvp As KeyValuePair(Of String, Dictionary(Of String, String)) In foundLartarPerOrder
                            Dim create_event As Boolean = True

                            Try
                                ' When ds_is_valid rejects the set, create_event stays True. An
                                ' order that has no matching running row also gets its event.
                                If ds_is_valid(dsRunningOrdersMachine) = True Then
                                    For Each dr As DataRow In dsRunningOrdersMachine.Tables(0).Rows

                                        Dim order_no As String = IIf(IsDBNull(dr("work_order_no")) = True, "", dr("work_order_no"))
                                        ' A DBNull quantity counts as 0, which suppresses the
                                        ' event whenever the minimum is positive.
                                        Dim order_qty As Integer = IIf(IsDBNull(dr("card_good_qty")) = True, 0, dr("card_good_qty"))

                                        OnLoggValue("Order " + order_no + " running with quantity " + order_qty.ToString + ", minimum quantity for FBK is " + Minimum_order_quantity_for_first_box.ToString)

                                        If order_no = kvp.Key Then
                                            If order_qty < Minimum_order_quantity_for_first_box Then
                                                'skip this order
                                                OnLoggValue("Do not create event")
                                                create_event = False
                                            End If
                                        End If
                                    Next
                                End If
                            Catch ex As Exception
                                OnLoggValue("Exception in check crete event for quantitiy. Message: " + ex.Message)
                            End Try


                            If create_event = True Then
                                OnLoggValue("Creating event")
                                ' The payload is the JSON form of the order's inner dictionary.
                                ' Because the surrounding Try covers the whole loop, an exception
                                ' here stops events for the remaining orders.
                                objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, JsonConvert.SerializeObject(kvp.Value), "N", -1, machine_id, "FirstBox")
                            Else
                                OnLoggValue("Not creating event")
                            End If

                        Next
                    End If

                Catch ex As Exception
                    OnLoggValue("Exception when creating firstbox-event. Message: " + ex.Message)
                End Try


                Try
                    If lastBox = True Then
                        ' LastBox sends one event per order with no quantity check. It has its own
                        ' Try, so a FirstBox failure does not stop it.
                        For Each kvp As KeyValuePair(Of String, Dictionary(Of String, String)) In foundLartarPerOrder
                            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, JsonConvert.SerializeObject(kvp.Value), "N", -1, machine_id, "LastBox")
                        Next
                    End If
                Catch ex As Exception
                    OnLoggValue("Exception when creating lastbox-event. Message: " + ex.Message)
                End Try


                Try
                    ' The email goes out only when at least one box was on a non-running order,
                    ' and only when a message group is set. jalvonor can only be filled when that
                    ' setting exists.
                    If String.IsNullOrEmpty(jalvonor) = False Then
                        If Me.Message_group_link <> -1 Then
                            objws.fensavo_create_system_message_to_group(StrCompany_id, StrCompany_key, "email", "", Me.Message_group_link, "[" + dictProcess_parameters(Me.box_read_flag).Machine_id + " ] - Rapportering på ej körande order", jalvonor)
                        End If
                    End If
                Catch ex As Exception
                    OnLoggValue("Exception when creating system message. Message: " + ex.Message)
                End Try

                Dim iFlagCleared As Boolean = False
                ' Retries every 500 ms until the write reports success. The loop has no other
                ' exit, so the worker stays here until the flag is cleared.
                While iFlagCleared = False
                    Try
                        iFlagCleared = WriteOpcDaValue(Me.box_read_flag_machine_name, Me.box_read_flag_server_class, Me.box_read_flag_item_id, Me.box_read_flag_completed_value)

                        If iFlagCleared = False Then
                            OnLoggValue("Unable to set " + Me.box_read_flag_item_id + " to " + Me.box_read_flag_completed_value.ToString)
                            Sleep(500)
                        End If
                    Catch ex As Exception
                        OnLoggValue("Exception in BoxDataModule - bgwWorker_DoWork, when setting " + Me.box_read_flag_item_id + " to " + Me.box_read_flag_completed_value.ToString + ", " + ex.Message)
                        Sleep(500)
                    End Try
                End While
                If iFlagCleared = True Then
                    ' Keeps the cached value of the flag parameter in step with the value just
                    ' written.
                    dictProcess_parameters(box_read_flag).vtqItem.Value = Me.box_read_flag_completed_value
                End If


                ' Closes the log entry opened at the start. If an exception escapes to the outer
                ' Catch first, both the flag reset and this update are skipped.
                UpdateIntegrationLog("ok", "Reporting " + machineBoxes.Length.ToString + " boxes.", "", integrationLogId)

            End If
        Catch ex As Exception
            OnLoggValue("Exception in BoxDataModule - bgwWorker_DoWork, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts or updates an integration-log record. A record_no of -1 means insert, and the insert
    ''' returns the new record number parsed from call_message. An update, an invalid reply or an
    ''' exception all return -1.
    ''' </summary>
    Private Function UpdateIntegrationLog(status As String, message As String, note As String, Optional record_no As Integer = -1) As Integer
        Try
            Dim fensavoJsonSendData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.integration_log)

            ' An update sets end_time on the existing record; an insert sets start_time instead.
            ' Both send the same message, type, status and machine fields.
            If record_no > -1 Then
                fensavoJsonSendData.AddValue("feature", "update")
                fensavoJsonSendData.AddValue("record_no", record_no)
                fensavoJsonSendData.AddValue("end_time", Now)
            Else
                fensavoJsonSendData.AddValue("feature", "insert")
                fensavoJsonSendData.AddValue("start_time", Now)
            End If

            fensavoJsonSendData.AddValue("message", message)
            fensavoJsonSendData.AddValue("note", note)

            fensavoJsonSendData.AddValue("type", Me.moduleName)

            fensavoJsonSendData.AddValue("status", status)
            fensavoJsonSendData.AddValue("machine_id", Me.machine_id)
            fensavoJsonSendData.AddValue("max_time_minutes", 2)

            Dim fensavoReturnData As FensavoReturnData = fensavoJsonSendData.Execute

            If fensavoReturnData.ValidReturnData = True Then
                ' CInt throws if call_message is not numeric; the Catch then logs the error and
                ' the function returns -1.
                If record_no = -1 Then Return CInt(fensavoReturnData.call_message)
                Return -1
            End If

        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - UpdateIntergrationLog, message: " + ex.Message)
        End Try

        Return -1
    End Function



    ''' <summary>
    ''' Returns True for any non-null value and False for Nothing. It does not queue or store the
    ''' value.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            Return True
        Catch ex As Exception
            OnLoggValue("Exception in BoxDataModule - ProcessValueChanged, message: " + ex.Message)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Rebuilds all links and boxes from ModuleSettings, whose keys are looked up in lowercase.
    ''' Each setting is read in its own Try, so one bad value only resets its own link to -1. If
    ''' ModuleSettings is Nothing, the previous links and boxes stay unchanged.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If Me.ModuleSettings Is Nothing = False Then

            Dim iOrder_run_id As Integer
            Dim iMachine As Integer
            Dim iBox_id As Integer
            Dim iBox_qty As Integer
            Dim iPart_no As Integer
            Dim iOrder_no As Integer
            Dim iPallet_no As Integer
            Dim iCavity_no As Integer

            Try
                If Me.ModuleSettings.ContainsKey(Me.Operationg_mode_module_setting.ToLower) = True Then
                    Me.Operating_mode_link = CInt(Me.ModuleSettings(Me.Operationg_mode_module_setting.ToLower))
                Else
                    Me.Operating_mode_link = -1
                    OnLoggValue("Settings for Operating_Mode is missing.")
                End If
            Catch ex As Exception
                Me.Operating_mode_link = -1
                OnLoggValue("Settings for Operating_Mode is missing.")
            End Try


            Try
                If Me.ModuleSettings.ContainsKey(Me.Interface_state_module_setting.ToLower) = True Then
                    Me.Interface_state_link = CInt(Me.ModuleSettings(Me.Interface_state_module_setting.ToLower))
                Else
                    Me.Interface_state_link = -1
                    OnLoggValue("Settings for Interface_state is missing.")
                End If
            Catch ex As Exception
                Me.Interface_state_link = -1
                OnLoggValue("Settings for Interface_state is missing.")
            End Try


            Try
                If Me.ModuleSettings.ContainsKey(Me.Message_group_module_setting.ToLower) = True Then
                    Me.Message_group_link = CInt(Me.ModuleSettings(Me.Message_group_module_setting.ToLower))
                Else
                    Me.Message_group_link = -1
                    OnLoggValue("Settings for Message_group_link is missing.")
                End If
            Catch ex As Exception
                Me.Message_group_link = -1
                OnLoggValue("Settings for Message_group_link is missing.")
            End Try


            Try
                If Me.ModuleSettings.ContainsKey(Me.First_box_link_module_setting.ToLower) = True Then
                    Me.First_box_link = CInt(Me.ModuleSettings(Me.First_box_link_module_setting.ToLower))
                Else
                    Me.First_box_link = -1
                    OnLoggValue("Settings for First_box_link is missing.")
                End If
            Catch ex As Exception
                Me.First_box_link = -1
                OnLoggValue("Settings for First_box_link is missing.")
            End Try


            Try
                If Me.ModuleSettings.ContainsKey(Me.Last_box_link_module_setting.ToLower) = True Then
                    Me.Last_box_link = CInt(Me.ModuleSettings(Me.Last_box_link_module_setting.ToLower))
                Else
                    Me.Last_box_link = -1
                    OnLoggValue("Settings for Last_box_link is missing.")
                End If
            Catch ex As Exception
                Me.Last_box_link = -1
                OnLoggValue("Settings for Last_box_link is missing.")
            End Try

            Try
                If Me.ModuleSettings.ContainsKey(Me.Minimum_order_quantity_for_first_box_module_setting.ToLower) = True Then
                    Me.Minimum_order_quantity_for_first_box = CInt(Me.ModuleSettings(Me.Minimum_order_quantity_for_first_box_module_setting.ToLower))
                Else
                    Me.Minimum_order_quantity_for_first_box = -1
                    OnLoggValue("Settings for Minimum_order_quantity_for_first_box is missing.")
                End If
            Catch ex As Exception
                Me.Minimum_order_quantity_for_first_box = -1
                OnLoggValue("Settings for Minimum_order_quantity_for_first_box is missing.")
            End Try

            ' The cavity count decides how many boxes exist. A missing or non-numeric value falls
            ' back to 4, and values below 1 are raised to 1.
            Dim number_of_cavities As Integer
            Try
                If Me.ModuleSettings.ContainsKey(Me.Number_of_cavities_setting.ToLower) = True Then
                    number_of_cavities = CInt(Me.ModuleSettings(Me.Number_of_cavities_setting.ToLower))
                Else
                    number_of_cavities = 4
                    OnLoggValue("Settings for Number_of_cavities is missing. Using 4 boxes as default.")
                End If
            Catch ex As Exception
                number_of_cavities = 4
                OnLoggValue("Settings for Number_of_cavities is missing. Using 4 boxes as default.")
            End Try

            If number_of_cavities < 1 Then number_of_cavities = 1

            ' ReDim without Preserve empties the array, but the loop below replaces every slot
            ' anyway, so the boxes are rebuilt on every reload.
            If Me.machineBoxes.Length <> number_of_cavities Then
                ReDim Me.machineBoxes(number_of_cavities - 1)

            End If

            ' Each box reads eight record-number settings suffixed with i + 1. For example, with
            ' two cavities the keys are "box_qty1" and "box_qty2". Any missing or non-numeric key
            ' becomes -1, which leaves that box uninitialized.
            For i = 0 To machineBoxes.Length - 1
                Try
                    iOrder_run_id = CInt(Me.ModuleSettings(Me.Order_run_id_module_setting.ToLower + (i + 1).ToString))
                Catch ex As Exception
                    OnLoggValue("BoxDataModule settings, missing: " + Me.Order_run_id_module_setting.ToLower + (i + 1).ToString)
                    iOrder_run_id = -1
                End Try
                Try
                    iMachine = CInt(Me.ModuleSettings(Me.Machine_module_setting.ToLower + (i + 1).ToString))
                Catch ex As Exception
                    OnLoggValue("BoxDataModule settings, missing: " + Me.Machine_module_setting.ToLower + (i + 1).ToString)
                    iMachine = -1
                End Try
                Try
                    iBox_id = CInt(Me.ModuleSettings(Me.Box_id_module_setting.ToLower + (i + 1).ToString))
                Catch ex As Exception
                    OnLoggValue("BoxDataModule settings, missing: " + Me.Box_id_module_setting.ToLower + (i + 1).ToString)
                    iBox_id = -1
                End Try
                Try
                    iBox_qty = CInt(Me.ModuleSettings(Me.Box_qty_module_setting.ToLower + (i + 1).ToString))
                Catch ex As Exception
                    OnLoggValue("BoxDataModule settings, missing: " + Me.Box_qty_module_setting.ToLower + (i + 1).ToString)
                    iBox_qty = -1
                End Try
                Try
                    iPart_no = CInt(Me.ModuleSettings(Me.Part_no_module_setting.ToLower + (i + 1).ToString))
                Catch ex As Exception
                    OnLoggValue("BoxDataModule settings, missing: " + Me.Part_no_module_setting.ToLower + (i + 1).ToString)
                    iPart_no = -1
                End Try
                Try
                    iOrder_no = CInt(Me.ModuleSettings(Me.Order_no_module_setting.ToLower + (i + 1).ToString))
                Catch ex As Exception
                    OnLoggValue("BoxDataModule settings, missing: " + Me.Order_no_module_setting.ToLower + (i + 1).ToString)
                    iOrder_no = -1
                End Try
                Try
                    iPallet_no = CInt(Me.ModuleSettings(Me.Pallet_no_module_setting.ToLower + (i + 1).ToString))
                Catch ex As Exception
                    OnLoggValue("BoxDataModule settings, missing: " + Me.Pallet_no_module_setting.ToLower + (i + 1).ToString)
                    iPallet_no = -1
                End Try
                Try
                    iCavity_no = CInt(Me.ModuleSettings(Me.Cavity_no_module_setting.ToLower + (i + 1).ToString))
                Catch ex As Exception
                    OnLoggValue("BoxDataModule settings, missing: " + Me.Cavity_no_module_setting.ToLower + (i + 1).ToString)
                    iCavity_no = -1
                End Try

                machineBoxes(i) = New MachineBox(iOrder_run_id, iMachine, iBox_id, iBox_qty, iPart_no, iOrder_no, iPallet_no, iCavity_no)

            Next

        End If
    End Sub

    ''' <summary>
    ''' Every condition must hold: the flag reads the trigger value, the operating mode is auto and
    ''' the interface state is connected. Any missing link, key or cached item returns False, so
    ''' nothing is reported.
    ''' </summary>
    Private Function IsFlagSet() As Boolean
        If Me.box_read_flag = -1 Then Return False
        If Me.dictProcess_parameters.ContainsKey(Me.box_read_flag) = False Then Return False
        If Me.dictProcess_parameters(Me.box_read_flag).vtqItem Is Nothing Then Return False
        ' The flag is read through ReadOpcValue, while the mode and state below are compared
        ' directly against their cached vtqItem values.
        If Me.ReadOpcValue(Me.dictProcess_parameters(Me.box_read_flag)) <> Me.box_read_flag_trigger_value Then Return False

        If Me.Operating_mode_link = -1 Then Return False
        If Me.dictProcess_parameters.ContainsKey(Me.Operating_mode_link) = False Then Return False
        If Me.dictProcess_parameters(Me.Operating_mode_link).vtqItem Is Nothing Then Return False
        If Me.dictProcess_parameters(Me.Operating_mode_link).vtqItem.Value <> OPERATING_MODE_AUTO Then Return False

        If Me.Interface_state_link = -1 Then Return False
        If Me.dictProcess_parameters.ContainsKey(Me.Interface_state_link) = False Then Return False
        If Me.dictProcess_parameters(Me.Interface_state_link).vtqItem Is Nothing Then Return False
        If Me.dictProcess_parameters(Me.Interface_state_link).vtqItem.Value <> INTERFACE_STATE_CONNECTED Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Logs the name and cached value of parameters 2280 and 2281, when they are present, for
    ''' diagnosis on the one machine that calls this.
    ''' </summary>
    Private Sub LoggExtra()
        Try
            If dictProcess_parameters.ContainsKey(2280) = True Then
                If dictProcess_parameters(2280).vtqItem Is Nothing = False Then
                    OnLoggValue(dictProcess_parameters(2280).Parameter_name + " - " & dictProcess_parameters(2280).vtqItem.Value)
                Else
                    OnLoggValue(dictProcess_parameters(2280).Parameter_name + " - value is nothing")
                End If
            End If

            If dictProcess_parameters.ContainsKey(2281) = True Then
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

    ''' <summary>
    ''' Holds one box's eight record numbers, which are keys into the shared dictionary, and the
    ''' values last read through them.
    ''' </summary>
    Private Class MachineBox
        Private Order_run_id_record_no As Integer
        Private Machine_record_no As Integer
        Private Box_id_record_no As Integer
        Private Box_qty_record_no As Integer
        Private Part_no_record_no As Integer
        Private Order_no_record_no As Integer
        Private Pallet_no_record_no As Integer
        Private Cavity_no_record_no As Integer

        ''' <summary>
        ''' Stays False until Synchronize runs, so a box that is never synchronized is treated as
        ''' failed in DoWork.
        ''' </summary>
        Public Synchronized As Boolean = False
        ''' <summary>
        ''' True only when all eight record numbers were found in the settings.
        ''' </summary>
        Public Initialized As Boolean = False

        Public Order_run_id As Integer
        Public Machine As String
        Public Box_id As String
        Public Box_qty As Integer
        Public Part_no As String
        Public Order_no As String
        Public Pallet_no As String
        Public Cavity_no As String


        Public Sub New(Order_run_id_record_no As Integer, Machine_record_no As Integer, Box_id_record_no As Integer, Box_qty_record_no As Integer, Part_no_record_no As Integer, Order_no_record_no As Integer, Pallet_no_record_no As Integer, Cavity_no_record_no As Integer)
            Me.Order_run_id_record_no = Order_run_id_record_no
            Me.Machine_record_no = Machine_record_no
            Me.Box_id_record_no = Box_id_record_no
            Me.Box_qty_record_no = Box_qty_record_no
            Me.Part_no_record_no = Part_no_record_no
            Me.Order_no_record_no = Order_no_record_no
            Me.Pallet_no_record_no = Pallet_no_record_no
            Me.Cavity_no_record_no = Cavity_no_record_no

            ' Any record number of -1, as set by ReloadSettings for a missing setting, marks the
            ' whole box uninitialized.
            Me.Initialized = True
            If Order_run_id_record_no = -1 Then Me.Initialized = False
            If Machine_record_no = -1 Then Me.Initialized = False
            If Box_id_record_no = -1 Then Me.Initialized = False
            If Box_qty_record_no = -1 Then Me.Initialized = False
            If Part_no_record_no = -1 Then Me.Initialized = False
            If Order_no_record_no = -1 Then Me.Initialized = False
            If Pallet_no_record_no = -1 Then Me.Initialized = False
            If Cavity_no_record_no = -1 Then Me.Initialized = False
        End Sub

        ''' <summary>
        ''' Starts optimistic and reads each field in its own Try. Any missing key or failed read
        ''' clears Synchronized but the remaining fields are still read. Failed fields fall back to
        ''' -1, "" or 0; Pallet_no alone falls back to the string "-1".
        ''' </summary>
        Public Sub Synchronize(ByRef dictProcess_parameter As Dictionary(Of Integer, ProcessParameter))
            Me.Synchronized = True

            Try
                If dictProcess_parameter.ContainsKey(Me.Order_run_id_record_no) Then
                    ' CInt throws on a non-numeric value, which lands in the Catch and marks the
                    ' box unsynchronized.
                    Me.Order_run_id = CInt(dictProcess_parameter(Me.Order_run_id_record_no).vtqItem.Value)
                Else
                    Me.Order_run_id = -1
                    Me.Synchronized = False
                    logg("Failed synchronize order_run_id", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                logg("Failed synchronize order_run_id, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Me.Order_run_id = -1
                Me.Synchronized = False
            End Try


            Try
                If dictProcess_parameter.ContainsKey(Me.Machine_record_no) Then
                    Me.Machine = dictProcess_parameter(Me.Machine_record_no).vtqItem.Value
                Else
                    Me.Machine = ""
                    Me.Synchronized = False
                    logg("Failed synchronize machine", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                Me.Machine = ""
                Me.Synchronized = False
                logg("Failed synchronize machine, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Try
                If dictProcess_parameter.ContainsKey(Me.Box_id_record_no) Then
                    Me.Box_id = dictProcess_parameter(Me.Box_id_record_no).vtqItem.Value
                Else
                    Me.Box_id = ""
                    Me.Synchronized = False
                    logg("Failed synchronize box_id", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                Me.Box_id = ""
                Me.Synchronized = False
                logg("Failed synchronize box_id, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Try
                If dictProcess_parameter.ContainsKey(Me.Box_qty_record_no) Then
                    ' A failed quantity becomes 0, so even if Synchronized were somehow True,
                    ' DoWork's quantity check would skip the box.
                    Me.Box_qty = CInt(dictProcess_parameter(Me.Box_qty_record_no).vtqItem.Value)
                Else
                    Me.Box_qty = 0
                    Me.Synchronized = False
                    logg("Failed synchronize box_qty", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                Me.Box_qty = 0
                Me.Synchronized = False
                logg("Failed synchronize box_qty, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try


            Try
                If dictProcess_parameter.ContainsKey(Me.Part_no_record_no) Then
                    Me.Part_no = dictProcess_parameter(Me.Part_no_record_no).vtqItem.Value
                Else
                    Me.Part_no = ""
                    Me.Synchronized = False
                    logg("Failed synchronize part_no", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                Me.Part_no = ""
                Me.Synchronized = False
                logg("Failed synchronize part_no, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Try
                If dictProcess_parameter.ContainsKey(Me.Order_no_record_no) Then
                    Me.Order_no = dictProcess_parameter(Me.Order_no_record_no).vtqItem.Value
                Else
                    Me.Order_no = ""
                    Me.Synchronized = False
                    logg("Failed synchronize order_no", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                Me.Order_no = ""
                Me.Synchronized = False
                logg("Failed synchronize order_no, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Try
                If dictProcess_parameter.ContainsKey(Me.Pallet_no_record_no) Then
                    Me.Pallet_no = dictProcess_parameter(Me.Pallet_no_record_no).vtqItem.Value
                Else
                    Me.Pallet_no = "-1"
                    Me.Synchronized = False
                    logg("Failed synchronize pallet_no", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                Me.Pallet_no = "-1"
                Me.Synchronized = False
                logg("Failed synchronize pallet_no, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Try
                If dictProcess_parameter.ContainsKey(Me.Cavity_no_record_no) Then
                    Me.Cavity_no = dictProcess_parameter(Me.Cavity_no_record_no).vtqItem.Value
                Else
                    Me.Cavity_no = ""
                    Me.Synchronized = False
                    logg("Failed synchronize cavity_no", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                Me.Cavity_no = ""
                Me.Synchronized = False
                logg("Failed synchronize cavity_no, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

        End Sub

        ''' <summary>
        ''' Log format: each field is shown as its name, its record number and its value, one per
        ''' line; DoWork wraps it in Begin/End Box markers.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim res As String = ""

            res += "Order_run_id " + Order_run_id_record_no.ToString + ": " + Order_run_id.ToString + vbNewLine
            res += "Machine " + Machine_record_no.ToString + ": " + Machine + vbNewLine
            res += "Box_id " + Box_id_record_no.ToString + ": " + Box_id + vbNewLine
            res += "Box_qty " + Box_qty_record_no.ToString + ": " + Box_qty.ToString + vbNewLine
            res += "Part_no " + Part_no_record_no.ToString + ": " + Part_no + vbNewLine
            res += "Order_no " + Order_no_record_no.ToString + ": " + Order_no + vbNewLine
            res += "Pallet_no " + Pallet_no_record_no.ToString + ": " + Pallet_no + vbNewLine
            res += "Cavity_no " + Cavity_no_record_no.ToString + ": " + Cavity_no

            Return res
        End Function

        ''' <summary>
        ''' Values only, with Swedish labels. This is the text placed in the email body for boxes on
        ''' orders that are not running.
        ''' </summary>
        Public Function ToText() As String
            Dim res As String = ""

            res += "Bunt: " + Order_run_id.ToString + vbNewLine
            res += "Maskin: " + Machine + vbNewLine
            res += "Låd Id: " + Box_id + vbNewLine
            res += "Kvantitet: " + Box_qty.ToString + vbNewLine
            res += "Artikel: " + Part_no + vbNewLine
            res += "Order: " + Order_no + vbNewLine
            res += "Pall: " + Pallet_no + vbNewLine
            res += "Insats: " + Cavity_no

            Return res
        End Function

    End Class
End Class
