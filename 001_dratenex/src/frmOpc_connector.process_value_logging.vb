' Drives the connector form's periodic work. Timers start background workers that refresh changed
' process values, log each parameter whose logging interval is 1, 5 or 60, and copy logged rows
' onward, while another timer asks each machine whether it should write. All of them read shared
' form-level state, chiefly dictProcess_parameters, dictMachines and strSystem_connection_string,
' and report failures through add_to_logg_queue instead of letting exceptions escape. Each timer
' starts its worker only when that worker is idle and not cancelling, so two runs of the same
' worker never overlap. On a user close the workers are cancelled, subscriptions and managers are
' stopped and the timers are disabled; the close is then postponed until every worker has finished
' or two minutes have passed, at which point the process is ended.
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.DataAccess
Imports dratenex.modFrom_update
Imports System.ComponentModel
Imports Newtonsoft
Imports System.Threading
Imports System.Net.Http
Imports System.IO.Ports
Imports System.Web
Imports Eldavik_Service.Fensavo_Service_class
Imports Eldavik_Service

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the clock label with the local time in the current culture's default format on
    ''' each tick.
    ''' </summary>
    Private Sub tmrClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClock.Tick
        Me.lblTime.Text = Now.ToString()
    End Sub
    ''' <summary>
    ''' Runs on a worker thread and walks every process parameter, calling update_process_value with
    ''' the system connection string only for entries flagged Changed. Cancellation is checked
    ''' before each entry, so a pending cancel stops the walk at the next item and marks the run
    ''' cancelled through e.Cancel.
    ''' </summary>
    Private Sub bwUpdate_process_value_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwUpdate_process_value.DoWork
        Try
            For Each kvp As KeyValuePair(Of Integer, ProcessParameter) In dictProcess_parameters
                If bwUpdate_process_value.CancellationPending Then
                    e.Cancel = True
                    Exit For
                Else
                    If Not kvp.Value Is Nothing Then
                        If kvp.Value.Changed Then
                            kvp.Value.update_process_value(strSystem_connection_string)
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ' There is no per-item Try here, so one exception ends the whole walk and the
            ' remaining parameters wait for the next tick.
            add_to_logg_queue("Exception in frmOpc_connector - bwUpdate_process_value_DoWork, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Starts the process-value worker on each tick. The IsBusy check stops a new run from
    ''' overlapping the previous one, because RunWorkerAsync on a busy worker throws
    ''' InvalidOperationException. The CancellationPending check stops a worker that is being shut
    ''' down from being started again.
    ''' </summary>
    Private Sub tmrUpdate_process_value_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdate_process_value.Tick
        Try
            If Not bwUpdate_process_value.IsBusy And Not bwUpdate_process_value.CancellationPending Then
                bwUpdate_process_value.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrOpdate_process_value_Tick, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same guarded start as the process-value timer, for the worker that logs parameters
    ''' with interval 1.
    ''' </summary>
    Private Sub tmrLogg_one_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLogg_one.Tick
        Try
            If Not bwLogg_one.IsBusy And Not bwLogg_one.CancellationPending Then
                bwLogg_one.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrLogg_one_Tick, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same guarded start, for the worker that logs parameters with interval 5.
    ''' </summary>
    Private Sub tmrLogg_five_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLogg_five.Tick
        Try
            If Not bwLogg_five.IsBusy And Not bwLogg_five.CancellationPending Then
                bwLogg_five.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrLogg_five, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same guarded start, for the worker that logs parameters with interval 60.
    ''' </summary>
    Private Sub tmrLogg_sixtie_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLogg_sixtie.Tick
        Try
            If Not bwLogg_sixtie.IsBusy And Not bwLogg_sixtie.CancellationPending Then
                bwLogg_sixtie.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrLogg_sixtie_Tick, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub
    ''' <summary>
    ''' Logs the current value of every parameter whose Logg_Intervall is the string "1" and whose
    ''' machine is known and has logging enabled. The value and quality come from the parameter's
    ''' cached vtqItem, but the timestamp passed is the moment of this run, not the value's own
    ''' timestamp. Unlike the five and sixty variants, this one writes a LOGG_LOG_TIMER trace entry
    ''' at almost every step.
    ''' </summary>
    Private Sub bwLogg_one_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwLogg_one.DoWork
        Try

            add_to_logg_queue("frmOpc_connector - bwLogg_one_DoWork is running", LOGG_LOG_TIMER, Nothing, "")
            Dim tmp_opc_trigger As String
            Dim tmp_machine_id As String
            Dim tmpVtq As ValueTimestampQuality

            For Each kvp As KeyValuePair(Of Integer, ProcessParameter) In dictProcess_parameters

                ' Each item has its own Try, so a failure on one parameter is logged and the loop
                ' goes on to the next.
                Try
                    If bwLogg_one.CancellationPending Then
                        e.Cancel = True
                        Exit For
                    Else
                        If Not kvp.Value Is Nothing Then
                            add_to_logg_queue("frmOpc_connector - bwLogg_one_DoWork logg value found.", LOGG_LOG_TIMER, Nothing, "")
                            ' Logg_Intervall is compared as a string, so "1" matches here but a
                            ' value such as "01" or " 1" does not.
                            If kvp.Value.Logg_Intervall = "1" Then
                                add_to_logg_queue("frmOpc_connector - bwLogg_one_DoWork with logg intervall 1", LOGG_LOG_TIMER, Nothing, "")
                                tmp_opc_trigger = kvp.Value.OPC_Trigger
                                tmp_machine_id = kvp.Value.Machine_id
                                ' Copying the fields into locals means the null check and the
                                ' logg_value call below use the same vtqItem reference, even if
                                ' the parameter's field is replaced meanwhile.
                                tmpVtq = kvp.Value.vtqItem

                                ' Parameters whose machine id is not a key of dictMachines are
                                ' skipped without any log entry.
                                If dictMachines.ContainsKey(tmp_machine_id) Then
                                    If dictMachines(tmp_machine_id).LoggingEnabled = False Then
                                        add_to_logg_queue("frmOpc_connector - bwLogg_one_DoWork, logging is currently not on for machine " & tmp_machine_id & ". Item " & kvp.Value.Parameter_name & " will not be logged.", LOGG_LOG_TIMER, tmp_machine_id, "")
                                    Else
                                        add_to_logg_queue("frmOpc_connector - bwLogg_one_DoWork logging is on for machine", LOGG_LOG_TIMER, Nothing, "")
                                        If tmp_opc_trigger.ToLower() <> "on" Then
                                            add_to_logg_queue("frmOpc_connector - bwLogg_one_DoWork opc_trigger = on", LOGG_LOG_TIMER, Nothing, "")
                                        End If
                                        ' When no value has been cached yet, logg_value is still
                                        ' called for this interval, with -1 as both value and
                                        ' quality and the current time.
                                        If Not tmpVtq Is Nothing Then
                                            add_to_logg_queue("frmOpc_connector - bwLogg_one_DoWork tmpVtq is not nothing.", LOGG_LOG_TIMER, Nothing, "")
                                            kvp.Value.logg_value(strSystem_connection_string, tmpVtq.Value, tmpVtq.Quality, Now)
                                        Else
                                            add_to_logg_queue("frmOpc_connector - bwLogg_one_DoWork tmpVtq is nothing. Logging -1 value and -1 quality.", LOGG_LOG_TIMER, Nothing, "")
                                            kvp.Value.logg_value(strSystem_connection_string, -1, -1, Now)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                    add_to_logg_queue("Exception in frmOpc_connect - bgwLogg_one_DoWork, on machine " & kvp.Value.Machine_id & " and item " & kvp.Value.Parameter_name & ", message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
                End Try
            Next
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bwLogg_one_DoWork, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same flow as the interval-1 worker for parameters with Logg_Intervall "5". Here
    ''' trace entries are written only for machines whose logging is disabled.
    ''' </summary>
    Private Sub bwLogg_five_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwLogg_five.DoWork
        Try

            add_to_logg_queue("frmOpc_connector - bwLogg_five_DoWork is running", LOGG_LOG_TIMER, Nothing, "")
            Dim tmp_opc_trigger As String
            Dim tmp_machine_id As String
            Dim tmpVtq As ValueTimestampQuality
            For Each kvp As KeyValuePair(Of Integer, ProcessParameter) In dictProcess_parameters
                Try
                    If bwLogg_five.CancellationPending Then
                        e.Cancel = True
                        Exit For
                    Else
                        If Not kvp.Value Is Nothing Then
                            If kvp.Value.Logg_Intervall = "5" Then
                                tmp_opc_trigger = kvp.Value.OPC_Trigger
                                tmp_machine_id = kvp.Value.Machine_id
                                tmpVtq = kvp.Value.vtqItem
                                ' As in the other logging workers, an unknown machine id skips the
                                ' parameter silently.
                                If dictMachines.ContainsKey(tmp_machine_id) Then
                                    If dictMachines(tmp_machine_id).LoggingEnabled = False Then
                                        add_to_logg_queue("frmOpc_connector - bwLogg_five_DoWork, logging is currently not on for machine " & tmp_machine_id & ". Item " & kvp.Value.Parameter_name & " will not be logged.", LOGG_LOG_TIMER, Nothing, "")
                                    Else
                                        If tmp_opc_trigger.ToLower() = "on" Then
                                        End If
                                        If Not tmpVtq Is Nothing Then
                                            kvp.Value.logg_value(strSystem_connection_string, tmpVtq.Value, tmpVtq.Quality, Now)
                                        Else
                                            ' Writes the same -1 value and -1 quality placeholder
                                            ' as the interval-1 worker when no value has been
                                            ' cached.
                                            kvp.Value.logg_value(strSystem_connection_string, -1, -1, Now)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                    add_to_logg_queue("Exception in frmOpc_connect - bgwLogg_five_DoWork, on machine " & kvp.Value.Machine_id & " and item " & kvp.Value.Parameter_name & ", message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
                End Try
            Next
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bwLogg_five_DoWork, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub
    ''' <summary>
    ''' Interval-60 counterpart of the logging workers, with the same filtering, placeholder and
    ''' per-item error handling apart from the "60" match.
    ''' </summary>
    Private Sub bwLogg_sixtie_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwLogg_sixtie.DoWork
        Try
            add_to_logg_queue("frmOpc_connector - bwLogg_sixtie_DoWork is running", LOGG_LOG_TIMER, Nothing, "")
            Dim tmp_opc_trigger As String
            Dim tmp_machine_id As String
            Dim tmpVtq As ValueTimestampQuality
            For Each kvp As KeyValuePair(Of Integer, ProcessParameter) In dictProcess_parameters
                Try

                    If bwLogg_sixtie.CancellationPending Then
                        e.Cancel = True
                        Exit For
                    Else
                        If Not kvp.Value Is Nothing Then
                            If kvp.Value.Logg_Intervall = "60" Then
                                tmp_opc_trigger = kvp.Value.OPC_Trigger
                                tmp_machine_id = kvp.Value.Machine_id
                                tmpVtq = kvp.Value.vtqItem
                                If dictMachines.ContainsKey(tmp_machine_id) Then
                                    If dictMachines(tmp_machine_id).LoggingEnabled = False Then
                                        add_to_logg_queue("frmOpc_connector - bwLogg_sixtie_DoWork, logging is currently not on for machine " & tmp_machine_id & ". Item " & kvp.Value.Parameter_name & " will not be logged.", LOGG_LOG_TIMER, Nothing, "")
                                    Else
                                        If tmp_opc_trigger.ToLower() = "on" Then
                                        End If
                                        If Not tmpVtq Is Nothing Then
                                            kvp.Value.logg_value(strSystem_connection_string, tmpVtq.Value, tmpVtq.Quality, Now)
                                        Else
                                            kvp.Value.logg_value(strSystem_connection_string, -1, -1, Now)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                Catch ex As Exception
                    add_to_logg_queue("Exception in frmOpc_connect - bgwLogg_sixtie_DoWork, on machine " & kvp.Value.Machine_id & " and item " & kvp.Value.Parameter_name & ", message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
                End Try
            Next
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bwLogg_sixtie_DoWork, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub
    ''' <summary>
    ''' Asks every machine to run checkIfMachineShouldWrite, once the fensavo_local settings allow
    ''' it. The timer is switched off while the tick runs and back on only at the end, so slow
    ''' machine checks cannot lead to overlapping ticks. After the first tick the interval is fixed
    ''' at 1000 ms, whatever it was set to before.
    ''' </summary>
    Private Sub tmrOpc_machines_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrOpc_machines.Tick
        Try
            tmrOpc_machines.Enabled = False
            tmrOpc_machines.Interval = 1000
            ' Login, password and server are required only when no full local connection string is
            ' configured; if a connection string exists, these checks are skipped. Each early Exit
            ' Sub returns with the timer still disabled, so no further ticks occur while it stays
            ' off.
            If String.IsNullOrEmpty(strFensavo_local_connection_string) Then
                If String.IsNullOrEmpty(strFensavo_local_login) Then
                    add_to_logg_queue("frmOpc_connector - tmrOpc_machines_Tick: Unable to update fensavo_local. No fensavo_local_login set in company settings.", LOGG_MACHINES, Nothing, "")
                    Exit Sub
                End If
                If String.IsNullOrEmpty(strFensavo_local_password) Then
                    add_to_logg_queue("frmOpc_connector - tmrOpc_machines_Tick: Unable to update fensavo_local. No fensavo_local_password set in company settings.", LOGG_MACHINES, Nothing, "")
                    Exit Sub
                End If
                If String.IsNullOrEmpty(strFensavo_local_server) Then
                    add_to_logg_queue("frmOpc_connector - tmrOpc_machines_Tick: Unable to update fensavo_local. No fensavo_local_server set in company settings.", LOGG_MACHINES, Nothing, "")
                    Exit Sub
                End If
            End If
            ' Machines are checked in dictionary order, and an exception from one leaves the
            ' machines after it unchecked for this tick.
            For Each kvp As KeyValuePair(Of String, OPC_Machine) In dictMachines
                kvp.Value.checkIfMachineShouldWrite()
            Next
            tmrOpc_machines.Enabled = True

        Catch ex As Exception
            ' The exception path also returns without re-enabling the timer.
            add_to_logg_queue("Exception in frmOpc_connector - tmrOpc_machines_Tick, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Long-running worker that loops until cancellation. Each pass copies from every logg table
    ''' when the Copy data box is ticked, then pauses for a second. Per-pass totals are kept in form
    ''' fields and handed to the UI through ReportProgress, which raises ProgressChanged on the UI
    ''' thread.
    ''' </summary>
    Private Sub bwCopy_to_fensavo_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwCopy_to_fensavo.DoWork
        add_to_logg_queue("frmOpc_connector - bwCopy_to_fensavo_DoWork, new backgorund worker started.", LOGG_EXCEPTION, Nothing, "")
        Dim ts As TimeSpan
        Dim tmpStart_time As DateTime
        Do While Not Me.bwCopy_to_fensavo.CancellationPending
            Try
                add_to_logg_queue("frmOpc_connector - bwCopy_to_fensavo_DoWork, Started copying to fensavo.", LOGG_COPY_TO_FENSAVO, Nothing, "")
                tmpStart_time = Now()
                ' Counters are reset at the start of each pass, so the labels show the totals of
                ' the latest pass only, not a running sum.
                intTransactions_copied = 0
                intTransactions_failed = 0
                ' When the box is unticked, the pass copies nothing but still reports progress, so
                ' the labels show zero copied and zero failed while the latest-run time keeps its
                ' earlier value.
                If Me.cbxCopy_data.Checked = True Then
                    dtLatest_run = Now()
                    For Each logg_table As OPC_logg_table In lstOpc_logg_tables
                        ' Cancellation is checked before each table. Leaving here still falls
                        ' through to the timing and ReportProgress below, and then the outer Do
                        ' While ends.
                        If bwCopy_to_fensavo.CancellationPending Then
                            e.Cancel = True
                            Exit For
                        Else
                            ' The box is read again for each table, so unticking it mid-pass stops
                            ' copying before the next table.
                            If Not logg_table Is Nothing And Me.cbxCopy_data.Checked = True Then
                                add_to_logg_queue("frmOpc_connector - bwCopy_to_fensavo_DoWork, Copying from logg table: " & logg_table.ToString(), LOGG_COPY_TO_FENSAVO, Nothing, "")
                                logg_table.CopyData(1000)
                                ' The table's counts are read right after CopyData and added to
                                ' the pass totals; for example, two tables reporting 300/2 and
                                ' 150/0 give 450 copied and 2 failed.
                                intTransactions_copied = intTransactions_copied + logg_table.Completed_Transactions
                                intTransactions_failed = intTransactions_failed + logg_table.Failed_Transactions
                            End If
                        End If
                    Next

                End If
                ' The elapsed time covers the whole pass, including skipped tables, and is stored
                ' in whole milliseconds as the divisor for the speed label.
                ts = Now() - tmpStart_time
                Me.intOPC_copy_time = CInt(ts.TotalMilliseconds)
                Me.bwCopy_to_fensavo.ReportProgress(100)
                ' Skipping the sleep when cancelling lets the loop condition end the worker
                ' without a one-second delay.
                If Not bwCopy_to_fensavo.CancellationPending Then
                    Thread.Sleep(1000)
                End If
            Catch ex As Exception
                ' An exception ends only the current pass, and the loop goes straight to the next
                ' pass without the one-second pause.
                add_to_logg_queue("Exception in frmOpc_connector - bwCopy_to_fensavo_DoWork, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
            End Try
        Loop
    End Sub

    Private Sub cbxCopy_data_Click(sender As System.Object, e As System.EventArgs) Handles cbxCopy_data.Click
        Me.store_copy_to_fensavo_settings()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread and copies the latest pass's figures into the status labels.
    ''' </summary>
    Private Sub bwCopy_to_fensavo_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles bwCopy_to_fensavo.ProgressChanged
        Try
            ' Comparing a DateTime with Nothing compares it with DateTime.MinValue, so the label
            ' shows N/A until a pass has run with copying enabled.
            If dtLatest_run <> Nothing Then
                Me.lblLatest_copy_run_text.Text = dtLatest_run.ToString("yyyy-MM-dd HH:mm:ss")
            Else
                Me.lblLatest_copy_run_text.Text = "N/A"
            End If


            Me.lblTransactions_copied_text.Text = intTransactions_copied.ToString()
            Me.lblTransactions_failed_text.Text = intTransactions_failed.ToString()

            Try
                ' Speed is copied transactions divided by pass milliseconds, scaled to a rate per
                ' second: 450 copied in 1500 ms gives 0.3 × 1000 = 300.0 Trans/s. The inner Try
                ' replaces only this label with a dash text if the computation throws, so the
                ' other labels are kept.
                Me.lblCopy_speed_text.Text = ((intTransactions_copied / intOPC_copy_time) * 1000).ToString("F1") & " Trans/s"
            Catch ex As Exception
                Me.lblCopy_speed_text.Text = "- Trans/s"
            End Try


        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - bwCopy_to_fensavo_ProgressChanged, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' When the user closes the form, shuts down in a fixed order: cancel the five workers, stop
    ''' OPC subscriptions and every subscription manager, disable the timers, then either let the
    ''' close go ahead or cancel it while workers are still finishing. Any other close reason skips
    ''' all of this, and the close proceeds.
    ''' </summary>
    Private Sub frmOpc_connector_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
        Try

            modShared.logg("Closing down application.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If e.CloseReason = CloseReason.UserClosing Then

                modShared.logg("frmOpc_connector - FormClosing cancel all backgroundworkers.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                'Cancel the BackgroundWorkers.
                Me.bwCopy_to_fensavo.CancelAsync()
                ' CancelAsync only sets a request that each worker sees at its next
                ' CancellationPending check, so the workers may still be busy when the IsBusy test
                ' below runs.
                Me.bwLogg_five.CancelAsync()
                Me.bwLogg_one.CancelAsync()
                Me.bwLogg_sixtie.CancelAsync()
                Me.bwUpdate_process_value.CancelAsync()
                modShared.logg("frmOpc_connector - FormClosing unsubscribing to OPC items.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ' The handler is detached before unsubscribing, so ItemChanged no longer calls
                ' subscription_handler while the items are being removed.
                RemoveHandler EasyDA.ItemChanged, AddressOf subscription_handler
                EasyDA.UnsubscribeAllItems()
                modShared.logg("frmOpc_connector - FormClosing stoping SQLSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                sqlSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping StatusViewManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                statusViewManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping CompareSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                compareSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping CPKSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                cpkSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping ArithmeticSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                arithmeticSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping CSVSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                csvSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping FileFetcherManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                fileFetcherManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping UDPSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                udpSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stopping InternvalSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                intervalSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stopping HeartBeatManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                heartbeatManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stopping OPCUAManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                opcUASubsctiptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stopping CSVReaderManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                csvReaderManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stopping CloneSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                cloneValueSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping stopReasonSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                stopReasonSubscriptionManager.StopManager()
                modShared.logg("frmOpc_connector - FormClosing stoping wittraSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ' The wittra, HTTP and MQTT managers are stopped only when they exist.
                If wittraSubscriptionManager IsNot Nothing Then
                    wittraSubscriptionManager.StopManager()
                End If
                modShared.logg("frmOpc_connector - FormClosing stoping httpSubscriptionManager.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                If Me.HttpSubscriptionManager IsNot Nothing Then
                    Me.HttpSubscriptionManager.StopManager()
                End If

                If mqttSubscriptionManager IsNot Nothing Then
                    mqttSubscriptionManager.StopManager()
                End If

                ' Managers held in ActiveManagers are stopped after the named ones, and each stop
                ' is logged with the manager's Name.
                For Each manager As SubscriptionManager In ActiveManagers
                    modShared.logg("frmOpc_connector - Formclosing stoping " & manager.Name, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    manager.StopManager()
                Next


                modShared.logg("frmOpc_connector - FormClosing disable all timers.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ' These timers are disabled so that no tick handler runs during the shutdown wait.
                Me.tmrClock.Enabled = False
                Me.tmrLogg_five.Enabled = False
                Me.tmrLogg_one.Enabled = False
                Me.tmrLogg_sixtie.Enabled = False
                Me.tmrLogg_three_hundred.Enabled = False
                Me.tmrLogg_six_hundred.Enabled = False
                Me.tmrOpc_machines.Enabled = False
                Me.tmrUpdate_process_value.Enabled = False
                Me.tmrSearch_opc_write.Enabled = False
                Me.tmrSubscribe.Enabled = False
                Me.tmrPrint_machine_status.Enabled = False
                ' If any worker is still running, the close is cancelled and tmrWait_for_closing
                ' polls until all workers finish. That timer then calls Close again, which raises
                ' this event once more.
                If bwCopy_to_fensavo.IsBusy Or bwLogg_five.IsBusy Or bwLogg_one.IsBusy Or bwLogg_sixtie.IsBusy Or bwUpdate_process_value.IsBusy Then
                    'if we cannot stop all backgroundworkers, start a timer and try closing until we have closed all backgroundworkers.
                    e.Cancel = True
                    Me.tmrWait_for_closing.Enabled = True
                    Me.lblStatus_text.Text = "Closing"
                    Me.lblStatus_text.BackColor = Color.Red
                    modShared.logg("frmOpc_connector - FormClosing Backgroundworkers are still active: ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    modShared.logg("bwCopy_to_fensavo: " & bwCopy_to_fensavo.IsBusy.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    modShared.logg("bwLogg_one: " & bwLogg_one.IsBusy.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    modShared.logg("bwLogg_five: " & bwLogg_five.IsBusy.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    modShared.logg("bwLogg_sixtie: " & bwLogg_sixtie.IsBusy.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    modShared.logg("bwUpdate_process_value: " & bwUpdate_process_value.IsBusy.ToString(), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Else
                    'all bw seems to be stoped allready. Now leaving.
                    modShared.logg("frmOpc_connector - FormClosing No Backgroundworkers are active. Closing.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmOpc_connector - FormClosing, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Writes one status line per machine: its id, whether logging is enabled, the trigger item
    ''' with its value when one is configured, and the trigger quality. For example, a machine with
    ''' an empty OPC_Trigger_Item gets only the id, the logging text and the Quality part.
    ''' </summary>
    Private Sub tmrPrint_machine_status_Tick(sender As System.Object, e As System.EventArgs) Handles tmrPrint_machine_status.Tick
        Try
            For Each kvp As KeyValuePair(Of String, OPC_Machine) In dictMachines
                modShared.logg("Machine status - Machine: " + kvp.Value.MachineId + " " + IIf(kvp.Value.LoggingEnabled, "has logging enabled.", "has not logging enabled.") + IIf(String.IsNullOrEmpty(kvp.Value.OPC_Trigger_Item) = False, " Item: " + kvp.Value.OPC_Trigger_Item + " has value " + kvp.Value.OPC_Trigger_Item_Value, "") + " Quality: " + kvp.Value.OPC_Trigger_Item_Quality, LOGG_MACHINES, kvp.Value.MachineId)
            Next
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrPrint_machine_status_Tick, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Polls the five workers after a postponed close and calls Close once none of them is busy.
    ''' Each tick also adds the timer interval to tot_wait_before_closing, and past 120000 ms the
    ''' process is killed; with a 500 ms interval, for example, that happens on the 241st tick.
    ''' </summary>
    Private Sub tmrWait_for_closing_Tick(sender As Object, e As System.EventArgs) Handles tmrWait_for_closing.Tick
        Try
            modShared.logg("frmOpc_connector - tmrWait_for_closing_Tick, checking if backgroundworkers are still running.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If bwCopy_to_fensavo.IsBusy Or bwLogg_five.IsBusy Or bwLogg_one.IsBusy Or bwLogg_sixtie.IsBusy Or bwUpdate_process_value.IsBusy Then
                modShared.logg("frmOpc_connector - tmrWait_for_closing_Tick, Backgroundworkers are still running. Wait more.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                modShared.logg("frmOpc_connector - tmrWait_for_closing_Tick, No backgroundworkers are still running. Exiting application.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Me.Close()
            End If

            ' The wait is also added on the tick that calls Close, so counting continues if that
            ' close is postponed again.
            tot_wait_before_closing = tot_wait_before_closing + Me.tmrWait_for_closing.Interval
            If tot_wait_before_closing > 120000 Then
                Dim proc As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess
                ' Kill ends the process at once, without finishing the form close or waiting for
                ' the workers.
                proc.Kill()
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmOpc_connector - tmrWait_for_closing_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
