''' <summary>
''' Polls a set of TCP endpoints on a schedule and saves each non-empty reply as a text file in a
''' destination folder and a backup folder. Callers queue additions and removals under lockQueues.
''' Each background run first applies the queued removals, then the queued additions, and then
''' contacts every subscription whose own rate has elapsed. A WinForms timer starts the runs: each
''' tick disables the timer and starts the BackgroundWorker, and the completion handler enables it
''' again. Because of this, runs never overlap and the 500 ms wait is counted from the end of one
''' run. Errors are reported through the LoggValue event, except for invalid SubscribeValue
''' arguments, which are thrown to the caller.
''' </summary>
Public Class FileFetcherManager


#Region "Definitions"
    Public Enum EncodingType
        ASCII
        UTF8
        UNICODE
    End Enum

    ''' <summary>
    ''' One polled endpoint, identified by Record_no, with its folders, the message sent on connect,
    ''' the poll interval in milliseconds and the text encoding used in both directions.
    ''' </summary>
    Private Class FileSubscription
        Public Record_no As Integer
        Public IPAddress As String
        Public Port As Integer
        Public DestinationFolder As String
        Public BackupFolder As String
        ''' <summary>
        ''' Time of the last search that ended without an exception; it keeps its default value
        ''' until the first such search.
        ''' </summary>
        Public Timestamp As DateTime
        Public InitializationMessage As String
        Public SubscriptionRate As Integer
        Public Encoding As EncodingType
        ''' <summary>
        ''' An unset Timestamp gives a time one interval in the past, so a new entry is due on its
        ''' first run. For example, with a rate of 1000 and a Timestamp of 12:00:00, the entry is
        ''' due from 12:00:01. Entries are only checked once per manager run, so a rate shorter than
        ''' the run cycle is in effect stretched to it.
        ''' </summary>
        Public ReadOnly Property NextSearchTime As DateTime
            Get
                If Timestamp = Nothing Then
                    Return Now.AddMilliseconds(-SubscriptionRate)
                Else
                    Return Timestamp.AddMilliseconds(SubscriptionRate)
                End If
            End Get
        End Property

        Public Sub New(Record_no As Integer, IPAddress As String, Port As Integer, DestinationFolder As String, BackupFolder As String, InitializationMessage As String, SubscriptionRate As Integer, Encoding As EncodingType)
            Me.Record_no = Record_no
            Me.IPAddress = IPAddress
            Me.Port = Port
            Me.DestinationFolder = DestinationFolder
            Me.BackupFolder = BackupFolder
            Me.InitializationMessage = InitializationMessage
            Me.SubscriptionRate = SubscriptionRate
            Me.Encoding = Encoding
        End Sub

        ''' <summary>
        ''' Identity is Record_no alone, and a plain Integer equal to it also matches. List.Contains
        ''' and List.Remove rely on this, so two entries with the same number but different
        ''' endpoints count as equal.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If TypeOf obj Is FileSubscription Then
                Return CType(obj, FileSubscription).Record_no = Record_no
            ElseIf TypeOf obj Is Integer Then
                Return CInt(obj) = Record_no
            Else
                Return MyBase.Equals(obj)
            End If
        End Function

        ''' <summary>
        ''' Opens a new connection on every call and sends InitializationMessage if there is one. It
        ''' then collects whatever bytes are already waiting and returns them decoded, or returns an
        ''' empty string when none were waiting at the moment of the check.
        ''' </summary>
        Public Function GetTcpText() As String
            Dim TcpClient = New Net.Sockets.TcpClient(IPAddress, Port)
            Dim NetStream As Net.Sockets.NetworkStream
            Dim sendStr As Byte()
            ' Timeout in milliseconds for each blocking Read on the stream.
            Const Timeout As Integer = 1000


            NetStream = TcpClient.GetStream()
            NetStream.ReadTimeout = Timeout


            ' With no message, the method only listens for data the endpoint sends by itself after
            ' the connection opens.
            If Not String.IsNullOrEmpty(InitializationMessage) Then
                Select Case Encoding
                    Case EncodingType.ASCII
                        sendStr = System.Text.Encoding.ASCII.GetBytes(InitializationMessage)
                    Case EncodingType.UTF8
                        sendStr = System.Text.Encoding.UTF8.GetBytes(InitializationMessage)
                    Case EncodingType.UNICODE
                        sendStr = System.Text.Encoding.Unicode.GetBytes(InitializationMessage)
                End Select

                If NetStream.CanWrite Then
                    NetStream.Write(sendStr, 0, sendStr.Length)
                End If
            End If


            Dim StreamResponse = ""
            Dim rdata() As Byte
            ' ReDim with an upper bound of 256 gives 257 bytes, which is the most one Read can
            ' return.
            ReDim rdata(256)

            ' DataAvailable is checked once, without waiting, right after the send. A reply that
            ' has not arrived by this point yields an empty string, which PerformSubscription logs
            ' as no data.
            If NetStream.CanRead And NetStream.DataAvailable Then
                ' Reads NetworkStream into a byte buffer.

                ' Read can return anything from 0 to numBytesToRead. 
                ' This method blocks until at least one byte is read.
                Dim numBytesRead As Integer = NetStream.Read(rdata, 0, rdata.Length)

                ' Loop to receive all the data sent by the host.
                Dim received As New IO.MemoryStream

                While numBytesRead > 0 And NetStream.CanRead
                    received.Write(rdata, 0, numBytesRead)

                    ' Reading stops at the first moment nothing is pending, not when the
                    ' connection closes, so a reply that arrives in pieces with a pause between
                    ' them is cut at the pause.
                    If NetStream.DataAvailable Then
                        ' Read can return anything from 0 to numBytesToRead. 
                        ' The return value tells us how many bytes were read.
                        numBytesRead = NetStream.Read(rdata, 0, rdata.Length)
                    Else
                        numBytesRead = 0
                    End If

                End While

                ' The reply is decoded whole, so a character split between two reads stays whole.
                Select Case Encoding
                    Case EncodingType.ASCII
                        ' GetBuffer can return an array longer than the written data, so decoding
                        ' is limited to received.Length.
                        StreamResponse += Text.Encoding.ASCII.GetString(received.GetBuffer(), 0, CInt(received.Length))
                    Case EncodingType.UTF8
                        StreamResponse += Text.Encoding.UTF8.GetString(received.GetBuffer(), 0, CInt(received.Length))
                    Case EncodingType.UNICODE
                        StreamResponse += Text.Encoding.Unicode.GetString(received.GetBuffer(), 0, CInt(received.Length))
                End Select

            End If

            NetStream.Close()
            TcpClient.Close()

            Return StreamResponse
        End Function
    End Class
#End Region

#Region "Variables"
    ''' <summary>
    ''' Raised on the thread where the problem occurred, including the worker thread during runs, so
    ''' handlers that touch UI controls are then called off the UI thread.
    ''' </summary>
    Public Event LoggValue(loggText As String)
    ''' <summary>
    ''' Active subscriptions; they are read and changed only inside worker runs, apart from the
    ''' Count read by SubscriptionCount.
    ''' </summary>
    Private lstSubscriptions As List(Of FileSubscription) = New List(Of FileSubscription)
    ''' <summary>
    ''' Pending additions, filled by SubscribeValue and emptied at the start of each run;
    ''' lstPendingRemovalSubscriptions below works the same way for removals.
    ''' </summary>
    Private lstNewSubscriptions As List(Of FileSubscription) = New List(Of FileSubscription)
    Private lstPendingRemovalSubscriptions As List(Of Integer) = New List(Of Integer)
    Private lockQueues As New Object 'Guards the queues, filled on the caller's thread and emptied by the worker
    Private bgwSubscriber As Global.System.ComponentModel.BackgroundWorker = New Global.System.ComponentModel.BackgroundWorker() 'Runs search in a background thread
    ''' <summary>
    ''' A WinForms timer raises Tick through the message loop of the thread that owns it, so polling
    ''' only continues while that loop is running.
    ''' </summary>
    Private tmrSubscriber As System.Windows.Forms.Timer = New System.Windows.Forms.Timer() 'Starts subscription runs
    ''' <summary>
    ''' Set when a run completes, whether or not the run logged errors.
    ''' </summary>
    Private dtLatest_run As DateTime
    Private blnManagerStopped As Boolean = False 'Set by StopManager so a finishing run does not restart the timer
    ''' <summary>
    ''' Milliseconds between the end of one run and the next tick; it is only applied in the
    ''' constructor.
    ''' </summary>
    Private intSearch_rate As Integer = 500
