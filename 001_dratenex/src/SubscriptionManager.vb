' Subscriptions and process value changes are handled in periodic background runs driven by a
' timer and a BackgroundWorker. Subscribe and RemoveSubscription only stage requests under locks.
' Each run applies staged removals, then staged additions, and then drains the value-change queue.
' Derived classes decide through OnAddSubscription and OnSubscriptionRemoval whether each request
' takes effect, and they receive changes through OnSubscriptionValueChanged and
' OnNotifyProcessValueChange. Nothing runs until StartManager is called.
Imports System.ComponentModel

Public MustInherit Class SubscriptionManager
#Region "Events"
    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(manager As String, loggText As String)

    Public ReadOnly Property Name As String
        Get
            Return ManagerName
        End Get
    End Property

    ''' <summary>
    ''' Attached to the ValueChanged event of every active subscription, so it runs on whatever
    ''' thread raises that event, not on the worker.
    ''' </summary>
    Private Sub SubscriptionValueChanged(Subscription As Subscription)
        OnSubscriptionValueChanged(Subscription)
    End Sub
#End Region

#Region "Members"
    Protected lstNewSubscriptions As New List(Of Subscription)
    ''' <summary>
    ''' Holds record numbers rather than objects, so one entry removes every active subscription
    ''' with that Record_No.
    ''' </summary>
    Protected lstPendingRemovalSubscriptions As New List(Of Integer)
    Private lstActiveSubscriptions As New List(Of Subscription)
    ''' <summary>
    ''' This is the caller's own dictionary instance. Subscribe accepts only subscriptions whose
    ''' Record_No is already a key in it.
    ''' </summary>
    Private dictProcess_parameters As New Dictionary(Of Integer, ProcessParameter)
    Public queueProcessValueChanged As New SingleQueue(Of ProcessValueChangeEventArgs)
    Private bgwSubscriber As New BackgroundWorker
    Private tmrSubscriber As New Timer

    Private dtLatest_run As DateTime
    ''' <summary>
    ''' The timer is re-enabled only when a run completes, so the 200 ms are counted from the end of
    ''' one run to the start of the next.
    ''' </summary>
    Private intSubscription_rate As Integer = 200
    Private bolManagerStopped As Boolean = False

    Protected ManagerName As String
#End Region

