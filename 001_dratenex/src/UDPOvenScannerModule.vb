' Turns scanner text that arrives as one linked process value into the current oven, employee and
' pallet-flag state, and books pallet quantities against the next operation's work order.
' ProcessValueChanged queues each matching ProcessParameter. DoWork then drains the queue through
' HandleProcessValues, which classifies each text by its first letter with GetPacketType and
' GetPacket and dispatches it. The oven, employee and pallet flag are held in properties whose
' setters raise ProcessValueChange toward record links read in ReloadSettings. Pallet-flag scans
' read and update object_pallet_flag_history through ExecuteSqlQuery and report good quantity
' through objws, calling create_wo_record_if_needed first. Each DoWork pass also clears an
' employee who fails a sign-in recheck and clears the oven when no scan has arrived within the
' timeout interval.
Imports System.ComponentModel

Public Class UDPOvenScannerModule
    Inherits CommunicationModule
    ''' <summary>
    ''' Raised by the three Current_ setters with the configured record link and the new value,
    ''' stamped with Now and good quality.
    ''' </summary>
    Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)

    ''' <summary>
    ''' Record number of the process value that carries raw scanner text; it also prefixes this
    ''' instance's setting keys and its log file name.
    ''' </summary>
    Private process_value_record_link As Integer
    ''' <summary>
    ''' Filled by ProcessValueChanged and drained by HandleProcessValues during DoWork.
    ''' </summary>
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)
    ''' <summary>
    ''' Connection used for every ExecuteSqlQuery call on object_pallet_flag_history and
    ''' object_work_order.
    ''' </summary>
    Private connection_string As String

    Private strCurrent_oven As String
    ''' <summary>
    ''' Oven from the latest U scan. The setter raises ProcessValueChange only on a real change, and
    ''' only when oven_record_link is not -1, the value ReloadSettings uses for a missing setting.
    ''' Visual Basic compares Nothing and an empty string as equal, so the first clear to an empty
    ''' string by CheckOvenTimeout raises no event.
    ''' </summary>
    Private Property Current_oven As String
        Get
            Return strCurrent_oven
        End Get
        Set(value As String)
            If value <> strCurrent_oven Then
                strCurrent_oven = value

                If oven_record_link <> -1 Then
                    RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(oven_record_link, New ValueTimestampQuality(strCurrent_oven, Now, ValueTimestampQuality.GOOD_QUALITY)))
                End If
            End If
        End Set
    End Property
    Private strCurrent_pallet_flag As String
    ''' <summary>
    ''' Set before the flag text is parsed, so even a non-numeric flag is published to
    ''' pallet_record_link before Integer.Parse fails. Change rules match Current_oven.
    ''' </summary>
    Private Property Current_pallet_flag As String
        Get
            Return strCurrent_pallet_flag
        End Get
        Set(value As String)
            If value <> strCurrent_pallet_flag Then
                strCurrent_pallet_flag = value

                If pallet_record_link <> -1 Then
                    RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(pallet_record_link, New ValueTimestampQuality(strCurrent_pallet_flag, Now, ValueTimestampQuality.GOOD_QUALITY)))
                End If
            End If
        End Set
    End Property

    Private strCurrent_employee As String
    ''' <summary>
    ''' Employee accepted by SetEmployee or cleared by CheckEmployeeInMonitor. It is written as
    ''' next_op_employee and passed when reporting quantity. Change rules match Current_oven, using
    ''' employee_record_link.
    ''' </summary>
    Private Property Current_employee As String
        Get
            Return strCurrent_employee
        End Get
        Set(value As String)
            If value <> strCurrent_employee Then
                strCurrent_employee = value

                If employee_record_link <> -1 Then
                    RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(employee_record_link, New ValueTimestampQuality(strCurrent_employee, Now, ValueTimestampQuality.GOOD_QUALITY)))
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Time of the last dequeued value of any kind, valid or not. Date's default (Nothing) means no
    ''' scan yet, which CheckOvenTimeout treats as no oven.
    ''' </summary>
    Private latest_scan As Date
    ''' <summary>
    ''' Stays at its default until SetEmployee accepts an employee, which keeps
    ''' CheckEmployeeInMonitor idle until then.
    ''' </summary>
    Private latest_monitor_check As Date
    ''' <summary>
    ''' Seconds between sign-in rechecks; a check at 10:00:00 makes the next one due at 10:15:00.
    ''' </summary>
    Private monitor_check_interval As Integer = 900
    ''' <summary>
    ''' Seconds without any dequeued value after which the current oven is cleared.
    ''' </summary>
    Private scanner_timeout_interval As Integer = 900

    Public Sub New(ByVal process_value_record_link As Integer, ByVal connection_string As String)
        MyBase.New(100)
        Me.process_value_record_link = process_value_record_link
        Me.connection_string = connection_string

        moduleName = "UDPOvenScannerModule"
        loggFile = moduleName & "_" & process_value_record_link

        ' Caps the pending scan queue at 1000 entries.
        queueProcess_parameter_changes.MaxSize = 1000

        ' Prefixes each setting key with the linked record number so each instance reads its own
        ' keys. With link 42 the oven key becomes 42_oven_record_link, which ReloadSettings looks
        ' up lowercased.
        oven_record_link_module_setting = CStr(process_value_record_link) & "_" & oven_record_link_module_setting
        pallet_record_link_module_setting = CStr(process_value_record_link) & "_" & pallet_record_link_module_setting
        employee_record_link_module_setting = CStr(process_value_record_link) & "_" & employee_record_link_module_setting
    End Sub

    ''' <summary>
    ''' Queues only changes to the linked record. Nothing, other records and exceptions are ignored
    ''' apart from logging. The result is False on every path, queued or not.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False
            If processValue.Record_no = process_value_record_link Then
                queueProcess_parameter_changes.addValue(processValue)
            Else
                Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Queued scans are handled before the timeout check, so a fresh scan refreshes latest_scan
    ''' before CheckOvenTimeout compares it. Each step catches its own exceptions, so one failing
    ''' step does not skip the others.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            HandleProcessValues()
            CheckEmployeeInMonitor()
            CheckOvenTimeout()
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - bgwWorker_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Base key names, replaced in the constructor by their record-number-prefixed form.
    ''' </summary>
    Private oven_record_link_module_setting As String = "oven_record_link"
    Private pallet_record_link_module_setting As String = "pallet_record_link"
    Private employee_record_link_module_setting As String = "employee_record_link"

    ''' <summary>
    ''' Record numbers that receive ProcessValueChange for oven, pallet flag and employee. After
    ''' ReloadSettings, -1 means not configured and suppresses the event.
    ''' </summary>
    Private oven_record_link As Integer
    Private pallet_record_link As Integer
    Private employee_record_link As Integer
    ''' <summary>
    ''' Calls the base reload first, then reads the three record links from ModuleSettings.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        Call MyBase.ReloadSettings()

        If ModuleSettings IsNot Nothing Then
            OnLoggValue("-----Begin loading settings-----")

            ' A present key whose value cannot convert to Integer throws into the Catch and is
            ' treated like a missing key, so the link becomes -1. The pallet and employee blocks
            ' below follow the same pattern.
            Try
                If ModuleSettings.ContainsKey(oven_record_link_module_setting.ToLower) Then
                    oven_record_link = ModuleSettings(oven_record_link_module_setting.ToLower)
                Else
                    oven_record_link = -1
                    OnLoggValue("Settings for oven_record_link_module_setting is missing.")
                End If
            Catch ex As Exception
                oven_record_link = -1
                OnLoggValue("Settings for oven_record_link_module_setting is missing.")
            End Try

            Try
                If ModuleSettings.ContainsKey(pallet_record_link_module_setting.ToLower) Then
                    pallet_record_link = ModuleSettings(pallet_record_link_module_setting.ToLower)
                Else
                    pallet_record_link = -1
                    OnLoggValue("Settings for pallet_record_link_module_setting is missing.")
                End If
            Catch ex As Exception
                pallet_record_link = -1
                OnLoggValue("Settings for pallet_record_link_module_setting is missing.")
            End Try

            Try
                If ModuleSettings.ContainsKey(employee_record_link_module_setting.ToLower) Then
                    employee_record_link = ModuleSettings(employee_record_link_module_setting.ToLower)
                Else
                    employee_record_link = -1
                    OnLoggValue("Settings for employee_record_link_module_setting is missing.")
                End If
            Catch ex As Exception
                employee_record_link = -1
                OnLoggValue("Settings for employee_record_link_module_setting is missing.")
            End Try

            OnLoggValue("-----End loading settings-----")
        Else
            OnLoggValue("-----No settings found-----")
        End If
    End Sub

    ''' <summary>
    ''' A classified scanner message: its kind and the value passed on to the handler.
    ''' </summary>
    Private Class Packet
        Public Type As PacketType
        Public Value As String
        Public Sub New(Type As PacketType, Value As String)
            Me.Type = Type
            Me.Value = Value
        End Sub
    End Class

    ''' <summary>
    ''' Invalid covers empty text and any first letter other than A, P or U.
    ''' </summary>
    Private Enum PacketType
        Invalid = -1
        Employee = 0
        Oven
        PalletFlag
    End Enum
    ''' <summary>
    ''' A and P messages lose their one-letter prefix, while U keeps the whole text as the oven
    ''' name. For example, A1234 gives Employee 1234, P567 gives PalletFlag 567 and U3 gives Oven
    ''' U3. Nothing is returned only when an exception is caught.
    ''' </summary>
    Private Function GetPacket(ByVal message As String) As Packet
        Try
            Select Case GetPacketType(message)
                Case PacketType.Employee
                    Return New Packet(PacketType.Employee, message.Substring(1))
                Case PacketType.Oven
                    Return New Packet(PacketType.Oven, message)
                Case PacketType.PalletFlag
                    Return New Packet(PacketType.PalletFlag, message.Substring(1))
                Case PacketType.Invalid
                    Return New Packet(PacketType.Invalid, message)
            End Select
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - GetPacket, message: " & ex.Message)
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Checks the first letter case-insensitively. Null or empty text, or any other first letter,
    ''' yields Invalid.
    ''' </summary>
    Private Function GetPacketType(ByVal message As String) As PacketType
        Try
            If String.IsNullOrEmpty(message) Then Return PacketType.Invalid
            If message.ToLower.StartsWith("a") Then Return PacketType.Employee
            If message.ToLower.StartsWith("p") Then Return PacketType.PalletFlag
            If message.ToLower.StartsWith("u") Then Return PacketType.Oven
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - GetPacketType, message: " & ex.Message)
        End Try

        Return PacketType.Invalid
    End Function
    ''' <summary>
    ''' Drains the queue until Pop yields Nothing. Each value is classified and dispatched to the
    ''' oven, employee or pallet-flag handling.
    ''' </summary>
    Private Sub HandleProcessValues()
        Try

            If queueProcess_parameter_changes.Count > 0 Then
                Dim ProcessParameter As ProcessParameter = queueProcess_parameter_changes.Pop

                ' An exception anywhere in this loop ends the pass through the outer Catch. Values
                ' still queued are handled on the next DoWork.
                While Not ProcessParameter Is Nothing
                    ' A parameter without vtqItem is skipped but still counts as a scan below.
                    If ProcessParameter.vtqItem IsNot Nothing Then
                        Dim message As String = ProcessParameter.vtqItem.Value
                        Dim packet As Packet = GetPacket(message)

                        If packet IsNot Nothing Then
                            Select Case packet.Type
                                Case PacketType.Employee
                                    SetEmployee(packet.Value)
                                Case PacketType.Oven
                                    ' Oven scans are taken as they are, with no lookup.
                                    Current_oven = packet.Value
                                    OnLoggValue("Current oven: " & Current_oven)
                                Case PacketType.PalletFlag
                                    PalletFlagScanned(packet.Value)
                                Case PacketType.Invalid
                                    OnLoggValue("Invalid packet received. [" & packet.Value & "]")
                            End Select
                        End If
                    End If

                    ' Updated for every dequeued value, including invalid ones, so any scanner
                    ' traffic keeps the oven from timing out.
                    latest_scan = Now
                    ProcessParameter = queueProcess_parameter_changes.Pop
                End While
            End If
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - HandleProcessValues, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works on the object_pallet_flag_history row whose record_no is the flag number, in two
    ''' independent stages. First it stamps the current oven, time and employee if the row has no
    ''' next operation yet. Then it reports the row's good quantity when scan_status is N or F. A
    ''' non-numeric flag makes Integer.Parse throw, so only a log entry results.
    ''' </summary>
    Private Sub PalletFlagScanned(ByVal message As String)
        Try
            Current_pallet_flag = message

            Dim pallet_flag As Integer = Integer.Parse(message)

            Dim strSql As String = "select * from object_pallet_flag_history where record_no = " & pallet_flag
            Dim ds As DataSet = ExecuteSqlQuery(strSql, connection_string, "", "NewDataTable", 15)

            ' When ds_is_valid accepts the result, only its first row is read. DBNull columns fall
            ' back to empty text, a Nothing date, status N and quantity 0.
            If ds_is_valid(ds) Then
                Dim next_op_resource As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("next_op_resource")), "", ds.Tables(0).Rows(0).Item("next_op_resource"))
                Dim next_op_finished_date As Date = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("next_op_finished_date")), Nothing, ds.Tables(0).Rows(0).Item("next_op_finished_date"))
                Dim scan_status As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("scan_status")), "N", ds.Tables(0).Rows(0).Item("scan_status"))

                Dim scan_status_note As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("scan_status_note")), "", ds.Tables(0).Rows(0).Item("scan_status_note"))

                Dim card_no As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("card_no")), "", ds.Tables(0).Rows(0).Item("card_no"))
                Dim good_qty As Double = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("good_qty")), 0, ds.Tables(0).Rows(0).Item("good_qty"))

                ' A DBNull finished date arrives as Nothing, which for Date is its minimum value,
                ' so the row is stamped only when both resource and date are unset. A repeat scan
                ' leaves the first oven, time and employee in place. The values written are
                ' whatever is current, possibly empty after a timeout or a failed sign-in recheck.
                If String.IsNullOrEmpty(next_op_resource) And next_op_finished_date = Nothing Then
                    'Flag
                    strSql = "UPDATE object_pallet_flag_history set next_op_resource = '" & Replace(Current_oven, "'", "''") & "', next_op_finished_date = '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', next_op_employee = '" & Replace(Current_employee, "'", "''") & "' where record_no = " & pallet_flag
                    ExecuteSqlQuery(strSql, connection_string, "", "NewDataTable", 15)
                Else
                    OnLoggValue("Palletflag " & pallet_flag & " is already scanned.")
                End If

                ' N, or a null status, means not yet reported, and F means an earlier attempt
                ' failed, so a rescan retries; any other status, such as C, is left alone.
                ' Presetting F makes every path below that neither reports nor finds zero quantity
                ' end as F with a note.
                If scan_status = "N" Or scan_status = "F" Then
                    scan_status = "F"

                    If Not String.IsNullOrEmpty(card_no) Then
                        OnLoggValue("Pallet flag with card_no " & card_no & " and good_qty " & good_qty & " found.")
                        ' Zero or negative quantity completes the flag as C without any report.
                        If good_qty > 0 Then
                            OnLoggValue("Report " & good_qty & " on card_no " & card_no & " on oven " & Current_oven & " by employee " & Current_employee)

                            ' Finds the next operation's card and ERP machine id from the work
                            ' order of the flag's card. Only the first returned row is used.
                            strSql = "select next_op_card_no, next_machine_id from object_work_order where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and card_no = '" & Replace(card_no, "'", "''") & "'"
                            Dim ds_next_op_card_no As DataSet = ExecuteSqlQuery(strSql, connection_string, "", "NewDataTable", 15)
                            If ds_is_valid(ds_next_op_card_no) Then
                                Dim next_op_card_no As String = IIf(IsDBNull(ds_next_op_card_no.Tables(0).Rows(0).Item("next_op_card_no")), "", ds_next_op_card_no.Tables(0).Rows(0).Item("next_op_card_no"))
                                Dim next_erp_resource As String = IIf(IsDBNull(ds_next_op_card_no.Tables(0).Rows(0).Item("next_machine_id")), "", ds_next_op_card_no.Tables(0).Rows(0).Item("next_machine_id"))

                                If Not String.IsNullOrEmpty(next_op_card_no) And Not String.IsNullOrEmpty(next_erp_resource) Then
                                    ' Translates the ERP resource into the machine object_no that
                                    ' the report is booked against.
                                    Dim ds_machine As DataSet = objws.fensavo_get_machine_with_erp_resource(StrCompany_id, StrCompany_key, next_erp_resource)
                                    If ds_is_valid(ds_machine) Then
                                        Dim next_fensavo_machine_id As String = IIf(IsDBNull(ds_machine.Tables(0).Rows(0).Item("object_no")), "", ds_machine.Tables(0).Rows(0).Item("object_no"))

                                        If Not String.IsNullOrEmpty(next_fensavo_machine_id) Then
                                            ' Ensures a work order record for the next card exists
                                            ' on that machine before quantity is booked. Its
                                            ' return value is not checked here.
                                            create_wo_record_if_needed(next_fensavo_machine_id, next_op_card_no, next_erp_resource)

                                            ' Books good quantity on the next operation's card
                                            ' with the current employee and a note naming the
                                            ' oven. Any answer other than OK, compared
                                            ' case-insensitively, leaves status F.
                                            If UCase(objws.fensavo_receive_good_qty_15_2_161(StrCompany_id, StrCompany_key, next_fensavo_machine_id, Now.ToString("yyyy-MM-dd HH:mm:ss"), next_op_card_no, good_qty, Current_employee, "UDP-scan oven " & Current_oven, True)) <> "OK" Then
                                                OnLoggValue("Unable to report good_qty: " & good_qty & " on machine: " & next_fensavo_machine_id & " and card_no: " & next_op_card_no)
                                                scan_status = "F"
                                                scan_status_note = "Unable to report good qty."
                                            Else
                                                scan_status = "C"
                                                scan_status_note = "Reported on card_no " & next_op_card_no
                                                OnLoggValue("Reported good_qty: " & good_qty & " on machine: " & next_fensavo_machine_id & " and card_no: " & next_op_card_no)
                                            End If
                                        Else
                                            OnLoggValue("Next_machine_id is empty")
                                            scan_status_note = "Next_machine_id is empty"
                                        End If
                                    Else
                                        OnLoggValue("Could not find a machine in fensavo with erp_resource " & next_erp_resource)
                                        scan_status_note = "Could not find a machine in fensavo with erp_resource " & next_erp_resource
                                    End If
                                Else
                                    scan_status_note = "Next_card_no: " & next_op_card_no & ", next_erp_resource: " & next_erp_resource & " is invalid"
                                    OnLoggValue("Next_card_no: " & next_op_card_no & ", next_erp_resource: " & next_erp_resource & " is invalid.")
                                End If
                            Else
                                scan_status_note = "No order in monitor with card_no " & card_no
                                OnLoggValue("No order found in monitor with sql: " & strSql)
                            End If
                        Else
                            scan_status = "C"
                            scan_status_note = "No quantity to report"
                        End If
                    Else
                        scan_status_note = "Unable to get card_no"
                        OnLoggValue("Unable to get card_no from object_pallet_flag_history record " & pallet_flag)
                    End If

                    ' Written once at the end of the N or F branch. An exception above skips it
                    ' and leaves the stored status unchanged.
                    strSql = "UPDATE object_pallet_flag_history set scan_status = '" & Replace(scan_status, "'", "''") & "', scan_status_note = '" & Replace(scan_status_note, "'", "''") & "' where record_no = " & pallet_flag
                    ExecuteSqlQuery(strSql, connection_string, "", "NewDataTable", 15)
                Else
                    OnLoggValue("Palletflag quantity on " & pallet_flag & " is already reported.")
                End If
            Else
                OnLoggValue("No unreported pallet flag with number " & pallet_flag & " was found.")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - PalletFlagScanned, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when objws reports no work order for card_no on the machine. It then fetches the
    ''' machine's planned orders, picks the row with that card, and starts and immediately stops it.
    ''' Returns OK unless an exception is caught, in which case it returns Error; a missing order or
    ''' a failed start is only logged.
    ''' </summary>
    Public Function create_wo_record_if_needed(ByVal strReporting_machine_id As String, ByVal card_no As String, ByVal erp_resource As String) As String
        Dim strJalvonor As String = "OK"
        Try
            If objws.fensavo_check_wo_existing_card(StrCompany_id, StrCompany_key, card_no, strReporting_machine_id) = False Then
                Dim ds_work_orders As DataSet = objws.fensavo_get_planned_orders_machine_16_1_62(StrCompany_id, StrCompany_key, strReporting_machine_id, erp_resource, "", "", "", "1", True)
                If ds_is_valid(ds_work_orders) Then
                    Dim row_order As DataRow = Nothing
                    ' The loop does not stop at the first match, so with duplicate card numbers
                    ' the last matching row is used.
                    For Each row As DataRow In ds_work_orders.Tables(0).Rows
                        If CStr(IIf(IsDBNull(row("card_no")), "", row("card_no"))) = card_no Then
                            row_order = row
                        End If
                    Next
                    If row_order IsNot Nothing Then
                        'set jalvonor for start_work_order
                        Dim jalvonor As String = StrCompany_id & ";"
                        jalvonor += StrCompany_key & ";"
                        jalvonor += strReporting_machine_id & ";"
                        jalvonor += ";"
                        jalvonor += row_order("card_no") & ";"
                        jalvonor += row_order("work_order_no") & ";"
                        jalvonor += row_order("part_no") & ";"
                        jalvonor += row_order("part_description") & ";"
                        ' Only the start message turns a decimal point in planned_op_qty into a
                        ' comma, so 12.5 becomes 12,5. The stop message below passes the value
                        ' unconverted.
                        jalvonor += row_order("planned_op_qty").ToString.Replace(".", ",") & ";"
                        jalvonor += row_order("plan_cycle_time") & ";"
                        jalvonor += "1;"
                        jalvonor += row_order("planned_setup_time") & ";"
                        jalvonor += row_order("capacity_factor") & ";"
                        jalvonor += row_order("op_number") & ";"
                        jalvonor += "0;"
                        jalvonor += row_order("revision") & ";"
                        jalvonor += "0;"
                        jalvonor += "1;"
                        jalvonor += "0;"
                        jalvonor += ";"
                        jalvonor += ";"
                        ' The stop is sent only when the start returns exactly OK, compared
                        ' case-sensitively here, unlike the UCase check on the stop.
                        If objws.fensavo_start_work_order_16_1_80(StrCompany_id, StrCompany_key, jalvonor, strReporting_machine_id, "eTouch", False, "", False, False) = "OK" Then
                            'create stop message and close order
                            Dim stop_jalvonor As String = StrCompany_id & ";"
                            stop_jalvonor += StrCompany_key & ";"
                            stop_jalvonor += strReporting_machine_id & ";"
                            ' The stop message carries the current time as its fourth field, where
                            ' the start message left that field empty.
                            stop_jalvonor += Format(Now, "yyyy-MM-dd HH:mm:ss") & ";"
                            stop_jalvonor += row_order("card_no") & ";"
                            stop_jalvonor += row_order("work_order_no") & ";"
                            stop_jalvonor += "1;"
                            stop_jalvonor += row_order("part_no") & ";"
                            stop_jalvonor += row_order("part_description") & ";"
                            stop_jalvonor += row_order("planned_op_qty") & ";"
                            stop_jalvonor += row_order("plan_cycle_time") & ";"
                            If UCase(objws.fensavo_stop_work_order_16_1_70(StrCompany_id, StrCompany_key, stop_jalvonor, strReporting_machine_id, "opc", "", False)) <> "OK" Then
                                OnLoggValue("create_wo_if_needed : Could not stop order " & row_order("work_order_no") & ", card_no : " & row_order("card_no"))
                            End If
                        End If
                    Else
                        OnLoggValue("No order with card_no " & card_no & " found on machine " & strReporting_machine_id)
                    End If
                Else
                    OnLoggValue("No planned orders found on machine " & strReporting_machine_id)
                End If
            Else
                OnLoggValue(card_no & " exists in object_work_order")
            End If
        Catch ex As Exception
            OnLoggValue("Errors occurred in get_wo_start_jalvonor, message : " & ex.Message)
            strJalvonor = "Error"
        End Try
        Return strJalvonor
    End Function

    ''' <summary>
    ''' Accepts the scanned employee only if objws reports them signed in; otherwise the previous
    ''' employee stays current. Acceptance also starts the recheck timer used by
    ''' CheckEmployeeInMonitor.
    ''' </summary>
    Private Sub SetEmployee(ByVal employee As String)
        Try
            Dim ds As DataSet = objws.fensavo_get_employee_signed_in_Monitor(StrCompany_id, StrCompany_key, employee)
            If ds_is_valid(ds) Then
                Current_employee = employee
                latest_monitor_check = Now
                OnLoggValue("Current employee: " & Current_employee)
            Else
                OnLoggValue("Employee: " & employee & " is not signed in to monitor")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - SetEmployee, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rechecks the current employee once monitor_check_interval seconds have passed since the last
    ''' check, and clears them if they are no longer signed in. The timestamp advances after each
    ''' completed check. An exception from objws leaves it unchanged, so the check repeats on the
    ''' next DoWork.
    ''' </summary>
    Private Sub CheckEmployeeInMonitor()
        Try
            If Not String.IsNullOrEmpty(Current_employee) Then
                ' Skips until SetEmployee has set a first check time.
                If latest_monitor_check <> Nothing Then
                    If latest_monitor_check.AddSeconds(monitor_check_interval) <= Now Then
                        Dim ds As DataSet = objws.fensavo_get_employee_signed_in_Monitor(StrCompany_id, StrCompany_key, Current_employee)
                        If Not ds_is_valid(ds) Then
                            OnLoggValue("Employee " & Current_employee & " is no longer signed in to monitor.")
                            Current_employee = ""
                        End If

                        latest_monitor_check = Now
                    End If
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - CheckEmployeeInMonitor, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the oven when no value has been dequeued for scanner_timeout_interval seconds; a last
    ''' scan at 10:00:00 clears it on the first pass at or after 10:15:00. Before any scan the oven
    ''' is set empty on every pass, and the setter suppresses repeated events for an unchanged empty
    ''' value.
    ''' </summary>
    Private Sub CheckOvenTimeout()
        Try
            If latest_scan = Nothing Then
                Current_oven = ""
            ElseIf latest_scan.AddSeconds(scanner_timeout_interval) <= Now Then
                ' Logs only when an oven was still set, so later passes after a timeout stay
                ' silent.
                If Not String.IsNullOrEmpty(Current_oven) Then
                    OnLoggValue("Current oven timed out. Current oven: " & Current_oven)
                End If

                Current_oven = ""
            End If
        Catch ex As Exception
            OnLoggValue("Exception in UDPOvenScannerModule - CheckOvenTimeout, message: " & ex.Message)
        End Try
    End Sub
End Class
