''' <summary>
''' Polls HTTP addresses, each on its own interval, on a background worker and reports changed or
''' failed readings as events. Callers queue additions and removals under a lock. Each worker pass
''' first merges those queues into the active list, then downloads every subscription whose
''' next-read time has passed, extracts the text with its regex and converts it to the requested
''' type. Changes are buffered during the pass and raised as ProcessValueChange from the completion
''' handler. That handler also re-arms the timer whose tick starts the next pass, so passes do not
''' overlap. Nothing is polled until StartManager is called.
''' </summary>
Public Class HttpSubscriptionManager

    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(loggText As String)


    ''' <summary>
    ''' Active subscriptions, read and changed only by the worker pass.
    ''' </summary>
    Private lstSubscriptions As New List(Of HttpSubscription)
    ''' <summary>
    ''' Additions waiting for the next pass. Callers write here under lockQueues instead of touching
    ''' lstSubscriptions directly.
    ''' </summary>
    Private lstNewSubscriptions As New List(Of HttpSubscription)
    ''' <summary>
    ''' Record numbers waiting to be dropped at the next pass, also guarded by lockQueues.
    ''' </summary>
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    ''' <summary>
    ''' Filled by the worker during a pass and drained by the completion handler once the pass ends.
    ''' </summary>
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)
    Private lockQueues As New Object
    ''' <summary>
    ''' Stops the completion handler from re-arming the timer after StopManager.
    ''' </summary>
    Private blnStopRequested As Boolean = False

    'bgwSubscriber work delegates
    Private WithEvents bgwSubscriber As New System.ComponentModel.BackgroundWorker()
    Private WithEvents tmrSubscriber As New Timer()


#Region "Thread management"

    ''' <summary>
    ''' Counts only merged subscriptions; queued additions are not included until a pass has run.
    ''' </summary>
    ReadOnly Property SubscriptionCount As Integer
        Get
            Return lstSubscriptions.Count
        End Get
    End Property

    ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property

    Public Sub New()
        bgwSubscriber.WorkerSupportsCancellation = True
        ' This 10 ms is only the pause between passes. Each subscription's own rate decides
        ' whether a pass reads it.
        tmrSubscriber.Interval() = 10
    End Sub

    ''' <summary>
    ''' Starts a first pass at once instead of waiting for a tick; the timer covers later passes.
    ''' </summary>
    Public Sub StartManager()
        blnStopRequested = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub

    Public Sub StopManager()
        ' A pass already running finishes its current read. Its completion handler then leaves
        ' the timer off.
        blnStopRequested = True
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub

    ''' <summary>
    ''' Does nothing if a pass is already running, so a tick that arrives mid-pass is simply
    ''' skipped.
    ''' </summary>
    Private Sub StartSubscriber()
        Try
            If Not bgwSubscriber.IsBusy Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in HttpSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwSubscriber_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwSubscriber.DoWork
        Try
            'check for any pending removal subscriptions
            SyncLock lockQueues
            ' For each queued record number, only the first matching entry is removed, then the
            ' search moves on to the next number.
            If lstPendingRemovalSubscriptions.Count > 0 Then
                For i As Integer = 0 To lstPendingRemovalSubscriptions.Count - 1
                    For index As Integer = 0 To lstSubscriptions.Count - 1
                        If lstSubscriptions(index).Record_no = lstPendingRemovalSubscriptions(i) Then
                            lstSubscriptions.RemoveAt(index)
                            RaiseEvent LoggValue("bgwSubscriber removing subscription ")
                            Exit For
                        End If
                    Next
                Next
            End If

            lstPendingRemovalSubscriptions.Clear()


            'check for any new subscriptions and add it to the list
            If lstNewSubscriptions.Count > 0 Then
                For i As Integer = 0 To lstNewSubscriptions.Count - 1
                    lstSubscriptions.Add(lstNewSubscriptions(i))
                Next
            End If
            lstNewSubscriptions.Clear()
            End SyncLock

            ' Outside the lock, so callers may keep queueing while slow HTTP reads run.
            If lstSubscriptions.Count > 0 Then
                'check for values we must read
                For Each subscriptionRecord In lstSubscriptions
                    ' Checking CancellationPending per item lets StopManager cut a pass short
                    ' after the current download. Items that are not yet due are skipped without a
                    ' request.
                    If Not bgwSubscriber.CancellationPending AndAlso subscriptionRecord.NextSubscribe <= Now Then
                        GetSubscriptionValue(subscriptionRecord)
                    End If
                Next
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in HttpSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Raises queued events even after a cancelled pass, so readings already taken are not lost.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSubscriber.RunWorkerCompleted
        Try
            'process any data to writeback to client register
            If lstValuesChanged.Count > 0 Then
                For Each evnt In lstValuesChanged
                    RaiseEvent ProcessValueChange(evnt)
                Next
                lstValuesChanged.Clear()
            End If

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in HttpSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Restarting the timer only here keeps at most one pass running at a time. It stays off
            ' once StopManager was called.
            If blnStopRequested = False Then
                tmrSubscriber.Enabled = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Disabling first stops further ticks while the pass runs; the completion handler turns the
    ''' timer back on.
    ''' </summary>
    Private Sub tmrSubscription_Tick(myObject As Object, myEventArgs As EventArgs) Handles tmrSubscriber.Tick
        tmrSubscriber.Enabled = False
        'start subscriber again
        StartSubscriber()
    End Sub

#End Region

#Region "Process data"

    ''' <summary>
    ''' Queues an event only on a change. A new value, or the first value, gives GOOD_QUALITY. The
    ''' first failure after a success gives one FAILED_TO_READ_HTTP_DATA event, and later failures
    ''' stay silent while successfulValueRead is False.
    ''' </summary>
    Private Sub GetSubscriptionValue(subscription As HttpSubscription)
        Try
            If subscription Is Nothing Then Return

            ' A False result means the request or response threw; it does not involve the regex or
            ' the conversion.
            If subscription.DownloadData() Then
                Dim myObject = GetValue(subscription)
                RaiseEvent LoggValue("New value: " & myObject)

                If Not myObject Is Nothing Then 'check to see if there is a new value read
                    ' Repeated identical readings raise nothing. For example, "5" then "5" gives
                    ' one event.
                    If myObject <> subscription.Value Or Not subscription.HasValue Then 'make sure its a new value, filter events for the same values
                        subscription.Value = myObject
                        subscription.HasValue = True
                        subscription.successfulValueRead = True
                        lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, subscription.Value, Now, ValueTimestampQuality.GOOD_QUALITY))
                    End If
                Else
                    ' A download that succeeded but failed conversion is reported the same way as
                    ' a failed download.
                    If subscription.successfulValueRead Then
                        subscription.successfulValueRead = False
                        lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, Nothing, Now, ValueTimestampQuality.FAILED_TO_READ_HTTP_DATA))
                    End If
                End If
            Else
                If subscription.successfulValueRead Then
                    subscription.successfulValueRead = False
                    lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, Nothing, Now, ValueTimestampQuality.FAILED_TO_READ_HTTP_DATA))
                End If
            End If
            ' Set after every attempt, success or failure, so the interval is measured from the
            ' end of this read.
            subscription.NextSubscribe = Now.AddMilliseconds(subscription.SubscriptionRate)
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in HttpSubscriptionManager - GetSubscriptionValue, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any conversion failure returns Nothing, which the caller reports as Bad. For "int", "12.5"
    ''' becomes 12. "i8"/"ui8" are read as 64-bit values. "decimal" returns a Double.
    ''' </summary>
    Private Shared Function GetValue(subscription As HttpSubscription) As Object
        Try
            Dim myNewValue = subscription.newValue

            ' The comparison ignores case, so "INT" and "int" are treated alike.
            Select Case subscription.RequestedDataType.ToLower
                Case "default", "blob", "bstr"
                    Return myNewValue
                Case "bool"
                    Return CBool(myNewValue)
                Case "date"
                    Return CDate(myNewValue)
                Case "decimal"
                    Return CDbl(myNewValue)
                Case "int"
                    Return CInt(myNewValue)
                Case "i1", "i2", "i4"
                    Return CInt(myNewValue)
                Case "i8"
                    Return CLng(myNewValue)
                Case "uint"
                    Return CUInt(myNewValue)
                Case "ui1", "ui2", "ui4"
                    Return CUInt(myNewValue)
                Case "ui8"
                    Return CULng(myNewValue)
                ' Unknown type names pass the extracted text through unchanged, like "default".
                Case Else
                    Return myNewValue
            End Select
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