#Region "Public methods"
    Public Sub New(ManagerName As String, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        bgwSubscriber.WorkerSupportsCancellation = True

        tmrSubscriber.Interval = intSubscription_rate
        Me.dictProcess_parameters = dictProcess_parameters
        Me.ManagerName = ManagerName
        queueProcessValueChanged.MaxSize = 10000
        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub

    Protected Sub RemoveSubscription(Record_no As Integer)
        SyncLock lstPendingRemovalSubscriptions
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub

#End Region

#Region "Private methods"

    ''' <summary>
    ''' Removals run before additions. A subscription staged for adding and removed in the same
    ''' cycle is matched only against the already active list, so it still gets activated. An
    ''' exception skips the remaining steps for this run, but the run still completes and the timer
    ''' restarts.
    ''' </summary>
    Private Sub bgwSubscriber_DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            PerformSubscriptionRemoval()
            PerformSubscription()
            HandleProcessValuesChanged()
        Catch ex As Exception
            OnLoggValue("Exception in SubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try

    End Sub

    Protected Sub Subscribe(subscription As Subscription)
        SyncLock lstNewSubscriptions
            ' Null subscriptions, unknown record numbers and subscriptions already pending (by
            ' Equals) are ignored without logging.
            If Not subscription Is Nothing AndAlso dictProcess_parameters.ContainsKey(subscription.Record_No) AndAlso Not lstNewSubscriptions.Contains(subscription) Then
                OnLoggValue("Subscribed: " & subscription.ToString)
                lstNewSubscriptions.Add(subscription)
            End If
        End SyncLock
    End Sub

    Public Sub NotifyProcessValueChanged(processValueChanged As ProcessValueChangeEventArgs)
        queueProcessValueChanged.addValue(processValueChanged)
    End Sub

    Private Sub HandleProcessValuesChanged()
        Try
            If queueProcessValueChanged.Count > 0 Then
                ' Pop returns Nothing once the queue is empty, which ends the loop. Items added
                ' while draining are handled in the same run.
                Dim processValueChanged As ProcessValueChangeEventArgs = queueProcessValueChanged.Pop
                While Not processValueChanged Is Nothing
                    OnNotifyProcessValueChange(processValueChanged)

                    processValueChanged = queueProcessValueChanged.Pop
                End While
            End If
        Catch ex As Exception
            OnLoggValue("Exception in SubscriptionManager - HandleProcessValuesChanged, message: " & ex.Message)
        End Try

    End Sub

    Private Sub PerformSubscriptionRemoval()
        SyncLock lstPendingRemovalSubscriptions
        If lstPendingRemovalSubscriptions.Count > 0 Then
            For i As Integer = 0 To lstPendingRemovalSubscriptions.Count - 1
                If lstActiveSubscriptions.Count > 0 Then
                    ' Iterating backwards keeps RemoveAt from shifting indices that have not been
                    ' visited yet.
                    For j = lstActiveSubscriptions.Count - 1 To 0 Step -1
                        'Removal of subscription
                        If lstActiveSubscriptions(j).Record_No = lstPendingRemovalSubscriptions(i) Then
                            ' If the derived class returns False, the subscription stays active.
                            ' Its record number is still cleared on the next line, so the removal
                            ' is not retried.
                            If OnSubscriptionRemoval(lstActiveSubscriptions(j)) Then
                                RemoveHandler lstActiveSubscriptions(j).ValueChanged, AddressOf SubscriptionValueChanged
                                lstActiveSubscriptions.RemoveAt(j)
                            End If
                        End If
                    Next
                End If
            Next
        End If
        ' Cleared on every run, whether or not anything matched.
        lstPendingRemovalSubscriptions.Clear()
        End SyncLock
    End Sub

    Private Sub PerformSubscription()
        SyncLock lstNewSubscriptions
        If lstNewSubscriptions.Count > 0 Then
            For i As Integer = 0 To lstNewSubscriptions.Count - 1
                'activate new subscription
                If OnAddSubscription(lstNewSubscriptions(i)) Then
                    lstActiveSubscriptions.Add(lstNewSubscriptions(i))
                    AddHandler lstNewSubscriptions(i).ValueChanged, AddressOf SubscriptionValueChanged
                End If
            Next
        End If
        lstNewSubscriptions.Clear()
        End SyncLock
    End Sub

    Private Sub bgwSubscriber_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            OnLoggValue("Exception in SubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            'restart timer for next run unless the manager was stopped
            If Not bolManagerStopped Then
                ' Placed in Finally so the cycle continues even if recording the time fails.
                tmrSubscriber.Enabled = True
            End If
        End Try
    End Sub

    Private Sub tmrSubscription_Tick(myObject As Object, myEventArgs As EventArgs)
        ' Disabled before starting so no further ticks arrive while the worker is running.
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub

    Public Sub StartManager()
        bolManagerStopped = False
        ' Runs one cycle at once instead of waiting for the first 200 ms tick. If the worker is
        ' still busy, this call is skipped.
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub

    Public Sub StopManager()
        bolManagerStopped = True
        'Stop timer
        tmrSubscriber.Enabled = False

        'Stops background worker
        If bgwSubscriber.IsBusy Then
            ' CancelAsync only sets CancellationPending, and DoWork never checks it, so the
            ' current run finishes. The completion handler then leaves the timer off because
            ' bolManagerStopped is set.
            bgwSubscriber.CancelAsync()
        End If
    End Sub

    Private Sub StartSubscriber()
        Try
            ' This IsBusy check is what prevents overlapping runs when StartManager and a tick
            ' coincide.
            If Not bgwSubscriber.IsBusy Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            OnLoggValue("Exception in SubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Protected methods"

    Protected MustOverride Function OnSubscriptionRemoval(subscription As Subscription) As Boolean
    Protected MustOverride Function OnAddSubscription(subscription As Subscription) As Boolean
    Protected MustOverride Sub OnSubscriptionValueChanged(subscription As Subscription)

    ''' <summary>
    ''' The default implementation discards every dequeued item. A derived class must override this
    ''' to act on queued changes.
    ''' </summary>
    Protected Overridable Sub OnNotifyProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    End Sub

    Protected Overridable Sub OnProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
        RaiseEvent ProcessValueChange(updatedItem)
    End Sub

    Protected Overridable Sub OnLoggValue(loggText As String)
        RaiseEvent LoggValue(ManagerName, loggText)
    End Sub

#End Region

#Region "Public properties"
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

    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return lstActiveSubscriptions.Count
        End Get
    End Property

    Public ReadOnly Property IsRunning As Boolean
        Get
            ' True only while a run is in progress, so a started manager reports False between
            ' ticks.
            Return bgwSubscriber.IsBusy
        End Get
    End Property

    Public ReadOnly Property ProcessValueChangedQueueSize As Integer
        Get
            Return queueProcessValueChanged.Count
        End Get
    End Property

#End Region
End Class
