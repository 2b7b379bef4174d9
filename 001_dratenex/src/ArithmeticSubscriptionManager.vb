''' <summary>
''' Computes values derived from pairs of process values and publishes them as change events, driven
''' by a polling loop. Callers register subscriptions with SubscribeValue and feed change notices
''' through ProcessValueChanged, and both are only queued. A Windows Forms timer starts one
''' BackgroundWorker pass at a time. Each pass applies queued removals and then additions under
''' objSubscriptionLock, recomputes the affected subscriptions from the shared process-parameter
''' dictionary, and raises ProcessValueChange for changed ones whose rate allows it. The timer stays
''' off while a pass runs and is turned back on when the pass completes, so passes never overlap.
''' </summary>
Public Class ArithmeticSubscriptionManager

#Region "Class-events"

    ''' <summary>
    ''' Raised from inside the worker pass, so handlers run on the BackgroundWorker thread rather
    ''' than the thread that owns the timer; LoggValue is also raised there, except when
    ''' StartSubscriber fails.
    ''' </summary>
    Public Event ProcessValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(ByVal loggText As String)

#End Region

#Region "Class-variables"

    ''' <summary>
    ''' Subscriptions waiting for the next pass; they are moved into dictCompare_subscriptions only
    ''' under objSubscriptionLock.
    ''' </summary>
    Private lstNewSubscriptions As New List(Of ArithmeticSubscription)
    ''' <summary>
    ''' Record numbers queued for removal; they are applied before lstNewSubscriptions in the same
    ''' pass, so a resubscribe replaces the old entry instead of deleting the new one.
    ''' </summary>
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    Private objSubscriptionLock As New Object
    Private blnManagerStopped As Boolean = False
    Private lstValuesChanged As New System.Collections.Generic.List(Of ProcessValueChangeEventArgs)
    Private dictProcess_parameters As New Dictionary(Of Integer, ProcessParameter)
    ''' <summary>
    ''' Keyed by operand record number; each subscription sits in the list of both its operands, and
    ''' twice in one list when both operands are the same record.
    ''' </summary>
    Private dictCompare_subscriptions As New Dictionary(Of Integer, List(Of ArithmeticSubscription))
    Public queueProcessValueChanged As New SingleQueue(Of ProcessValueChangeEventArgs)
    Private bgwSubscriber As New System.ComponentModel.BackgroundWorker
    Private tmrSubscriber As New System.Windows.Forms.Timer
    Private dtLatest_run As Date
    ''' <summary>
    ''' Timer interval in milliseconds, so a new pass starts about 200 ms after the previous one
    ''' completes.
    ''' </summary>
    Private intSubscription_rate As Integer = 200
    Private intSubscription_count As Integer = 0

#End Region

#Region "Class-properties"

    Public ReadOnly Property Latest_run As Date
        Get
            Latest_run = dtLatest_run
        End Get
    End Property

    Public ReadOnly Property Subscription_rate As Integer
        Get
            Subscription_rate = intSubscription_rate
        End Get
    End Property

    Public ReadOnly Property SubscriptionCount As Integer
        Get
            SubscriptionCount = intSubscription_count
        End Get
    End Property

    ''' <summary>
    ''' True only while a pass is executing, not in the pause between passes, so it can read False
    ''' while the manager is started.
    ''' </summary>
    Public ReadOnly Property IsRunning As Boolean
        Get
            IsRunning = bgwSubscriber.IsBusy
        End Get
    End Property

    Public ReadOnly Property SubscriptionDictionarySize As Integer
        Get
            SubscriptionDictionarySize = dictCompare_subscriptions.Count
        End Get
    End Property

    Public ReadOnly Property ProcessValueChangedQueueSize As Integer
        Get
            ProcessValueChangedQueueSize = queueProcessValueChanged.Count
        End Get
    End Property

#End Region

