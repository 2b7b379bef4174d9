' Watches a machine-breakdown flag among shared process parameters and, when it fires while the
' machine is in automatic mode with its interface connected, stops every open work order in the
' machine's current bundle. DoWork drives the sequence. IsFlagSet checks three parameters whose
' dictionary keys come from the constructor and ReloadSettings. GetBundleNo reads the bundle
' number, StopOrdersInBundle calls the stop web service for each open order, and SetBundleStatus
' updates the planning table. Each attempt is logged through UpdateIntegrationLog, which inserts a
' row and later updates it by the returned record number. After success the flag is written back
' to False, both over OPC and in the shared dictionary.
Imports System.ComponentModel
Imports System.Threading

Public Class StopOrderModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Dictionary received by reference from the caller and keyed by the integer links below; the
    ''' module reads values from it and also overwrites the breakdown flag's cached value in it.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private connection_string As String
    ''' <summary>
    ''' Dictionary key of the breakdown flag; -1 makes IsFlagSet return False, so the module never
    ''' acts.
    ''' </summary>
    Private Machine_breakdown_flag As Integer
    ''' <summary>
    ''' The flag value that triggers a stop; Machine_breakdown_completed_value is what gets written
    ''' back once the stop is done.
    ''' </summary>
    Private Machine_breakdown_flag_trigger_value As Boolean = True
    Private Machine_breakdown_completed_value As Boolean = False
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)
    ''' <summary>
    ''' Dictionary key of the parameter holding the bundle number; ReloadSettings sets it to -1 when
    ''' the setting can't be read.
    ''' </summary>
    Private Order_run_id_link As Integer
    Private machine_id As String
    ''' <summary>
    ''' Setting names are lowercased before lookup in ModuleSettings, so "Order_run_id" is looked up
    ''' as "order_run_id".
    ''' </summary>
    Private Order_run_id_module_setting As String = "Order_run_id"
    Private Operationg_mode_module_setting As String = "Operating_mode"
    Private Interface_state_module_setting As String = "Interface_state"
    Private Operating_mode_link As Integer
    Private Interface_state_link As Integer
    ''' <summary>
    ''' Status written to object_detail_planning for the bundle after all its orders have been
    ''' stopped.
    ''' </summary>
    Private Shared ORDER_STATUS_IN_BUNDLE = 1
    Private Shared OPERATING_MODE_AUTO As Integer = 0
    Private Shared INTERFACE_STATE_CONNECTED As Integer = 1

    ''' <summary>
    ''' machine_id is used in the log file name, in the SQL filter for open orders and in each stop
    ''' payload.
    ''' </summary>
    Public Sub New(machine_id As String, Machine_breakdown_flag As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String)
        MyBase.New(1000)
        Me.moduleName = "StopOrderModule"
        Me.machine_id = machine_id
        Me.loggFile = Me.moduleName & "_" & machine_id
        Me.Machine_breakdown_flag = Machine_breakdown_flag
        Me.dictProcess_parameters = dictProcess_parameters
        Me.connection_string = connection_string
    End Sub

    ''' <summary>
    ''' True only when all three conditions hold: the breakdown flag equals True, the operating mode
    ''' equals 0 and the interface state equals 1. A link of -1, a key absent from the dictionary or
    ''' a Nothing vtqItem on any of the three gives False, so a missing setting disables the trigger
    ''' instead of throwing.
    ''' </summary>
    Private Function IsFlagSet() As Boolean
        If Machine_breakdown_flag = -1 Then
            Return False
        ElseIf dictProcess_parameters.ContainsKey(Machine_breakdown_flag) = False Then
            Return False
        ElseIf dictProcess_parameters(Machine_breakdown_flag).vtqItem Is Nothing Then
            Return False
        ElseIf dictProcess_parameters(Machine_breakdown_flag).vtqItem.Value <> Machine_breakdown_flag_trigger_value Then
            Return False
        ElseIf Operating_mode_link = -1 Then
            Return False
        ElseIf dictProcess_parameters.ContainsKey(Operating_mode_link) = False Then
            Return False
        ElseIf dictProcess_parameters(Operating_mode_link).vtqItem Is Nothing Then
            Return False
        ElseIf dictProcess_parameters(Operating_mode_link).vtqItem.Value <> OPERATING_MODE_AUTO Then
            Return False
        ElseIf Interface_state_link = -1 Then
            Return False
        ElseIf dictProcess_parameters.ContainsKey(Interface_state_link) = False Then
            Return False
        ElseIf dictProcess_parameters(Interface_state_link).vtqItem Is Nothing Then
            Return False
        ElseIf dictProcess_parameters(Interface_state_link).vtqItem.Value <> INTERFACE_STATE_CONNECTED Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' With record_no at -1, or below, it inserts a new log row with start_time. Otherwise it
    ''' updates that row with end_time. It returns the new record number on a valid reply and -1 on
    ''' failure or exception. Example: an insert returning 57 lets DoWork later close row 57, but an
    ''' insert returning -1 makes the closing call insert a second row instead.
    ''' </summary>
    Private Function UpdateIntegrationLog(status As String, message As String, note As String, Optional record_no As Integer = -1) As Integer
        Try
            Dim sendObject = New FensavoJsonSendData(FensavoJsonFunctions.Functions.integration_log)
            If record_no > -1 Then
                sendObject.AddValue("feature", "update")
                sendObject.AddValue("record_no", record_no)
                sendObject.AddValue("end_time", Now)
            Else
                sendObject.AddValue("feature", "insert")
                sendObject.AddValue("start_time", Now)
            End If
            sendObject.AddValue("message", message)
            sendObject.AddValue("note", note)
            sendObject.AddValue("type", moduleName)
            sendObject.AddValue("status", status)
            sendObject.AddValue("machine_id", machine_id)
            sendObject.AddValue("max_time_minutes", 2)

            Dim result = sendObject.Execute()
            If result.ValidReturnData() Then
                ' call_message is converted implicitly to Integer to serve as the record number.
                Return result.call_message
            End If
        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - UpdateIntergrationLog, message: " & ex.Message)
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Accepts any non-Nothing value and takes no other action; the work is driven by polling in
    ''' DoWork, not by change notifications.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            OnLoggValue("Exception in StopOrderModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Each link falls back to -1 when unavailable, which IsFlagSet and GetBundleNo treat as "not
    ''' configured".
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If Me.ModuleSettings Is Nothing Then
            Return
        End If
        OnLoggValue("-----Start loading module settings-----")
        Try
            ' Indexing a missing key throws; the Catch turns that into -1.
            Me.Order_run_id_link = Me.ModuleSettings(Me.Order_run_id_module_setting.ToLower())
        Catch ex As Exception
            OnLoggValue("StopOrderModule settings, missing: " & Me.Order_run_id_module_setting.ToLower())
            Me.Order_run_id_link = -1
        End Try
        Try
            If Me.ModuleSettings.ContainsKey(Me.Operationg_mode_module_setting.ToLower()) = True Then
                Me.Operating_mode_link = Me.ModuleSettings(Me.Operationg_mode_module_setting.ToLower())
            Else
                Me.Operating_mode_link = -1
                OnLoggValue("Settings for Operating_Mode is missing.")
            End If
        Catch ex As Exception
            Me.Operating_mode_link = -1
            OnLoggValue("Settings for Operating_Mode is missing.")
        End Try
        Try
            If Me.ModuleSettings.ContainsKey(Me.Interface_state_module_setting.ToLower()) = True Then
                Me.Interface_state_link = Me.ModuleSettings(Me.Interface_state_module_setting.ToLower())
            Else
                Me.Interface_state_link = -1
                OnLoggValue("Settings for Interface_state is missing.")
            End If
        Catch ex As Exception
            Me.Interface_state_link = -1
            OnLoggValue("Settings for Interface_state is missing.")
        End Try
        OnLoggValue("-----Stop loading module settings-----")
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order, and each depends on the one before it succeeding: the bundle
    ''' number, then stopping the orders, then the bundle status, then clearing the flag. Any
    ''' failure is logged as "error" on the integration row and leaves the flag set, so the next
    ''' call tries the whole sequence again.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            If IsFlagSet() = True Then
                Dim bundle_no As Integer = GetBundleNo()
                ' The log row is inserted before bundle_no is validated, so even a failed lookup
                ' is recorded, e.g. as "Stop bundle_no -1".
                Dim integration_record As Integer = UpdateIntegrationLog("new", "Stop bundle_no " & bundle_no, "")

                OnLoggValue("Stop order with bundle_no: " & bundle_no)
                If bundle_no <> -1 Then
                    If StopOrdersInBundle(bundle_no) = True Then
                        OnLoggValue("Orders in bundle " & bundle_no & " has been stopped")
                        If SetBundleStatus(bundle_no, ORDER_STATUS_IN_BUNDLE) = True Then
                            OnLoggValue("Bundle " & bundle_no & " has been given status " & ORDER_STATUS_IN_BUNDLE)
                            Dim write_completed As Boolean = False
                            ' Retries every 500 ms with no upper limit, so this call stays here
                            ' until the OPC write reports success.
                            While write_completed = False
                                Try
                                    write_completed = WriteOpcValue(Me.dictProcess_parameters(Machine_breakdown_flag), Machine_breakdown_completed_value)
                                    If write_completed = False Then
                                        OnLoggValue("Unable to set " & Machine_breakdown_flag & " to " & Machine_breakdown_completed_value)
                                        Thread.Sleep(500)
                                    End If
                                Catch ex As Exception
                                    OnLoggValue("Exception in StopOrderModule - DoWork, when setting " & Machine_breakdown_flag & " to " & Machine_breakdown_completed_value & ", " & ex.Message)
                                    Thread.Sleep(500)
                                End Try
                            End While
                            ' Closes the integration row as "ok" once the flag has been written;
                            ' the loop above only exits after a successful write.
                            UpdateIntegrationLog("ok", "Stop bundle_no " & bundle_no, "", integration_record)
                            If write_completed = True Then
                                ' Updating the cached value makes IsFlagSet return False on the
                                ' next call, without waiting for a fresh read of the flag.
                                Me.dictProcess_parameters(Machine_breakdown_flag).vtqItem.Value = Machine_breakdown_completed_value
                                OnLoggValue("Completed flag written")
                            Else
                                OnLoggValue("Unable to write completed flag")
                            End If
                        Else
                            OnLoggValue("Unable to set bundle status to " & ORDER_STATUS_IN_BUNDLE & " in bundle " & bundle_no)
                            UpdateIntegrationLog("error", "Stop bundle_no " & bundle_no, "Unable to set bundle status to " & ORDER_STATUS_IN_BUNDLE & " in bundle " & bundle_no, integration_record)
                        End If
                    Else
                        OnLoggValue("Unable to stop orders in fensavo in bundle " & bundle_no)
                        UpdateIntegrationLog("error", "Stop bundle_no " & bundle_no, "Unable to stop orders in fensavo in bundle " & bundle_no, integration_record)
                    End If
                Else
                    OnLoggValue("Unable to get bundle no from machine " & machine_id & ". Unable to Stop order.")
                    UpdateIntegrationLog("error", "Stop bundle_no " & bundle_no, "Unable to get bundle no from machine " & machine_id & ". Unable to Stop order.", integration_record)
                End If
            End If
        Catch ex As Exception
            OnLoggValue("Exception in StoporderModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Success is judged only by IsDatasetValid on what ExecuteSqlQuery returns for the UPDATE.
    ''' </summary>
    Private Function SetBundleStatus(bundle_no As Integer, status As Integer) As Boolean
        Try
            ' Single quotes in the company id are doubled, so O'X becomes 'O''X' in the statement.
            Dim strSqlString = "UPDATE object_detail_planning set status = " & status & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and bundle_no = " & bundle_no
            Dim ds As DataSet = ExecuteSqlQuery(strSqlString, Me.connection_string, "", "NewDataTable", 15)
            Return IsDatasetValid(ds)
        Catch ex As Exception
            OnLoggValue("Exception in OrderPlanningModule - SetBundleStatus, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True only if IsDatasetValid accepts the query result and every open order was
    ''' stopped. A failed order is logged and the loop moves on to the next order, so one bad order
    ''' does not stop the rest from being tried.
    ''' </summary>
    Private Function StopOrdersInBundle(bundle_no As Integer) As Boolean
        Try
            ' "end_time is null" selects only orders still running on this machine in this bundle.
            Dim strSqlString As String = "select card_no, work_order_no, part_no, part_description from object_work_order where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = '" & Replace(machine_id, "'", "''") & "' and bundle_no = " & bundle_no & " and end_time is null"
            Dim ds = ExecuteSqlQuery(strSqlString, Me.connection_string, "", "work_order", 15)
            If IsDatasetValid(ds) = True Then
                Dim all_stopped As Boolean = True
                For Each odr As DataRow In ds.Tables("work_order").Rows
                    Try
                        '- Company_id
                        '- Company_key
                        '- Machine_id
                        '- Current_time
                        '- card_no
                        '- work_order_no
                        '- setup_no
                        '- part_no
                        '- part_description
                        '- Interusption = 0
                        '- Operator_no
                        Dim str_stop_order As String = StrCompany_id & ";"
                        ' Every field is followed by a semicolon, giving eleven fields in the
                        ' order of the list above, with a trailing semicolon at the end.
                        str_stop_order &= StrCompany_key & ";"
                        str_stop_order &= machine_id & ";"
                        str_stop_order &= Format(Now, "yyyy-MM-dd HH:mm:ss") & ";"
                        str_stop_order &= odr.Item("card_no") & ";"
                        str_stop_order &= odr.Item("work_order_no") & ";"
                        ' Empty setup_no field.
                        str_stop_order &= ";"
                        str_stop_order &= odr.Item("part_no") & ";"
                        str_stop_order &= odr.Item("part_description") & ";"
                        ' Interruption field fixed at 0, followed by an empty operator field.
                        str_stop_order &= "0" & ";"
                        str_stop_order &= ";"
                        ' UCase makes the reply check case-insensitive, so "ok" also counts as
                        ' success.
                        If UCase(objws.fensavo_stop_work_order_16_1_55(StrCompany_id,
                                                 StrCompany_key,
                                                 str_stop_order, machine_id, "StopOrderModule", "E", False)) <> "OK" Then
                            OnLoggValue("StopOrderModule - StopOrdersInBundle, could not stop order " & odr.Item("work_order_no") & ", card_no : " & odr.Item("card_no"))
                            all_stopped = False
                        End If
                    Catch ex As Exception
                        OnLoggValue("Exception in StopOrderModule - StopOrdersInBundle, when looping running orders with bundle. Message: " & ex.Message)
                        all_stopped = False
                    End Try
                Next
                Return all_stopped
            End If
        Catch ex As Exception
            OnLoggValue("Exception in StopdOrderModule - StopOrdersInBundle, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns the value of the order-run-id parameter as the bundle number. It returns -1 when the
    ''' link is not a dictionary key, or when reading fails (for example with a Nothing vtqItem),
    ''' which DoWork then logs as an error.
    ''' </summary>
    Private Function GetBundleNo() As Integer
        Try
            If Me.dictProcess_parameters.ContainsKey(Me.Order_run_id_link) Then
                Return Me.dictProcess_parameters(Me.Order_run_id_link).vtqItem.Value
            End If
        Catch ex As Exception
            OnLoggValue("Exception in StoporderModule - GetBundleNo, message: " & ex.Message)
        End Try
        Return -1
    End Function

End Class
