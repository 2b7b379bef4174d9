''' <summary>
''' Keeps a set of interval subscriptions and, on a background worker, re-emits each subscribed
''' value as a ProcessValueChange event once per its own rate. Callers on any thread add and remove
''' subscriptions and push incoming value changes, but these requests are only staged in locked
''' lists or the queue. Each worker run applies removals and then additions to the link-keyed
''' dictionary, drains the queue into the stored values, and fires the due events. A timer starts
''' each run and is switched off while the run lasts, so only one run touches the dictionary at a
''' time. Failures are reported through LoggValue instead of being thrown, except for the argument
''' checks in SubscribeValue.
''' </summary>
Public Class IntervalSubscriptionManager

    Event ProcessValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Event LoggValue(ByVal loggText As String)

    ''' <summary>
    ''' Staged additions and removals are shared with caller threads and guarded by
    ''' lockSubscriptions; the worker moves them into dictSubscriptions.
    ''' </summary>
    Private lstNewSubscriptions As New List(Of IntervalSubscription)
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    Private ReadOnly lockSubscriptions As New Object

    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)

    ''' <summary>
    ''' Keyed by Process_value_change_link; each list holds the subscriptions for that key and is
    ''' read and written only inside a worker run.
    ''' </summary>
    Private dictSubscriptions As New Dictionary(Of Integer, List(Of IntervalSubscription))

    ''' <summary>
    ''' Incoming value changes wait here until the next worker run; the constructor sets MaxSize to
    ''' 10000.
    ''' </summary>
    Public queueProcessValueChanged As New SingleQueue(Of ProcessValueChangeEventArgs)

    ' create a BackgroundWorker to do the processing
    Private bgwSubscriber As New System.ComponentModel.BackgroundWorker()

    Private tmrSubscriber As New Timer

    ' contains the latest time when the thread was run
    Private dtLatest_run As Date
    Private intSubscription_rate As Integer = 200
    ''' <summary>
    ''' Counts subscriptions already moved into the dictionary, not staged ones; only the worker
    ''' changes it.
    ''' </summary>
    Private intSubscription_count As Integer = 0
    Private bolManagerStopped As Boolean = False

    Public ReadOnly Property Latest_run() As Date
        Get
            Return dtLatest_run
        End Get
    End Property

    Public ReadOnly Property Subscription_rate() As Integer
        Get
            Return intSubscription_rate
        End Get
    End Property

    Public ReadOnly Property SubscriptionCount() As Integer
        Get
            Return intSubscription_count
        End Get
    End Property

    Public ReadOnly Property IsRunning() As Boolean
        Get
            Return Me.bgwSubscriber.IsBusy
        End Get
    End Property

    Public ReadOnly Property SubscriptionDictionarySize() As Integer
        Get
            Return Me.dictSubscriptions.Count
        End Get
    End Property

    Public ReadOnly Property ProcessValueChangedQueueSize() As Integer
        Get
            Return Me.queueProcessValueChanged.Count
        End Get
    End Property

#Region "Constructor"
    Public Sub New()

        bgwSubscriber.WorkerSupportsCancellation = True

        tmrSubscriber.Interval = intSubscription_rate

        queueProcessValueChanged.MaxSize = 10000

        AddHandler Me.bgwSubscriber.DoWork, AddressOf Me.bgwSubscriber_DoWork
        AddHandler Me.bgwSubscriber.RunWorkerCompleted, AddressOf Me.bgwSubscriber_RunWorkerCompleted

        AddHandler Me.tmrSubscriber.Tick, AddressOf Me.tmrSubscription_Tick

    End Sub

#End Region

