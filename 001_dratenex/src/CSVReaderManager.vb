' Polls CSV files on a background worker and turns changed column values into ProcessValueChange
' events for subscribed record numbers. A timer starts each polling pass and is switched off while
' the pass runs; when the pass completes, the timer is switched back on unless StopManager has
' been called, so passes never overlap. A subscription links a record number and column index to a
' reader, and readers are shared by every subscription with the same working folder and file name
' format. During a pass, each reader's ValueParsed callback is compared against the subscriptions,
' and a value is forwarded only when it differs from the last one seen. One lock guards the reader
' list and the subscription dictionary for the whole pass, so the events are raised on the worker
' thread and SubscribeValue waits until a running pass ends.
Imports System.ComponentModel
Imports System.Text

Public Class CSVReaderManager
    Private lstCsvReaders As New List(Of CSVReader)
    Private bgwSubscriber As New BackgroundWorker
    Private tmrSubscriber As New Timer


    Public Event ProcessValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(ByVal loggText As String)

    Private dtLatest_run As DateTime
    Public ReadOnly Property Latest_run() As DateTime
        Get
            Return dtLatest_run
        End Get
    End Property

    ''' <summary>
    ''' Also used as the timer interval in milliseconds; with no setter, passes start about 2000 ms
    ''' after the previous pass completes.
    ''' </summary>
    Private intSubscription_rate As Integer = 2000
    Public ReadOnly Property Subscription_rate() As Integer
        Get
            Return intSubscription_rate
        End Get
    End Property

    Private objSyncLock As New Object
    Private blnManagerStopped As Boolean = False
    ''' <summary>
    ''' Keyed by reader ID, which AddReader makes equal to the reader's position in lstCsvReaders.
    ''' </summary>
    Private dictSubscriptions As New Dictionary(Of Integer, List(Of CSVSubscriptionMapping))

    Public ReadOnly Property SubscriptionCount As Integer
        Get
            Return -1
        End Get
    End Property

    Public ReadOnly Property IsRunning As Boolean
        Get
            Return bgwSubscriber.IsBusy
        End Get
    End Property

    Public Sub New()
        tmrSubscriber.Interval = intSubscription_rate
        bgwSubscriber.WorkerSupportsCancellation = True

        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub

    ''' <summary>
    ''' Runs a pass at once instead of waiting for the first tick; the flag is cleared first so that
    ''' this pass's completion re-enables the timer.
    ''' </summary>
    Public Sub StartManager()
        blnManagerStopped = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub

    ''' <summary>
    ''' CancelAsync only requests cancellation, and DoWork never checks for it, so a running pass
    ''' finishes; the stopped flag is what keeps RunWorkerCompleted from restarting the timer.
    ''' </summary>
    Public Sub StopManager()
        blnManagerStopped = True
        tmrSubscriber.Enabled = False

        If bgwSubscriber.IsBusy Then bgwSubscriber.CancelAsync()

    End Sub

    Private Sub StartSubscriber()
        Try

            If Not bgwSubscriber.IsBusy Then bgwSubscriber.RunWorkerAsync()

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVReaderManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reuses a reader when folder and format both match, so two subscriptions on the same file get
    ''' the same ID. A new reader gets the current list count, for example 2 when two readers exist,
    ''' which keeps IDs equal to list positions. SyncLock is re-entrant, so the call from
    ''' SubscribeValue, which already holds the lock, does not block.
    ''' </summary>
    Private Function AddReader(ByVal workingFolder As String, ByVal fileNameFormat As String) As Integer
        Dim fileManager As CSVFileManager
        Dim _reader As CSVReader

        SyncLock objSyncLock
            For r As Integer = 0 To lstCsvReaders.Count - 1
                If lstCsvReaders(r).WorkingFolder = workingFolder AndAlso lstCsvReaders(r).FileNameFormat = fileNameFormat Then
                    Return r
                End If
            Next

            fileManager = New CSVFileManager(workingFolder, fileNameFormat)
            _reader = New CSVReader(fileManager, lstCsvReaders.Count)

            AddHandler _reader.ValueParsed, AddressOf ValueParsed

            lstCsvReaders.Add(_reader)


            Return _reader.ReaderID

        End SyncLock

    End Function

    ''' <summary>
    ''' Called from inside a reader's Parse, so it runs under the manager lock on the worker thread.
    ''' For example, with record 5 subscribed to column 2 of reader 0, values "10", "10", "11" raise
    ''' the event for the first and third values only.
    ''' </summary>
    Private Sub ValueParsed(ByRef sender As Object, ByVal value As CSVValue)

        If value IsNot Nothing Then

            RaiseEvent LoggValue(value.ToString)

            If dictSubscriptions.ContainsKey(value.ReaderId) Then

                For Each _csvSubscriptionMapping As CSVSubscriptionMapping In dictSubscriptions(value.ReaderId)
                    If _csvSubscriptionMapping.Column_index = value.ColumnIndex Then
                        ' LastValue starts as Nothing, so the first value for a mapping is always
                        ' forwarded even if it is empty.
                        If _csvSubscriptionMapping.LastValue Is Nothing OrElse _csvSubscriptionMapping.LastValue <> value.Value Then
                            _csvSubscriptionMapping.LastValue = value.Value

                            ' Quality is always 192 for CSV values, and the timestamp comes from
                            ' the parsed value.
                            RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(_csvSubscriptionMapping.Record_no, New ValueTimestampQuality(value.Value, value.Timestamp, 192)))
                            RaiseEvent LoggValue("ProcessValueChangeEvent Raised")
                        End If

                    End If
                Next
            End If

        End If

    End Sub

    Public Sub SubscribeValue(ByVal Record_no As Integer, ByVal column_index As Integer, ByVal csvReader_working_folder As String, ByVal csvReader_file_format As String)
        ' Requires a record number above 0, a column index of -1 or more, and a non-empty folder
        ' and format.
        If Record_no <= 0 OrElse column_index < -1 OrElse String.IsNullOrEmpty(csvReader_working_folder) OrElse String.IsNullOrEmpty(csvReader_file_format) Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with column_index: " & column_index & ", csvReader_working_folder: " & csvReader_working_folder & " and csvReader_file_format: " & csvReader_file_format)
        End If

        SyncLock (objSyncLock)

            Dim readerId As Integer = AddReader(csvReader_working_folder, csvReader_file_format)

            ' Duplicate record/column pairs are not detected; each added mapping keeps its own
            ' LastValue and raises its own event.
            If Not dictSubscriptions.ContainsKey(readerId) Then dictSubscriptions.Add(readerId, New List(Of CSVSubscriptionMapping))
            dictSubscriptions(readerId).Add(New CSVSubscriptionMapping(Record_no, column_index))
        End SyncLock
    End Sub


    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' Keeps the timer quiet until RunWorkerCompleted turns it back on, so a slow pass cannot
        ' be re-triggered while it runs.
        tmrSubscriber.Enabled = False

        StartSubscriber()

    End Sub

    Private Sub bgwSubscriber_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            ' The inner Try lets one failing reader be logged without skipping the readers after
            ' it in the same pass.
            SyncLock (objSyncLock)
                For Each _reader As CSVReader In lstCsvReaders
                    Try
                        _reader.Parse()
                    Catch ex As Exception
                        RaiseEvent LoggValue("Exception in CSVReaderManager - bgwSubscriber_DoWork when parseing reader " & _reader.ToString & ", message: " & ex.Message)
                    End Try
                Next
            End SyncLock

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVReaderManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs even when DoWork catches an exception, so the timestamp and the timer restart happen
    ''' after every pass.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            'set the time of the latest run
            dtLatest_run = Now()

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)
        Finally
            'restart the timer unless the manager was stopped
            If Not blnManagerStopped Then tmrSubscriber.Enabled = True
        End Try


    End Sub

    Private Class CSVSubscriptionMapping
        Public Record_no As Integer
        Public Column_index As Integer
        Public LastValue As String = Nothing

        Public Sub New(recordNo As Integer, columnIndex As Integer)
            Record_no = recordNo
            Column_index = columnIndex
        End Sub
    End Class

End Class

Public Class CSVValue
    Public Value As String
    Public ColumnIndex As Integer
    Public Timestamp As DateTime
    Public FileName As String
    Public ReaderId As Integer

    Public Sub New(ByVal newValue As String, newColumnIndex As Integer, newTimestamp As DateTime, newFileName As String, newReaderId As Integer)
        Me.Value = newValue
        Me.ColumnIndex = newColumnIndex
        Me.Timestamp = newTimestamp
        Me.FileName = newFileName
        Me.ReaderId = newReaderId
    End Sub

    ''' <summary>
    ''' The output spans several lines and is what ValueParsed sends to LoggValue for every parsed
    ''' value.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim sb As New StringBuilder
        sb.AppendLine("ColumnIndex: " & ColumnIndex.ToString)
        sb.AppendLine("Value: " & Value)
        sb.AppendLine("Timestamp: " & Timestamp.ToString("yyyy-MM-dd HH:mm:ss"))
        sb.AppendLine("FileName: " & FileName)
        sb.AppendLine("ReaderId: " & ReaderId)

        Return sb.ToString
    End Function
End Class
