' Keeps per-record subscriptions to Cpk or Cp values and publishes them as ProcessValueChange
' events when they change. Callers queue subscribe and remove requests under lockSubscriptions.
' Each background run applies pending removals, then pending additions, into
' dictCpk_subscriptions, which is keyed by record_link. The run then drains
' queueProcessValueChanged, recalculating for linked records that have a ProcessParameter and
' raising an event for each subscription whose value moved. Timer and worker alternate: a tick
' disables the timer and starts one run, and completion re-enables it unless StopManager was
' called, so runs never overlap.
Imports System.ComponentModel
Public Class CPKSubscriptionManager
    Public Event LoggValue(loggText As String)
    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    Enum SubscriptionType
        CPK = 0
        CP = 1
    End Enum
    ''' <summary>
    ''' One subscriber's state: the record it publishes to (record_no), the record whose Cpk queue
    ''' feeds it (record_link), and the last value and quality sent.
    ''' </summary>
    Private Class CPKSubscription
        Public record_no As Integer
        Public record_link As Integer
        Public quality As Short
        Public value As Double
        Public subscriptionType As SubscriptionType

        Public Sub New(record_no As Integer, record_link As Integer, subscriptionType As SubscriptionType)
            Me.record_no = record_no
            Me.record_link = record_link
            Me.subscriptionType = subscriptionType
        End Sub

        ''' <summary>
        ''' Equality depends only on record_no, so a probe built with any record_link and type
        ''' matches. For example, a stored (501, 42, CP) equals a probe (501, 0, CPK). An Integer
        ''' argument is compared directly to record_no, and anything else falls back to comparing
        ''' ToString text.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Dim result As Boolean

            If TypeOf obj Is CPKSubscription Then
                result = CType(obj, CPKSubscription).record_no = Me.record_no
            ElseIf TypeOf obj Is Integer Then
                result = CType(obj, Integer) = Me.record_no
            Else
                result = (obj.ToString = Me.ToString)
            End If

            Return result
        End Function

        Public Overrides Function ToString() As String
            Return "record_no: " & record_no & ", record_link: " & record_link
        End Function
    End Class
    ''' <summary>
    ''' Subscribe requests not yet applied; filled under lockSubscriptions and drained by
    ''' PerformSubscription on the worker.
    ''' </summary>
    Private lstNewSubscriptions As New List(Of CPKSubscription)
    ''' <summary>
    ''' Record numbers awaiting removal, applied before additions on each run.
    ''' </summary>
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)
    ''' <summary>
    ''' Looked up by record_link to find the Cpk queue that feeds each group.
    ''' </summary>
    Private dictProcess_parameters As New Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Groups subscriptions by record_link; keys are created only together with an item, and
    ''' emptied lists are dropped during a removal pass.
    ''' </summary>
    Private dictCpk_subscriptions As New Dictionary(Of Integer, List(Of CPKSubscription))
    ''' <summary>
    ''' Incoming changes wait here between ProcessValueChanged and the worker; its MaxSize is set to
    ''' 10000 in the constructor.
    ''' </summary>
    Public queueProcessValueChanged As New SingleQueue(Of ProcessValueChangeEventArgs)
    Private bgwSubscriber As New BackgroundWorker
    Private tmrSubscriber As New Timer
    Private dtLatest_run As Date
    ''' <summary>
    ''' Timer interval in milliseconds between the end of one run and the start of the next.
    ''' </summary>
    Private intSubscription_rate As Integer = 200
    ''' <summary>
    ''' Incremented per applied addition and decremented at most once per applied removal request.
    ''' </summary>
    Private intSubscription_count As Integer = 0
    Private blnManagerStopped As Boolean = False
    Private ReadOnly lockSubscriptions As New Object

    Public ReadOnly Property Latest_run() As Date
        Get
            Return dtLatest_run
        End Get
    End Property
    Public ReadOnly Property Subscription_rate As Integer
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
            Return bgwSubscriber.IsBusy
        End Get
    End Property
    Public ReadOnly Property SubscriptionDictionarySize() As Integer
        Get
            Return dictCpk_subscriptions.Count
        End Get
    End Property
    Public ReadOnly Property ProcessValueChangedQueueSize() As Integer
        Get
            Return queueProcessValueChanged.Count
        End Get
    End Property
    ''' <summary>
    ''' Handlers are attached once here; nothing runs until StartManager is called.
    ''' </summary>
    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        bgwSubscriber.WorkerSupportsCancellation = True
        tmrSubscriber.Interval = intSubscription_rate

        Me.dictProcess_parameters = dictProcess_parameters
        queueProcessValueChanged.MaxSize = 10000

        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub

    ''' <summary>
    ''' The flag is cleared first so the completion handler keeps rescheduling. One pass starts
    ''' immediately, then the timer is armed.
    ''' </summary>
    Public Sub StartManager()
        blnManagerStopped = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub
    ''' <summary>
    ''' Setting the flag keeps a run that is still in progress from re-enabling the timer when it
    ''' completes; CancelAsync only requests cancellation of that run.
    ''' </summary>
    Public Sub StopManager()
        blnManagerStopped = True
        tmrSubscriber.Enabled = False

        If bgwSubscriber.IsBusy Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub
    ''' <summary>
    ''' The IsBusy check skips a tick that arrives while a run is still going. Failures are reported
    ''' through LoggValue rather than thrown.
    ''' </summary>
    Private Sub StartSubscriber()
        Try
            If bgwSubscriber.IsBusy = False Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only changes whose record number is currently a record_link key are queued. For example,
    ''' with subscription 501 linked to 42, a change for record 42 is queued and a change for 501 is
    ''' dropped.
    ''' </summary>
    Public Sub ProcessValueChanged(processValueChanged As ProcessValueChangeEventArgs)
        If dictCpk_subscriptions.ContainsKey(processValueChanged.Record_no) Then
            queueProcessValueChanged.addValue(processValueChanged)
        End If
    End Sub

    ''' <summary>
    ''' Both numbers must be positive, or an exception is thrown before anything changes. Under the
    ''' lock, any earlier subscription for the record is queued for removal and any unapplied
    ''' request for it is dropped. Because a run applies removals before additions, the new request
    ''' survives and replaces the old one. RemoveSubscription takes the same lock again, which
    ''' SyncLock allows on the same thread.
    ''' </summary>
    Public Sub SubscribeValue(Record_no As Integer, record_link As Integer, subscriptionType As SubscriptionType)
        If Record_no <= 0 OrElse record_link <= 0 Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with record_link: " & record_link & "-")
        End If

        SyncLock lockSubscriptions
            RemoveSubscription(Record_no)
            lstNewSubscriptions.RemoveAll(Function(s) s.record_no = Record_no)

            lstNewSubscriptions.Add(New CPKSubscription(Record_no, record_link, subscriptionType))
        End SyncLock
    End Sub
    ''' <summary>
    ''' Only records the number. The actual removal happens on the next worker run, so the
    ''' subscription can still publish until then.
    ''' </summary>
    Public Sub RemoveSubscription(Record_no As Integer)
        SyncLock lockSubscriptions
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub
    ''' <summary>
    ''' Runs only inside lockSubscriptions from the worker. Each pending number is removed from
    ''' every link list by a probe that matches on record_no. Emptied lists are collected and their
    ''' keys deleted afterwards, since the dictionary cannot change while it is enumerated.
    ''' </summary>
    Private Sub PerformSubscriptionRemoval()
        If lstPendingRemovalSubscriptions.Count > 0 Then
            Dim counter As Integer
            Dim removed As Boolean
            Dim record_no As Integer
            Dim lstKeysToRemove As List(Of Integer) = New List(Of Integer)

            For counter = 0 To lstPendingRemovalSubscriptions.Count - 1
                record_no = lstPendingRemovalSubscriptions.Item(counter)
                removed = False
                For Each kvp As KeyValuePair(Of Integer, List(Of CPKSubscription)) In dictCpk_subscriptions
                    If kvp.Value.Remove(New CPKSubscription(record_no, 0, SubscriptionType.CPK)) Then
                        removed = True
                    End If
                    If kvp.Value.Count = 0 Then lstKeysToRemove.Add(kvp.Key)
                Next
                ' Counts a removal once per pending number, even if it matched in several lists; a
                ' repeated number finds nothing the second time and is not counted.
                If removed Then intSubscription_count -= 1
            Next

            For Each key As Integer In lstKeysToRemove
                dictCpk_subscriptions.Remove(key)
            Next
        End If
        lstPendingRemovalSubscriptions.Clear()
    End Sub
    ''' <summary>
    ''' Adds each pending request to the list for its record_link, creating that list on first use;
    ''' requests (501, 42) and (502, 42) both land under key 42.
    ''' </summary>
    Private Sub PerformSubscription()
        If lstNewSubscriptions.Count > 0 Then
            Dim counter As Integer
            For counter = 0 To lstNewSubscriptions.Count - 1
                If dictCpk_subscriptions.ContainsKey(lstNewSubscriptions.Item(counter).record_link) = False Then
                    dictCpk_subscriptions.Add(lstNewSubscriptions.Item(counter).record_link, New List(Of CPKSubscription))
                End If

                dictCpk_subscriptions.Item(lstNewSubscriptions.Item(counter).record_link).Add(lstNewSubscriptions.Item(counter))
                intSubscription_count += 1
            Next
        End If
        lstNewSubscriptions.Clear()
    End Sub
    ''' <summary>
    ''' Membership changes happen under the lock so SubscribeValue cannot interleave with them.
    ''' Value handling runs after the lock is released.
    ''' </summary>
    Private Sub bgwSubscriber_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            SyncLock lockSubscriptions
                PerformSubscriptionRemoval()
                PerformSubscription()
            End SyncLock

            HandleProcessValuesChanged()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Drains the queue until Pop yields Nothing. For each change whose record is a link key, every
    ''' link key that has a ProcessParameter is recalculated, and CalculateCpk runs. Quality becomes
    ''' 192 with fresh cpk and cp when ValidCalculation holds and 205 when it does not. It is 207
    ''' without a cpkQueue and 206 without a Limit_Handler.
    ''' </summary>
    Private Sub HandleProcessValuesChanged()
        Try
            Dim valueChanged As ProcessValueChangeEventArgs
            If queueProcessValueChanged.Count > 0 Then
                valueChanged = queueProcessValueChanged.Pop

                While valueChanged IsNot Nothing

                    If dictCpk_subscriptions.ContainsKey(valueChanged.Record_no) Then
                        Dim value As Double
                        Dim cpk As Double
                        Dim cp As Double
                        Dim quality As Short
                        For Each kvp As KeyValuePair(Of Integer, List(Of CPKSubscription)) In dictCpk_subscriptions
                            If dictProcess_parameters.ContainsKey(kvp.Key) Then
                                If dictProcess_parameters(kvp.Key).Limit_Handler IsNot Nothing Then
                                    If dictProcess_parameters(kvp.Key).Limit_Handler.cpkQueue IsNot Nothing Then
                                        dictProcess_parameters(kvp.Key).Limit_Handler.cpkQueue.CalculateCpk()
                                        If dictProcess_parameters(kvp.Key).Limit_Handler.cpkQueue.ValidCalculation Then
                                            cpk = dictProcess_parameters(kvp.Key).Limit_Handler.cpkQueue.CpkValue
                                            cp = dictProcess_parameters(kvp.Key).Limit_Handler.cpkQueue.CpValue
                                            quality = 192
                                        Else
                                            quality = 205
                                        End If
                                    Else
                                        quality = 207
                                    End If
                                Else
                                    quality = 206
                                End If

                                ' Each subscription takes cpk or cp according to its type. Quality
                                ' is stored every time, but an event is raised only when the value
                                ' differs from the last one sent, so a quality change with an
                                ' unchanged value publishes nothing.
                                For Each subscription As CPKSubscription In kvp.Value
                                    Select Case subscription.subscriptionType
                                        Case SubscriptionType.CPK
                                            value = cpk
                                        Case SubscriptionType.CP
                                            value = cp
                                    End Select

                                    subscription.quality = quality

                                    If subscription.value <> value Then
                                        subscription.value = value
                                        RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(subscription.record_no, New ValueTimestampQuality(subscription.value, Now, subscription.quality)))
                                    End If
                                Next
                            End If
                        Next
                    End If
                    valueChanged = queueProcessValueChanged.Pop
                End While
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - HandleProcessValuesChanged, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs after every pass, including one that logged an exception, since DoWork catches its own
    ''' errors; it stamps Latest_run.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' In Finally, so the timer is re-enabled even if the completion handling throws, unless
            ' the manager was stopped. The next run then starts one interval (200 ms) after this one ends.
            If Not blnManagerStopped Then tmrSubscriber.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' The timer is disabled before the run starts so no tick fires during it; the completion
    ''' handler turns it back on.
    ''' </summary>
    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As System.EventArgs)
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub
End Class
