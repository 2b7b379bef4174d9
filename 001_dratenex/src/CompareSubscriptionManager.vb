''' <summary>
''' Turns pairs of process values into derived comparison results. Callers register subscriptions
''' and push change notices, and both calls only queue work. A background worker pass first applies
''' queued removals and then queued additions under lockSubscriptions, and only after that drains
''' the change queue. Each subscription is indexed under both of its process value numbers and
''' recomputes from the shared parameter dictionary, raising ProcessValueChange only when its result
''' changes. A timer starts one pass at a time: each tick disables the timer, and the worker's
''' completion re-enables it while the manager runs.
''' </summary>
Public Class CompareSubscriptionManager
    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(loggText As String)

    ''' <summary>
    ''' Subscriptions waiting to be moved into dictCompare_subscriptions; only the worker pass does
    ''' that, under the lock.
    ''' </summary>
    Private lstNewSubscriptions As New List(Of CompareSubscription)
    ''' <summary>
    ''' Record numbers waiting for removal; they are applied before new subscriptions in each pass.
    ''' </summary>
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)

    Private dictProcess_parameters As New Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Keyed by process value record number; one subscription object sits in the lists under both
    ''' of its process values.
    ''' </summary>
    Private dictCompare_subscriptions As New Dictionary(Of Integer, List(Of CompareSubscription))
    ''' <summary>
    ''' ProcessValueChanged only enqueues here; HandleProcessValuesChanged consumes the notices on
    ''' the worker thread.
    ''' </summary>
    Public queueProcessValueChanged As New SingleQueue(Of ProcessValueChangeEventArgs)

    Private bgwSubscriber As New System.ComponentModel.BackgroundWorker()

    Private tmrSubscriber As New Timer()

    Private dtLatest_run As Date

    Private blnManagerRunning As Boolean = False

    Private ReadOnly lockSubscriptions As New Object()

    Private intSubscription_rate As Integer = 200 'milliseconds
    ''' <summary>
    ''' Set at the end of every worker pass, whether or not any change was handled.
    ''' </summary>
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

    ''' <summary>
    ''' Counts subscriptions, not dictionary entries: each adds one though it is stored under two
    ''' keys.
    ''' </summary>
    Private intSubscription_count As Integer = 0
    Public ReadOnly Property SubscriptionCount() As Integer
        Get
            Return intSubscription_count
        End Get
    End Property

    ''' <summary>
    ''' True only while a pass is executing, not for the whole span between StartManager and
    ''' StopManager.
    ''' </summary>
    Public ReadOnly Property IsRunning() As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property

    Public ReadOnly Property SubscriptionDictionarySize() As Integer
        Get
            Return dictCompare_subscriptions.Count
        End Get
    End Property

    Public ReadOnly Property ProcessValueChangedQueueSize() As Integer
        Get
            Return queueProcessValueChanged.Count
        End Get
    End Property

    Public Enum CompareType
        INVALID = -1
        EQUALS = 0
        DIFFER = 1
        GREATER = 2
        LESS = 3
    End Enum

    Private Class CompareSubscription
        Public Record_no As Integer
        Public Value As Object
        Public Timestamp As Date
        Public RequestedDataType As String

        Public ProcessValue1 As Integer
        Public ProcessValue2 As Integer

        Public TrueValue As Object
        Public FalseValue As Object

        Public Type As CompareType

        ''' <summary>
        ''' Stay Nothing until the matching process value first arrives; no result is computed
        ''' before both are set.
        ''' </summary>
        Private value1 As Object = Nothing
        Private value2 As Object = Nothing

        Public Overrides Function Equals(obj As Object) As Boolean
            If TypeOf obj Is CompareSubscription Then
                Return DirectCast(obj, CompareSubscription).Record_no = Record_no
            Else
                Return MyBase.Equals(obj)
            End If
        End Function

        Public Sub New(Record_no As Integer, ProcessValue1 As Integer, ProcessValue2 As Integer, Type As CompareType, TrueValue As Object, FalseValue As Object, Optional RequestedDataType As String = "default")
            Me.Record_no = Record_no
            Me.ProcessValue1 = ProcessValue1
            Me.ProcessValue2 = ProcessValue2
            Me.TrueValue = TrueValue
            Me.FalseValue = FalseValue
            Me.Type = Type
            Me.Value = Nothing
            Me.RequestedDataType = RequestedDataType
        End Sub

        ''' <summary>
        ''' Returns True only when the result changed. Example with ProcessValue1 5, ProcessValue2
        ''' 7, GREATER, TrueValue 1 and FalseValue 0: SetValue(5, 10) returns False because value2
        ''' is still Nothing; SetValue(7, 3) gives 10 &gt; 3, so Value goes from Nothing to 1 and it
        ''' returns True; SetValue(7, 4) keeps Value 1 and returns False.
        ''' </summary>
        Public Function SetValue(process_value_record_no As Integer, newValue As Object) As Boolean
            If process_value_record_no <= 0 Then Return False
            ' Both checks run, so when both process value numbers are equal one update fills both
            ' sides.
            If process_value_record_no = ProcessValue1 Then value1 = newValue
            If process_value_record_no = ProcessValue2 Then value2 = newValue
            Dim oldValue = Value

            If value1 Is Nothing OrElse value2 Is Nothing Then Return False

            ' The operators act on Object values, so the comparison is late bound and follows the
            ' runtime types stored.
            Select Case Type
                Case CompareType.EQUALS
                    If value1 = value2 Then
                        Value = TrueValue
                    Else
                        Value = FalseValue
                    End If
                Case CompareType.DIFFER
                    If value1 <> value2 Then
                        Value = TrueValue
                    Else
                        Value = FalseValue
                    End If
                Case CompareType.GREATER
                    If value1 > value2 Then
                        Value = TrueValue
                    Else
                        Value = FalseValue
                    End If
                Case CompareType.LESS
                    If value1 < value2 Then
                        Value = TrueValue
                    Else
                        Value = FalseValue
                    End If
                Case Else
                    Return False
            End Select
            ' Checking Nothing first makes a switch between Nothing and a value count as a change;
            ' Timestamp moves only on change.
            If (oldValue Is Nothing) <> (Value Is Nothing) OrElse Value <> oldValue Then
                Timestamp = Now()
                Return True
            Else
                Return False
            End If
        End Function
    End Class

    ''' <summary>
    ''' The dictionary is kept by reference, so values the caller writes into it later are the ones
    ''' read when changes are handled.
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

    Public Sub StartManager()
        blnManagerRunning = True
        ' Runs one pass at once; if the timer ticks while it is busy, StartSubscriber just skips.
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub

    Public Sub StopManager()
        ' Clearing the flag first stops the completion handler from re-arming the timer when a
        ' pass already running ends.
        blnManagerRunning = False
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy Then bgwSubscriber.CancelAsync()
    End Sub

    Private Sub StartSubscriber()
        Try
            ' BackgroundWorker throws if RunWorkerAsync is called while busy, so a pass is only
            ' started when none is running.
            If Not bgwSubscriber.IsBusy Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    Public Sub ProcessValueChanged(processValueChanged As ProcessValueChangeEventArgs)
        queueProcessValueChanged.addValue(processValueChanged)
    End Sub

    ''' <summary>
    ''' Negative process value numbers throw but zero passes. A removal for the same Record_no is
    ''' queued and any not yet applied copy is dropped, so the last call for a record wins.
    ''' </summary>
    Public Sub SubscribeValue(Record_no As Integer, ProcessValue1 As Integer, ProcessValue2 As Integer, Type As CompareType, TrueValue As Object, FalseValue As Object, RequestedDataType As String)
        If Record_no <= 0 OrElse ProcessValue1 < 0 OrElse ProcessValue2 < 0 Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with ProcessValue1: " & ProcessValue1 & " and ProcessValue2: " & ProcessValue2)
        Else
            SyncLock lockSubscriptions
                RemoveSubscription(Record_no)
                lstNewSubscriptions.RemoveAll(Function(s) s.Record_no = Record_no)
                lstNewSubscriptions.Add(New CompareSubscription(Record_no, ProcessValue1, ProcessValue2, Type, TrueValue, FalseValue, RequestedDataType))
            End SyncLock
        End If
    End Sub

    Public Sub RemoveSubscription(Record_no As Integer)
        SyncLock lockSubscriptions
            ' Removal acts only on subscriptions already in the dictionary; one still waiting in
            ' lstNewSubscriptions is added on the next pass anyway.
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub

    Private Sub PerformSubscriptionRemoval()
        If lstPendingRemovalSubscriptions.Count > 0 Then
            Dim lstCleanup As New List(Of Integer)
            Dim record_no As Integer

            For i As Integer = 0 To lstPendingRemovalSubscriptions.Count - 1
                record_no = lstPendingRemovalSubscriptions.Item(i)
                Dim removed As Boolean = False
                ' Every key is scanned because the pending list holds subscription record numbers,
                ' not process value keys.
                For Each listRecord_no In dictCompare_subscriptions
                    ' Only Record_no matters for the match; every copy in the list is removed.
                    If listRecord_no.Value.RemoveAll(Function(s) s.Record_no = record_no) > 0 Then
                        removed = True
                    End If
                    ' Emptied keys are removed after the loop, since a Dictionary cannot change
                    ' while it is enumerated.
                    If listRecord_no.Value.Count = 0 Then lstCleanup.Add(listRecord_no.Key)
                Next
                ' The flag makes the count drop once per subscription, though it left two lists.
                If removed Then intSubscription_count -= 1
            Next

            For Each key In lstCleanup
                dictCompare_subscriptions.Remove(key)
            Next
        End If
        lstPendingRemovalSubscriptions.Clear()
    End Sub

    Private Sub PerformSubscription()
        If lstNewSubscriptions.Count > 0 Then
            ' Example: a subscription on process values 5 and 7 is appended under key 5 and key 7,
            ' creating each list if absent.
            For i As Integer = 0 To lstNewSubscriptions.Count - 1
                If Not dictCompare_subscriptions.ContainsKey(lstNewSubscriptions(i).ProcessValue1) Then
                    dictCompare_subscriptions.Add(lstNewSubscriptions(i).ProcessValue1, New List(Of CompareSubscription))
                End If
                dictCompare_subscriptions(lstNewSubscriptions(i).ProcessValue1).Add(lstNewSubscriptions(i))

                If Not dictCompare_subscriptions.ContainsKey(lstNewSubscriptions(i).ProcessValue2) Then
                    dictCompare_subscriptions.Add(lstNewSubscriptions(i).ProcessValue2, New List(Of CompareSubscription))
                End If
                dictCompare_subscriptions(lstNewSubscriptions(i).ProcessValue2).Add(lstNewSubscriptions(i))

                intSubscription_count += 1
            Next
        End If
        lstNewSubscriptions.Clear()
    End Sub

    Private Sub bgwSubscriber_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' Removal runs before addition so SubscribeValue's queued removal drops the old
            ' subscription, not its replacement; the lock keeps callers out of the pending lists
            ' mid-pass.
            SyncLock lockSubscriptions
                PerformSubscriptionRemoval()
                PerformSubscription()
            End SyncLock
            ' Runs outside the lock; dictCompare_subscriptions is only changed inside the worker
            ' pass, so callers are not blocked while events fire.
            HandleProcessValuesChanged()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub HandleProcessValuesChanged()
        Try
            If queueProcessValueChanged.Count > 0 Then
                Dim proccess_value = queueProcessValueChanged.Pop
                ' Drains until Pop returns Nothing, so notices added during the pass are handled
                ' in the same pass.
                While Not proccess_value Is Nothing
                    If dictCompare_subscriptions.ContainsKey(proccess_value.Record_no) Then
                        For Each compare_subscription In dictCompare_subscriptions(proccess_value.Record_no)
                            ' Only the record number comes from the notice; the value is read from
                            ' dictProcess_parameters now, so repeated notices for one record see
                            ' its latest value and usually return False.
                            If compare_subscription.SetValue(proccess_value.Record_no, dictProcess_parameters(proccess_value.Record_no).vtqItem.Value) Then
                                ' Raised on the worker thread, once per subscription whose result
                                ' changed, with quality 192.
                                RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(compare_subscription.Record_no, New ValueTimestampQuality(compare_subscription.Value, compare_subscription.Timestamp, 192)))
                            End If
                        Next
                    End If
                    proccess_value = queueProcessValueChanged.Pop
                End While
            End If

        Catch ex As Exception
            ' An exception ends the drain for this pass; notices left in the queue wait for the
            ' next pass.
            RaiseEvent LoggValue("Exception in CompareSubscriptionManager - HandleProcessValuesChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Finally re-arms the timer while the manager is running, so the next run starts one interval after this one ends.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            If blnManagerRunning Then tmrSubscriber.Enabled = True
        End Try
    End Sub

    Private Sub tmrSubscription_Tick(myObject As Object, myEventArgs As EventArgs)
        ' Disabling first keeps ticks from piling up behind a long pass; the completion handler
        ' turns the timer back on.
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub

End Class
