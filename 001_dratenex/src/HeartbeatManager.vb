''' <summary>
''' Watches heartbeat values and raises HeartBeatStopped when every monitored heartbeat has gone
''' past its own time-out. Callers push ProcessParameter values into queueProcessValueChanged
''' through ProcessValueChanged. Each background run empties that queue and refreshes a deadline for
''' each record flagged as a heartbeat. Once a 15 minute grace period after construction has passed,
''' the run also marks overdue records as stopped. As in the timer pattern used here, each tick
''' disables the timer and each completed run enables it again, so runs every 200 ms never overlap.
''' </summary>
Public Class HeartbeatManager
#Region "Definitions"
    ''' <summary>
    ''' Timeout is an absolute deadline, not a duration. Stopped becomes True when a check finds the
    ''' deadline passed, and becomes False again when a new heartbeat arrives.
    ''' </summary>
    Private Class HeartBeatMonitor
        Public Record_no As Integer
        Public Timeout As DateTime 'The amount of time a heartbeat generates before declared a timeout
        Public Stopped As Boolean 'Weather the heartbeat is still active or not

        Public Sub New(record_no As Integer)
            Me.Record_no = record_no
            Stopped = False
        End Sub
    End Class
#End Region

#Region "Variables"
    Public Delegate Sub HeartBeatStoppedEventHandler()
    Public Event HeartBeatStopped As HeartBeatStoppedEventHandler
    Public Delegate Sub LoggValueEventHandler(loggText As String)
    Public Event LoggValue As LoggValueEventHandler
    ''' <summary>
    ''' Keyed by Record_no. Entries are added on the first heartbeat and nothing in this class
    ''' removes them, so a record that stops sending stays counted as stopped.
    ''' </summary>
    Private dictHeartbeat_monitor As Dictionary(Of Integer, HeartBeatMonitor) = New Dictionary(Of Integer, HeartBeatMonitor)
    ''' <summary>
    ''' Public, so callers can also reach it directly; its MaxSize is set to 10000 in the
    ''' constructor.
    ''' </summary>
    Public queueProcessValueChanged As SingleQueue(Of ProcessParameter) = New SingleQueue(Of ProcessParameter) 'Maintain all incoming processvariables in a FIFO queue
    Private bgwSubscriber As Global.System.ComponentModel.BackgroundWorker = New Global.System.ComponentModel.BackgroundWorker() 'Runs search in a background thread
    Private tmrSubscriber As System.Windows.Forms.Timer = New System.Windows.Forms.Timer() 'Starts subscription runs
    Private dtLatest_run As DateTime
    Private intSubscription_rate As Integer = 200 'keeping a constant quick poll time to avoid losing records
    ''' <summary>
    ''' Absolute time fixed in the constructor. Before it, no heartbeat is marked stopped, although
    ''' deadlines are still tracked.
    ''' </summary>
    Private dtGrace_period As DateTime 'Time period allowed before evaluating quality
    ''' <summary>
    ''' Once True, it keeps HeartBeatStopped from being raised again; nothing in this class clears
    ''' it, so the event fires at most once per instance.
    ''' </summary>
    Private bolHeartbeatStopped As Boolean = False
    Private bolManagerStopped As Boolean = False 'Set by StopManager so a finishing run does not restart polling
#End Region

