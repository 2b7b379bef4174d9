' Copies values from source process records onto subscribing records, and raises
' ProcessValueChange for each copy whose value differs from the one sent before. Subscribe, remove
' and change-report calls only queue work. A BackgroundWorker pass then applies pending removals,
' then new subscriptions, and then drains the change queue, reading current values from the shared
' parameter dictionary. A timer starts a pass every Subscription_rate milliseconds after the
' previous pass ends, and a change report also starts one if the worker is idle.
Imports System.ComponentModel
Imports minimalModbusTCP

''' <summary>
''' dictCompare_subscriptions is keyed by the source record. For example, SubscribeValue(12, 5)
''' files a subscription for record 12 under key 5, and a change reported for record 5 then copies
''' parameter 5's value and raises an event for record 12.
''' </summary>
Public Class CloneValueSubscriptionManager
    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(loggText As String)

    Private Class CloneValueSubscription
        Public Record_no As Integer
        Public Value As Object
        Public Timestamp As Date
        Public ProcessValue1 As Integer
        ''' <summary>
        ''' Makes the first SetValue report a change whatever the stored value compares to.
        ''' </summary>
        Private Initialized As Boolean = False

        Public Sub New(ByVal Record_no As Integer, ByVal ProcessValue1 As Integer)
            Me.Record_no = Record_no
            Me.ProcessValue1 = ProcessValue1
            Value = Nothing
        End Sub

        ''' <summary>
        ''' Identity is Record_no alone, so a probe built with any ProcessValue1 matches the stored
        ''' subscription for that record.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If TypeOf obj Is CloneValueSubscription Then
                Return CType(obj, CloneValueSubscription).Record_no = Record_no
            ElseIf TypeOf obj Is Integer Then
                Return CType(obj, Integer) = Record_no
            Else
                Return MyBase.Equals(obj)
            End If
        End Function

        ''' <summary>
        ''' Returns True on first use or when the value differs from the stored one. The timestamp
        ''' records when the copy was made, not when the source changed.
        ''' </summary>
        Public Function SetValue(ByVal value As Object) As Boolean
            If Not Initialized Or Me.Value <> value Then
                Me.Value = value
                Timestamp = Now
                Initialized = True
                Return True
            Else
                Return False
            End If
        End Function
    End Class


    ''' <summary>
    ''' Guards the two pending lists, which callers fill from any thread and the worker empties.
    ''' </summary>
    Private ReadOnly lockSubscriptions As New Object
    Private blnManagerStopped As Boolean = False
    Private lstNewSubscriptions As New List(Of CloneValueSubscription)
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)

    Private dictProcess_parameters As New Dictionary(Of Integer, ProcessParameter)

    Private dictCompare_subscriptions As New Dictionary(Of Integer, List(Of CloneValueSubscription))
    Public queueProcessValueChanged As SingleQueue(Of ProcessValueChangeEventArgs) = New SingleQueue(Of ProcessValueChangeEventArgs)
    Private bgwSubscriber As BackgroundWorker = New BackgroundWorker()
    Private tmrSubscriber As Timer = New Timer()
    Private dtLatest_run As DateTime
    Private intSubscription_rate As Integer = 200
    Private intSubscription_count As Integer = 0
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

    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return intSubscription_count
        End Get
    End Property
    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property

    Public ReadOnly Property SubscriptionDictionarySize As Integer
        Get
            Return dictCompare_subscriptions.Count
        End Get
    End Property
    Public ReadOnly Property ProcessValueChangedQueueSize As Integer
        Get
            Return queueProcessValueChanged.Count
        End Get
    End Property

    ''' <summary>
    ''' The dictionary is held by reference, so values the caller writes later are the ones that
    ''' HandleProcessValuesChanged reads.
    ''' </summary>
    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        bgwSubscriber.WorkerSupportsCancellation = True
        tmrSubscriber.Interval = Me.intSubscription_rate
        Me.dictProcess_parameters = dictProcess_parameters

        queueProcessValueChanged.MaxSize = 10000

        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub

    Public Sub StartManager()
        blnManagerStopped = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub
    ''' <summary>
    ''' Setting the flag first stops RunWorkerCompleted from turning the timer back on. A running
    ''' pass is only asked to cancel, and it checks that request once, after applying subscription
    ''' changes.
    ''' </summary>
    Public Sub StopManager()
        blnManagerStopped = True
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub

    Private Sub StartSubscriber()
        Try
            If Not bgwSubscriber.IsBusy Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CloneValueSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The change is queued before the worker is started, so a report made during a pass is drained
    ''' by that pass or by the next timed one.
    ''' </summary>
    Public Sub ProcessValueChanged(ByVal processValueChanged As ProcessValueChangeEventArgs)
        queueProcessValueChanged.addValue(processValueChanged)
        Try
            If Not bgwSubscriber.IsBusy Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CloneValueSubscriptionManager - ProcessValueChanged, this is not a real error. I just wanna see if this ever happens, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Queuing a removal first makes a re-subscription replace any earlier one for the same record,
    ''' because each pass applies removals before additions.
    ''' </summary>
    Public Sub SubscribeValue(ByVal Record_no As Integer, ByVal ProcessValue1 As Integer)
        If Record_no <= 0 OrElse ProcessValue1 < 0 Then Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with ProcessValue1: " & ProcessValue1)
        SyncLock lockSubscriptions
            RemoveSubscription(Record_no)
            lstNewSubscriptions.Add(New CloneValueSubscription(Record_no, ProcessValue1))
        End SyncLock
    End Sub

    Public Sub RemoveSubscription(ByVal Record_no As Integer)
        SyncLock lockSubscriptions
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub
    ''' <summary>
    ''' Every source list is searched, because a pending entry holds only Record_no. Emptied sources
    ''' are removed after the loop, since a Dictionary cannot change while it is being enumerated.
    ''' </summary>
    Private Sub PerformSubscriptionRemoval()
        If lstPendingRemovalSubscriptions.Count > 0 Then
            Dim lstDictKeysToRemove As New List(Of Integer)

            For i As Integer = 0 To lstPendingRemovalSubscriptions.Count - 1
                Dim Record_no = lstPendingRemovalSubscriptions(i)
                Dim BoolSubscriptionRemovedDone As Boolean = False
                For Each kvp As KeyValuePair(Of Integer, List(Of CloneValueSubscription)) In dictCompare_subscriptions
                    If kvp.Value.Remove(New CloneValueSubscription(Record_no, 1)) Then
                        BoolSubscriptionRemovedDone = True
                    End If
                    If kvp.Value.Count = 0 Then lstDictKeysToRemove.Add(kvp.Key)

                Next
                If BoolSubscriptionRemovedDone Then
                    intSubscription_count -= 1
                End If
            Next
            For Each key As Integer In lstDictKeysToRemove
                dictCompare_subscriptions.Remove(key)
            Next
        End If
        lstPendingRemovalSubscriptions.Clear()
    End Sub
    ''' <summary>
    ''' A source gets its list when it is first used. Duplicates are not checked here.
    ''' </summary>
    Private Sub PerformSubscription()
        If lstNewSubscriptions.Count > 0 Then
            For i As Integer = 0 To lstNewSubscriptions.Count - 1
                If Not dictCompare_subscriptions.ContainsKey(lstNewSubscriptions(i).ProcessValue1) Then
                    dictCompare_subscriptions.Add(lstNewSubscriptions(i).ProcessValue1, New List(Of CloneValueSubscription))
                End If
                dictCompare_subscriptions(lstNewSubscriptions(i).ProcessValue1).Add(lstNewSubscriptions(i))
                intSubscription_count += 1
            Next
        End If
        lstNewSubscriptions.Clear()
    End Sub


    ''' <summary>
    ''' Subscription changes are applied under the lock, and the queue is drained outside it, so
    ''' callers can keep subscribing while events are raised on this worker thread.
    ''' </summary>
    Private Sub bgwSubscriber_DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            SyncLock lockSubscriptions
                PerformSubscriptionRemoval()
                PerformSubscription()
            End SyncLock
            If bgwSubscriber.CancellationPending Then
                e.Cancel = True
                Return
            End If
            HandleProcessValuesChanged()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CloneValueSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub HandleProcessValuesChanged()
        Try
            If queueProcessValueChanged.Count > 0 Then
                Dim process_value_evetnargs As ProcessValueChangeEventArgs = queueProcessValueChanged.Pop
                While process_value_evetnargs IsNot Nothing
                    ' Reports for records that nobody subscribes to are popped and discarded.
                    If dictCompare_subscriptions.ContainsKey(process_value_evetnargs.Record_no) Then
                        For Each s As CloneValueSubscription In dictCompare_subscriptions(process_value_evetnargs.Record_no)
                            ' The value is read at handling time rather than taken from the queued
                            ' report, so several reports for one record copy the same current
                            ' value, and only the first of them raises an event. A record missing
                            ' from the dictionary throws, which ends this drain through the Catch
                            ' below.
                            Dim value = dictProcess_parameters(process_value_evetnargs.Record_no).vtqItem.Value
                            If s.SetValue(value) Then RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(s.Record_no, New ValueTimestampQuality(s.Value, s.Timestamp, ValueTimestampQuality.GOOD_QUALITY)))
                        Next
                    End If
                    ' The loop stops when Pop yields Nothing, so reports queued while draining are
                    ' handled in this same pass.
                    process_value_evetnargs = queueProcessValueChanged.Pop
                End While
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CloneValueSubscriptionManager - HandleProcessValuesChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwSubscriber_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CloneValueSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Re-enabling here, unless stopped, means the next pass starts Subscription_rate after
            ' this run ends, whoever started it.
            If Not blnManagerStopped Then tmrSubscriber.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Turning the timer off before the pass stops ticks from firing while the worker runs.
    ''' </summary>
    Private Sub tmrSubscription_Tick(myObject As Object, myEventArgs As EventArgs)
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub
End Class