#Region "Class-types"

    ''' <summary>
    ''' One derived value: it caches the latest raw value of each operand and recomputes Value
    ''' whenever either operand is set.
    ''' </summary>
    Private Class ArithmeticSubscription
        Public Record_no As Integer
        Public Value As Object
        Public Timestamp As Date
        Public RequestedDataType As String
        Public ProcessValue1 As Integer
        Public ProcessValue2 As Integer
        Public Type As ArithmeticType
        Public Changed As Boolean
        ''' <summary>
        ''' MinValue marks a subscription never reported, which ShouldSubscriptionOccur treats as
        ''' due at once.
        ''' </summary>
        Public LastSubscriptionOccurred As DateTime = DateTime.MinValue
        Public SubscriptionRate As Integer = 1000
        Private value1 As Object = Nothing
        Private value2 As Object = Nothing

        ''' <summary>
        ''' Forces the first computed result to be reported even if it compares equal to the
        ''' previous Value.
        ''' </summary>
        Public IsFirstTime As Boolean = True

        Public ReadOnly Property ShouldSubscriptionOccur As Boolean
            Get
                If LastSubscriptionOccurred = DateTime.MinValue Then
                    ShouldSubscriptionOccur = True
                    Exit Property
                End If

                ' Example: with SubscriptionRate 1000 and a last report at time T, the
                ' subscription becomes due only once Now passes T plus one second.
                Dim timeSinceLastSubscription As Date = LastSubscriptionOccurred.AddMilliseconds(SubscriptionRate)
                If timeSinceLastSubscription < Now Then
                    ShouldSubscriptionOccur = True
                Else
                    ShouldSubscriptionOccur = False
                End If
            End Get
        End Property

        Public ReadOnly Property IsFirstChange As Boolean
            Get
                IsFirstChange = Me.IsFirstTime
            End Get
        End Property

        Public Sub New(ByVal Record_no As Integer, ByVal ProcessValue1 As Integer, ByVal ProcessValue2 As Integer, ByVal Type As ArithmeticType, ByVal subscriptionRate As Integer, ByVal RequestedDataType As String)
            Me.Record_no = Record_no
            Me.ProcessValue1 = ProcessValue1
            Me.ProcessValue2 = ProcessValue2
            Me.Type = Type
            Me.Value = Nothing
            Me.RequestedDataType = RequestedDataType
            Me.SubscriptionRate = subscriptionRate
        End Sub

        ''' <summary>
        ''' Equality uses Record_no alone, which lets PerformSubscriptionRemoval find entries with a
        ''' throwaway instance carrying only the record number.
        ''' </summary>
        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            If TypeOf obj Is ArithmeticSubscription Then
                Return CType(obj, ArithmeticSubscription).Record_no = Record_no
            Else
                Return MyBase.Equals(obj)
            End If
        End Function

        ''' <summary>
        ''' Changed is only ever set to True here; CheckSubscriptionChanged clears it after
        ''' reporting.
        ''' </summary>
        Public Sub SetValue(ByVal process_value_record_no As Integer, ByVal newValue As Object)
            If process_value_record_no <= 0 Then
                Me.Changed = False
            End If

            ' Both checks run independently, so when the two operands are the same record, one
            ' call fills both cached values.
            If process_value_record_no = Me.ProcessValue1 Then
                value1 = newValue
            End If

            If process_value_record_no = Me.ProcessValue2 Then
                value2 = newValue
            End If

            Dim oldValue As Object = Me.Value

            ' Until both operands have reported at least once, nothing is computed and no event
            ' can be raised.
            If value1 Is Nothing Or value2 Is Nothing Then
                Changed = False
                Exit Sub
            End If

            ' Example: value1 holding the Integer 4 and value2 holding True give val1 = 4 and val2
            ' = 1, so SUBTRACTION yields 3.
            Dim val1 As Double = ParseValue(value1)
            Dim val2 As Double = ParseValue(value2)

            Try
                Select Case Type
                    Case ArithmeticType.ADDITION
                        Me.Value = val1 + val2
                    Case ArithmeticType.SUBTRACTION
                        Me.Value = val1 - val2
                    Case ArithmeticType.MULTIPLICATION
                        Me.Value = val1 * val2
                    Case ArithmeticType.DIVISION
                        'Division by 0 gives the value 0
                        If val2 <> 0 Then
                            Me.Value = val1 / val2
                        Else
                            Me.Value = 0
                        End If
                    Case Else
                        Changed = False
                End Select
            Catch ex As Exception

            End Try

            'Check if the Value has changed and set Changed for this subscription
            If Me.Value <> oldValue Or Me.IsFirstChange Then
                ' On a real change, or on the first computation, the timestamp is refreshed and
                ' the subscription is flagged for the next CheckSubscriptionChanged.
                Me.Timestamp = Now
                Changed = True
                Me.IsFirstTime = False
            Else
                ' Changed is kept, so a value held back by the rate limit is still reported.
            End If
        End Sub

        ''' <summary>
        ''' Nothing gives 0, a Boolean gives 1 or 0, a string goes through StringToDouble, any other
        ''' value through CDbl, and any conversion exception also gives 0.
        ''' </summary>
        Private Function ParseValue(ByVal value As Object) As Double
            Dim processValue As Double

            Try
                If value Is Nothing Then
                    processValue = 0
                Else
                    If TypeOf value Is String Then
                        processValue = StringToDouble(value.ToString)
                    Else
                        If TypeOf value Is Boolean Then
                            If CBool(value) = True Then
                                processValue = 1
                            Else
                                processValue = 0
                            End If
                        Else
                            processValue = CDbl(value)
                        End If
                    End If
                End If
            Catch ex As Exception
                processValue = 0
            End Try

            ParseValue = processValue
        End Function
    End Class

    ''' <summary>
    ''' INVALID is used for the probe instance in PerformSubscriptionRemoval and falls into Case
    ''' Else in SetValue.
    ''' </summary>
    Public Enum ArithmeticType
        INVALID = -1
        ADDITION = 0
        SUBTRACTION = 1
        MULTIPLICATION = 2
        DIVISION = 3
    End Enum

