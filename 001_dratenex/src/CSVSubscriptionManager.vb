''' <summary>
''' Polls a source folder for CSV files and turns their rows into ProcessValueChange events for
''' subscribed records, reporting most failures through LoggValue rather than throwing. A timer tick
''' starts the BackgroundWorker, and each finished cycle re-arms the timer unless StopManager was
''' called, so cycles never overlap and the next one starts about intSubscription_rate milliseconds
''' after the last one ends. Each cycle first applies queued subscription changes under
''' objSubscriptionLock. CopyFiles then advances one file through the processing and processed
''' folders, ReadFile parses the current file, and RemoveOldFiles prunes the archive. Only the
''' worker cycle alters dictSubscriptions, and events are raised on the worker thread.
''' </summary>
Public Class CSVSubscriptionManager

    Public Event ProcessValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(ByVal loggText As String)
    Private strSource_folder As String
    ''' <summary>
    ''' Both working folders sit under opc_connector in the current directory as it is when the
    ''' instance is constructed; CopyFiles creates each folder just before it first moves a file
    ''' into it.
    ''' </summary>
    Private strProcessing_folder As String = IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "opc_connector" & IO.Path.DirectorySeparatorChar & "csv_processing_folder"
    Private strProcessed_folder As String = IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "opc_connector" & IO.Path.DirectorySeparatorChar & "csv_processed_folder"
    Private strSeparator As String = ";"

    ''' <summary>
    ''' Applied subscriptions are keyed by CSVValueField rather than Record_no, so each CSV column
    ''' feeds at most one subscription.
    ''' </summary>
    Private dictSubscriptions As New Dictionary(Of Integer, CSVSubscription)
    ''' <summary>
    ''' These lists hold requests waiting for the next cycle. Callers fill them under
    ''' objSubscriptionLock and DoWork drains them, removals before additions.
    ''' </summary>
    Private lstNewSubscriptions As New List(Of CSVSubscription)
    Private lstPendingRemovalSubscriptions As New List(Of Integer)
    Private lstValuesChanged As New List(Of ProcessValueChangeEventArgs)
    Private objSubscriptionLock As New Object
    ''' <summary>
    ''' StopManager sets this so that RunWorkerCompleted stops re-enabling the timer.
    ''' </summary>
    Private bolManager_stopped As Boolean = False

    Private bgwSubscriber As New System.ComponentModel.BackgroundWorker
    Private tmrSubscriber As New Timer

    ''' <summary>
    ''' ReadFile sets this after reading strCurrent_file to its end; the next CopyFiles call then
    ''' archives that file and clears strCurrent_file.
    ''' </summary>
    Private bolFile_completed As Boolean = False
    Private strCurrent_file As String
    Private validatorLineValidator As LineValidator
    ''' <summary>
    ''' RunWorkerCompleted updates this after every cycle, including cycles whose steps logged an
    ''' exception.
    ''' </summary>
    Private dtLatest_run As DateTime
    Private intSubscription_rate As Integer = 200

    ''' <summary>
    ''' Sends the last read time, which is also the inidcator if connected or not connected to opc server
    ''' </summary>
    Public ReadOnly Property Latest_run As DateTime
        Get
            Return dtLatest_run
        End Get
    End Property
    ''' <summary>
    '''     Sends the frame rate in millisceonds for refreshing data from the opc server
    ''' </summary>
    Public ReadOnly Property Subscription_rate As Integer
        Get
            Return intSubscription_rate
        End Get
    End Property
    ''' <summary>
    ''' Sends the number of subscriptions in the manager
    ''' </summary>
    Public ReadOnly Property SubscriptionCount As Integer
        Get
            ' Only applied subscriptions are counted; ones queued by SubscribeValue show up after
            ' the next cycle.
            Return dictSubscriptions.Count
        End Get
    End Property
    ''' <summary>
    ''' CSVSubscriptionManager is running the background worker process looks in the CSV folder for new files
    ''' </summary>
    Public ReadOnly Property IsRunning As Boolean
        Get
            ' This is True only while a cycle executes, so it reads False in the timer gap between
            ' cycles even when the manager is started.
            Return bgwSubscriber.IsBusy
        End Get
    End Property
    Public ReadOnly Property SourceFolder() As String
        Get
            Return strSource_folder
        End Get
    End Property
    Public ReadOnly Property ProcessingFolder() As String
        Get
            Return strProcessing_folder
        End Get
    End Property
    Public ReadOnly Property ProcessedFolder() As String
        Get
            Return strProcessed_folder
        End Get
    End Property
    ''' <summary>
    ''' The validator checks column 0 of every line against the dd.MM.yyyy HH:mm:ss format. Nothing
    ''' runs until StartManager.
    ''' </summary>
    Sub New(ByVal SourceFolder As String)
        strSource_folder = SourceFolder
        bgwSubscriber.WorkerSupportsCancellation = True
        tmrSubscriber.Interval = intSubscription_rate
        validatorLineValidator = New LineValidator(0, ValidationType.DateTime, "dd.MM.yyyy HH:mm:ss")
        AddHandler bgwSubscriber.DoWork, AddressOf bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf tmrSubscription_Tick
    End Sub
    ''' <summary>
    ''' The first cycle runs at once. Enabling the timer as well does no harm, because a tick while
    ''' the worker is busy only disables the timer, and RunWorkerCompleted enables it again.
    ''' </summary>
    Sub StartManager()
        bolManager_stopped = False
        StartSubscriber()
        tmrSubscriber.Enabled = True
    End Sub
    ''' <summary>
    ''' DoWork never reads CancellationPending, so a running cycle finishes all its steps.
    ''' bolManager_stopped keeps its RunWorkerCompleted from turning the timer back on.
    ''' </summary>
    Sub StopManager()
        bolManager_stopped = True
        tmrSubscriber.Enabled = False
        If bgwSubscriber.IsBusy Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub
    Private Sub StartSubscriber()
        Try
            ' RunWorkerAsync throws while the worker is busy; this check lets a tick or a repeated
            ' StartManager pass without error.
            If bgwSubscriber.IsBusy <> True Then
                bgwSubscriber.RunWorkerAsync()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - StartSubscriber, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Record_no must be above zero and the value and timestamp columns non-negative.
    ''' CSVQualityField is not checked here; -1 turns off scrap-quality detection in GetData.
    ''' </summary>
    Sub SubscribeValue(ByVal Record_no As Integer, ByVal CSVValueField As Integer, ByVal CSVTimestampField As Integer, ByVal CSVQualityField As Integer, ByVal CSVScrapQualityValue As String, ByVal RequestedDataType As String)
        If Record_no > 0 AndAlso CSVValueField >= 0 AndAlso CSVTimestampField >= 0 Then
            ' Queue a new subscription
            SyncLock objSubscriptionLock
                ' The removal scan only looks at dictSubscriptions, so only previously applied
                ' entries for this Record_no are marked. SyncLock is re-entrant on the same
                ' thread, so the nested lock does not block. Because DoWork removes before it
                ' adds, moving record 5 from column 3 to column 4 drops key 3 and then inserts key
                ' 4.
                lstNewSubscriptions.Add(New CSVSubscription(Record_no, CSVValueField, CSVTimestampField, CSVQualityField, CSVScrapQualityValue, RequestedDataType))

                ' Queue possible old subscriptions for removal
                RemoveSubscription(Record_no)
            End SyncLock
        Else
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with CSVValueField: " & CSVValueField & " and CSVTimestampField: " & CSVTimestampField)
        End If
    End Sub
    ''' <summary>
    ''' Only applied subscriptions are matched; a request still waiting in lstNewSubscriptions is
    ''' not withdrawn and is added on the next cycle. A key queued twice is harmless, since DoWork
    ''' checks ContainsKey before removing.
    ''' </summary>
    Sub RemoveSubscription(ByVal Record_no As Integer)
        ' Queue possible old subscriptions for removal
        SyncLock objSubscriptionLock
            For Each kvp As KeyValuePair(Of Integer, CSVSubscription) In dictSubscriptions
                If kvp.Value.Record_no = Record_no Then
                    lstPendingRemovalSubscriptions.Add(kvp.Key)
                End If
            Next
        End SyncLock
    End Sub
    Private Sub bgwSubscriber_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

        Try
            ' Queued changes are applied under the lock, while the file steps run outside it, so
            ' callers can queue changes while a file is being read.
            SyncLock objSubscriptionLock
            ' 1. Remove subscriptions queued for removal
            If lstPendingRemovalSubscriptions.Count > 0 Then
                For i As Integer = 0 To lstPendingRemovalSubscriptions.Count - 1
                    If dictSubscriptions.ContainsKey(lstPendingRemovalSubscriptions.Item(i)) Then
                        ' Remove subscription
                        dictSubscriptions.Remove(lstPendingRemovalSubscriptions.Item(i))
                    End If
                Next
            End If
            lstPendingRemovalSubscriptions.Clear()
            ' 2. Add new subscriptions queued for addition
            If lstNewSubscriptions.Count > 0 Then
                For i As Integer = 0 To lstNewSubscriptions.Count - 1
                    ' If a column is already taken, the existing subscription is kept and the new
                    ' one is dropped without notice. For example, a second record asking for
                    ' column 2 is ignored while another record holds key 2. Within one batch the
                    ' first request for a column wins.
                    If dictSubscriptions.ContainsKey(lstNewSubscriptions.Item(i).CSVValueField) = False Then
                        dictSubscriptions.Add(lstNewSubscriptions.Item(i).CSVValueField, lstNewSubscriptions.Item(i))
                    End If
                Next
            End If
            lstNewSubscriptions.Clear()
            End SyncLock
            ' 3. Copy files from source folder to processing folder
            CopyFiles()
            ' 4. Read CSV file and send events
            ReadFile()
            ' 5. Remove old files
            RemoveOldFiles()
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_DoWork, message: " + ex.Message)
        End Try
    End Sub
    Private Sub RemoveOldFiles()
        ' Removes files in the processed folder that is older than 3 days
        Try
            ' Age is taken from LastWriteTime, which moving a file does not change. A file is
            ' therefore deleted three days after it was last written, not three days after it was
            ' archived.
            If My.Computer.FileSystem.DirectoryExists(strProcessed_folder) Then
                Dim di As New IO.DirectoryInfo(strProcessed_folder)

                For Each FileItem As IO.FileInfo In di.GetFiles()
                    If FileItem.LastWriteTime <= Now.AddDays(-3) Then
                        FileItem.Delete()
                    End If
                Next FileItem
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_DoWork, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' bolFile_completed is set only after the last line. A read error leaves it False, so the same
    ''' file is read again from the top on the next cycle. The validator is not reset in that case,
    ''' so on the re-read only lines dated no earlier than the last accepted one raise events.
    ''' </summary>
    Private Sub ReadFile()
        Dim tr As IO.StreamReader = Nothing
        Try
            If My.Computer.FileSystem.FileExists(strCurrent_file) Then
                tr = My.Computer.FileSystem.OpenTextFileReader(strCurrent_file)
                While (tr.Peek >= 0)
                    Dim line As String = tr.ReadLine()
                    ' Handle line, convert and raise event
                    HandleLine(line)
                End While
                bolFile_completed = True
                ' Reset latest received value to empty for each csv file
                validatorLineValidator.ResetLatestValidValue()
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubsbscriptionManager - ReadFile, message: " + ex.Message)
        Finally
            If tr IsNot Nothing Then
                tr.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' A line counts as data only when column 0 holds a timestamp no earlier than the last accepted
    ''' one, so header rows and out-of-order rows raise nothing. For a line "ts;a;b" with
    ''' subscriptions on keys 1 and 2, GetData runs for columns 1 and 2, and each success raises one
    ''' event carrying that subscription's Record_no.
    ''' </summary>
    Private Sub HandleLine(ByVal line As String)
        Try

            If String.IsNullOrEmpty(line) = True Then
                Exit Sub
            End If
            Dim lineValue() As String = line.Split(CChar(strSeparator))
            'If line starts with a recognized date, assume that it is a value
            If validatorLineValidator.IsValid(lineValue) Then
                For i As Integer = 0 To lineValue.Length - 1
                    If dictSubscriptions.ContainsKey(i) Then
                        Dim subscription As CSVSubscription = dictSubscriptions.Item(i)
                        If GetData(lineValue, subscription) = True Then
                            ' Handlers run on the BackgroundWorker thread, so any that update a UI
                            ' need to marshal the call themselves.
                            RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(subscription.Record_no, New ValueTimestampQuality(subscription.Value, subscription.Timestamp, subscription.Quality)))
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - HandleLine, message: " + ex.Message)
        End Try
    End Sub
    Private Sub CopyFiles()
        Try
            'Removes current file pointer if file is removed by other process
            If My.Computer.FileSystem.FileExists(strCurrent_file) = False Then
                strCurrent_file = Nothing
            End If

            If String.IsNullOrEmpty(strSource_folder) OrElse String.IsNullOrEmpty(strProcessing_folder) OrElse String.IsNullOrEmpty(strProcessed_folder) Then
                Exit Sub
            End If
            'First checks if processing folder has files to process, earliest first
            'Latest processed file is also stored in the current_file variable
            'If current_file is empty and not found in processing-folder, take the next file to process from source folder and move it to processing folder
            If String.IsNullOrEmpty(strCurrent_file) Then
                Dim fiOldestFile As IO.FileInfo = Nothing
                fiOldestFile = GetOldestFile(strProcessing_folder, "*.csv")
                If fiOldestFile Is Nothing Then
                    'No processing file found, look for new files
                    fiOldestFile = GetOldestFile(strSource_folder, "*.csv")
                    If fiOldestFile IsNot Nothing Then
                        'Found a new file, move it into the processing folder
                        System.Threading.Thread.Sleep(100)
                        IO.Directory.CreateDirectory(strProcessing_folder)
                        ' MoveTo repoints the FileInfo at its new path, so FullName below names
                        ' the file inside the processing folder. If the move fails, the exception
                        ' is logged, strCurrent_file stays empty and the same file is tried again
                        ' on the next cycle.
                        fiOldestFile.MoveTo(strProcessing_folder & IO.Path.DirectorySeparatorChar & fiOldestFile.Name)
                        strCurrent_file = fiOldestFile.FullName
                        bolFile_completed = False
                    End If
                Else
                    strCurrent_file = fiOldestFile.FullName
                    bolFile_completed = False
                End If
            ElseIf bolFile_completed Then
                Dim fiFile As IO.FileInfo = New IO.FileInfo(strCurrent_file)
                'Current process file is processed, move it to archive folder
                IO.Directory.CreateDirectory(strProcessed_folder)
                ' The archived name is prefixed with the move time in yyyy-MM-ddHHmmss form and an
                ' underscore. Two files with the same name archived in different seconds therefore
                ' keep distinct names.
                fiFile.MoveTo(strProcessed_folder & IO.Path.DirectorySeparatorChar & Now.ToString("yyyy-MM-ddHHmmss") & "_" & fiFile.Name)
                strCurrent_file = Nothing
            End If
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionMananger - CopyFiles, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is returned when no file matches or the folder cannot be listed. A missing folder
    ''' makes GetFiles throw, and that is logged, so the processing-folder lookup logs on each cycle
    ''' until that folder exists. On equal LastWriteTime, the file listed first is kept.
    ''' </summary>
    Private Function GetOldestFile(ByVal folderPath As String, Optional ByVal searchPattern As String = "*.csv") As IO.FileInfo
        Dim oldestFile As IO.FileInfo = Nothing
        Try
            Dim directoryInfo As New IO.DirectoryInfo(folderPath)

            Dim files As IO.FileInfo() = directoryInfo.GetFiles(searchPattern)

            For Each file As IO.FileInfo In files
                If oldestFile Is Nothing OrElse file.LastWriteTime < oldestFile.LastWriteTime Then
                    oldestFile = file
                End If
            Next
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionMananger - GetOldestFile, message: " + ex.Message)
        End Try
        Return oldestFile

    End Function
    ''' <summary>
    ''' DoWork catches everything, so this runs after every cycle. Re-arming the timer here, and not
    ''' on each tick, keeps cycles from overlapping.
    ''' </summary>
    Private Sub bgwSubscriber_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            dtLatest_run = Now
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " + ex.Message)
        Finally
            If Not bolManager_stopped Then
                tmrSubscriber.Enabled = True
            End If
        End Try
    End Sub
    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' The timer is disabled before the worker starts so it cannot tick again mid-cycle.
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub
    Private Function GetData(ByVal CSVLine() As String, ByRef subscription As CSVSubscription) As Boolean
        Try

            ' Only the value and timestamp columns are bounds-checked. A CSVQualityField past the
            ' end throws IndexOutOfRangeException in the quality test, which the Catch logs and
            ' turns into False after Value and Timestamp were already overwritten.
            If subscription.CSVValueField >= CSVLine.Length Then
                Return False
            End If

            If subscription.CSVTimestampField >= CSVLine.Length Then
                Return False
            End If
            Dim line As String = CSVLine(subscription.CSVValueField).Trim
            ' An unknown type name matches no case and is handled like "default", so Value is the
            ' trimmed text of the current line.
            Select Case subscription.RequestedDataType.ToLower
                Case "default"
                    subscription.Value = line
                Case "blob"
                    subscription.Value = line
                Case "bstr"
                    subscription.Value = line
                Case "bool"
                    ' CBool throws on text it cannot convert. The Catch logs it and returns False,
                    ' so no event is raised for this subscription on this line.
                    subscription.Value = CBool(line)
                Case "decimal"
                    subscription.Value = StringToDouble(line)
                Case "int"
                    ' CInt rounds half to even and throws OverflowException outside the Int32
                    ' range. The Catch below turns that into a
                    ' logged False, so no event is raised.
                    subscription.Value = CInt(StringToDouble(line))
                Case "i1"
                    subscription.Value = CInt(StringToDouble(line))
                Case "i2"
                    subscription.Value = CInt(StringToDouble(line))
                Case "i4"
                    subscription.Value = CInt(StringToDouble(line))
                Case "i8"
                    subscription.Value = CLng(StringToDouble(line))
                Case "uint"
                    ' CUInt and CULng throw OverflowException for negative numbers, and that
                    ' becomes a logged False. i8 and ui8 convert to 64-bit types.
                    subscription.Value = CUInt(StringToDouble(line))
                Case "ui1"
                    subscription.Value = CInt(StringToDouble(line))
                Case "ui2"
                    subscription.Value = CInt(StringToDouble(line))
                Case "ui4"
                    subscription.Value = CUInt(StringToDouble(line))
                Case "ui8"
                    subscription.Value = CULng(StringToDouble(line))
                Case Else
                    subscription.Value = line
            End Select
            ' The timestamp is parsed from CSVTimestampField separately from the validator's check
            ' of column 0, so a bad timestamp in this column fails only this subscription.
            subscription.Timestamp = DateTime.ParseExact(CSVLine(subscription.CSVTimestampField).Trim, "dd.MM.yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
            ' Quality stays 192 unless a scrap value is configured and the trimmed quality column
            ' equals it. For example, with CSVQualityField 4 and scrap value "S", a column of " S
            ' " gives 201.
            subscription.Quality = 192
            If subscription.CSVQualityField > -1 AndAlso String.IsNullOrEmpty(subscription.CSVScrapQualityValue) = False AndAlso
                CSVLine(subscription.CSVQualityField).Trim = subscription.CSVScrapQualityValue Then
                subscription.Quality = 201
            End If

            Return True
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - GetData, message: " + ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Holds the column mapping together with the last decoded value, timestamp and quality.
    ''' GetData overwrites those three on each matching line, and HandleLine copies them into the
    ''' event right after.
    ''' </summary>
    Private Class CSVSubscription
        Public Record_no As Integer
        Public CSVValueField As Integer
        Public CSVTimestampField As Integer
        Public CSVQualityField As Integer
        Public CSVGoodQualityValue As String
        Public CSVScrapQualityValue As String
        Public Quality As Short
        Public Value As Object = Nothing
        Public Timestamp As DateTime
        Public RequestedDataType As String

        Sub New(ByVal Record_no As Integer, ByVal CSVValueField As Integer, ByVal CSVTimestampField As Integer, ByVal CSVQualityField As Integer, ByVal CSVScrapQualityValue As String, Optional ByVal RequestedDataType As String = "default")
            Me.Record_no = Record_no
            Me.CSVValueField = CSVValueField
            Me.CSVTimestampField = CSVTimestampField
            Me.CSVQualityField = CSVQualityField
            Me.CSVScrapQualityValue = CSVScrapQualityValue
            Me.RequestedDataType = RequestedDataType
        End Sub
        ''' <summary>
        ''' Two subscriptions count as equal when their Record_no values match, whatever columns
        ''' they use.
        ''' </summary>
        Public Overrides Function Equals(ByVal obj As Object) As Boolean
            'Check for null and compare run-time types.
            If TypeOf (obj) Is CSVSubscription Then
                Return CType(obj, CSVSubscription).Record_no = Record_no
            End If
            Return MyBase.Equals(obj)
        End Function
    End Class

    ''' <summary>
    ''' Keeps the latest accepted timestamp between calls, so its state carries across all lines of
    ''' a file until ResetLatestValidValue is called.
    ''' </summary>
    Private Class LineValidator
        Public CSVField As Integer
        Public Validation As ValidationType
        Public Format As String
        Public LatestValidValue As Object
        Sub New(ByVal CSVField As Integer, ByVal Validation As ValidationType, Optional ByVal Format As String = "")
            Me.CSVField = CSVField
            Me.Validation = Validation
            Me.Format = Format
        End Sub
        Sub ResetLatestValidValue()
            LatestValidValue = Nothing
        End Sub
        ''' <summary>
        ''' A line passes only if the CSVField column parses with Format, or with yyyy-MM-dd
        ''' HH:mm:ss when Format is empty, and is not earlier than LatestValidValue; equal times
        ''' pass. Given rows at 10:00:00, 10:00:05 and 10:00:02, the third is rejected.
        ''' </summary>
        Public Function IsValid(ByVal line() As String) As Boolean
            If line Is Nothing Then
                Return False
            End If
            If line.Length < CSVField Then
                Return False
            End If
            ' Split always yields at least one element, so column 0 exists; an empty first column
            ' rejects the line.
            If String.IsNullOrEmpty(line(CSVField)) Then
                Return False
            End If
            Select Case Validation
                Case ValidationType.DateTime
                    Dim vDate As DateTime
                    If DateTime.TryParseExact(line(CSVField).Trim, IIf(String.IsNullOrEmpty(Format), "yyyy-MM-dd HH:mm:ss", Format), System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, vDate) = True Then
                        If LatestValidValue Is Nothing OrElse vDate >= LatestValidValue Then
                            LatestValidValue = vDate
                            Return True
                        End If
                    End If

            End Select
            Return False
        End Function
    End Class

    Enum ValidationType
        DateTime
    End Enum
End Class
