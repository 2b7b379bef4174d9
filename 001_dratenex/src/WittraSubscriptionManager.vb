' Polls device data from the Wittra REST API on a background thread and reports changed values as
' events. A Windows Forms timer starts a BackgroundWorker pass. Each pass first applies queued
' removals and additions to the active list under lockQueues, then downloads and reads every
' subscription that is due, collecting results in lstValuesChanged. When the pass completes, the
' collected results are raised as ProcessValueChange and the timer is re-armed for the next pass.
' The shared helpers also serve one-off reads and listing a device's JSON leaf paths, without a
' running manager.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Class WittraSubscriptionManager
    ''' <summary>
    ''' Raised only from RunWorkerCompleted, once per queued result, after the whole polling pass
    ''' has finished.
    ''' </summary>
    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    ''' <summary>
    ''' Shared, so handlers receive log lines from every instance and from the shared download and
    ''' lookup helpers.
    ''' </summary>
    Public Shared Event LoggValue(loggText As String)
    ''' <summary>
    ''' object describing the Wittra subscription
    ''' </summary>
    Private Class WittraSubscription
        Public wittraOrganizationID As String
        Public wittraProjectID As String
        Public wittraDeviceID As String
        Public wittraAuthenticationKey As String
        ''' <summary>
        ''' Base64 of the UTF-8 text "organizationID:authenticationKey", sent as the HTTP Basic
        ''' Authorization value.
        ''' </summary>
        Public wittraEncodedKey As String
        Public Record_no As Integer
        Public wittraDataLocation As String
        ''' <summary>
        ''' A subscription is polled on the first pass at or after this time, then rescheduled by
        ''' GetSubscriptionValue.
        ''' </summary>
        Public NextSubscribe As DateTime
        Public value As String
        ''' <summary>
        ''' Starts True so the first failed read is reported, and is then cleared so repeated
        ''' failures report only once.
        ''' </summary>
        Public successfulValueRead As Boolean = True
        Public SubscriptionRate As Integer
        Public RequestedDataType As String

        ''' <summary>
        ''' Forces the first successful read to be reported even if it equals the initial Nothing
        ''' value.
        ''' </summary>
        Public HasValue As Boolean = False
        Sub New(Record_no As Integer, SubscriptionRate As Integer, RequestedDataType As String, wittraOrganizationID As String, wittraProjectID As String, wittraAuthenticationKey As String, wittraDeviceID As String, wittraDataLocation As String)
            Me.Record_no = Record_no
            Me.SubscriptionRate = SubscriptionRate
            ' Rates are in milliseconds and are raised to at least one minute, so 5000 becomes
            ' 60000.
            If Me.SubscriptionRate < 60000 Then Me.SubscriptionRate = 60000 ' Changed 2021-04-09
            Me.NextSubscribe = Now().AddMilliseconds(SubscriptionRate)
            Me.value = Nothing
            Me.RequestedDataType = RequestedDataType

            Me.wittraOrganizationID = wittraOrganizationID
            Me.wittraProjectID = wittraProjectID
            Me.wittraDeviceID = wittraDeviceID
            Me.wittraAuthenticationKey = wittraAuthenticationKey
            Me.wittraDataLocation = wittraDataLocation

            Dim encoding As New System.Text.UTF8Encoding()
            Dim byteKey() As Byte = encoding.GetBytes(wittraOrganizationID & ":" & wittraAuthenticationKey)
            Me.wittraEncodedKey = Convert.ToBase64String(byteKey)
        End Sub

        ''' <summary>
        ''' Identity is the record number alone, so two subscriptions with different devices but the
        ''' same Record_no compare equal.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If TypeOf obj Is WittraSubscription Then
                Return CType(obj, WittraSubscription).Record_no = Record_no
            End If

            Return MyBase.Equals(obj)
        End Function

        Public Overrides Function ToString() As String
            Dim result As New StringBuilder()
            result.AppendLine("Record_no: " & Me.Record_no)
            result.AppendLine("deviceId: " & wittraDeviceID)
            result.AppendLine("SubscriptionRate: " & SubscriptionRate)
            Return result.ToString()
        End Function
    End Class
    ''' <summary>
    ''' Counts only active subscriptions; ones still queued by SubscribeValue are not included until
    ''' the next pass merges them.
    ''' </summary>
    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return lstSubscriptions.Count
        End Get
    End Property
    ''' <summary>
    ''' True only while a pass is running, so it can read False between passes even though the
    ''' manager is started.
    ''' </summary>
    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property
    ''' <summary>
    ''' Active list, changed only inside DoWork after the queues have been merged.
    ''' </summary>
    Private lstSubscriptions As New List(Of WittraSubscription)
    ''' <summary>
    ''' Pending additions and removals are queued here and in the next list by public callers under
    ''' lockQueues, and applied at the start of each pass.
    ''' </summary>
    Private lstNewSubscriptions As New List(Of WittraSubscription)
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    ''' <summary>
    ''' Filled during DoWork and drained in RunWorkerCompleted.
    ''' </summary>
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)
    Private lockQueues As New Object
    Private blnStopRequested As Boolean = False


    Private WithEvents bgwSubscriber As New System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' A Forms timer ticks on the UI message loop, so it needs a running message loop to keep
    ''' passes going.
    ''' </summary>
    Private WithEvents tmrSubscriber As New System.Windows.Forms.Timer
    Public Sub New()
        bgwSubscriber.WorkerSupportsCancellation = True
        ' Delay in milliseconds between one pass completing and the next starting.
        tmrSubscriber.Interval = 10
    End Sub

    ''' <summary>
    ''' Starts a pass at once and enables the timer; a tick while that pass is busy just disables
    ''' the timer, which RunWorkerCompleted re-enables.
    ''' </summary>
    Public Sub StartManager()
        blnStopRequested = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub


    ''' <summary>
    ''' Sets the flag first so that RunWorkerCompleted of a running pass does not re-enable the
    ''' timer.
    ''' </summary>
    Public Sub StopManager()
        blnStopRequested = True
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy Then bgwSubscriber.CancelAsync()
    End Sub

    Private Sub StartSubscriber()
        Try
            If Not bgwSubscriber.IsBusy Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in WitraSubscriptionManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a worker thread. Removals are applied before additions, so a Record_no queued in
    ''' both lists ends up with the new subscription.
    ''' </summary>
    Private Sub bgwSubscriber_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSubscriber.DoWork
        Try
            'Remove subscriptions that are pending for removal
            SyncLock lockQueues
            If lstPendingRemovalSubscriptions.Count > 0 Then
                ' For each pending number only the first matching active entry is removed; leaving
                ' the inner loop right after RemoveAt avoids reading shifted indices.
                For counter1 = 0 To lstPendingRemovalSubscriptions.Count - 1
                    For counter2 = 0 To lstSubscriptions.Count - 1

                        If lstSubscriptions(counter2).Record_no = lstPendingRemovalSubscriptions(counter1) Then
                            lstSubscriptions.RemoveAt(counter2)
                            Exit For
                        End If
                    Next
                Next
            End If
            lstPendingRemovalSubscriptions.Clear()

            If lstNewSubscriptions.Count > 0 Then
                For counter1 = 0 To lstNewSubscriptions.Count - 1
                    lstSubscriptions.Add(lstNewSubscriptions(counter1))
                Next
            End If
            lstNewSubscriptions.Clear()
            End SyncLock
            ' The active list is iterated outside the lock; it is only changed in the locked block
            ' above.
            If lstSubscriptions.Count > 0 Then
                For Each subscription As WittraSubscription In lstSubscriptions
                    ' After CancelAsync the remaining subscriptions are skipped and the pass ends
                    ' early.
                    If Not bgwSubscriber.CancellationPending Then

                        If subscription.NextSubscribe <= Now() Then
                            GetSubscriptionValue(subscription)
                        End If


                    End If
                Next
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in WitraSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwSubscriber_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSubscriber.RunWorkerCompleted

        Try
            ' Runs after DoWork, on the thread that started the worker when it has a
            ' synchronization context, so event handlers see results from the whole pass in order.
            If lstValuesChanged.Count > 0 Then
                For Each item As ProcessValueChangeEventArgs In lstValuesChanged
                    RaiseEvent ProcessValueChange(item)
                Next
                lstValuesChanged.Clear()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in WitraSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' The timer is re-enabled even after an exception, unless StopManager was called, so
            ' the next pass starts about 10 ms later.
            If blnStopRequested = False Then
                tmrSubscriber.Enabled = True
            End If
        End Try


    End Sub

    Private Sub tmrSubscription_Tick(myObject As Object, myEventArgs As EventArgs) Handles tmrSubscriber.Tick

        ' The timer is disabled while a pass runs, so passes never overlap; RunWorkerCompleted
        ' turns it back on.
        tmrSubscriber.Enabled = False
        StartSubscriber()

    End Sub


    ''' <summary>
    ''' Reports a value only when it is new or changed, and a failure only on the transition from a
    ''' successful read. An exception skips the reschedule, so that subscription is due again on the
    ''' next pass.
    ''' </summary>
    Private Sub GetSubscriptionValue(subscription As WittraSubscription)
        Try
            If subscription Is Nothing Then Exit Sub
            Dim jsonToken = DownloadWittraData(subscription)
            If Not jsonToken Is Nothing Then
                Dim value = GetValue(jsonToken, subscription.wittraDataLocation, subscription.RequestedDataType)

                If Not value Is Nothing Then
                    ' Example: a stored "21.5" followed by a read of "21.5" adds nothing, while
                    ' "22.0" adds a GOOD_QUALITY result and stores the new value.
                    If value <> subscription.value Or Not subscription.HasValue Then
                        subscription.value = value
                        subscription.HasValue = True
                        subscription.successfulValueRead = True
                        lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, subscription.value, Now(), ValueTimestampQuality.GOOD_QUALITY))
                    End If
                Else
                    ' A missing value is reported once as FAILED_TO_READ_WITTRA_DATA; later
                    ' failures stay silent until successfulValueRead is set again.
                    If subscription.successfulValueRead Then
                        subscription.successfulValueRead = False
                        lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, Nothing, Now(), ValueTimestampQuality.FAILED_TO_READ_WITTRA_DATA))
                    End If
                End If
            Else
                If subscription.successfulValueRead Then
                    subscription.successfulValueRead = False
                    lstValuesChanged.Add(New ProcessValueChangeEventArgs(subscription.Record_no, Nothing, Now(), ValueTimestampQuality.FAILED_TO_READ_WITTRA_DATA))
                End If
            End If
            ' Rescheduled from the current time, so a slow download shifts later polls rather than
            ' catching up.
            subscription.NextSubscribe = Now.AddMilliseconds(subscription.SubscriptionRate)
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in WitraSubscriptionManager - GetSubscriptionValue, message: " & ex.Message)
            If Not subscription Is Nothing Then RaiseEvent LoggValue("Exception in WitraSubscriptionManager - GetSubscriptionValue, subscription record_no: " & subscription.Record_no)
        End Try
    End Sub

    Private Shared Function DownloadWittraData(subscription As WittraSubscription) As JToken
        ' The device resource is addressed by organization, project and device IDs; a non-success
        ' HTTP status makes GetResponse throw to the caller.
        Dim request As HttpWebRequest = Net.WebRequest.Create("https://api.wittra.se/v1/organizations/" & subscription.wittraOrganizationID & "/projects/" & subscription.wittraProjectID & "/devices/" & subscription.wittraDeviceID)
        request.Headers.Add("Authorization", "Basic " & subscription.wittraEncodedKey)

        Dim responseFromServer As String
        Using response As WebResponse = request.GetResponse()
            Dim dataStream As Stream = response.GetResponseStream()
            Dim reader As StreamReader = New StreamReader(dataStream)
            responseFromServer = reader.ReadToEnd()
        End Using

        If modShared.LoggLevel >= 5 Then
            RaiseEvent LoggValue("Wittra json string: " & responseFromServer)
        End If
        ' The response body must be a JSON object, or parsing throws.
        Return JObject.Parse(responseFromServer)

    End Function

    ''' <summary>
    ''' One-off synchronous read for a single location, always read as a string regardless of the
    ''' subscription data type.
    ''' </summary>
    Public Shared Function GetWittraValue(wittraOrganizationID As String, wittraProjectID As String, wittraDeviceID As String, wittraAuthenticationKey As String, location As String) As String
        Dim subscription As New WittraSubscription(-1, 60, "str", wittraOrganizationID, wittraProjectID, wittraAuthenticationKey, wittraDeviceID, location)
        Dim jsonToken = DownloadWittraData(subscription)
        Return GetValue(jsonToken, location, "bstr")

    End Function
    ''' <summary>
    ''' Walks a dotted location one segment at a time by recursion and converts the final token to
    ''' the requested type.
    ''' </summary>
    Private Shared Function GetValue(token As JToken, location As String, dataType As String) As Object
        Try
            If location.Contains(".") Then
                Dim arrLocations = location.Split(".")
                Dim tempToken = token.SelectToken(arrLocations(0))
                ' For "a.b.c" the first segment is "a" and the remainder is "b.c", which is passed
                ' to the recursive call.
                Dim newLocation = location.Remove(0, arrLocations(0).Length + 1)
                If arrLocations(0).ToLower = "external" Then 'This is required for x509-certificates with json-strings
                    Dim strJsonLocation As String = tempToken.Value(Of String)
                    ' An "external" segment holds JSON stored as a string with single quotes and
                    ' True, False, None literals; these are rewritten to JSON syntax before
                    ' parsing. A parse failure returns an empty string, not Nothing.
                    strJsonLocation = strJsonLocation.Replace("'", """").Replace("True", "true").Replace("False", "false").Replace("None", """None""")
                    Try
                        tempToken = JObject.Parse(strJsonLocation)
                    Catch ex As Exception
                        Return ""
                    End Try
                End If

                Return GetValue(tempToken, newLocation, dataType)
            Else
                ' Type names are matched case-insensitively, and unknown names are read as
                ' strings.
                Select Case dataType.ToLower
                    Case "default"
                        Return token.SelectToken(location).Value(Of String)
                    Case "blob"
                        Return token.SelectToken(location).Value(Of Object)
                    Case "bstr"
                        Return token.SelectToken(location).Value(Of String)
                    Case "bool"
                        Return token.SelectToken(location).Value(Of Boolean)
                    Case "date"
                        Return token.SelectToken(location).Value(Of Date)
                    Case "decimal"
                        Return token.SelectToken(location).Value(Of Decimal)
                    Case "int"
                        Return token.SelectToken(location).Value(Of Integer)
                    Case "i1"
                        Return token.SelectToken(location).Value(Of Integer)
                    Case "i2"
                        Return token.SelectToken(location).Value(Of Integer)
                    Case "i4"
                        Return token.SelectToken(location).Value(Of Integer)
                    ' All signed integer names, i8 included, are read as Integer, and all unsigned
                    ' ones as UInteger.
                    Case "i8"
                        Return token.SelectToken(location).Value(Of Integer)
                    Case "uint"
                        Return token.SelectToken(location).Value(Of UInteger)
                    Case "ui1"
                        Return token.SelectToken(location).Value(Of UInteger)
                    Case "ui2"
                        Return token.SelectToken(location).Value(Of UInteger)
                    Case "ui4"
                        Return token.SelectToken(location).Value(Of UInteger)
                    Case "ui8"
                        Return token.SelectToken(location).Value(Of UInteger)
                    Case Else
                        Return token.SelectToken(location).Value(Of String)
                End Select

            End If
        Catch ex As Exception
            ' If the typed conversion throws, the raw value is tried; if that also fails, Nothing
            ' is returned, which callers treat as a failed read.
            Try
                Return token.SelectToken(location).Value(Of Object)
            Catch ex3 As Exception

            End Try
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Downloads a device once and returns every leaf JSON path, for use as a data location.
    ''' </summary>
    Public Shared Function GetDataLocationList(wittraOrganizationID As String, wittraProjectID As String, wittraDeviceID As String, wittraAuthenticationKey As String) As List(Of String)
        GetDataLocationList = New List(Of String)
        Dim subscription As New WittraSubscription(-1, 60, "str", wittraOrganizationID, wittraProjectID, wittraAuthenticationKey, wittraDeviceID, "")
        Dim jsonToken = DownloadWittraData(subscription)
        If Not jsonToken Is Nothing Then
            GetDataLocationList = GetList(jsonToken)
        End If
    End Function
    ''' <summary>
    ''' Recursively gathers the paths of tokens that have no children, in document order without
    ''' duplicates.
    ''' </summary>
    Private Shared Function GetList(token As JToken) As List(Of String)
        GetList = New List(Of String)

        Dim childrenCount As Integer = 0

        For Each child In token.Children
            childrenCount = childrenCount + 1
        Next
        ' For {"a":{"b":1}} only the value at "a.b" is a leaf, so the result is just "a.b"; the
        ' root has an empty path and is never added.
        If token.Path <> "" And childrenCount = 0 Then
            GetList.Add(token.Path)
        End If
        For Each child In token.Children
            Dim locationList = GetList(child)
            For Each location In locationList
                ' A property and its value share the same path, so the same path can arrive twice
                ' and is kept once.
                If Not GetList.Contains(location) Then
                    GetList.Add(location)
                End If
            Next
        Next
    End Function

    ''' <summary>
    ''' Validates the input, then queues the subscription for the next pass instead of touching the
    ''' active list.
    ''' </summary>
    Public Sub SubscribeValue(Record_no As Integer, SubscriptionRate As Integer, RequestedDataType As String, wittraOrganizationID As String, wittraProjectID As String, wittraAuthenticationKey As String, wittraDeviceID As String, wittraDataLocation As String)
        If Record_no <= 0 Or String.IsNullOrEmpty(wittraOrganizationID) Or String.IsNullOrEmpty(wittraProjectID) Or String.IsNullOrEmpty(wittraAuthenticationKey) Or String.IsNullOrEmpty(wittraDeviceID) Or String.IsNullOrEmpty(wittraDataLocation) Then
            ' The authentication key is shown only as *** in the message.
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with wittraOrganizationID: " & wittraOrganizationID & " and wittraProjectID: " & wittraProjectID & " and wittraAuthenticationKey: " & If(String.IsNullOrEmpty(wittraAuthenticationKey), "", "***") & " and wittraDeviceID: " & wittraDeviceID & " and wittraDataLocation: " & wittraDataLocation)
        End If
        Dim NewSubscription As New WittraSubscription(Record_no, SubscriptionRate, RequestedDataType, wittraOrganizationID, wittraProjectID, wittraAuthenticationKey, wittraDeviceID, wittraDataLocation)
        SyncLock lockQueues
        ' Identical active subscriptions are ignored. Otherwise any queued entry with the same
        ' Record_no is replaced, and the number is also queued for removal, so an active
        ' subscription with different settings is swapped for the new one on the next pass.
        If Not isSubscribed(NewSubscription) Then
            lstNewSubscriptions.RemoveAll(Function(s) s.Record_no = Record_no)
            lstNewSubscriptions.Add(NewSubscription)
            lstPendingRemovalSubscriptions.Add(Record_no)
        Else
            RaiseEvent LoggValue("Subscription " & Chr(13) & Chr(10) & NewSubscription.ToString & Chr(13) & Chr(10) & " is already subscribed.")
        End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Compares against active entries only, including the rate and key but not the data type, so a
    ''' changed RequestedDataType alone counts as a new subscription.
    ''' </summary>
    Private Function isSubscribed(subscription As WittraSubscription) As Boolean
        Try
            If subscription Is Nothing Then
                Return False
            End If
            For Each s In lstSubscriptions
                If s.Record_no = subscription.Record_no AndAlso s.wittraAuthenticationKey = subscription.wittraAuthenticationKey AndAlso
                    s.wittraDataLocation = subscription.wittraDataLocation AndAlso s.wittraDeviceID = subscription.wittraDeviceID AndAlso
                    s.wittraOrganizationID = subscription.wittraOrganizationID AndAlso s.wittraProjectID = subscription.wittraProjectID AndAlso
                    s.SubscriptionRate = subscription.SubscriptionRate Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in SQLSubscriptionManager - isSubscribed, message: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Takes effect on the next pass, and only on active entries; a subscription still queued for
    ''' addition is added after the removal step and survives.
    ''' </summary>
    Public Sub RemoveSubscription(Record_no As Integer)
        SyncLock lockQueues
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub
End Class
