' Keeps a registry of MQTT subscriptions keyed by record number and turns incoming broker messages
' into process value change events. SubscribeValue stages new subscriptions in a pending list. A
' 10 ms timer starts a background worker that merges pending removals and additions into the live
' list under a shared lock. Incoming messages reach ValueChanged_handler, which extracts a value
' with the subscription's regex, converts it to the requested data type and queues a change only
' when the text differs. The worker's completion handler raises the queued changes and re-arms the
' timer, so events surface once per cycle.
Imports System.ComponentModel
Imports NCalc
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public Class MqTTSubscriptionManager

    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)  'used to forward a subscription value change as an event, is consumed by modSubscriptions.OPCClient_ValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Public Shared Event LoggValue(ByVal loggText As String)

    ''' <summary>
    ''' Live subscriptions that messages are matched against; changed only inside DoWork and copied
    ''' under objSyncLock before the message handler walks them.
    ''' </summary>
    Private lstSubscriptions As New List(Of MqTTSubscriber)                                 'list of subscriptions (subject,broker port etc.)
    ''' <summary>
    ''' Staging list filled by SubscribeValue; moved into lstSubscriptions and emptied on the next
    ''' worker pass.
    ''' </summary>
    Private lstNewSubscriptions As New List(Of MqTTSubscriber)                              'list of subscriptions (subject,broker port etc.) to add
    ''' <summary>
    ''' Record numbers whose entries are dropped from lstSubscriptions at the start of the next
    ''' worker pass, before staged additions are appended.
    ''' </summary>
    Private lstPendingRemovalSubscriptions As New List(Of Integer)                          'list of subscriptions to remove
    ''' <summary>
    ''' Changes queued by ValueChanged_handler; the worker's completion handler raises them together
    ''' and then clears the list.
    ''' </summary>
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)

    Private WithEvents bgwSubscriber As New BackgroundWorker
    Private WithEvents tmrSubscriber As New Timer                                           'timer ticking and starting the bgwSubscriber

    ''' <summary>
    ''' Holds ToStringWithSubject keys so that Subscribe is called only for the first record with a
    ''' given key.
    ''' </summary>
    Private lstActiveBrokers As New List(Of String)                                         'used to group subscribtins into  and only start a broker once. To many concurrent connections from same client can cause Hardware i/o errors

    ''' <summary>
    ''' Guards the four lists shared between callers, the message handler and the worker.
    ''' </summary>
    Private objSyncLock As New Object


    Sub New()
        bgwSubscriber.WorkerSupportsCancellation = True
        ' The timer fires 10 ms after each completed pass re-enables it, so passes run back to
        ' back with a short gap.
        tmrSubscriber.Interval = 10
    End Sub

    Public Sub StartManager()                                                           'called in modSubscriptions.StartManagers()
        ' Runs one merge pass immediately instead of waiting for the first tick.
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub
    Public Sub StopManager()
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy = True Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub

    Private Sub StartSubscriber()
        Try
            ' The IsBusy check keeps RunWorkerAsync from being called while a pass is still
            ' running, which would throw; any other failure is logged rather than propagated.
            If bgwSubscriber.IsBusy = False Then bgwSubscriber.RunWorkerAsync()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in MqTTSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwSubscriber_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSubscriber.DoWork
        Try
            SyncLock (objSyncLock)
            ' Removals run before additions, so a record number queued for both in one pass loses
            ' its older live entry before the staged one is appended. Each pending number removes
            ' at most the first matching entry, and Exit For right after RemoveAt keeps the loop
            ' from reading shifted indexes.
            If lstPendingRemovalSubscriptions.Count > 0 Then
                For j As Integer = 0 To lstPendingRemovalSubscriptions.Count - 1
                    For i As Integer = 0 To lstSubscriptions.Count - 1
                        If lstSubscriptions(i).Broker.RecordNo = lstPendingRemovalSubscriptions(j) Then
                            lstSubscriptions.RemoveAt(i)
                            Exit For
                        End If
                    Next
                Next
            End If

            lstPendingRemovalSubscriptions.Clear()

            '===================================================================
            If lstNewSubscriptions.Count > 0 Then
                ' Staged subscribers are appended in the order SubscribeValue queued them.
                For j As Integer = 0 To lstNewSubscriptions.Count - 1
                    lstSubscriptions.Add(lstNewSubscriptions(j))
                Next
            End If

            lstNewSubscriptions.Clear()
            End SyncLock

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in MqTTSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    'used to forward a subscription value change as an event, is consumed by modSubscriptions.OPCClient_ValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Private Sub bgwSubscriber_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSubscriber.RunWorkerCompleted
        ' Raising the events here rather than in DoWork delivers them on the thread that started
        ' the worker when that thread has a synchronization context, as the timer tick does.
        Try
            SyncLock (objSyncLock)
                If lstValuesChanged.Count > 0 Then
                    For Each updatedItem In lstValuesChanged
                        RaiseEvent ProcessValueChange(updatedItem)
                    Next

                    ' Cleared only after every queued change has been raised, all while the lock
                    ' is held, so no change can be added mid-loop.
                    lstValuesChanged.Clear()
                End If
            End SyncLock

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in MqTTSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Re-enabling in Finally keeps the cycle going even when an event handler throws; the
            ' tick handler disables the timer again before starting the next pass, so ticks cannot
            ' stack up.
            tmrSubscriber.Enabled = True
        End Try
    End Sub

    Private Sub tmrSubscription_Tick(myObject As Object, myEventArgs As EventArgs) Handles tmrSubscriber.Tick
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub

    Public Sub SubscribeValue(record_no As Integer, address As String, port As Integer, username As String, password As String, _
                              subject As String, regex As String, requestedDataType As String)
        Dim MqTTSubscriber As MqTTSubscriber
        Dim MqTTBroker As MqTTBroker

        ' Rejects a record number or port of zero or less and an empty address or subject;
        ' username, password and regex are not checked.
        If record_no <= 0 Or String.IsNullOrEmpty(address) Or port <= 0 Or String.IsNullOrEmpty(subject) Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & record_no & " with address: " & address & " and port: " & port & " and subject: " & subject)
        End If

        MqTTBroker = New MqTTBroker(record_no, address, port, username, password, subject, regex, requestedDataType)
        MqTTSubscriber = New MqTTSubscriber(MqTTBroker)

        ' Duplicates are detected by record number alone across live and staged lists, so a second
        ' call for the same record with different settings is only logged.
        If isSubscribed(MqTTSubscriber) = False Then

            ' Later records with the same key are still staged and receive values through the
            ' fan-out in ValueChanged_handler.
            If lstActiveBrokers.Contains(MqTTBroker.ToStringWithSubject) = False Then        'Add subscription and add it to the subscriber (=broker object)
                lstActiveBrokers.Add(MqTTBroker.ToStringWithSubject)
                MqTTSubscriber.Subscribe()
                RaiseEvent LoggValue("Subscribing to sbuscription with broker: " & MqTTBroker.ToStringWithSubject)
            End If

            SyncLock (objSyncLock)
                lstNewSubscriptions.Add(MqTTSubscriber)
            End SyncLock

            ' Handlers are attached to every staged subscriber, including ones whose Subscribe was
            ' not called.
            AddHandler MqTTSubscriber.ValueChanged, AddressOf ValueChanged_handler
            AddHandler MqTTSubscriber.OnLogg, AddressOf Logg

            SyncLock (objSyncLock)
                ' The next pass therefore removes any older live entry with this record number
                ' before appending the staged one.
                lstPendingRemovalSubscriptions.Add(record_no)   'to avoid duplicates
            End SyncLock

        Else
            RaiseEvent LoggValue("Subscription " & vbNewLine & MqTTSubscriber.ToString & vbNewLine & " is already subscribed.")
        End If
    End Sub

    Private Function isSubscribed(subscription As MqTTSubscriber) As Boolean
        Try
            ' A Nothing argument counts as not subscribed; returning from inside SyncLock still
            ' releases the lock.
            If subscription Is Nothing Then Return False

            SyncLock (objSyncLock)
            For Each listSubscription In lstSubscriptions
                If listSubscription.Broker.RecordNo = subscription.Broker.RecordNo Then Return True     'if record_no = equal then we know that it is a equal subscription
            Next
            For Each listSubscription In lstNewSubscriptions
                If listSubscription.Broker.RecordNo = subscription.Broker.RecordNo Then Return True
            Next
            End SyncLock
            Return False

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in MqTTSubscriptionManager - isSubscribed, message: " & ex.Message)
            Return False
        End Try
    End Function

    Public Event ProcessValueChanged_handler(record_no As Integer, value As String)
    ''' <summary>
    ''' One message fans out to every live subscription whose ToStringWithSubject key equals the
    ''' sender's, so records sharing a broker and subject each apply their own regex and data type.
    ''' </summary>
    Private Sub ValueChanged_handler(e As MqTTMessageReceived)       'triggered when a value changes in a subscription, given by regex
        Dim isFound As Boolean = False
        Dim snapshot As MqTTSubscriber()
        SyncLock (objSyncLock)
            ' Copying under the lock lets the loop run unlocked while the worker may be changing
            ' lstSubscriptions.
            snapshot = lstSubscriptions.ToArray()
        End SyncLock
        For Each subscriber In snapshot
            If subscriber.Broker.ToStringWithSubject = e.Broker.ToStringWithSubject Then
                isFound = True

                Dim fullstring As String
                Dim newValue As String

                fullstring = e.Value

                ' All regex matches are concatenated: the pattern \d+ on "temp 21 and 5" yields
                ' "215". With no match the previous value is kept, which then compares equal
                ' unless conversion alters its text.
                If Not String.IsNullOrEmpty(subscriber.Broker.Regex) Then

                    Dim r As Regex
                    Try
                        ' An invalid pattern is logged and only this subscription is skipped;
                        ' others sharing the key are still processed.
                        r = New Regex(subscriber.Broker.Regex)
                    Catch ex As Exception
                        RaiseEvent LoggValue("Exception in MqTTSubscriptionManager - ValueChanged_handler, message: " & ex.Message)
                        Continue For
                    End Try
                    Dim matches As MatchCollection = r.Matches(fullstring)

                    newValue = ""

                    If matches.Count > 0 Then
                        For Each hit As Match In matches
                            newValue = newValue & hit.Value
                        Next
                    Else
                        newValue = subscriber.Broker.value
                    End If
                Else
                    newValue = fullstring
                End If

                If modShared.LoggLevel = modOpc_logg_level.LOGG_READ_OPC Then
                    RaiseEvent LoggValue("Regex: " & subscriber.Broker.Regex)
                    RaiseEvent LoggValue("fullstring: " & fullstring)
                    RaiseEvent LoggValue("newValue: " & newValue)
                End If

                Try
                    ' The Object result becomes a String again on assignment, so for "i4" the text
                    ' "42.6" becomes 43 and then "43". Text that cannot be converted is logged and
                    ' skipped without touching the stored value.
                    newValue = getCorrectDataType(newValue, subscriber.Broker.requestedDataType)
                Catch ex As Exception
                    RaiseEvent LoggValue("Exception in MqTTSubscriptionManager - ValueChanged_handler, message: " & ex.Message)
                    Continue For
                End Try

                If modShared.LoggLevel = modOpc_logg_level.LOGG_READ_OPC Then
                    RaiseEvent LoggValue("newValue after getCorrectDataType: " & newValue)
                End If

                ' Comparison is on converted text, so for "i4" messages "42.6" then "43.1" both
                ' give "43" and queue one change.
                If newValue <> subscriber.Broker.value Then
                    subscriber.Broker.value = newValue

                    SyncLock (objSyncLock)
                        ' The stored value is updated first so the next message compares against
                        ' it; each change is stamped with the local processing time and marked
                        ' good quality.
                        lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscriber.Broker.RecordNo, subscriber.Broker.value, Now(), ValueTimestampQuality.GOOD_QUALITY))      'Raised when update value from theread from MQTT
                    End SyncLock
                End If
            End If
        Next
    End Sub

    Private Function getCorrectDataType(value As String, dataType As String) As Object                      'Gets the data type from record 394005 Data Type, uses conversion function to cast the string value to correct dataType
        ' Matching is case-insensitive. Unknown names, "default", "blob" and "bstr" return the
        ' text unchanged. Signed one-, two- and four-byte types all use CInt and the unsigned ones
        ' CUInt, so their narrower ranges are not enforced; unparsable or out-of-range text
        ' throws, and the caller catches it.
        Dim requestedDataType As String = dataType.ToLower

        Select Case requestedDataType
            Case "default"     'if the user sends nore explicit dataTypes, make sure there is no problems
                Return value
            Case "blob"
                Return value
            Case "bstr"
                Return value
            Case "bool"
                Return CBool(value)
            Case "date"
                Return CDate(value)
            Case "decimal"
                Return CDbl(value)
            Case "int"
                Return CInt(value)
            Case "i1"
                Return CInt(value)
            Case "i2"
                Return CInt(value)
            Case "i4"
                Return CInt(value)
            Case "i8"
                Return CLng(value)
            Case "uint"
                Return CUInt(value)
            Case "ui1"
                Return CUInt(value)
            Case "ui2"
                Return CUInt(value)
            Case "ui4"
                Return CUInt(value)
            Case "ui8"
                Return CULng(value)
            Case Else
                Return value
        End Select
    End Function

    'Writes logg info to logg window
    Private Sub Logg(message As String)
        RaiseEvent LoggValue(message)
    End Sub

    Public ReadOnly Property SubscriptionCount() As Integer
        Get
            ' Counts only merged subscriptions; ones staged since the last pass are not included.
            Return lstSubscriptions.Count
        End Get
    End Property

    Public ReadOnly Property IsRunning As Boolean
        Get
            ' True only while a merge pass runs, not during the timer wait between passes.
            Return bgwSubscriber.IsBusy
        End Get
    End Property

End Class
