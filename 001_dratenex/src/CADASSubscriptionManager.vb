' Polls folders of text files in the background and raises ProcessValueChange for each subscribed
' record whose parsed field value differs from the last one reported. SubscribeValue finds or
' creates a CADASFileManager for the working folder, registers the field on it, and stores a
' mapping under that manager's ID in dictSubscriptions. StartManager starts one worker run and
' then the timer. Each tick disables the timer and starts a run, and RunWorkerCompleted re-enables
' the timer unless StopManager was called, so runs never overlap. The worker reads the next line
' of each manager under objSyncLock, the same lock that guards subscription changes.
Imports System.ComponentModel

Public Class CADASSubscriptionManager

    ''' <summary>
    ''' One subscriber's view of a parsed field: the record number to report, the position, length
    ''' and type to match, and the last value reported for change detection.
    ''' </summary>
    Private Class CADASSubscriptionMapping
        Public Record_no As Integer
        Public StartPosition As Integer
        Public Length As Integer
        Public type As Type
        ''' <summary>
        ''' Stays Nothing until the first matching value arrives, so that first value is always
        ''' reported.
        ''' </summary>
        Public LastValue As Object = Nothing

        Public Sub New(ByVal record_no As Integer, ByVal StartPosition As Integer, ByVal length As Integer, ByVal type As Type)
            Me.Record_no = record_no
            Me.StartPosition = StartPosition
            Me.Length = length
            Me.type = type
        End Sub
    End Class

    ''' <summary>
    ''' A manager's position in this list equals its ID, because each new manager gets the list
    ''' count as its ID and this class never removes one.
    ''' </summary>
    Private lstCadasFilesManagers As New List(Of CADASFileManager)

    Private bgwSubscriber As New BackgroundWorker
    ''' <summary>
    ''' Schedules runs. It is switched off while a run is in progress, so the effective period is
    ''' the run time plus the interval.
    ''' </summary>
    Private tmrSubscriber As New Windows.Forms.Timer

    Public Event ProcessValueChange(ByVal updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(ByVal loggText As String)

    ''' <summary>
    ''' Timer interval in milliseconds. It is set only in the constructor and has no setter.
    ''' </summary>
    Private intSubscription_rate As Integer = 1000
    ''' <summary>
    ''' Counts every SubscribeValue call, duplicates included. While it is zero, the worker skips
    ''' parsing.
    ''' </summary>
    Private intSubscription_count As Integer = 0
    Private dtLatest_run As Date

    Private objSyncLock As New Object
    ''' <summary>
    ''' Checked in RunWorkerCompleted, so a run that finishes after StopManager does not switch the
    ''' timer back on.
    ''' </summary>
    Private blnStopped As Boolean = False

    ''' <summary>
    ''' Keyed by file manager ID, and one ID can hold several mappings, even identical ones.
    ''' </summary>
    Private dictSubscriptions As Dictionary(Of Integer, List(Of CADASSubscriptionMapping))


    Sub New()

        tmrSubscriber.Interval = intSubscription_rate
        bgwSubscriber.WorkerSupportsCancellation = True

        dictSubscriptions = New Dictionary(Of Integer, List(Of CADASSubscriptionMapping))
        AddHandler bgwSubscriber.DoWork, AddressOf Me.bgwSubscriber_DoWork
        AddHandler bgwSubscriber.RunWorkerCompleted, AddressOf Me.bgwSubscriber_RunWorkerCompleted
        AddHandler tmrSubscriber.Tick, AddressOf Me.tmrSubscription_Tick
    End Sub

    ''' <summary>
    ''' The worker starts before LoadFilesToMonitor, but both take objSyncLock, so managers are
    ''' never added while a pass is iterating the list.
    ''' </summary>
    Public Sub StartManager()
        blnStopped = False
        StartSubscriber()
        LoadFilesToMonitor()
        tmrSubscriber.Enabled = True
    End Sub

    ''' <summary>
    ''' Cancellation is only a request. The worker checks it between managers, so the manager being
    ''' read finishes first.
    ''' </summary>
    Public Sub StopManager()
        blnStopped = True
        tmrSubscriber.Enabled = False

        If bgwSubscriber.IsBusy Then
            bgwSubscriber.CancelAsync()
        End If
    End Sub

    Private Sub StartSubscriber()
        Try
            ' When a run is still active the call does nothing, and no extra run is queued.
            If bgwSubscriber.IsBusy = False Then
                bgwSubscriber.RunWorkerAsync()
            End If

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVReaderManager - StartSubscriber, message: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property Started As Boolean
        Get
            ' The timer is off during a run, so this is False while parsing is in progress;
            ' IsRunning covers that case.
            Return tmrSubscriber.Enabled
        End Get
    End Property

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

    ''' <summary>
    ''' Matches managers by working folder string. For an existing folder, only the field is added
    ''' and the passed processed and failed folders are ignored. Example: m14 gets ID 0, m09 gets ID
    ''' 1, and a later m14 call adds a field to manager 0 and returns 0.
    ''' </summary>
    Private Function AddFileManager(ByVal workingFolder As String, ByVal processedFolder As String, ByVal startPosition As Integer, ByVal length As Integer, ByVal type As Type, ByVal mandatory As Boolean, ByVal failedFolder As String) As Integer
        ' SubscribeValue already holds this lock. SyncLock is reentrant on the same thread, so the
        ' nested lock does not block.
        SyncLock objSyncLock
            For i = 0 To lstCadasFilesManagers.Count - 1
                If lstCadasFilesManagers(i).WorkingFolder = workingFolder Then
                    lstCadasFilesManagers(i).AddField(startPosition, length, type, mandatory)
                    logg("CADASSubcriptionManager - AddFileManager: FileManager already exist. Add subscription to " & lstCadasFilesManagers(i).ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Return lstCadasFilesManagers(i).ID
                End If
            Next

            ' The ID is the count before Add, so IDs run 0, 1, 2 and match list indices.
            Dim filemanager As New CADASFileManager(workingFolder, processedFolder, lstCadasFilesManagers.Count, failedFolder)
            AddHandler filemanager.FieldParsed, AddressOf Me.FieldParsed
            lstCadasFilesManagers.Add(filemanager)
            filemanager.AddField(startPosition, length, type, mandatory)

            logg("CADASSubcriptionManager - AddFileManager: Added new filemanager " & filemanager.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return filemanager.ID
        End SyncLock
    End Function

    ''' <summary>
    ''' A handler for each manager's FieldParsed event, where id is the raising manager's ID.
    ''' Nothing values are dropped without touching LastValue.
    ''' </summary>
    Private Sub FieldParsed(ByVal id As Integer, ByVal startPosition As Integer, ByVal length As Integer, ByVal value As Object)
        If value IsNot Nothing Then
            If dictSubscriptions.ContainsKey(id) = True Then
                For Each cadasSubscriptionMapping In dictSubscriptions(id)
                    ' A value raises only if its start, length and exact runtime type all match.
                    ' Example: an Int32 42 at 16/6 raises and is stored; a repeat 42 is skipped;
                    ' 43 raises. An Int32 never matches a Double mapping.
                    If value.GetType Is cadasSubscriptionMapping.type AndAlso cadasSubscriptionMapping.StartPosition = startPosition AndAlso cadasSubscriptionMapping.Length = length AndAlso
                        (cadasSubscriptionMapping.LastValue Is Nothing OrElse Not value.Equals(cadasSubscriptionMapping.LastValue)) Then
                        cadasSubscriptionMapping.LastValue = value
                        ' The timestamp is local time when the event is raised, and quality is
                        ' always GOOD_QUALITY.
                        RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(cadasSubscriptionMapping.Record_no, New ValueTimestampQuality(value, Now, ValueTimestampQuality.GOOD_QUALITY)))
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Registers two fixed folders only when StrCompany_id equals one specific value. This adds
    ''' fields but no mappings, so these fields raise nothing unless SubscribeValue later subscribes
    ''' the same folder, start and length.
    ''' </summary>
    Private Sub LoadFilesToMonitor()
        If StrCompany_id = "5106" Then
            RaiseEvent LoggValue("CADASSUbcriptionManager - LoadFilesToMonitor: Loading files to monitor.")

            AddFileManager("C:\fensavo\MachineDownload\m14", "C:\fensavo\MachineDownload\m14\Processed", 16, 6, GetType(System.Int32), True, "C:\fensavo\MachineDownload\m14\Failed")
            AddFileManager("C:\fensavo\MachineDownload\m09", "C:\fensavo\MachineDownload\m09\Processed", 22, 6, GetType(System.Int32), True, "C:\fensavo\MachineDownload\m09\Failed")
        End If
    End Sub

    Public Sub SubscribeValue(ByVal Record_no As Integer, ByVal startPosition As Integer, ByVal length As Integer, ByVal type As Type, ByVal workingFolder As String, ByVal processedFolder As String, ByVal mandatory As Boolean, ByVal failedFolder As String)
        ' Requires Record_no of at least 1, startPosition of at least 0, length of at least 1 and
        ' a non-empty working folder. The type and the other folders are not checked here.
        If Record_no <= 0 OrElse startPosition <= -1 OrElse String.IsNullOrEmpty(workingFolder) OrElse length <= 0 Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & " with startPosition: " & startPosition & ", workingFolder: " & workingFolder & " and length: " & length)
        End If

        ' Holding the lock makes the manager lookup, dictionary update and count change one step
        ' relative to a worker pass.
        SyncLock objSyncLock
            Dim id As Integer = AddFileManager(workingFolder, processedFolder, startPosition, length, type, mandatory, failedFolder)

            If dictSubscriptions.ContainsKey(id) = False Then
                dictSubscriptions.Add(id, New List(Of CADASSubscriptionMapping))
            End If

            ' A repeated identical subscription adds another mapping, and each mapping raises its
            ' own event.
            dictSubscriptions(id).Add(New CADASSubscriptionMapping(Record_no, startPosition, length, type))
            intSubscription_count += 1
            RaiseEvent LoggValue("SubscribeValue - Subscribed with record_no: " & Record_no & ", startPosition: " & startPosition & ", length: " & length & ", type: " & type.Name & ", on filemanager with id: " & id)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Maps the type name case-insensitively: "int" becomes Int32, "decimal" becomes Double, and
    ''' anything else becomes String. Example: "Decimal" becomes Double, and "float" becomes String.
    ''' </summary>
    Public Sub SubscribeValue(ByVal Record_no As Integer, ByVal startPosition As Integer, ByVal length As Integer, ByVal type As String, ByVal workingFolder As String, ByVal processedFolder As String, ByVal mandatory As Boolean, ByVal failedFolder As String)
        Dim activeType As Type = GetType(String)
        If type.ToLower = "int" Then activeType = GetType(System.Int32)
        If type.ToLower = "decimal" Then activeType = GetType(System.Double)
        RaiseEvent LoggValue("SubscribeValue with string type - type: " & type & ", activeType: " & activeType.FullName)
        SubscribeValue(Record_no, startPosition, length, activeType, workingFolder, processedFolder, mandatory, failedFolder)
    End Sub


    Private Sub tmrSubscription_Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        ' Disabled before the run starts so ticks cannot pile up. RunWorkerCompleted turns it back
        ' on.
        tmrSubscriber.Enabled = False
        StartSubscriber()
    End Sub


    'Sub Doworker
    Private Sub bgwSubscriber_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            RaiseEvent LoggValue("Worker started")

            ' Exiting here still leads to RunWorkerCompleted, so the timer restarts and this check
            ' repeats every interval.
            If SubscriptionCount <= 0 Then
                RaiseEvent LoggValue("CADASSubscriptionManager - bgwSubscriber_DoWork, Not enough subscriptions. Don't parse files.")
                Exit Sub
            End If

            ' The whole pass runs under the lock, so SubscribeValue and AddFileManager wait until
            ' it ends.
            SyncLock objSyncLock
                For Each manager In lstCadasFilesManagers
                    If bgwSubscriber.CancellationPending Then
                        e.Cancel = True
                        Exit For
                    End If
                    ' Separate Try blocks mean a read failure does not skip RemoveOldFiles, and
                    ' one manager's failure does not stop the others.
                    Try
                        RaiseEvent LoggValue("Parse files for filemanager " & manager.ToString)
                        manager.ReadNextFileLine()
                    Catch ex As Exception
                        RaiseEvent LoggValue("Exception in CADASSubscriptionManager - bgwSubscriber_DoWork when parseing reader " & manager.ToString & ", message: " & ex.Message)
                    End Try

                    Try
                        manager.RemoveOldFiles()
                    Catch ex As Exception
                        RaiseEvent LoggValue("Exception in CADASSubscriptionManager - bgwSubscriber_DoWork when deleting old files. Message: " & ex.Message)
                    End Try
                Next
            End SyncLock


        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CADASSubscriptionManager - bgwSubscriber_DoWork, message: " & ex.Message)
        End Try
    End Sub

    'Sub DoworkerCompleted
    Private Sub bgwSubscriber_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        Try
            RaiseEvent LoggValue("Worker completed")
            ' Set after every run, including cancelled runs and runs skipped for lack of
            ' subscriptions.
            dtLatest_run = Now()

        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - bgwSubscriber_RunWorkerCompleted, message: " & ex.Message)

        Finally
            ' Being in Finally restarts the timer even if logging throws, unless StopManager was
            ' called.
            If Not blnStopped Then
                tmrSubscriber.Enabled = True
            End If
        End Try
    End Sub


End Class
