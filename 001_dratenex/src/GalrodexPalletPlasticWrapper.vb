' Runs a pallet-flag print queue for one machine by watching two counter process values, one
' linked to the printer and one to the scanner, and comparing them with the last values stored on
' disk. When the scanner counter moves and the queue is empty, it asks the configured scanners
' over an HTTP API for an ERP id and marks the matching object_pallet_flag_history row as queued
' for this machine. If no row is found, it asks a remote function to create a dummy pallet
' instead. When the printer counter moves, it takes the oldest queued row for this machine, marks
' it New for the configured printer and saves it. ProcessValueChanged only starts the worker;
' DoWork handles one state per pass, and each handler stores the counters so the same change is
' not handled twice.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text

Public Class GalrodexPalletPlasticWrapper
    Inherits CommunicationModule

    ''' <summary>
    ''' Counter values that have already been handled, saved with SaveToDisk and read back in
    ''' ReloadSettings; GetCurrentState compares the live counters against these to detect a new
    ''' trigger.
    ''' </summary>
    Private Class QueueSetting
        Public LastPrintCounter As Integer = 0
        Public PalletAtScannerCounter As Integer = 0
    End Class

    Private Class PalletFlag
        ''' <summary>
        ''' Copies one object_pallet_flag_history row; null ConfirmedAt becomes the current time,
        ''' null print_copies becomes 1 and null text columns become empty strings, while record_no,
        ''' erp_status, print_status and status are read without a null check.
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
            ConfirmedAtMachineId = IIf(IsDBNull(palletRow("ConfirmedAtMachineId")), "", palletRow("ConfirmedAtMachineId"))
        End Sub

        Public ConfirmedAtMachineId As String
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
        ''' Writes every editable field back to the row with this RecordNo, with ConfirmedAt
        ''' formatted as yyyy-MM-dd HH:mm:ss and text passed through SqlText, so ab'c is sent as
        ''' 'ab''c'; MachineId is read but never written.
        ''' </summary>
        Public Function GetUpdateSql() As String
            Dim strSql As New StringBuilder()
            strSql.Append("UPDATE object_pallet_flag_history set ConfirmedAt = '" & ConfirmedAt.ToString("yyyy-MM-dd HH:mm:ss") & "', ConfirmedAtMachineId ='" & SqlText(ConfirmedAtMachineId) & "', erp_status = '" & SqlText(ErpStatus) & "', print_status = '" & SqlText(PrintStatus) & "', status = '" & SqlText(Status) & "', print_copies = " & Copies & ", printer = '" & SqlText(Printer) & "', document_type = '" & SqlText(DocumentType) & "' where record_no = " & RecordNo)
            Return strSql.ToString()
        End Function

        ''' <summary>
        ''' Lower-cases before comparing, so the "InQueue" written by HandlePalletAtScanner and the
        ''' 'inqueue' used in the SQL filters both match.
        ''' </summary>
        Public Function IsInQueue() As Boolean
            Return Status.ToLower() = "inqueue"
        End Function
    End Class

    ''' <summary>
    ''' One scanner and the program to run on it; the constructor throws when either value is blank,
    ''' and ReloadSettings catches that per slot so that pair is skipped.
    ''' </summary>
    Private Class ZebraScanner
        Public ScannerId As String
        Public ProgramId As String

        Public Sub New(scannerId As String, programId As String)
            Me.ScannerId = scannerId
            Me.ProgramId = programId

            If String.IsNullOrWhiteSpace(scannerId) OrElse String.IsNullOrWhiteSpace(programId) Then
                Throw New Exception("ScannerId or programId is invalid or missing.")
            End If
        End Sub

        Public Overrides Function ToString() As String
            Return "ScannerId: " & ScannerId & ", ProgramId: " & ProgramId
        End Function
    End Class

    ''' <summary>
    ''' Outcomes of GetCurrentState, which checks the printer counter before the scanner counter.
    ''' </summary>
    Private Enum State
        PALLET_AT_SCANNER
        PRINT_NEXT_IN_QUEUE
        IDLE
    End Enum


    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String

    Private connection_string As String
    ''' <summary>
    ''' Taken from the constructor's record_link, while the scanner link comes from module settings;
    ''' it stays 0 until ReloadSettings finds that setting, and becomes -1 if reading it throws.
    ''' </summary>
    Private pallet_at_printer_record_link As Integer
    Private pallet_at_scanner_record_link As Integer
    Private pallet_at_scanner_record_link_module_setting As String = "pallet_at_scanner_record_link"

    Private pallet_flag_printer As String
    Private pallet_flag_printer_module_setting As String = "pallet_flag_printer"

    ''' <summary>
    ''' Key prefixes that ReloadSettings extends with slot numbers 1 to 10, for example scanner_id3
    ''' paired with scanner_program_id3.
    ''' </summary>
    Private zebra_scanner_id_module_setting As String = "scanner_id"
    Private zebra_scanner_program_id_module_setting As String = "scanner_program_id"

    ''' <summary>
    ''' Holds the counters last handled; it is assigned only in ReloadSettings, which must run
    ''' before DoWork uses it.
    ''' </summary>
    Private currentQueueSetting As QueueSetting
    ''' <summary>
    ''' Per-pass caches that DoWork resets, because LoadScannedPallet and LoadPalletInQueue skip
    ''' their query whenever these are already set.
    ''' </summary>
    Private currentPalletAtScanner As PalletFlag
    Private currentPalletNextInQueue As PalletFlag
    Private scanners As New List(Of ZebraScanner)

    Private api_url As String
    Private api_url_module_setting As String = "url"

    Private api_user As String
    Private api_user_module_setting As String = "user"

    Private api_password As String
    Private api_password_module_setting As String = "password"
    ''' <summary>
    ''' Cached login token; an empty or Nothing value makes GetApiToken log in again, and a 401 from
    ''' a scan clears it.
    ''' </summary>
    Private api_token As String

    ''' <summary>
    ''' Scanner replies treated as no read, compared after lower-casing, so NO_READ also counts.
    ''' </summary>
    Private NoScans() As String = {"no_read"}


    Public Sub New(ByVal machine_id As String, ByVal connection_string As String, ByVal record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.connection_string = connection_string
        ' The record link is part of the module and log file names, so instances with different
        ' links get distinct names.
        Me.moduleName = "GalrodexPalletPlasticWrapper_" & record_link
        Me.loggFile = Me.moduleName & "_" & machine_id

        pallet_at_printer_record_link = record_link
    End Sub

    Private Shared Function SqlText(value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Logs changes to either linked counter and starts the worker for them; the method returns
    ''' False on every path, including after starting the worker and after an exception.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False

            If processValue.Record_no = pallet_at_printer_record_link AndAlso processValue.vtqItem IsNot Nothing AndAlso processValue.vtqItem.Value IsNot Nothing Then
                OnLoggValue("PalletAtPrinter changed to: " & processValue.vtqItem.Value)
            End If

            If processValue.Record_no = pallet_at_scanner_record_link AndAlso processValue.vtqItem IsNot Nothing AndAlso processValue.vtqItem.Value IsNot Nothing Then
                OnLoggValue("PalletAtScanner changed to: " & processValue.vtqItem.Value)
            End If

            ' DoWork reads the counters from dictProcess_parameters itself, so this processValue
            ' is used only to decide whether to start it.
            If processValue.Record_no = pallet_at_printer_record_link OrElse processValue.Record_no = pallet_at_scanner_record_link Then
                'Let the worker handle it:)
                StartWorker()
            Else
                Return False
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & Me.moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Restores the queue counters from disk, then reads the scanner link, printer, up to ten
    ''' scanner pairs and the API credentials, each in its own Try so one bad setting leaves the
    ''' others loaded.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()

        currentQueueSetting = Me.LoadFromDisk(Of QueueSetting)()

        If ModuleSettings IsNot Nothing Then
            Try
                If ModuleSettings.ContainsKey(pallet_at_scanner_record_link_module_setting) Then
                    ' A value that cannot be converted to Integer lands in the Catch and sets -1,
                    ' which FlagsAreValid then rejects unless the dictionary has a key of -1.
                    pallet_at_scanner_record_link = ModuleSettings(pallet_at_scanner_record_link_module_setting)
                    OnLoggValue(pallet_at_scanner_record_link & " used as pallet_at_lift_record_link.")
                End If
            Catch ex As Exception
                OnLoggValue("Error when loading " & pallet_at_scanner_record_link_module_setting & ", message: " & ex.Message)
                pallet_at_scanner_record_link = -1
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

            ' Cleared first so that repeated reloads do not add the same scanners again.
            scanners.Clear()
            ' Slots may have gaps; a slot is used only when both its keys exist, and list order
            ' follows slot number, which is the order PerformScan tries them.
            For i = 1 To 10
                Dim scanName As String = zebra_scanner_id_module_setting & i
                Dim programName As String = zebra_scanner_program_id_module_setting & i
                OnLoggValue("Looking for scanner " & i & " with ScannerId: " & scanName & ", ProgramId: " & programName)
                Try
                    If ModuleSettings.ContainsKey(scanName) AndAlso ModuleSettings.ContainsKey(programName) Then
                        Dim scanner As New ZebraScanner(ModuleSettings(scanName), ModuleSettings(programName))
                        scanners.Add(scanner)
                    End If
                Catch ex As Exception
                    OnLoggValue("Error when loading " & scanName & " and " & programName & ", message: " & ex.Message)
                End Try
            Next

            If scanners.Count = 0 Then
                OnLoggValue("No scanners found.")
            Else
                For Each scanner In scanners
                    OnLoggValue("Scanner: " & scanner.ToString())
                Next
            End If

            Try
                ' Lookups that throw, such as a missing key, leave the value empty and log the key
                ' name.
                api_url = ModuleSettings(api_url_module_setting.ToLower())
                OnLoggValue("api_url: " & api_url)
            Catch ex As Exception
                OnLoggValue("api_url_module_setting settings, missing: " & api_url_module_setting.ToLower())
                api_url = ""
            End Try

            Try
                api_user = ModuleSettings(api_user_module_setting.ToLower())
                OnLoggValue("api_user: " & api_user)
            Catch ex As Exception
                OnLoggValue("api_user_module_setting settings, missing: " & api_user_module_setting.ToLower())
                api_user = ""
            End Try

            Try
                api_password = ModuleSettings(api_password_module_setting.ToLower())
                ' The password is masked in the log, while url and user are logged as they are.
                OnLoggValue("api_password: ******")
            Catch ex As Exception
                OnLoggValue("api_password_module_setting settings, missing: " & api_password_module_setting.ToLower())
                api_password = ""
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Clears both cached pallets so this pass queries the database again, returns early when a
    ''' link is missing from the dictionary or no printer is set, and then runs exactly one handler.
    ''' </summary>
    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        currentPalletAtScanner = Nothing
        currentPalletNextInQueue = Nothing

        Try
            If dictProcess_parameters Is Nothing Then
                Return
            End If

            If Not FlagsAreValid() Then
                Return
            End If

            If Not dictProcess_parameters.ContainsKey(pallet_at_printer_record_link) Then
                Return
            End If

            If String.IsNullOrEmpty(pallet_flag_printer) Then
                Return
            End If

            If Not HasValue(pallet_at_printer_record_link) Then
                OnLoggValue("PalletAtPrinter value is not initialized")
                Return
            End If

            If Not HasValue(pallet_at_scanner_record_link) Then
                OnLoggValue("PalletAtScanner value is not initialized")
                Return
            End If

            ' If both counters moved, only PRINT_NEXT_IN_QUEUE runs; HandlePrintNextInQueue also
            ' stores the scanner counter, so that scanner change is not handled on a later pass.
            Dim currentState As State = GetCurrentState()

            If currentState <> State.IDLE Then
                OnLoggValue("CurrentState: " & System.Enum.GetName(GetType(State), currentState))
            End If

            Select Case currentState
                Case State.PALLET_AT_SCANNER
                    HandlePalletAtScanner()
                Case State.PRINT_NEXT_IN_QUEUE
                    HandlePrintNextInQueue()
                Case State.IDLE
                    HandleIdle()
            End Select

        Catch ex As Exception
            OnLoggValue("Exception in " & Me.moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Indexes the dictionary directly, so it relies on the key checks made earlier in DoWork.
    ''' </summary>
    Private Function HasValue(record_no As Integer)
        Return dictProcess_parameters(record_no).vtqItem IsNot Nothing AndAlso dictProcess_parameters(record_no).vtqItem.Value IsNot Nothing
    End Function

    ''' <summary>
    ''' Stores the current counters on every idle pass, so the stored values always match the latest
    ''' seen values when nothing was pending.
    ''' </summary>
    Private Sub HandleIdle()
        currentQueueSetting.LastPrintCounter = GetNextInQueueCounter()
        currentQueueSetting.PalletAtScannerCounter = GetPalletAtScannerCounter()
        Me.SaveToDisk(currentQueueSetting)
    End Sub

    ''' <summary>
    ''' When the queue is empty it first creates a dummy pallet so there is something to print; a
    ''' count of -1 from a failed query skips this step.
    ''' </summary>
    Private Sub HandlePrintNextInQueue()
        If NumberOfPalletsInQueue() = 0 Then
            OnLoggValue("Print is triggered and no pallets in queue.")
            If CreateDummyPallet() Then
                OnLoggValue("Created dummy pallet")
            Else
                OnLoggValue("Unable to create dummy pallet.")
            End If
        End If

        If HasPalletInQueue() Then
            OnLoggValue("Pallet in queue: " & currentPalletNextInQueue.RecordNo)

            ' Setting status New takes the row out of the 'inqueue' filters, so the next print
            ' trigger picks the following queued pallet.
            currentPalletNextInQueue.PrintStatus = "New"
            currentPalletNextInQueue.DocumentType = "sf448_domino"
            currentPalletNextInQueue.Status = "New"

            ' Only an ERP status of W is changed to N; any other value is kept.
            If currentPalletNextInQueue.ErpStatus = "W" Then
                currentPalletNextInQueue.ErpStatus = "N"
            End If

            currentPalletNextInQueue.Printer = pallet_flag_printer
            currentPalletNextInQueue.Copies = 1

            ' Counters are stored only after a successful save, so a failed save leaves
            ' LastPrintCounter different and the next pass chooses PRINT_NEXT_IN_QUEUE again.
            If SavePalletFlag(currentPalletNextInQueue) Then
                OnLoggValue("Pallet saved.")

                currentQueueSetting.LastPrintCounter = GetNextInQueueCounter()
                currentQueueSetting.PalletAtScannerCounter = GetPalletAtScannerCounter()

                Me.SaveToDisk(currentQueueSetting)
            End If
        Else
            OnLoggValue("There is no pallet in queue.")
            ' With nothing to print, the trigger is still consumed by storing both counters.
            currentQueueSetting.LastPrintCounter = GetNextInQueueCounter()
            currentQueueSetting.PalletAtScannerCounter = GetPalletAtScannerCounter()

            Me.SaveToDisk(currentQueueSetting)
        End If
    End Sub

    ''' <summary>
    ''' Allows at most one pallet waiting per machine; when the count is 0 it scans, and otherwise
    ''' it consumes the trigger without doing anything. A failed count of -1 also takes that second
    ''' path and is logged as -1 pallets.
    ''' </summary>
    Private Sub HandlePalletAtScanner()
        Dim no_of_pallets_in_queue = NumberOfPalletsInQueue()

        If no_of_pallets_in_queue = 0 Then
            OnLoggValue("Scanning for ERP-id...")

            Dim erpId As String = GetErpIdFromScanner()

            Dim palletFound As Boolean = False

            If Not String.IsNullOrEmpty(erpId) Then

                OnLoggValue("Scanned ERP-Id: " & erpId)

                OnLoggValue("Loading pallet.")

                LoadScannedPallet(erpId)

                If Not currentPalletAtScanner Is Nothing Then
                    palletFound = True
                    ' Status InQueue together with ConfirmedAtMachineId = machine_id is exactly
                    ' what LoadPalletInQueue and NumberOfPalletsInQueue filter on; the row's
                    ' ConfirmedAt is kept and sets its place in the queue.
                    currentPalletAtScanner.Status = "InQueue"
                    currentPalletAtScanner.DocumentType = "sf448_domino"
                    currentPalletAtScanner.ConfirmedAtMachineId = machine_id

                    If currentPalletAtScanner.ErpStatus = "W" Then
                        currentPalletAtScanner.ErpStatus = "N"
                    End If

                    currentPalletAtScanner.Printer = pallet_flag_printer

                    ' The scanner counter is stored only when the save succeeds; if it fails,
                    ' palletFound is still True, so no dummy is made and the next pass scans
                    ' again.
                    If SavePalletFlag(currentPalletAtScanner) Then
                        OnLoggValue("Pallet saved.")

                        currentQueueSetting.PalletAtScannerCounter = GetPalletAtScannerCounter()

                        Me.SaveToDisk(currentQueueSetting)
                    End If
                Else
                    palletFound = False
                    OnLoggValue("Pallet with ERP-Id not found.")
                End If

                OnLoggValue("No ERP-id found with scanner.")
            End If

            ' Reached when nothing was scanned or no row matched the ERP id; a dummy pallet is
            ' then requested instead.
            If String.IsNullOrEmpty(erpId) OrElse Not palletFound Then
                If String.IsNullOrEmpty(erpId) Then
                    OnLoggValue("Scanned ERP-Id was not found.")
                Else
                    OnLoggValue("Not pallet with ERP-ID: " & erpId & " was found.")
                End If

                ' If dummy creation fails, the counter is not stored, so the next pass repeats the
                ' whole scan.
                If CreateDummyPallet() Then
                    OnLoggValue("Created DummyPallet")
                    currentQueueSetting.PalletAtScannerCounter = GetPalletAtScannerCounter()

                    Me.SaveToDisk(currentQueueSetting)
                Else
                    OnLoggValue("Unable to create dummy pallet.")
                End If
            End If
        Else
            OnLoggValue("Unable to create a new pallet. There is already " & no_of_pallets_in_queue & " pallets in queue.")
            currentQueueSetting.PalletAtScannerCounter = GetPalletAtScannerCounter()

            Me.SaveToDisk(currentQueueSetting)
        End If
    End Sub

    ''' <summary>
    ''' Calls remote function sf459 with this module's machine_id and returns True only when
    ''' call_code is 0; exceptions are logged and give False.
    ''' </summary>
    Private Function CreateDummyPallet() As Boolean
        Try
            Dim bal_func As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf459)
            bal_func.AddValue("machine_id", machine_id)
            Dim result As FensavoReturnData = bal_func.Execute()
            OnLoggValue("CreatDummyPallet, call_code: " & result.call_code & ", message: " & result.call_message)
            Return result.call_code = 0
        Catch ex As Exception
            OnLoggValue("Exception when creating DummyPallet. Message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Runs up to three full passes over the scanners and stops at the first non-blank id; for
    ''' example, if every scanner returns no_read in pass 1 and one returns an id in pass 2, the
    ''' method returns after two passes.
    ''' </summary>
    Private Function GetErpIdFromScanner() As String
        Dim erpId As String = ""
        Dim i As Integer = 0

        While (i < 3) AndAlso String.IsNullOrWhiteSpace(erpId)
            erpId = PerformScan()

            i += 1
        End While
        Return erpId
    End Function

    ''' <summary>
    ''' Tries scanners in list order and stops at the first non-blank reply; a no_read reply is
    ''' blanked so the next scanner is tried, and each attempt is one API call.
    ''' </summary>
    Private Function PerformScan() As String
        Dim index As Integer = 0
        Dim erpId As String

        While index < scanners.Count AndAlso String.IsNullOrWhiteSpace(erpId)
            erpId = ScanOnScanner(scanners(index))
            OnLoggValue("Scanner " & index & " returned: " & erpId)
            If NoScans.Contains(erpId.ToLower()) Then
                erpId = ""
            End If
            index += 1
        End While

        Return erpId
    End Function

    ''' <summary>
    ''' Both linked record numbers must be keys in dictProcess_parameters before any counter is
    ''' read.
    ''' </summary>
    Private Function FlagsAreValid()
        Return dictProcess_parameters.ContainsKey(pallet_at_printer_record_link) AndAlso dictProcess_parameters.ContainsKey(pallet_at_scanner_record_link)
    End Function

    ''' <summary>
    ''' Uses inequality, so any change in a counter, up or down, counts as a trigger; an exception
    ''' while reading the counters gives IDLE.
    ''' </summary>
    Private Function GetCurrentState() As State
        Try
            If GetNextInQueueCounter() <> currentQueueSetting.LastPrintCounter Then
                OnLoggValue("NextInQueueCounter Changed: " & GetNextInQueueCounter() & " (previous: " & currentQueueSetting.LastPrintCounter & ")")
                Return State.PRINT_NEXT_IN_QUEUE
            End If

            If GetPalletAtScannerCounter() <> currentQueueSetting.PalletAtScannerCounter Then
                Return State.PALLET_AT_SCANNER
            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetCurrentState, message: " & ex.Message)
        End Try

        Return State.IDLE
    End Function

    ''' <summary>
    ''' Loads the oldest queued pallet if it is not cached yet, then checks its status.
    ''' </summary>
    Private Function HasPalletInQueue() As Boolean
        LoadPalletInQueue()

        If currentPalletNextInQueue Is Nothing Then
            Return False
        Else
            Return currentPalletNextInQueue.IsInQueue()
        End If
    End Function

    ''' <summary>
    ''' Picks the oldest row by ConfirmedAt among this company's pallet_flag rows that are confirmed
    ''' at this machine and have status inqueue; the field stays Nothing when no row is found or the
    ''' query throws.
    ''' </summary>
    Private Sub LoadPalletInQueue()
        If currentPalletNextInQueue Is Nothing Then
            Try
                Dim sqlSelect As New StringBuilder()
                sqlSelect.AppendLine("SELECT top 1 * FROM object_pallet_flag_history WHERE company_id = '" & SqlText(modShared.StrCompany_id) & "'  and ConfirmedAtMachineId = '" & SqlText(machine_id) & "' and pallet_flag_type = 'pallet_flag' and status = 'inqueue' order by ConfirmedAt")
                OnLoggValue("Getting next pallet in queue with SQL: " & sqlSelect.ToString())

                Dim ds As DataSet = ExecuteSqlQuery(sqlSelect.ToString(), connection_string, "", "NewDataTable", 15)
                If modShared.IsValid(ds) Then
                    currentPalletNextInQueue = New PalletFlag(ds.Tables(0).Rows(0))
                End If
            Catch ex As Exception
                OnLoggValue("Exception in LoadPalletInQueue, message: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Matches on ErpId for this company regardless of status or machine, and TOP 1 has no ORDER
    ''' BY, so it is not defined which row is returned when several share an ErpId.
    ''' </summary>
    Private Sub LoadScannedPallet(erpId As String)
        If currentPalletAtScanner Is Nothing Then
            Try
                Dim sqlSelect As New StringBuilder()
                sqlSelect.AppendLine("SELECT top 1 * FROM object_pallet_flag_history WHERE company_id = '" & SqlText(modShared.StrCompany_id) & "' and pallet_flag_type = 'pallet_flag' and ErpId = '" & SqlText(erpId) & "'")
                OnLoggValue("Getting scanned pallet with SQL: " & sqlSelect.ToString())

                Dim ds As DataSet = ExecuteSqlQuery(sqlSelect.ToString(), connection_string, "", "NewDataTable", 15)
                If modShared.IsValid(ds) Then
                    currentPalletAtScanner = New PalletFlag(ds.Tables(0).Rows(0))
                End If
            Catch ex As Exception
                OnLoggValue("Exception in LoadPalletInQueue, message: " & ex.Message)
            End Try
        End If
    End Sub

    Private Function SavePalletFlag(palletFlag As PalletFlag) As Boolean
        If palletFlag Is Nothing Then Return False

        Dim strSql As New StringBuilder()

        strSql.AppendLine("BEGIN TRANSACTION")
        strSql.AppendLine(palletFlag.GetUpdateSql())
        strSql.AppendLine("SELECT @@ROWCOUNT as COUNT")
        strSql.AppendLine("COMMIT TRANSACTION")
        OnLoggValue("SavePalletFlag with sql: " & strSql.ToString())

        Dim ds As DataSet = ExecuteSqlQuery(strSql.ToString(), connection_string, "", "NewDataTable", 15)
        If modShared.IsValid(ds) AndAlso ds.Tables(0).Rows(0)("COUNT") > 0 Then
            objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "{""machine_id"":""" & palletFlag.MachineId & """, ""record_no"":" & palletFlag.RecordNo & "}", "N", palletFlag.RecordNo, palletFlag.MachineId, "PalletFlagHistoryUpdatedEvent")
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Converts the printer counter's value to Integer; DoWork has already checked that the key and
    ''' value exist.
    ''' </summary>
    Private Function GetNextInQueueCounter() As Integer
        Return dictProcess_parameters(pallet_at_printer_record_link).vtqItem.Value
    End Function

    Private Function GetPalletAtScannerCounter() As Integer
        Return dictProcess_parameters(pallet_at_scanner_record_link).vtqItem.Value
    End Function

    ''' <summary>
    ''' Makes sure a token is cached, posts to the device command endpoint for this scanner and
    ''' program, and on 200 returns the body with CR and LF removed; a 401 clears the token so the
    ''' next call logs in again, and every other outcome returns an empty string.
    ''' </summary>
    Private Function ScanOnScanner(ByRef scanner As ZebraScanner) As String
        Try
            GetApiToken()

            Dim relativeUrl = "/api/tcp/device/" & scanner.ScannerId & "/command/" & scanner.ProgramId & "/execute"

            Dim api_message As New ApiMessage("", api_url & relativeUrl)
            Dim response As ApiResponse = api_message.Post(api_token, "*/*")

            Select Case response.StatusCode
                Case 200
                    OnLoggValue("Status ok, response: " & response.Response)
                    Return response.Response.Replace(vbCr, "").Replace(vbLf, "")
                Case 401
                    OnLoggValue("StatusCode: " & response.StatusCode & ", response: " & response.Response & ", clear api_token to get a new one.")
                    api_token = ""
                Case Else
                    OnLoggValue("StatusCode: " & response.StatusCode & ", response: " & response.Response)
            End Select

        Catch ex As Exception
            OnLoggValue("Exception in " & Me.moduleName & " - SendProcessValueTAPI, message: " & ex.Message)
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Accepts a server certificate only when the chain and name checks reported no SSL policy
    ''' errors.
    ''' </summary>
    Function CertificateValidationCallBack(ByVal sender As Object,
                                       ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate,
                                       ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain,
                                       ByVal sslPolicyErrors As Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = Net.Security.SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Logs in only when no token is cached, posting user, password and company id as JSON; a 200
    ''' reply with a body that parses sets the token, other replies leave it empty, and an exception
    ''' sets it to Nothing, which IsNullOrEmpty treats as missing too.
    ''' </summary>
    Private Sub GetApiToken()

        If String.IsNullOrEmpty(api_token) Then
            Try
                Dim relativeUrl = "/api/authentication/login"

                Dim login As New APILogin(api_user, api_password, modShared.StrCompany_id)

                OnLoggValue("No token found. Fetching new from " & api_url & relativeUrl)

                Dim api_message As New ApiMessage(Newtonsoft.Json.JsonConvert.SerializeObject(login), api_url & relativeUrl)
                Dim response As ApiResponse = api_message.Post("", "application/json")
                If response.StatusCode = 200 Then
                    Dim api_response = Newtonsoft.Json.JsonConvert.DeserializeObject(Of APILoginResponse)(response.Response)
                    If api_response IsNot Nothing Then
                        api_token = api_response.token
                        OnLoggValue("New token received.")
                    Else
                        api_token = ""
                    End If
                Else
                    api_token = ""
                End If

                If String.IsNullOrEmpty(api_token) Then
                    OnLoggValue("Unable to get new api_token. HTTPCode: " & response.StatusCode & ", response: " & response.Response)
                End If
            Catch ex As Exception
                OnLoggValue("Exception in GetAPIToken, message: " & ex.Message)
                api_token = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Counts rows with the same filter LoadPalletInQueue uses, and returns -1 when the query
    ''' throws or the DataSet is not valid.
    ''' </summary>
    Private Function NumberOfPalletsInQueue() As Integer
        Try
            Dim sqlSelect As New StringBuilder()
            sqlSelect.AppendLine("SELECT COUNT(*) as count FROM object_pallet_flag_history WHERE company_id = '" & SqlText(modShared.StrCompany_id) & "' and ConfirmedAtMachineId = '" & SqlText(machine_id) & "' and pallet_flag_type = 'pallet_flag' and status = 'inqueue'")

            Dim ds As DataSet = ExecuteSqlQuery(sqlSelect.ToString(), connection_string, "", "NewDataTable", 15)
            If modShared.IsValid(ds) Then
                Return ds.Tables(0).Rows(0)("count")
            End If
        Catch ex As Exception
            OnLoggValue("Exception in NumberOfPalletsInQueue, message: " & ex.Message)
        End Try

        Return -1
    End Function

End Class
