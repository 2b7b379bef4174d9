Imports System.IO

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the settings files, loads the process values and their machines from the back-end,
    ''' creates the managers and joins their events, subscribes, and starts the managers and timers.
    ''' </summary>
    Private Sub frmOpc_connector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTime.Text = Now.ToString()
        strCurrdir = Directory.GetCurrentDirectory
        strOpc_connector_dir = strCurrdir & Path.DirectorySeparatorChar & "opc_connector"
        strCompany_file = strOpc_connector_dir & Path.DirectorySeparatorChar & "fensavo_opc_connector_ini.txt"
        strSubscription_time_file = strOpc_connector_dir & Path.DirectorySeparatorChar & "fensavo_opc_connector_subscription_time.txt"
        strCopy_to_fensavo_file = strOpc_connector_dir & Path.DirectorySeparatorChar & "fensavo_opc_connector_copy_to_fensavo.txt"
        strCheck_signal_quality_file = strOpc_connector_dir & Path.DirectorySeparatorChar & "fensavo_opc_connector_check_signal_quality.txt"
        strHeartbeat_restart_file = strOpc_connector_dir & Path.DirectorySeparatorChar & "fensavo_opc_connector_heartbeat_restart.bat"
        strSplit_constant = "%"
        lngMax_time_without_subscription = 600
        ' company_id and the service address are loaded first: every call below depends on them.
        load_company_settings()
        load_subscription_rate_settings()
        load_csv_settings()

        Try
            Dim ds As DataSet = objws.fensavo_get_opc_process_values(company_id, company_key, "")
            If ds_is_valid(ds) Then
                dtProcess_data_table = ds.Tables(0)
                ' One machine for each machine_id of the process values, before subscribing adds
                ' their inputs.
                For Each row As DataRow In dtProcess_data_table.Rows
                    Dim strMachine_id As String = row("machine_id").ToString.Trim
                    If Not dictMachines.ContainsKey(strMachine_id) Then
                        dictMachines.Add(strMachine_id, New OPC_Machine(strMachine_id))
                        AddHandler dictMachines(strMachine_id).WriteToFensavoLocalEvent, AddressOf OPC_machine_WriteToFensavoLocalEvent_handler
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector - Load, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing)
        End Try

        dmDataManager = New clsDataManager(company_id, company_key)
        dataManager = New DataManager(company_id, company_key)
        csvSubscriptionManager = New CSVSubscriptionManager(strCSV_source_folder)
        csvReaderManager = New CSVReaderManager
        sqlSubscriptionManager = New SQLSubscriptionManager(strSystem_connection_string)
        statusViewManager = New StatusViewManager(dmDataManager)
        compareSubscriptionManager = New CompareSubscriptionManager(dictProcess_parameters)
        cpkSubscriptionManager = New CPKSubscriptionManager(dictProcess_parameters)
        arithmeticSubscriptionManager = New ArithmeticSubscriptionManager(dictProcess_parameters)
        cloneValueSubscriptionManager = New CloneValueSubscriptionManager(dictProcess_parameters)
        fileFetcherManager = New FileFetcherManager
        udpSubscriptionManager = New UDPSubscriptionManager
        intervalSubscriptionManager = New IntervalSubscriptionManager
        heartbeatManager = New HeartbeatManager
        constantSubscriptionManager = New ConstantSubscriptionManager
        opcUASubsctiptionManager = New OPCUASubscriptionManager
        stopReasonSubscriptionManager = New StopReasonSubscriptionManager(dmDataManager)
        formulaSubscriptionManager = New FormulaSubscriptionManager(dictProcess_parameters)
        wittraSubscriptionManager = New WittraSubscriptionManager
        HttpSubscriptionManager = New HttpSubscriptionManager
        mqttSubscriptionManager = New MqTTSubscriptionManager
        ActiveManagers.Add(formulaSubscriptionManager)

        ' The managers without a Handles clause on ProcessValueChangeHandler. The constant manager
        ' raises its value while subscribing, so all are joined before subscribe_to_processes.
        AddHandler mqttSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler HttpSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler intervalSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler constantSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler opcUASubsctiptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler wittraSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler stopReasonSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler cloneValueSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler arithmeticSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler formulaSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler statusViewManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler cpkSubscriptionManager.ProcessValueChange, AddressOf ProcessValueChangeHandler
        AddHandler cpkSubscriptionManager.LoggValue, AddressOf cpkSubscriptionManager_LoggValue
        AddHandler wittraSubscriptionManager.LoggValue, AddressOf wittraSubscriptionManager_LoggValue
        AddHandler stopReasonSubscriptionManager.LoggValue, AddressOf StopReasonSubscriptionManager_LoggValue
        AddHandler arithmeticSubscriptionManager.LoggValue, AddressOf arithmeticSubscriptionManager_LoggValue
        AddHandler cloneValueSubscriptionManager.LoggValue, AddressOf cloneValueSubscriptionManager_LoggValue
        AddHandler mqttSubscriptionManager.LoggValue, AddressOf mqttSubscriptionManager_LoggValue
        AddHandler heartbeatManager.LoggValue, AddressOf heartbeatManager_LoggValue
        AddHandler HttpSubscriptionManager.LoggValue, AddressOf httpSubscriptionManager_LoggValue
        AddHandler statusViewManager.LoggValue, AddressOf statusViewManager_LoggValue
        AddHandler intervalSubscriptionManager.LoggValue, AddressOf intervalSubscriptionManager_LoggValue
        AddHandler constantSubscriptionManager.LoggValue, AddressOf constantSubscriptionManager_LoggValue
        AddHandler opcUASubsctiptionManager.LoggValue, AddressOf opcUaSubscriptionManager_LoggValue
        AddHandler heartbeatManager.HeartBeatStopped, AddressOf heartbeatManager_HeartbeatStopped
        AddHandler EasyDA.ItemChanged, AddressOf subscription_handler
        AddHandler Me.FormClosing, AddressOf frmOpc_connector_FormClosing
        AddHandler Me.Disposed, AddressOf frmOpc_connector_Disposed
        AddHandler Me.KeyDown, AddressOf frmOpc_connector_KeyDown

        subscribe_to_processes()

        ' The managers FormClosing stops; subscribe_to_processes starts the UDP, wittra, HTTP and
        ' MQTT managers itself.
        csvSubscriptionManager.StartManager()
        csvReaderManager.StartManager()
        sqlSubscriptionManager.StartManager()
        statusViewManager.StartManager()
        compareSubscriptionManager.StartManager()
        cpkSubscriptionManager.StartManager()
        arithmeticSubscriptionManager.StartManager()
        fileFetcherManager.StartManager()
        intervalSubscriptionManager.StartManager()
        heartbeatManager.StartManager()
        opcUASubsctiptionManager.StartManager()
        cloneValueSubscriptionManager.StartManager()
        stopReasonSubscriptionManager.StartManager()
        For Each manager As SubscriptionManager In ActiveManagers
            manager.StartManager()
        Next

        ' The designer sets every interval but the resubscribe one, which tmrSubscribe_Tick shows
        ' as intResubscribe_rate.
        intResubscribe_rate = 180000
        tmrSubscribe.Interval = intResubscribe_rate
        tmrClock.Enabled = True
        tmrSubscribe.Enabled = True
        tmrSearch_opc_write.Enabled = True
        tmrOpc_machines.Enabled = True
        tmrUpdate_process_value.Enabled = True
        tmrLogg_one.Enabled = True
        tmrLogg_five.Enabled = True
        tmrLogg_sixtie.Enabled = True
        tmrLogg_three_hundred.Enabled = True
        tmrLogg_six_hundred.Enabled = True
        tmrStart_bgwWrite_from_logg_queue.Enabled = True
        tmrStart_bgwWrite_from_opc_queue.Enabled = True
        tmrStart_bgwWrite_from_sql_queue.Enabled = True
        tmrStart_bgwWrite_from_ws_queue.Enabled = True
        tmrCheck_status.Enabled = True
        tmrStart_message.Enabled = True
        tmrGet_process_value_limits.Enabled = True
        tmrCalculate_cpk_value.Enabled = True
        tmrUpdate_latest_subscription_text.Enabled = True
        tmrRefresh_progress_bars.Enabled = True
        tmrPrint_machine_status.Enabled = True
        tmrDelete_log_files.Enabled = True
    End Sub

End Class