#Region "Properties"
    Public ReadOnly Property Number_of_monitored_heartbeats
        Get
            Return dictHeartbeat_monitor.Count
        End Get
    End Property
    ''' <summary>
    ''' Walks the whole dictionary each time it is read.
    ''' </summary>
    Public ReadOnly Property Number_of_stopped_heartbeats
        Get
            Dim intCount = 0
            For Each item As KeyValuePair(Of Integer, HeartBeatMonitor) In dictHeartbeat_monitor
                If item.Value.Stopped Then intCount += 1
            Next

            Return intCount
        End Get
    End Property

    Public ReadOnly Property Latest_run As Date
        Get
            Return dtLatest_run
        End Get
    End Property
    Public ReadOnly Property Subscription_rate As Integer
        Get
            Return intSubscription_rate
        End Get
    End Property
    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property
    Public ReadOnly Property ProcessValueChangedQueueSize As Integer
        Get
            Return queueProcessValueChanged.Count
        End Get
    End Property
#End Region

#Region "Methods"
    Public Sub New()
        bgwSubscriber.WorkerSupportsCancellation = True
        tmrSubscriber.Interval = intSubscription_rate
        queueProcessValueChanged.MaxSize = 10000
        ' For example, an instance built at 08:00 starts checking for stopped heartbeats on the
        ' first run at or after 08:15.
        dtGrace_period = Now.AddMinutes(15)

        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub

    ''' <summary>
    ''' Starts a run at once, then enables the timer; the tick and completion handlers keep runs
    ''' from overlapping.
    ''' </summary>
    Public Sub StartManager()
        bolManagerStopped = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub

    ''' <summary>
    ''' The flag stops the completion handler from enabling the timer again; a run in progress still
    ''' completes.
    ''' </summary>
    Public Sub StopManager()
        bolManagerStopped = True
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy Then bgwSubscriber.CancelAsync()
    End Sub

    Private Sub StartSubscriber()
        Try
            If Not bgwSubscriber.IsBusy Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in HeartbeatManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only adds the value to the queue; it is processed on the next worker run.
    ''' </summary>
    Public Sub ProcessValueChanged(processValueChanged As ProcessParameter)
        queueProcessValueChanged.addValue(processValueChanged)
    End Sub
    Private Sub bgwSubscriber_DoWork(sender As Object, e As Global.System.ComponentModel.DoWorkEventArgs)
        Try
            ' Queued heartbeats refresh their deadlines before the stop check, so a record that
            ' has just reported is not marked stopped in the same run.
            HandleProcessValuesChanged()
            CheckForHeartbeatStop()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub CheckForHeartbeatStop()
        ' For example, a record with a 30 second time-out is marked stopped by the first run more
        ' than 30 seconds after its last heartbeat.
        If dtGrace_period <= Now Then 'Grace period is over, check for stopped heartbeats
            Try
                'This part performs the +heartbeat stopped event
                Dim hearbeats_found As Boolean = dictHeartbeat_monitor.Count > 0
                ' hearbeats_found starts True only when at least one monitor exists and is ANDed
                ' with every Stopped flag, so it ends True only when all monitors are stopped.
                For Each item As KeyValuePair(Of Integer, HeartBeatMonitor) In dictHeartbeat_monitor

                    'Check how many heartbeats have stopped
                    If item.Value.Timeout < Now AndAlso Not item.Value.Stopped Then
                        ' The If already guarantees Stopped was False, so the state always changes
                        ' and the log always fires. The log text negates Stopped, giving for
                        ' example "Heartbeat changed to False for value 12 (3 / 5 are stopped.)",
                        ' and the count already includes this record.
                        Dim bolPreviousState = item.Value.Stopped

                        item.Value.Stopped = True

                        If bolPreviousState <> item.Value.Stopped Then
                            RaiseEvent LoggValue("Heartbeat changed to " & Not item.Value.Stopped & " for value " & item.Value.Record_no & " (" & Number_of_stopped_heartbeats & " / " & Number_of_monitored_heartbeats & " are stopped.)")
                        End If
                    End If

                    'True only when all heartbeats have stopped
                    hearbeats_found = hearbeats_found And item.Value.Stopped
                Next


                If hearbeats_found AndAlso Not bolHeartbeatStopped Then 'Only raise event when all healthbeats have stopped
                    ' The sleep blocks the worker thread, so this run, and with it the next timer
                    ' tick, is delayed by 5 seconds.
                    System.Threading.Thread.Sleep(5000) 'Wait 5 seconds before alerting 

                    RaiseEvent HeartBeatStopped()
                    bolHeartbeatStopped = True
                End If

            Catch ex As Exception
                RaiseEvent LoggValue("Exception in CompareSubscriptionManager - CheckForHeartbeatStop, message: " & ex.Message)
            End Try
        End If
    End Sub

    Private Sub HandleProcessValuesChanged()
        Try
            If queueProcessValueChanged.Count > 0 Then
                ' The loop keeps popping until Pop returns Nothing.
                Dim processParameterChanged = queueProcessValueChanged.Pop

                'Handle dataset. Check if valid dataset, otherwise resubscribe (Might be heartbeat that is timing out..)
                While processParameterChanged IsNot Nothing

                    ' Values not flagged as heartbeats are popped and dropped.
                    If processParameterChanged.Is_heartbeat Then
                        'Perform below, but only for Is_heartbeat valued = true
                        If Not dictHeartbeat_monitor.ContainsKey(processParameterChanged.Record_no) Then dictHeartbeat_monitor.Add(processParameterChanged.Record_no, New HeartBeatMonitor(processParameterChanged.Record_no))
                        ' Heartbeat_time_out is counted in seconds from now, so each new heartbeat
                        ' moves the deadline forward.
                        dictHeartbeat_monitor(processParameterChanged.Record_no).Timeout = Now.AddSeconds(processParameterChanged.Heartbeat_time_out)
                        ' Logs the recovery of a record that was marked stopped;
                        ' bolHeartbeatStopped is left unchanged.
                        If dictHeartbeat_monitor(processParameterChanged.Record_no).Stopped Then
                            RaiseEvent LoggValue("Heartbeat changed to True for value " & processParameterChanged.Record_no)
                        End If
                        dictHeartbeat_monitor(processParameterChanged.Record_no).Stopped = False
                    End If

                    'Get next element in the queue until there is no more
                    processParameterChanged = queueProcessValueChanged.Pop
                End While
            End If

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - HandleProcessValuesChanged, message: " & ex.Message)
        End Try
    End Sub
    Private Sub bgwSubscriber_RunWorkerCompleted(sender As Object, e As Global.System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Enables polling again unless StopManager was called, even if the lines above threw.
            If Not bolManagerStopped Then tmrSubscriber.Enabled = True
        End Try
    End Sub
    Private Sub tmrSubscription_Tick(myObject As Object, myEventArgs As EventArgs)
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub
#End Region

End Class
