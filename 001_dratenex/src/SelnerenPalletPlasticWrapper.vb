' Drives pallet-flag handling for a wrapping line by watching process parameters (PLC flags and
' counters) and moving pallet-flag rows in the database through their statuses.
' ProcessValueChanged starts the background worker when a linked parameter changes. DoWork then
' picks one State in GetCurrentState and runs its handler, which updates a row through
' SavePalletFlag or writes the scanned flag back over OPC. QueueSetting holds the last seen
' counter values and is saved to disk, so a counter that differs from its stored value counts as a
' new event. The cached PalletFlag objects are cleared at the start of each run and loaded at most
' once per run.
Imports OpcLabs.EasyOpc.UA.Application
Imports System.Text
Imports System.Threading

Public Class SelnerenPalletPlasticWrapper
    Inherits CommunicationModule

    ''' <summary>
    ''' Last handled values of the three PLC counters. A live counter that differs from its stored
    ''' value means an event is still pending, and each handler stores the new value once its work
    ''' succeeds.
    ''' </summary>
    Private Class QueueSetting
        Public LastPrintCounter As Integer = 0
        Public LastCompleteCounter As Integer = 0
        Public LastScrapCounter As Integer = 0
    End Class

    ''' <summary>
    ''' In-memory copy of one object_pallet_flag_history row. The handlers change its fields and
    ''' GetUpdateSql writes them back by record_no.
    ''' </summary>
    Private Class PalletFlag
        Public RecordNo As Integer
        Public ConfirmedAt As DateTime
        Public ErpStatus As String
        Public PrintStatus As String
        Public Status As String
        Public Copies As Integer
        Public DocumentType As String
        Public Printer As String
        Public MachineId As String

        ''' <summary>
        ''' NULL columns get defaults: ConfirmedAt becomes Now, print_copies becomes 1, and
        ''' document_type, printer and machine_id become "". record_no, erp_status, print_status and
        ''' status are read without a NULL check.
        ''' </summary>
        Public Sub New(palletRow As DataRow)
            RecordNo = palletRow("record_no")
            ConfirmedAt = IIf(IsDBNull(palletRow("ConfirmedAt")), Now, palletRow("ConfirmedAt"))
            ErpStatus = palletRow("erp_status")
            PrintStatus = palletRow("print_status")
            Status = palletRow("status")
            Copies = IIf(IsDBNull(palletRow("print_copies")), 1, palletRow("print_copies"))
            DocumentType = IIf(IsDBNull(palletRow("document_type")), "", palletRow("document_type"))
            Printer = IIf(IsDBNull(palletRow("printer")), "", palletRow("printer"))
            MachineId = IIf(IsDBNull(palletRow("machine_id")), "", palletRow("machine_id"))
        End Sub

        ''' <summary>
        ''' Builds one UPDATE with values placed inline. Strings are escaped through SqlText,
        ''' numbers are added as they are, and ConfirmedAt is formatted to the second. MachineId is
        ''' not written back; SavePalletFlag uses it only for the event payload.
        ''' </summary>
        Public Function GetUpdateSql() As String
            Dim result As New StringBuilder
            result.Append("UPDATE object_pallet_flag_history set ConfirmedAt = '" & ConfirmedAt.ToString("yyyy-MM-dd HH:mm:ss") &
                          "', erp_status = '" & SqlText(ErpStatus) &
                          "', print_status = '" & SqlText(PrintStatus) &
                          "', status = '" & SqlText(Status) &
                          "', print_copies = " & Copies &
                          ", printer = '" & SqlText(Printer) &
                          "', document_type = '" & SqlText(DocumentType) &
                          "' where record_no = " & RecordNo)
            Return result.ToString
        End Function

        ''' <summary>
        ''' Compares in lower case, so "AtLift" and "atlift" both match.
        ''' </summary>
        Public Function IsAtLift() As Boolean
            Return Status.ToLower = "atlift"
        End Function

        Public Function IsInQueue() As Boolean
            Return Status.ToLower = "inqueue"
        End Function
    End Class

    ''' <summary>
    ''' The numbers only name the states. The order in which GetCurrentState tests them sets their
    ''' priority, not these values.
    ''' </summary>
    Private Enum State
        PALLET_COMPLETE = 0
        PALLET_AT_LIFT = 1
        PALLET_TO_QUEUE = 2
        PALLET_REMOVED = 3
        IDLE = 4
        PRINT_NEXT_IN_QUEUE = 5
        SCRAP_NEXT_IN_QUEUE = 6
    End Enum

    ''' <summary>
    ''' record_link is both the next-in-queue counter's key and the suffix of the module and log
    ''' names, so two instances with different links keep separate logs.
    ''' </summary>
    Public Sub New(machine_id As String, connection_string As String, record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        ' The 1000 is passed to CommunicationModule unchanged.
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.connection_string = connection_string
        Me.moduleName = "SelnerenPalletPlasticWrapper_" & record_link
        Me.loggFile = moduleName & "_" & machine_id
        Me.next_in_queue_record_link = record_link
    End Sub

    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    Private connection_string As String

    ''' <summary>
    ''' Keys into dictProcess_parameters. Apart from next_in_queue, they are filled from
    ''' ModuleSettings in ReloadSettings and set to -1 when a setting fails to load.
    ''' </summary>
    Private next_in_queue_record_link As Integer
    Private pallet_at_lift_record_link As Integer
    Private pallet_scanned_record_link As Integer
    Private pallet_to_queue_record_link As Integer
    Private pallet_at_end_of_queue_record_link As Integer
    Private scrap_oldest_pallet_record_link As Integer

    Private pallet_at_lift_record_link_module_setting As String = "pallet_at_lift_record_link"
    Private pallet_scanned_record_link_module_setting As String = "pallet_scanned_record_link"
    Private pallet_to_queue_record_link_module_setting As String = "pallet_to_queue_record_link"
    Private pallet_at_end_of_queue_record_link_module_setting As String = "pallet_at_end_of_queue_record_link"
    Private scrap_oldest_pallet_record_link_module_setting As String = "scrap_oldest_pallet_record_link"

    ''' <summary>
    ''' The target folder for the clear-queue file, and the value written to each saved row's
    ''' printer column. DoWork does nothing while it is empty.
    ''' </summary>
    Private pallet_flag_printer As String
    Private pallet_flag_printer_module_setting As String = "pallet_flag_printer"
    Private currentQueueSetting As QueueSetting
    Private currentPalletAtLift As PalletFlag
    Private currentPalletNextInQueue As PalletFlag

    ''' <summary>
    ''' Fixed content written as-is to the clear-queue file in ClearPrintQueue.
    ''' </summary>
    Private domino_clear_queue_file_content As String = "$02002Q??<CR>"
    ''' <summary>
    ''' Earliest time PRINT_NEXT_IN_QUEUE may be chosen. It starts at Now, so the first print is not
    ''' delayed.
    ''' </summary>
    Private nextAllowedPrint As DateTime = Now
    Private lastPrintTime As DateTime = Now

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a SQL string literal, so "a'b" becomes
    ''' "a''b". Nothing is returned unchanged.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Always returns False. A change to any of the five watched links starts the worker; any other
    ''' parameter returns early.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False
            ' A pallet reaching the end of the queue lifts the five-second print delay set in
            ' HandlePrintNextInQueue.
            If processValue.Record_no = pallet_at_end_of_queue_record_link Then
                nextAllowedPrint = Now
                OnLoggValue("NextAllowedPrint reset to: " & nextAllowedPrint.ToString("yyyy-MM-dd HH:mm:ss"))
            End If
            If processValue.Record_no = next_in_queue_record_link AndAlso processValue.vtqItem IsNot Nothing AndAlso processValue.vtqItem.Value IsNot Nothing Then
                OnLoggValue("NextInQueue changed to: " & processValue.vtqItem.Value)
            End If
            If processValue.Record_no = scrap_oldest_pallet_record_link AndAlso processValue.vtqItem IsNot Nothing AndAlso processValue.vtqItem.Value IsNot Nothing Then
                OnLoggValue("ScrapNextPallet changed to: " & processValue.vtqItem.Value)
                ' A stored scrap counter of 0 is taken as no baseline yet, so it is set to the
                ' live value. This way the first change seen does not count as a scrap request.
                If currentQueueSetting.LastScrapCounter = 0 Then
                    currentQueueSetting.LastScrapCounter = GetScrapPalletInQueueCounter()
                    OnLoggValue("LastScrapCounter is 0. Reset it to value in box")
                End If
            End If
            If processValue.Record_no = next_in_queue_record_link OrElse
                processValue.Record_no = pallet_at_lift_record_link OrElse
                processValue.Record_no = pallet_scanned_record_link OrElse
                processValue.Record_no = pallet_to_queue_record_link OrElse
                processValue.Record_no = scrap_oldest_pallet_record_link Then
                Me.StartWorker()
            Else
                Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Reloads the base settings, restores the saved counters and then reads each record link. Each
    ''' setting has its own Try, so a bad value resets only that field. A missing key keeps the
    ''' field's previous value.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()

        currentQueueSetting = LoadFromDisk(Of QueueSetting)()

        If ModuleSettings IsNot Nothing Then
            Try
                If ModuleSettings.ContainsKey(pallet_at_lift_record_link_module_setting) Then
                    pallet_at_lift_record_link = ModuleSettings(pallet_at_lift_record_link_module_setting)
                    OnLoggValue(pallet_at_lift_record_link & " used as pallet_at_lift_record_link.")
                End If
            Catch ex As Exception
                OnLoggValue("Error when loading " & pallet_at_lift_record_link_module_setting & ", message: " & ex.Message)
                pallet_at_lift_record_link = -1
            End Try
            Try
                If ModuleSettings.ContainsKey(pallet_scanned_record_link_module_setting) Then
                    pallet_scanned_record_link = ModuleSettings(pallet_scanned_record_link_module_setting)
                    OnLoggValue(pallet_scanned_record_link & " used as pallet_scanned_record_link.")
                End If
            Catch ex As Exception
                OnLoggValue("Error when loading " & pallet_scanned_record_link_module_setting & ", message: " & ex.Message)
                pallet_scanned_record_link = -1
            End Try
            Try
                If ModuleSettings.ContainsKey(pallet_to_queue_record_link_module_setting) Then
                    pallet_to_queue_record_link = ModuleSettings(pallet_to_queue_record_link_module_setting)
                    OnLoggValue(pallet_to_queue_record_link & " used as pallet_to_queue_record_link.")
                End If
            Catch ex As Exception
                OnLoggValue("Error when loading " & pallet_to_queue_record_link_module_setting & ", message: " & ex.Message)
                pallet_to_queue_record_link = -1
            End Try
            Try
                If ModuleSettings.ContainsKey(pallet_flag_printer_module_setting) Then
                    pallet_flag_printer = ModuleSettings(pallet_flag_printer_module_setting)
                    OnLoggValue(pallet_flag_printer & " used as pallet_flag_printer.")
                End If
            Catch ex As Exception
                OnLoggValue("Error when loading " & pallet_flag_printer_module_setting & ", message: " & ex.Message)
                pallet_flag_printer = ""
            End Try
            Try
                If ModuleSettings.ContainsKey(pallet_at_end_of_queue_record_link_module_setting) Then
                    pallet_at_end_of_queue_record_link = ModuleSettings(pallet_at_end_of_queue_record_link_module_setting)
                    OnLoggValue(pallet_at_end_of_queue_record_link & " used as pallet_at_end_of_queue_record_link.")
                End If
            Catch ex As Exception
                OnLoggValue("Error when loading " & pallet_at_end_of_queue_record_link_module_setting & ", message: " & ex.Message)
                pallet_at_end_of_queue_record_link = -1
            End Try
            Try
                If ModuleSettings.ContainsKey(scrap_oldest_pallet_record_link_module_setting) Then
                    scrap_oldest_pallet_record_link = ModuleSettings(scrap_oldest_pallet_record_link_module_setting)
                    OnLoggValue(scrap_oldest_pallet_record_link & " used as scrap_oldest_pallet_record_link.")
                End If
            Catch ex As Exception
                OnLoggValue("Error when loading " & scrap_oldest_pallet_record_link_module_setting & ", message: " & ex.Message)
                scrap_oldest_pallet_record_link = -1
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Runs once per worker start. The pallet caches are cleared first, so each run reads fresh
    ''' database rows, and the handler uses the same row that GetCurrentState examined.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        currentPalletAtLift = Nothing
        currentPalletNextInQueue = Nothing

        Try
            If dictProcess_parameters Is Nothing Then Exit Sub

            ' Only the four core links are checked here, and the next-in-queue link is checked
            ' again below.
            If Not FlagsAreValid() Then
                Exit Sub
            End If

            If Not dictProcess_parameters.ContainsKey(next_in_queue_record_link) Then
                Exit Sub
            End If

            If String.IsNullOrEmpty(pallet_flag_printer) Then
                Exit Sub
            End If

            ' Exactly one handler runs per pass. The worker is restarted only by later value
            ' changes.
            Dim Status As SelnerenPalletPlasticWrapper.State = GetCurrentState()

            If Status <> State.IDLE Then
                OnLoggValue("CurrentState: " & [Enum].GetName(GetType(State), Status))
            End If


            Select Case Status
                Case State.PALLET_AT_LIFT
                    HandlePalletAtLift()
                Case State.PALLET_COMPLETE
                    HandlePalletComplete()
                Case State.PALLET_REMOVED
                    HandlePalletRemoved()
                Case State.PALLET_TO_QUEUE
                    HandlePalletToQueue()
                Case State.PRINT_NEXT_IN_QUEUE
                    HandlePrintNextInQueue()
                Case State.SCRAP_NEXT_IN_QUEUE
                    HandleScrapNextInQueue()
                Case State.IDLE
                    HandleIdle()
            End Select
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resyncs all three stored counters to the live PLC values and saves them. A counter change
    ''' that arrives while its state's other conditions are false is absorbed here and will not
    ''' trigger that state later.
    ''' </summary>
    Private Sub HandleIdle()
        currentQueueSetting.LastPrintCounter = GetNextInQueueCounter()
        currentQueueSetting.LastCompleteCounter = GetPalletToQueueCounter()
        currentQueueSetting.LastScrapCounter = GetScrapPalletInQueueCounter()

        SaveToDisk(currentQueueSetting)
    End Sub
    ''' <summary>
    ''' Re-queues the oldest in-queue pallet for printing: the row is reset to New with the domino
    ''' document type, this module's printer and one copy. ERP status W is turned into N; other ERP
    ''' statuses are left as they are.
    ''' </summary>
    Private Sub HandlePrintNextInQueue()
        currentPalletNextInQueue.PrintStatus = "New"
        currentPalletNextInQueue.DocumentType = "sf448_domino"
        currentPalletNextInQueue.Status = "New"
        If currentPalletNextInQueue.ErpStatus = "W" Then currentPalletNextInQueue.ErpStatus = "N"
        currentPalletNextInQueue.Printer = pallet_flag_printer
        currentPalletNextInQueue.Copies = 1

        ' On success, printing is held back for 5 seconds and the counter is stored. For example,
        ' with LastPrintCounter 7 and a live value of 8, the next pass sees them equal and does
        ' not print again. If the save fails, the counter stays different and the print is retried
        ' on the next run.
        If SavePalletFlag(currentPalletNextInQueue) Then
            nextAllowedPrint = Now.AddSeconds(5)
            OnLoggValue("Pallet saved. Time since last print: " & (Now - lastPrintTime).TotalSeconds & " seconds.")
            lastPrintTime = Now
            currentQueueSetting.LastPrintCounter = GetNextInQueueCounter()
            SaveToDisk(currentQueueSetting)
        End If

    End Sub
    ''' <summary>
    ''' Marks the oldest in-queue pallet New and then drops the printer queue by writing a file. The
    ''' scrap counter is stored only after a successful save.
    ''' </summary>
    Private Sub HandleScrapNextInQueue()
        currentPalletNextInQueue.Status = "New"

        If SavePalletFlag(currentPalletNextInQueue) Then
            OnLoggValue("Pallet saved.")
            ClearPrintQueue(currentPalletNextInQueue.RecordNo)
            currentQueueSetting.LastScrapCounter = GetScrapPalletInQueueCounter()
            SaveToDisk(currentQueueSetting)
        End If
    End Sub
    ''' <summary>
    ''' Writes the fixed clear-queue content, encoded as Windows-1252, to a new file in the printer
    ''' folder. The file name joins the record number and the current time. Every failure is logged
    ''' and swallowed, so the scrap handler always continues.
    ''' </summary>
    Private Sub ClearPrintQueue(record_no As Integer)
        Try
            If Not String.IsNullOrEmpty(pallet_flag_printer) Then
                If IO.Directory.Exists(pallet_flag_printer) Then
                    ' The separator is appended to the field itself, so the change lasts until
                    ' ReloadSettings sets the printer again.
                    If Not pallet_flag_printer.EndsWith(IO.Path.DirectorySeparatorChar) Then
                        pallet_flag_printer &= IO.Path.DirectorySeparatorChar
                    End If
                    Dim file_name As String = record_no & "_clear_queue_" & Now.ToString("yyyyMMddhhmmss")
                    IO.File.WriteAllText(pallet_flag_printer & file_name, domino_clear_queue_file_content, Encoding.GetEncoding(1252))
                    OnLoggValue("File " & pallet_flag_printer & file_name & " with content " & domino_clear_queue_file_content & " created.")
                Else
                    OnLoggValue("Folder " & pallet_flag_printer & " does not exist.")
                End If
            Else
                OnLoggValue("No domino print folder provided. No file will be created.")
            End If
        Catch ex As Exception
            OnLoggValue("Unable to write file to clear print queue. Message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same row changes as printing next in queue, but applied to the pallet at the lift. Storing
    ''' LastCompleteCounter after a successful save stops PALLET_TO_QUEUE from firing again for the
    ''' same counter value.
    ''' </summary>
    Private Sub HandlePalletToQueue()
        currentPalletAtLift.PrintStatus = "New"
        currentPalletAtLift.DocumentType = "sf448_domino"
        currentPalletAtLift.Status = "New"
        If currentPalletAtLift.ErpStatus = "W" Then currentPalletAtLift.ErpStatus = "N"
        currentPalletAtLift.Printer = pallet_flag_printer
        currentPalletAtLift.Copies = 1

        If SavePalletFlag(currentPalletAtLift) Then
            OnLoggValue("Pallet saved.")
            currentQueueSetting.LastCompleteCounter = GetPalletToQueueCounter()
            SaveToDisk(currentQueueSetting)
        End If
    End Sub
    ''' <summary>
    ''' Resets the row's status to New and, only if the save succeeded, clears the PLC's scanned
    ''' flag.
    ''' </summary>
    Private Sub HandlePalletRemoved()
        currentPalletAtLift.Status = "New"
        If SavePalletFlag(currentPalletAtLift) Then
            OnLoggValue("Pallet saved.")
            OnLoggValue(dictProcess_parameters(pallet_scanned_record_link).Opc_item & "written False: " & WriteOpcValue(dictProcess_parameters(pallet_scanned_record_link), False))
        End If
    End Sub
    ''' <summary>
    ''' Sets the scanned flag to True. Together with the at-lift flag, this makes PALLET_TO_QUEUE
    ''' possible once the to-queue counter changes.
    ''' </summary>
    Private Sub HandlePalletAtLift()
        OnLoggValue(dictProcess_parameters(pallet_scanned_record_link).Opc_item & "written True: " & WriteOpcValue(dictProcess_parameters(pallet_scanned_record_link), True))
    End Sub
    ''' <summary>
    ''' Blocks the worker for 2.5 seconds and then clears the scanned flag, which returns the flags
    ''' to their idle combination.
    ''' </summary>
    Private Sub HandlePalletComplete()
        Thread.Sleep(2500)
        OnLoggValue(dictProcess_parameters(pallet_scanned_record_link).Opc_item & "written False: " & WriteOpcValue(dictProcess_parameters(pallet_scanned_record_link), False))
    End Sub

    Private Function FlagsAreValid()
        Return dictProcess_parameters.ContainsKey(next_in_queue_record_link) AndAlso
               dictProcess_parameters.ContainsKey(pallet_at_lift_record_link) AndAlso
               dictProcess_parameters.ContainsKey(pallet_scanned_record_link) AndAlso
               dictProcess_parameters.ContainsKey(pallet_to_queue_record_link)
    End Function
    ''' <summary>
    ''' The checks run in priority order and the first match wins, so lift events come before queue
    ''' printing and scrapping. Any exception while reading values or querying gives IDLE.
    ''' NumberOfPalletsInQueue returns -1 on failure, which also meets the "&lt;= 3" limit.
    ''' </summary>
    Private Function GetCurrentState() As State
        Try
            ' At-lift flag False, scanned flag True and no AtLift row in the database means the
            ' pallet has left, so the scanned flag is cleared.
            If Not GetPalletAtLiftFlag() AndAlso GetPalletScannedFlag() AndAlso Not HasPalletAtLift() Then
                Return State.PALLET_COMPLETE
            ElseIf GetPalletAtLiftFlag() AndAlso Not GetPalletScannedFlag() AndAlso HasPalletAtLift() AndAlso NumberOfPalletsInQueue() <= 3 Then
                Return State.PALLET_AT_LIFT
            ElseIf GetPalletToQueueCounter() <> currentQueueSetting.LastCompleteCounter AndAlso
                   GetPalletAtLiftFlag() AndAlso GetPalletScannedFlag() AndAlso HasPalletAtLift() AndAlso NumberOfPalletsInQueue() <= 3 Then
                Return State.PALLET_TO_QUEUE
            ElseIf Not GetPalletAtLiftFlag() AndAlso HasPalletAtLift() Then
                Return State.PALLET_REMOVED
            ElseIf GetNextInQueueCounter() <> currentQueueSetting.LastPrintCounter AndAlso
                   Now >= nextAllowedPrint AndAlso HasPalletInQueue() Then
                Return State.PRINT_NEXT_IN_QUEUE
            ElseIf GetScrapPalletInQueueCounter() <> currentQueueSetting.LastScrapCounter AndAlso HasPalletInQueue() Then
                Return State.SCRAP_NEXT_IN_QUEUE
            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetCurrentState, message: " & ex.Message)
        End Try
        Return State.IDLE
    End Function

    ''' <summary>
    ''' Loads the oldest AtLift row if it is not already cached, and returns False when none is
    ''' found.
    ''' </summary>
    Private Function HasPalletAtLift() As Boolean
        LoadPalletAtLift()
        If currentPalletAtLift Is Nothing Then
            Return False
        Else
            Return currentPalletAtLift.IsAtLift
        End If
    End Function
    Private Function HasPalletInQueue() As Boolean
        LoadPalletInQueue()
        If currentPalletNextInQueue Is Nothing Then
            Return False
        Else
            Return currentPalletNextInQueue.IsInQueue
        End If
    End Function
    ''' <summary>
    ''' Caches the in-queue row with the oldest ConfirmedAt. Rows without ConfirmedAt are skipped,
    ''' and a query failure leaves the cache as Nothing.
    ''' </summary>
    Private Sub LoadPalletInQueue()
        If currentPalletNextInQueue Is Nothing Then
            Try
                Dim sql As New StringBuilder
                sql.AppendLine("SELECT top 1 * FROM object_pallet_flag_history WHERE company_id = '" & SqlText(StrCompany_id) & "' and pallet_flag_type = 'pallet_flag' and status = 'inqueue' and ConfirmedAt is not null order by ConfirmedAt")
                OnLoggValue("Getting next pallet in queue with SQL: " & sql.ToString)
                Dim ds As DataSet = ExecuteSqlQuery(sql.ToString, connection_string, "", "NewDataTable", 15)

                If IsValid(ds) Then
                    currentPalletNextInQueue = New PalletFlag(ds.Tables(0).Rows(0))
                End If
            Catch ex As Exception
                OnLoggValue("Exception in LoadPalletInQueue, message: " & ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Counts the confirmed in-queue pallet flags for this company. Returns -1 when the query fails
    ''' or IsValid rejects the result.
    ''' </summary>
    Private Function NumberOfPalletsInQueue() As Integer
        Try
            Dim sql As New StringBuilder
            sql.AppendLine("SELECT COUNT(*) as count FROM object_pallet_flag_history WHERE company_id = '" & SqlText(StrCompany_id) & "' and pallet_flag_type = 'pallet_flag' and status = 'inqueue' and ConfirmedAt is not null")

            Dim ds As DataSet = ExecuteSqlQuery(sql.ToString, connection_string, "", "NewDataTable", 15)

            If IsValid(ds) Then
                Return ds.Tables(0).Rows(0)("count")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in NumberOfPalletsInQueue, message: " & ex.Message)
        End Try
        Return -1
    End Function

    ''' <summary>
    ''' Same query pattern as LoadPalletInQueue, but for status AtLift.
    ''' </summary>
    Private Sub LoadPalletAtLift()
        If currentPalletAtLift Is Nothing Then
            Try
                Dim sql As New StringBuilder
                sql.AppendLine("SELECT top 1 * FROM object_pallet_flag_history WHERE company_id = '" & SqlText(StrCompany_id) & "' and pallet_flag_type = 'pallet_flag' and status = 'AtLift' and ConfirmedAt is not null order by ConfirmedAt")

                Dim ds As DataSet = ExecuteSqlQuery(sql.ToString, connection_string, "", "NewDataTable", 15)

                If IsValid(ds) Then
                    currentPalletAtLift = New PalletFlag(ds.Tables(0).Rows(0))
                End If
            Catch ex As Exception
                OnLoggValue("Exception in LoadPalletAtLift, message: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sends the UPDATE and a row-count select in one transaction. Only when at least one row
    ''' changed does it raise a PalletFlagHistoryUpdatedEvent, with the machine id and record number
    ''' as a JSON payload, and return True.
    ''' </summary>
    Private Function SavePalletFlag(palletFlag As PalletFlag) As Boolean
        If palletFlag Is Nothing Then Return False

        Dim sql = New StringBuilder
        sql.AppendLine("BEGIN TRANSACTION")
        sql.AppendLine(palletFlag.GetUpdateSql)
        sql.AppendLine("SELECT @@ROWCOUNT as COUNT")
        sql.AppendLine("COMMIT TRANSACTION")
        OnLoggValue("SavePalletFlag with sql: " & sql.ToString)
        Dim result As DataSet = ExecuteSqlQuery(sql.ToString, connection_string, "", "NewDataTable", 15)

        If IsValid(result) AndAlso result.Tables(0).Rows(0)("COUNT") > 0 Then
            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "{""machine_id"":""" & palletFlag.MachineId & """, ""record_no"":" & palletFlag.RecordNo & "}", "N", palletFlag.RecordNo, palletFlag.MachineId, "PalletFlagHistoryUpdatedEvent")
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Each getter reads the cached OPC value of its link and converts it implicitly. A missing key
    ''' or a Nothing value throws, and GetCurrentState turns that into IDLE.
    ''' </summary>
    Private Function GetNextInQueueCounter() As Integer
        Return dictProcess_parameters(next_in_queue_record_link).vtqItem.Value
    End Function
    Private Function GetPalletAtLiftFlag() As Boolean
        Return dictProcess_parameters(pallet_at_lift_record_link).vtqItem.Value
    End Function
    Private Function GetPalletScannedFlag() As Boolean
        Return dictProcess_parameters(pallet_scanned_record_link).vtqItem.Value
    End Function
    Private Function GetPalletToQueueCounter() As Integer
        Return dictProcess_parameters(pallet_to_queue_record_link).vtqItem.Value
    End Function
    Private Function GetScrapPalletInQueueCounter() As Integer
        Return dictProcess_parameters(scrap_oldest_pallet_record_link).vtqItem.Value
    End Function

End Class