#End Region

#Region "Add/Remove subscriptions"

    ''' <summary>
    ''' Re-subscribing a record with changed settings replaces it: the new entry is queued and the
    ''' old one is queued for removal.
    ''' </summary>
    Sub SubscribeValue(Record_no As Integer, SubscriptionRate As Integer, RequestedDataType As String, HttpAddress As String, HttpRegex As String, HttpUseAuthorization As String, HttpUsername As String, HttpPassword As String)
        ' Invalid input throws to the caller rather than being logged.
        If Record_no <= 0 Or String.IsNullOrEmpty(HttpAddress) Or String.IsNullOrEmpty(HttpRegex) Then 'catch errors
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with httpAddress: " & HttpAddress & " and httpRegex: " & HttpRegex)
        End If

        Dim subscription As New HttpSubscription(Record_no, SubscriptionRate, RequestedDataType, HttpAddress, HttpRegex, HttpUseAuthorization, HttpUsername, HttpPassword)
        SyncLock lockQueues
        ' Only the active list is checked. An identical request still waiting in the queue is
        ' handled by the RemoveAll below.
        If Not isSubscribed(subscription) Then
            ' Keeps at most one queued addition per record, the latest.
            lstNewSubscriptions.RemoveAll(Function(s) s.Record_no = Record_no)
            lstNewSubscriptions.Add(subscription)
            lstPendingRemovalSubscriptions.Add(Record_no) 'make sure if any old subscriptions are removed, as we could be replacing regex/rates on the subscription
        Else
            RaiseEvent LoggValue("Subscription " & vbCrLf & subscription.ToString & vbCrLf & " is already subscribed.")
        End If
        End SyncLock
    End Sub

    Private Function isSubscribed(subscription As HttpSubscription) As Boolean
        Try
            If subscription Is Nothing Then
                Return False
            End If

            For Each dubbelItem In lstSubscriptions
                ' Matches on record, address, regex and rate. A change in data type or credentials
                ' alone does not count as a new subscription.
                If dubbelItem.Record_no = subscription.Record_no AndAlso
                        dubbelItem.HttpAddress = subscription.HttpAddress AndAlso
                        dubbelItem.HttpRegex = subscription.HttpRegex AndAlso
                        dubbelItem.SubscriptionRate = subscription.SubscriptionRate Then

                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in HttpSubscriptionManager - isSubscribed, message: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes effect at the next pass; until then the record may still be read and raise events.
    ''' </summary>
    Public Sub RemoveSubscription(Record_no As Integer)
        SyncLock lockQueues
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub

#End Region

    ''' <summary>
    ''' Holds one record's request settings and its read state, shared between the worker pass and
    ''' the manager's helpers.
    ''' </summary>
    Private Class HttpSubscription
        Public Record_no As Integer
        Public NextSubscribe As Date
        Public value As String
        ''' <summary>
        ''' Starting True makes the very first failed read raise a failure event.
        ''' </summary>
        Public successfulValueRead As Boolean = True
        Public SubscriptionRate As Integer
        Public RequestedDataType As String
        Public HasValue As Boolean = False
        Public HttpAddress As String
        Public HttpRegex As String
        Public HttpUseAuthorization As String
        Public HttpUsername As String
        Public HttpPassword As String

        Public newValue As String

        Sub New(Record_no As Integer, SubscriptionRate As Integer, RequestedDataType As String, HttpAddress As String, HttpRegex As String, HttpUseAuthorization As Boolean, HttpUsername As String, HttpPassword As String)
            Me.Record_no = Record_no
            Me.SubscriptionRate = SubscriptionRate
            ' For example, a requested 1000 ms is stored as 5000 ms, and isSubscribed compares
            ' against this stored value.
            If Me.SubscriptionRate < 5000 Then Me.SubscriptionRate = 5000 'min subscriptionrate is 5 seconds
            ' Uses the rate as passed in, so the first read waits that long after construction.
            NextSubscribe = Now.AddMilliseconds(SubscriptionRate)
            Value = Nothing
            Me.RequestedDataType = RequestedDataType
            Me.HttpAddress = HttpAddress
            Me.HttpRegex = HttpRegex
            Me.HttpUseAuthorization = HttpUseAuthorization
            Me.HttpUsername = HttpUsername
            Me.HttpPassword = HttpPassword
        End Sub

        ''' <summary>
        ''' Joins all regex matches in order. With pattern \d+, "T=21 H=40" gives "2140". With no
        ''' match newValue becomes "", which "int" cannot convert, so it reads as a failure.
        ''' </summary>
        Function StringToValue(fullstring As String) As Boolean
            Try
                ' Empty input leaves newValue as the previous reading.
                If String.IsNullOrEmpty(fullstring) Then Return False

                If Not String.IsNullOrEmpty(HttpRegex) Then
                    Dim myRegex As New System.Text.RegularExpressions.Regex(HttpRegex)

                    Dim regexResults = myRegex.Matches(fullstring)
                    ' Reset before appending, so matches from the previous reading are not carried
                    ' over.
                    newValue = ""
                    For Each match As System.Text.RegularExpressions.Match In regexResults
                        newValue &= match.Value
                    Next
                Else
                    newValue = fullstring
                End If
            Catch ex As Exception
                logg("exception occured in stringtovalue, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return False
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Same as the base method: equality by reference.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Return MyBase.Equals(obj)
        End Function

        ''' <summary>
        ''' Only record and rate appear, so log lines built from this never include credentials.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim myString = New System.Text.StringBuilder
            myString.AppendLine("Record_no: " & Record_no)
            myString.AppendLine("SubscriptionRate: " & SubscriptionRate)
            Return myString.ToString
        End Function

        ''' <summary>
        ''' HttpWebRequest.GetResponse throws on error statuses and on timeouts, so those end in the
        ''' catch and return False.
        ''' </summary>
        Function DownloadData() As Boolean
            Try
                Dim myRequest As Net.HttpWebRequest = CType(Net.HttpWebRequest.Create(HttpAddress), Net.HttpWebRequest)

                ' Builds the Basic header by hand as base64 of "username:password" in ASCII.
                If HttpUseAuthorization Then
                    myRequest.Headers.Add("Authorization", "Basic " + Convert.ToBase64String(
                                    System.Text.Encoding.ASCII.GetBytes(HttpUsername & ":" & HttpPassword)))
                End If
                myRequest.Method = "GET"
                ' Each poll opens a new connection rather than reusing one across passes.
                myRequest.KeepAlive = False
                myRequest.ReadWriteTimeout = 1000
                myRequest.Timeout = 2000
                ' Disposing both the response and the reader releases the connection before the
                ' method returns.
                Using myResponse As Net.HttpWebResponse = CType(myRequest.GetResponse(), Net.HttpWebResponse)
                    Using myReader As New IO.StreamReader(myResponse.GetResponseStream())
                        Dim myContent = myReader.ReadToEnd()

                        StringToValue(myContent)
                    End Using
                End Using

                ' True means a response body was read, not that the regex found anything.
                Return True
            Catch ex As Exception
                logg("exception occured while downloading http data, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return False
            End Try
        End Function

    End Class

End Class