#End Region

#Region "Class-functions"

    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        bgwSubscriber.WorkerSupportsCancellation = True
        tmrSubscriber.Interval = intSubscription_rate
        ' The manager keeps the caller's dictionary instance, so operand values read during a pass
        ' reflect whatever the caller has stored in it by then.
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
    ''' CancelAsync only sets the cancellation request, which the pass does not check, so a running
    ''' pass finishes; the flag keeps RunWorkerCompleted from re-enabling the timer.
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
            If bgwSubscriber.IsBusy = False Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in ArithmeticSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    Public Sub ProcessValueChanged(ByVal processValueChanged As ProcessValueChangeEventArgs)
        queueProcessValueChanged.addValue(processValueChanged)
    End Sub

    ''' <summary>
    ''' Record_no must be positive and both operands non-negative, otherwise an exception is thrown
    ''' before anything is queued. The subscription takes effect at the next pass.
    ''' </summary>
    Public Sub SubscribeValue(ByVal Record_no As Integer, ByVal ProcessValue1 As Integer, ByVal ProcessValue2 As Integer, ByVal Type As ArithmeticType, ByVal RequestedDataType As String, ByVal subscriptionRate As Integer)
        If Record_no <= 0 OrElse ProcessValue1 < 0 OrElse ProcessValue2 < 0 Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with ProcessValue1: " & ProcessValue1 & " and ProcessValue2: " & ProcessValue2)
        End If
        SyncLock objSubscriptionLock
            ' Queues removal of any existing subscription with this Record_no, so subscribing
            ' again replaces rather than duplicates.
            RemoveSubscription(Record_no)
            lstNewSubscriptions.Add(New ArithmeticSubscription(Record_no, ProcessValue1, ProcessValue2, Type, subscriptionRate, RequestedDataType))
        End SyncLock
    End Sub

    Public Sub RemoveSubscription(ByVal Record_no As Integer)
        SyncLock objSubscriptionLock
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Callers must hold objSubscriptionLock, since both pending lists are also written from the
    ''' public methods.
    ''' </summary>
    Private Sub PerformSubscriptionRemoval()
        If lstPendingRemovalSubscriptions.Count > 0 Then
            Dim lstRecordNosToRemove As New List(Of Integer)
            For intIndex As Integer = 0 To lstPendingRemovalSubscriptions.Count - 1 Step 1
                Dim record_no As Integer = lstPendingRemovalSubscriptions(intIndex)
                Dim subscriptionRemoved As Boolean = False
                For Each dictPair As KeyValuePair(Of Integer, List(Of ArithmeticSubscription)) In dictCompare_subscriptions
                    ' The loop repeats because a subscription whose operands are equal sits twice
                    ' in the same list.
                    While dictPair.Value.Remove(New ArithmeticSubscription(record_no, 1, 1, ArithmeticType.INVALID, 0, Nothing)) = True
                        subscriptionRemoved = True
                    End While
                    ' Emptied keys are only collected here, because the dictionary cannot be
                    ' changed while it is being enumerated.
                    If dictPair.Value.Count = 0 Then
                        lstRecordNosToRemove.Add(dictPair.Key)
                    End If
                Next
                ' The count drops once per record number found, even though the subscription is
                ' stored under two keys; a duplicate or unknown pending number finds nothing and
                ' leaves the count alone.
                If subscriptionRemoved = True Then
                    intSubscription_count -= 1
                End If
            Next
            For Each record_no As Integer In lstRecordNosToRemove
                dictCompare_subscriptions.Remove(record_no)
            Next
        End If
        lstPendingRemovalSubscriptions.Clear()
    End Sub

    ''' <summary>
    ''' Callers must hold objSubscriptionLock. Each new subscription is added under both operand
    ''' keys, creating a key's list the first time it is seen.
    ''' </summary>
    Private Sub PerformSubscription()
        If lstNewSubscriptions.Count > 0 Then
            For i As Integer = 0 To lstNewSubscriptions.Count - 1 Step 1
                If dictCompare_subscriptions.ContainsKey(lstNewSubscriptions(i).ProcessValue1) = False Then
                    dictCompare_subscriptions.Add(lstNewSubscriptions(i).ProcessValue1, New List(Of ArithmeticSubscription))
                End If
                dictCompare_subscriptions(lstNewSubscriptions(i).ProcessValue1).Add(lstNewSubscriptions(i))
                If dictCompare_subscriptions.ContainsKey(lstNewSubscriptions(i).ProcessValue2) = False Then
                    dictCompare_subscriptions.Add(lstNewSubscriptions(i).ProcessValue2, New List(Of ArithmeticSubscription))
                End If
                dictCompare_subscriptions(lstNewSubscriptions(i).ProcessValue2).Add(lstNewSubscriptions(i))
                intSubscription_count += 1
            Next
        End If
        lstNewSubscriptions.Clear()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. The order matters: structure changes first, then new operand
    ''' values, then reporting.
    ''' </summary>
    Private Sub bgwSubscriber_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            'Perform the subscription changes
            SyncLock objSubscriptionLock
                PerformSubscriptionRemoval()
                PerformSubscription()
            End SyncLock

            'Handle the Process_values that have changed since last loop
            HandleProcessValuesChanged()

            'Check if any of the subscriptions has changed their value, If so, raise value changed-event
            CheckSubscriptionChanged()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in ArithmeticSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The loop ends when Pop returns Nothing. For each change, the operand value is read from
    ''' dictProcess_parameters rather than from the queued notice, so several queued changes for one
    ''' record all apply its current value.
    ''' </summary>
    Private Sub HandleProcessValuesChanged()
        Try
            If queueProcessValueChanged.Count > 0 Then
                Dim currentChange As ProcessValueChangeEventArgs = queueProcessValueChanged.Pop
                While currentChange IsNot Nothing
                    If dictCompare_subscriptions.ContainsKey(currentChange.Record_no) = True Then
                        For Each subscription As ArithmeticSubscription In dictCompare_subscriptions(currentChange.Record_no)
                            subscription.SetValue(currentChange.Record_no, dictProcess_parameters(currentChange.Record_no).vtqItem.Value)
                        Next
                    End If
                    currentChange = queueProcessValueChanged.Pop
                End While
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in ArithmeticSubscriptionManager - HandleProcessValuesChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing Changed before raising means a subscription listed under two keys is reported at
    ''' most once per pass; a held-back change stays flagged until its rate allows it.
    ''' </summary>
    Private Sub CheckSubscriptionChanged()
        Try
            For Each dictPair As KeyValuePair(Of Integer, List(Of ArithmeticSubscription)) In dictCompare_subscriptions
                For Each subscription As ArithmeticSubscription In dictPair.Value
                    If subscription.Changed = True AndAlso subscription.ShouldSubscriptionOccur = True Then
                        subscription.Changed = False
                        subscription.LastSubscriptionOccurred = Now
                        RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(subscription.Record_no, New ValueTimestampQuality(subscription.Value, subscription.Timestamp, 192)))
                    End If
                Next
            Next
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in ArithmeticSubscriptionManager - HandleProcessValuesChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after every pass, recording when that pass ended.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in ArithmeticSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' The timer is re-enabled after each pass, including a failed one, unless the manager
            ' was stopped, so the next pass starts one interval after this one ends.
            If Not blnManagerStopped Then
                tmrSubscriber.Enabled = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Disabling the timer first ensures no further tick can start a pass while this one runs.
    ''' </summary>
    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As System.EventArgs)
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub

#End Region

End Class