#Region "SubscriptionManager Thread"

    ''' <summary>
    ''' Starts one run at once, then enables the timer for the runs that follow.
    ''' </summary>
    Public Sub StartManager()
        bolManagerStopped = False
        StartSubscriber()
        Me.tmrSubscriber.Enabled = True
    End Sub

    ''' <summary>
    ''' The flag is set first so that the completion handler of a run still in progress does not
    ''' re-enable the timer.
    ''' </summary>
    Public Sub StopManager()
        bolManagerStopped = True
        Me.tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy = True Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub

    ''' <summary>
    ''' The start is skipped while a run is busy; the timer then stays off until that run's
    ''' completion re-enables it.
    ''' </summary>
    Private Sub StartSubscriber()
        Try
            If bgwSubscriber.IsBusy <> True Then
                ' Start the asynchronous operation.
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in IntervalSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    Public Sub ProcessValueChanged(ByVal processValueChanged As ProcessValueChangeEventArgs)
        queueProcessValueChanged.addValue(processValueChanged)
    End Sub

    Public Sub SubscribeValue(process_value_change_link As Integer, Record_no As Integer, SubscriptionRate As Integer, AdjustWithDeltaTime As Boolean)

        If process_value_change_link <= 0 Then
            Throw New Exception("Invalid subscribevalue. process_value_change_link: " & process_value_change_link)
        End If

        If Record_no <= 0 Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no)
        End If

        ' Any earlier subscription for the same record is queued for removal, so subscribing again
        ' replaces it. This only works because each run removes before it adds.
        RemoveSubscription(Record_no)

        ' Example: a rate of 5 becomes 10.
        If SubscriptionRate <= 10 Then
            ' We can not have a thread delay of less than 10ms
            SubscriptionRate = 10
        End If

        SyncLock lockSubscriptions
            lstNewSubscriptions.Add(New IntervalSubscription(process_value_change_link, Record_no, SubscriptionRate, AdjustWithDeltaTime))
        End SyncLock
    End Sub

    Public Sub RemoveSubscription(Record_no As Integer)
        SyncLock lockSubscriptions
            ' A staged addition for this record that has not yet been applied is dropped here; one
            ' already applied is removed later by the worker.
            lstNewSubscriptions.RemoveAll(Function(s) s.Record_no = Record_no)
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub

    Private Sub PerformSubscriptionRemoval()
        If lstPendingRemovalSubscriptions.Count > 0 Then

            Dim lstRemovedKeys As New List(Of Integer)

            For inti = 0 To lstPendingRemovalSubscriptions.Count - 1
                Dim Record_no As Integer = lstPendingRemovalSubscriptions(inti)
                Dim blnRemoved As Boolean = False

                For Each item In dictSubscriptions
                    ' Removal matches on Record_no alone through the overridden Equals, so a probe
                    ' with zero link and rate still finds the stored entry.
                    If item.Value.Remove(New IntervalSubscription(0, Record_no, 0, False)) Then
                        blnRemoved = True
                    End If

                    ' Emptied lists are only collected here and removed after the loop, because
                    ' the dictionary cannot change while it is being enumerated. A key can be
                    ' collected more than once; the second Remove simply finds nothing.
                    If item.Value.Count = 0 Then
                        lstRemovedKeys.Add(item.Key)
                    End If
                Next

                ' The count drops by one per record, even when the record was removed from several
                ' lists.
                If blnRemoved = True Then
                    intSubscription_count -= 1
                End If

            Next

            For Each removedKey In lstRemovedKeys
                dictSubscriptions.Remove(removedKey)
            Next
        End If

        lstPendingRemovalSubscriptions.Clear()
    End Sub

    Private Sub PerformSubscription()
        If lstNewSubscriptions.Count > 0 Then
            For inti = 0 To lstNewSubscriptions.Count - 1
                If dictSubscriptions.ContainsKey(lstNewSubscriptions(inti).Process_value_change_link) = False Then
                    dictSubscriptions.Add(lstNewSubscriptions(inti).Process_value_change_link, New List(Of IntervalSubscription))
                End If

                dictSubscriptions(lstNewSubscriptions(inti).Process_value_change_link).Add(lstNewSubscriptions(inti))

                intSubscription_count += 1
            Next
        End If

        lstNewSubscriptions.Clear()
    End Sub

    Private Sub bgwSubscriber_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try

            ' Removal must run before addition: a resubscribe stages both the removal of the old
            ' record and its new entry, and the reverse order would delete the new one.
            SyncLock lockSubscriptions
                PerformSubscriptionRemoval()

                PerformSubscription()
            End SyncLock

            'Save all process value changes to internal queue
            HandleProcessValuesChanged()

            ' Runs on the worker thread, so ProcessValueChange handlers are called off the thread
            ' that started the manager.
            CheckChangeEvents()

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub CheckChangeEvents()
        Try
            For Each timer_interval_subscription In dictSubscriptions
                For Each subscrrition In timer_interval_subscription.Value
                    ' A subscription is due once its rate has elapsed since its last emit or
                    ' creation; with rate 200 and a last emit at t, it is due from t+200 ms. The
                    ' first emit therefore comes one rate after the subscription was built.
                    If subscrrition.Timestamp.AddMilliseconds(subscrrition.SubscriptionRate) <= Now Then
                        'Change time of latest subscription check
                        If subscrrition.AdjustWithDeltaTime = True Then

                            Dim delta_time_since_subscription As TimeSpan = Now - subscrrition.Timestamp
                            ' Example: rate 200 with 300 ms elapsed gives a factor of 1.5, so a
                            ' stored 10 is sent as 15; a late run scales the value by how late it
                            ' is.
                            Dim delta_factor_based_on_time As Double = delta_time_since_subscription.TotalMilliseconds / subscrrition.SubscriptionRate

                            'Handle non-numeric values
                            Dim value_delta_adjusted As Object
                            Try
                                ' Value is untyped, so the multiply is late-bound; if it throws,
                                ' the raw value is sent instead.
                                value_delta_adjusted = subscrrition.Value * delta_factor_based_on_time
                            Catch e As Exception
                                value_delta_adjusted = subscrrition.Value
                            End Try

                            RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(subscrrition.Record_no, New ValueTimestampQuality(value_delta_adjusted, Now, 192)))
                        Else
                            RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(subscrrition.Record_no, New ValueTimestampQuality(subscrrition.Value, Now, 192)))
                        End If
                        ' Resetting to the emit time means lateness is not carried over; the next
                        ' emit is due one rate after this one.
                        subscrrition.Timestamp = Now
                    End If
                Next

            Next
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in IntervalSubscriptionManager - CheckChangeEvents, message: " & ex.Message)
        End Try

    End Sub

    Private Sub HandleProcessValuesChanged()
        Try
            If queueProcessValueChanged.Count > 0 Then
                Dim processValue = queueProcessValueChanged.Pop
                ' Drains the queue until Pop returns Nothing, so each entry keeps only the latest
                ' value for its record. The lookup key is the incoming Record_no, checked against
                ' the dictionary's link keys.
                Do While Not (processValue Is Nothing)

                    If dictSubscriptions.ContainsKey(processValue.Record_no) = True Then
                        For Each subscrrition In dictSubscriptions(processValue.Record_no)
                            subscrrition.Value = processValue.VTQ.Value
                        Next
                    End If

                    processValue = queueProcessValueChanged.Pop
                Loop
            End If

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - HandleProcessValuesChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwSubscriber_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            ' Stores the completion time that Latest_run reports.
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' The timer restarts only after a run completes, so runs never overlap and the 200 ms
            ' interval is the gap between them. It stays off when the manager was stopped.
            If Not bolManagerStopped Then
                Me.tmrSubscriber.Enabled = True
            End If
        End Try
    End Sub

    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' The timer is turned off before the start so it cannot tick again during the run.
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub

#End Region

#Region "IntervalSubscription"

    ''' <summary>
    ''' Holds one subscription: the last value received for it and the time it was last emitted.
    ''' </summary>
    Private Class IntervalSubscription

        Public Process_value_change_link As Integer 'eks. tachoid
        Public Record_no As Integer 'eks. tacho_dn
        Public Timestamp As Date
        Public AdjustWithDeltaTime As Boolean
        Public SubscriptionRate As Integer
        Public Value

        Public Sub New(Process_value_change_link As Integer, Record_no As Integer, SubscriptionRate As Integer, AdjustWithDeltaTime As Boolean)
            Me.Process_value_change_link = Process_value_change_link
            Me.Record_no = Record_no
            Me.SubscriptionRate = SubscriptionRate
            Value = Nothing
            Timestamp = Now
            Me.AdjustWithDeltaTime = AdjustWithDeltaTime
        End Sub

        ''' <summary>
        ''' Equality by Record_no lets List.Remove find entries from a probe; any other object falls
        ''' back to the base comparison.
        ''' </summary>
        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            'Check for null and compare run-time types.
            If TypeOf obj Is IntervalSubscription Then
                Return CType(obj, IntervalSubscription).Record_no = Me.Record_no
            Else
                Return MyBase.Equals(obj)
            End If
        End Function

    End Class

#End Region

End Class