#End Region

#Region "Properties"
    Public ReadOnly Property Latest_run As Date
        Get
            Return dtLatest_run
        End Get
    End Property
    Public ReadOnly Property Search_Rate As Integer
        Get
            Return intSearch_rate
        End Get
    End Property
    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return lstSubscriptions.Count
        End Get
    End Property
    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property
#End Region

#Region "Methods"
    ''' <summary>
    ''' Only wires up the events and the interval; nothing runs until StartManager is called.
    ''' </summary>
    Public Sub New()
        bgwSubscriber.WorkerSupportsCancellation = True
        tmrSubscriber.Interval = intSearch_rate

        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub

    ''' <summary>
    ''' Starts a run at once instead of waiting a full interval, then enables the timer. A tick that
    ''' arrives while this run is still busy disables the timer and starts nothing, and the
    ''' completion handler enables the timer again.
    ''' </summary>
    Public Sub StartManager()
        blnManagerStopped = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub

    ''' <summary>
    ''' The flag is set before the timer is disabled, so a run that is just completing does not
    ''' enable it again; a run already in progress still reaches RunWorkerCompleted.
    ''' </summary>
    Public Sub StopManager()
        blnManagerStopped = True
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy Then bgwSubscriber.CancelAsync()
    End Sub

    Private Sub StartSubscriber()
        Try
            ' RunWorkerAsync throws if the worker is already busy; the IsBusy check avoids that in
            ' the normal case.
            If Not bgwSubscriber.IsBusy Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in FileFetcherManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Subscription of record_no
    ''' </summary>
    ''' <param name="Record_no">Descriptor to subscribe vote_command_process.record_no</param>
    Public Sub SubscribeValue(Record_no As Integer, IPAddress As String, Port As Integer, DestinationFolder As String, BackupFolder As String, InitializationMessage As String, SubscriptionRate As Integer, Encoding As EncodingType)

        ''Validate record no
        If Record_no <= 0 OrElse
                    Port < 0 OrElse
                    String.IsNullOrEmpty(IPAddress) Then
            ' A Port of 0 and any SubscriptionRate pass this check. Only a non-positive Record_no,
            ' a negative Port or an empty IPAddress are rejected.
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with IPAddress: " & IPAddress & " and Port: " & Port)
        End If

        ' Queuing the addition together with a removal of the same number replaces any existing
        ' subscription, because the worker applies removals before additions. Holding one lock for
        ' both keeps a run from seeing only half of the pair.
        SyncLock lockQueues
            lstNewSubscriptions.Add(New FileSubscription(Record_no, IPAddress, Port, DestinationFolder, BackupFolder, InitializationMessage, SubscriptionRate, Encoding))

            'Remove subscriptions if it already exists
            RemoveSubscription(Record_no)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Only queues the number; the entry stays active until the next run applies removals. If this
    ''' is queued after a SubscribeValue for the same number and before that run, the new entry
    ''' still ends up active, because additions are applied after removals.
    ''' </summary>
    Public Sub RemoveSubscription(Record_no As Integer)
        SyncLock lockQueues
            lstPendingRemovalSubscriptions.Add(Record_no)
        End SyncLock
    End Sub
    ''' <summary>
    ''' Caller must hold lockQueues. Each number is removed by passing a FileSubscription that
    ''' carries only that number, which matches through Equals. List.Remove drops only the first
    ''' match and does nothing when the number is absent.
    ''' </summary>
    Private Sub PerformSubscriptionRemoval()
        If lstPendingRemovalSubscriptions.Count > 0 Then
            For intIdx = 0 To lstPendingRemovalSubscriptions.Count - 1
                lstSubscriptions.Remove(New FileSubscription(lstPendingRemovalSubscriptions(intIdx), "", 0, "", "", "", 0, EncodingType.ASCII))
            Next
        End If

        lstPendingRemovalSubscriptions.Clear()
    End Sub

    ''' <summary>
    ''' Caller must hold lockQueues and must call this after the removals. Contains uses Equals, so
    ''' when several new entries share a Record_no, the first one queued is kept and the later ones
    ''' are dropped.
    ''' </summary>
    Private Sub PerformAddingOfSubscription()
        If lstNewSubscriptions.Count > 0 Then
            For intIdx = 0 To lstNewSubscriptions.Count - 1
                If Not lstSubscriptions.Contains(lstNewSubscriptions(intIdx)) Then
                    lstSubscriptions.Add(lstNewSubscriptions(intIdx))
                End If
            Next
        End If

        lstNewSubscriptions.Clear()
    End Sub

    ''' <summary>
    ''' Contacts the due entries one after another on the worker thread, so a slow endpoint delays
    ''' the rest of the run.
    ''' </summary>
    Private Sub PerformSubscription()
        For Each entry As FileSubscription In lstSubscriptions
            If entry.NextSearchTime <= Now Then
                Try
                    Dim text = entry.GetTcpText()
                    If Not String.IsNullOrEmpty(text) Then

                        'Handle destination file
                        If Not String.IsNullOrEmpty(entry.DestinationFolder) Then
                            My.Computer.FileSystem.CreateDirectory(entry.DestinationFolder)
                            ' The file name is the current time to the second plus the record
                            ' number, for example ..._subscription_7.txt for record 7. A second
                            ' write for the same record within the same second replaces the first
                            ' file, because append is False.
                            My.Computer.FileSystem.WriteAllText(entry.DestinationFolder & System.IO.Path.DirectorySeparatorChar & Now.ToString("yyyy-MM-dd_HH_mm_ss") & "_subscription_" & entry.Record_no & ".txt", text, False)
                        End If
                        If Not String.IsNullOrEmpty(entry.BackupFolder) Then
                            My.Computer.FileSystem.CreateDirectory(entry.BackupFolder)
                            My.Computer.FileSystem.WriteAllText(entry.BackupFolder & System.IO.Path.DirectorySeparatorChar & Now.ToString("yyyy-MM-dd_HH_mm_ss") & "_subscription_" & entry.Record_no & ".txt", text, False)
                        End If
                    Else
                        ' An empty reply still counts as a finished search, so the entry waits its
                        ' full rate before the next try.
                        RaiseEvent LoggValue("No data received in FileFetcherManager - PerformSubscription.")
                    End If

                    ''Finally update the time stamp of the last successful search.
                    entry.Timestamp = Now
                Catch ex As Exception
                    ' An exception skips the Timestamp update, so the entry stays due and is tried
                    ' again on every run until one succeeds.
                    RaiseEvent LoggValue("Exception in FileFetcherManager - PerformSubscription, message: " & ex.Message)
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Only the queue processing holds lockQueues. The network and file work runs after the lock is
    ''' released, so callers can keep queuing during a slow run.
    ''' </summary>
    Private Sub bgwSubscriber_DoWork(sender As Object, e As Global.System.ComponentModel.DoWorkEventArgs)
        Try
            SyncLock lockQueues
                PerformSubscriptionRemoval()
                PerformAddingOfSubscription()
            End SyncLock
            PerformSubscription()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in FileFetcherManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwSubscriber_RunWorkerCompleted(sender As Object, e As Global.System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in FileFetcherManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' Finally re-enables the timer even if this handler fails, so polling keeps going
            ' until the manager is stopped.
            If Not blnManagerStopped Then tmrSubscriber.Enabled = True
        End Try
    End Sub
    Private Sub tmrSubscription_Tick(myObject As Object, myEventArgs As EventArgs)
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub
#End Region

End Class
