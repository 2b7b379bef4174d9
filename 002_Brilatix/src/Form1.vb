' Updates a desktop client in place and then relaunches it. On load it kills any running dratenex
' process whose module files include the dratenex.exe in the current directory. It then reads the
' command line to pick a download host, a company id and the arguments to forward, and starts an
' asynchronous download of dratenex.zip. A timer polls the download client until it reports 100
' percent. The tick then frees the archive, removes files the archive would overwrite, extracts
' it, starts the client and exits. The current directory is the shared anchor for the archive,
' extracted files, logs and launched executables.
Imports System.IO
Imports System.IO.Compression
Imports System.Management
Imports System.Threading

Public Class Form1
    Dim wsWeb_client As New clsWeb_client
    Dim intTick_count As Integer = 0
    Dim strSource_location As String = ""
    ''' <summary>
    ''' Signalled by GotData when the chained reads reach end of stream, which releases the WaitOne
    ''' in ExtractFileFromZip; an AutoResetEvent resets itself after releasing that one waiter, so
    ''' it can be reused for the next file.
    ''' </summary>
    Dim ev As New AutoResetEvent(False)
    ''' <summary>
    ''' Guards the timer tick against re-entry, because Application.DoEvents inside the completion
    ''' branch can pump another Tick before the timer is disabled.
    ''' </summary>
    Dim bolUnpacking_in_progress As Boolean = False
    ''' <summary>
    ''' When left empty, start_watchdog returns without doing anything.
    ''' </summary>
    Public strFensavo_watchdog_path As String = ""
    Dim strStartup_application As String = ""
    ''' <summary>
    ''' Holds the text after "/path" on the command line and is forwarded to the client when it is
    ''' started.
    ''' </summary>
    Dim updated_path As String
    Dim mac_adress As String    'mac adress will be used to identify a client (will be standard in all future versions)

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim strAppPath As String = System.Environment.CurrentDirectory
        Dim strProgress As String
        Dim bolNew_version_available As Boolean = False
        Dim arrProcessList As New ArrayList
        Try
            ' A process is matched by its full file path, not just its name, so a dratenex.exe
            ' running from another folder is left alone.
            Dim exactPath As String = Directory.GetCurrentDirectory() + "\dratenex.exe"
            Dim procsToKill As New List(Of Process)
            For Each proc In Process.GetProcessesByName("dratenex")
                Try
                    ' Reading Modules can throw for processes this one may not inspect; the
                    ' exception is logged and that process is skipped rather than aborting the
                    ' scan.
                    For Each modul As ProcessModule In proc.Modules
                        Try
                            If (String.Compare(modul.FileName, exactPath, StringComparison.InvariantCultureIgnoreCase) = 0) Then
                                procsToKill.Add(proc)
                                Exit For
                            End If
                        Catch ex As Exception
                            logg("Errors occurred in Form1_Load, when trying to check path of running fensavo client 1, message : " & ex.Message)
                        End Try
                    Next
                Catch ex As Exception
                    logg("Errors occurred in Form1_Load, when trying to check path of running fensavo client 1, message : " & ex.Message)
                End Try
            Next

            ' Processes are killed only after the scan finishes, so the module list is not walked
            ' on a process that is being torn down.
            For Each prc In procsToKill
                prc.Kill()
            Next
            ' start_program runs only if the kill loop did not throw; a failure here is shown in a
            ' message box as well as logged.
            start_program()
        Catch ex As Exception
            logg("Errors occurred in Form1_Load, message : " & ex.Message)
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub start_program()
        Dim strSource_file As String
        Dim company_id As String = ""
        Dim bolUse_www_version As Boolean = False
        Dim strWS_inparameter As String = ""
        logg("Starting Program. ")
        strSource_file = Directory.GetCurrentDirectory() & "\dratenex.zip"
        ' company_id is always empty at this point, so it starts as "1001" and only a
        ' four-character argument in the loop below replaces it.
        If Trim(company_id) = "" Then
            company_id = "1001"
        End If
        Try
            logg("Creating folders")
            create_folder()
            logg("Loading arguments")
            ' The first element returned by GetCommandLineArgs is the program path itself, so it
            ' is tested by the same branches. The branches are tried in order, so an argument
            ' containing "https" or "http" never reaches the later checks.
            For Each arg As String In System.Environment.GetCommandLineArgs
                If arg.Contains("https") Then
                    strWS_inparameter = arg
                ElseIf arg.Contains("http") Then
                    strWS_inparameter = arg
                ElseIf arg.Contains("mac_adress") Then
                    ' Substring(11) drops the 11 characters of "mac_adress:", so
                    ' "mac_adress:00AA11" yields "00AA11"; this is the same prefix
                    ' start_application writes.
                    mac_adress = arg.Substring(11, Len(arg) - 11)
                ElseIf arg.Contains("/mac_adress") Then
                    mac_adress = arg.Substring(12, Len(arg) - 12)
                ElseIf arg.Contains("/path") Then
                    ' Substring(5) drops the five characters of "/path", so "/path:C:\x" yields
                    ' ":C:\x". The log line records both the 5- and 6-character cuts for
                    ' comparison.
                    updated_path = arg.Substring(5, Len(arg) - 5)
                    logg("updated_path 5:5 [" & arg.Substring(5, Len(arg) - 5) & "], updated_path 6:6 [" & arg.Substring(6, Len(arg) - 6) & "]")
                ElseIf Len(arg) = 4 Then
                    company_id = arg
                ElseIf arg.Contains("/") Then
                    strStartup_application = arg
                End If
                logg("Arguments: " & arg)
            Next
            logg("assigned (used) values " & vbCrLf &
                            "strWS_inparameter [" & strWS_inparameter & "]" & vbCrLf &
                            " strStartup_application [" & strStartup_application & "]" & vbCrLf &
                            "mac_adress [" & mac_adress & "]" & vbCrLf &
                            "path [" & updated_path & "]" & vbCrLf &
                            "company [" & company_id & "]")
            If strWS_inparameter <> "" Then
                logg("WS-inparameter was [" & strWS_inparameter & "]")
            Else
                logg("WS-inparameter was empty.")
            End If
            If company_id <> "" Then
                logg("company_id-inparameter was [" & company_id & "]")
            Else
                logg("company_id-inparameter was empty.")
            End If
            ' Without a web-service argument the primary host is probed first. With one, that host
            ' is probed under the same /download/client/<company>/dratenex.zip path. In either
            ' case a failed probe sets bolUse_www_version so the fallback host is used instead.
            If strWS_inparameter = "" Then
                If CheckURL("https://www.clientlocal.example/download/client/" & company_id & "/dratenex.zip") = True Then
                    logg("Started download from https://www.clientlocal.example/download/client/" & company_id & "/dratenex.zip")
                    ' DownloadFileAsync returns at once; progress and completion are observed only
                    ' through tmrUpdate_info_Tick polling wsWeb_client.
                    wsWeb_client.DownloadFileAsync(New Uri("https://www.clientlocal.example/download/client/" & company_id & "/dratenex.zip"), strSource_file)
                    lblInfo.Text = lblInfo.Text & " using : " & vbCrLf & "www.clientlocal.example"
                Else
                    bolUse_www_version = True
                End If
            Else
                If CheckURL(strWS_inparameter & "/download/client/" & company_id & "/dratenex.zip") = True Then
                    logg("Started download from " & strWS_inparameter & "/download/client/" & company_id & "/dratenex.zip")
                    wsWeb_client.DownloadFileAsync(New Uri(strWS_inparameter & "/download/client/" & company_id & "/dratenex.zip"), strSource_file)
                    lblInfo.Text = lblInfo.Text & " using : " & vbCrLf & strWS_inparameter
                Else
                    bolUse_www_version = True
                End If
                logg("Using ws-address : " & strWS_inparameter & "/download/client/" & company_id & "/dratenex.zip")
            End If
            If bolUse_www_version = True Then
                logg("Started download from https://download.clientvendor.example/download/client/" & company_id & "/dratenex.zip")
                wsWeb_client.DownloadFileAsync(New Uri("https://download.clientvendor.example/download/client/" & company_id & "/dratenex.zip"), strSource_file)
                lblInfo.Text = lblInfo.Text & " using : " & vbCrLf & "download.clientvendor.example"
            End If
            lblInfo.Refresh()
            ' Pumps messages so the host label is painted before the download gets going.
            Application.DoEvents()
            lblDownload_initiated.Visible = True
        Catch ex As Exception
            MsgBox(ex.Message)
            logg("Errors occurred in start_program, message : " & ex.Message)
        End Try
    End Sub

    Private Sub tmrUpdate_info_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_info.Tick
        Dim strProgress As String = ""
        Dim strError_progress As String = "0"

        ' Once unpacking has begun, later ticks return at once and leave the completion branch
        ' running alone.
        If bolUnpacking_in_progress = True Then Exit Sub
        Try
            Me.SuspendLayout()
            ' Byte counts are shown in kilobytes rounded by CInt, e.g. 1536 received bytes appears
            ' as 2kb.
            lblSize_progress.Text = CInt(wsWeb_client.received_file_size / 1024) & "kb of " & CInt(wsWeb_client.file_size / 1024)
            lblProgress_percentage.Text = wsWeb_client.percent_complete.ToString & "%"
            pgbDownload_progress.Value = wsWeb_client.percent_complete
            ' Reaching 100 percent is the only trigger for unpacking; if the download never
            ' reports 100 the form keeps polling.
            If pgbDownload_progress.Value = 100 Then
                logg("Download completed, moving on to unpacking zip-file ...")
                bolUnpacking_in_progress = True
                pgbDownload_progress.Value = 0
                pgbDownload_progress.Refresh()
                lblUnpacking.Visible = True
                lblUnpacking_file.Visible = True
                Application.DoEvents()
                tmrUpdate_info.Enabled = False
                ' The download client is disposed before the lock check so that it no longer holds
                ' the archive open.
                wsWeb_client.Dispose()
                logg("Download client disposed")
                Try
                    Dim lngI As Integer
                    logg("Releasing file locks")
                    lngI = 0
                    lblUnpacking.Text = "Releasing file-locks ..."
                    'Make sure we are not locking any files in the zip-file
                    strError_progress = "1"
                    ' Retries up to 10 times with a 5-second pause, about 50 seconds at most,
                    ' until release_zip_file manages an exclusive open of the archive.
                    While (release_zip_file(New System.IO.FileInfo(System.IO.Directory.GetCurrentDirectory() & "\dratenex.zip")) = False And lngI < 10)
                        System.Threading.Thread.Sleep(5000)
                        Application.DoEvents()
                        lngI += 1
                    End While
                    strError_progress = "2"
                    ' lngI reaches 10 only when every attempt failed; extraction is still
                    ' attempted afterwards.
                    If lngI > 9 Then
                        lblUnpacking.Text = "Failed releasing file-locks, verify exe-file after unzip operation ..."
                    End If
                    strError_progress = "3"
                    Application.DoEvents()
                    strError_progress = "4"
                    ' Any 7z.exe and 7z.dll left in the folder are deleted before extraction.
                    If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory() & "\7z.exe") = True Then
                        System.IO.File.Delete(System.IO.Directory.GetCurrentDirectory() & "\7z.exe")
                    End If
                    strError_progress = "5"
                    If System.IO.File.Exists(System.IO.Directory.GetCurrentDirectory() & "\7z.dll") = True Then
                        System.IO.File.Delete(System.IO.Directory.GetCurrentDirectory() & "\7z.dll")
                    End If
                    strError_progress = "6"
                    Dim bolUsed_7zip As Boolean = False
                    strError_progress = "7"

                    Try
                        strError_progress = "8"
                        Dim sourceDirectoryName As String = Directory.GetCurrentDirectory
                        Dim sourceArchiveFileName As String = "dratenex.zip"

                        ' Create a list to hold the full file paths of the files we want to delete.
                        Dim filesToDelete As New List(Of String)

                        ' strError_progress is a breadcrumb of the last step reached, and it is
                        ' written into the log if this block throws.
                        strError_progress = "9"
                        ' Open the ZIP archive.
                        Using zip As ZipArchive = ZipFile.OpenRead(sourceArchiveFileName)
                            strError_progress = "10"
                            ' Iterate through each entry in the ZIP archive.
                            For Each entry As ZipArchiveEntry In zip.Entries
                                ' Get the full path to the file to extract (which would be the path the file would occupy after extraction).
                                Dim filePathOfFileToExtract As String = System.IO.Path.Combine(sourceDirectoryName, entry.FullName)

                                ' Check if the file already exists
                                strError_progress = "11"
                                ' Existing files that the archive would recreate are collected
                                ' here. ExtractToDirectory without an overwrite flag throws when a
                                ' target file already exists.
                                If System.IO.File.Exists(filePathOfFileToExtract) Then
                                    strError_progress = "12"
                                    ' Yes: Add the full file path to the list of files to delete.
                                    filesToDelete.Add(filePathOfFileToExtract)
                                    strError_progress = "13"
                                End If

                                ' Don't extract or move the file to the destination directory.
                                ' We just want to delete it if it exists.
                                strError_progress = "14"
                            Next
                            strError_progress = "15"
                        End Using

                        strError_progress = "16"
                        ' Delete all the files that were added to the list.
                        For Each fileToDelete As String In filesToDelete
                            strError_progress = "17"
                            ' Deletion happens after the Using block closes the archive, so the
                            ' archive is not held open while files are removed.
                            System.IO.File.Delete(fileToDelete)
                        Next
                        strError_progress = "18"
                        ' Extract the files from the ZIP archive.
                        System.IO.Compression.ZipFile.ExtractToDirectory(sourceArchiveFileName, sourceDirectoryName)
                        strError_progress = "19"
                    Catch ex As Exception
                        ' A failure in deletion or extraction is only logged; the code still goes
                        ' on to start the client and exit.
                        logg(ex.Message & vbCrLf & "Progress [" & strError_progress & "]")
                    End Try
                    strError_progress = "20"
                Catch ex As Exception
                    logg("Error extracting zip data " & ex.Message & vbCrLf & "Progress [" & strError_progress & "]")
                End Try
                lblUnpacking.Text = "Releasing file-locks ..."
                logg("Waiting 3 seconds before starting up client and watchdog ...")
                Application.DoEvents()
                ' Waits three seconds between unpacking and launching the extracted client.
                System.Threading.Thread.Sleep(3000)
                start_application()
                logg("*** Pelrolor done processing update, restarting application. ***")
                ' The updater always exits after start_application, whether or not extraction or
                ' the launch succeeded.
                Application.Exit()
            End If
            Me.ResumeLayout()
        Catch ex As Exception
            logg("Errors occurred in tmrUpdate_info.Tick, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the file can be opened read/write with FileShare.None, meaning no other
    ''' handle holds it. On a sharing or lock violation it waits a second and kills every process
    ''' whose command line mentions the file, then returns False so the caller retries.
    ''' </summary>
    Private Function release_zip_file(ByVal file As FileInfo) As Boolean
        Dim stream As FileStream = Nothing
        Dim fileInUse As Boolean = False

        Try
            stream = file.Open(FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            stream.Close()
            fileInUse = True
        Catch ex As Exception
            ' Only IOExceptions carrying a sharing or lock error code trigger the kill step; other
            ' failures, such as a missing file, just return False.
            If TypeOf ex Is IOException AndAlso IsFileLocked(ex) Then
                System.Threading.Thread.Sleep(1000)
                ' The file is unavailable because it is:
                ' - Still being written to
                ' - Being used by another thread
                ' - Being used by another program
                logg("Errors occurred in pelrolor, release_zip_file, message : " & ex.Message)
                ' Call the function to get the list of locking processes
                Dim lockingProcesses As List(Of Process) = GetLockingProcesses(file.FullName)
                ' Attempt to terminate the locking processes
                For Each proc In lockingProcesses
                    Try
                        logg("Killing process: " & proc.ProcessName & " (PID: " & proc.Id & ")")
                        proc.Kill()
                        ' WaitForExit blocks until the killed process has ended, so its handles
                        ' are closed before the caller's next open attempt.
                        proc.WaitForExit()
                    Catch processEx As Exception
                        logg("Failed to kill process: " & proc.ProcessName & " (PID: " & proc.Id & ") - " & processEx.Message)
                    End Try
                Next
            End If
        End Try
        Return fileInUse
    End Function
    ''' <summary>
    ''' Queries WMI Win32_Process and returns processes whose command line contains the full file
    ''' path. A process that holds the file without naming it on its command line is not found.
    ''' </summary>
    Private Function GetLockingProcesses(ByVal filePath As String) As List(Of Process)
        Dim lockingProcesses As New List(Of Process)
        Try
            ' Use Windows Management Instrumentation (WMI) to find processes whose command line holds the file
            Dim searcher As New ManagementObjectSearcher("SELECT * FROM Win32_Process")

            For Each obj As ManagementObject In searcher.Get()
                Try
                    ' Each process is handled in its own Try, so one process that has exited or
                    ' cannot be read does not stop the scan.
                    Dim processId As Integer = Convert.ToInt32(obj("ProcessId"))
                    Dim commandLine As String = obj("CommandLine")?.ToString()

                    If commandLine IsNot Nothing AndAlso commandLine.Contains(filePath) Then
                        lockingProcesses.Add(Process.GetProcessById(processId))
                    End If
                Catch
                    ' Ignore exceptions for individual processes
                End Try
            Next
        Catch ex As Exception
            logg("Failed to get locking processes: " & ex.Message)
        End Try
        Return lockingProcesses
    End Function
    Private Shared Function IsFileLocked(ByVal exception As Exception) As Boolean
        ' Masking with &HFFFF keeps the low word of the HRESULT, which holds the Win32 error code;
        ' 32 is ERROR_SHARING_VIOLATION and 33 is ERROR_LOCK_VIOLATION.
        Dim errorCode As Integer = Runtime.InteropServices.Marshal.GetHRForException(exception) And &HFFFF
        Return errorCode = 32 OrElse errorCode = 33
    End Function

    ''' <summary>
    ''' Creates the client's folder tree under the current directory before any download. Parents
    ''' come before children, e.g. help before help\ENG, though CreateDirectory would also make
    ''' missing parents.
    ''' </summary>
    Private Sub create_folder()
        Dim folderEx As String = System.IO.Directory.GetCurrentDirectory() + "\excel_templates"
        Dim folderEx02 As String = System.IO.Directory.GetCurrentDirectory() + "\help"
        Dim folderEx03 As String = System.IO.Directory.GetCurrentDirectory() + "\help\ENG"
        Dim folderEx04 As String = System.IO.Directory.GetCurrentDirectory() + "\help\SWE"
        Dim folderEx05 As String = System.IO.Directory.GetCurrentDirectory() + "\help\GER"
        Dim folderEx06 As String = System.IO.Directory.GetCurrentDirectory() + "\images"
        Dim folderEx07 As String = System.IO.Directory.GetCurrentDirectory() + "\images\flags"
        Dim folderEx08 As String = System.IO.Directory.GetCurrentDirectory() + "\de"
        Dim folderEx09 As String = System.IO.Directory.GetCurrentDirectory() + "\es"
        Dim folderEx10 As String = System.IO.Directory.GetCurrentDirectory() + "\ja"
        Dim folderEx11 As String = System.IO.Directory.GetCurrentDirectory() + "\ru"
        Dim folderEx12 As String = System.IO.Directory.GetCurrentDirectory() + "\user_files"
        Dim folderEx13 As String = System.IO.Directory.GetCurrentDirectory() + "\fensavo_log"

        ' All checks share one Try, so the first failure logs and skips every folder after it.
        Try
            If System.IO.Directory.Exists(folderEx) = False Then
                System.IO.Directory.CreateDirectory(folderEx)
            End If
            If System.IO.Directory.Exists(folderEx02) = False Then
                System.IO.Directory.CreateDirectory(folderEx02)
            End If
            If System.IO.Directory.Exists(folderEx03) = False Then
                System.IO.Directory.CreateDirectory(folderEx03)
            End If
            If System.IO.Directory.Exists(folderEx04) = False Then
                System.IO.Directory.CreateDirectory(folderEx04)
            End If
            If System.IO.Directory.Exists(folderEx05) = False Then
                System.IO.Directory.CreateDirectory(folderEx05)
            End If
            If System.IO.Directory.Exists(folderEx06) = False Then
                System.IO.Directory.CreateDirectory(folderEx06)
            End If
            If System.IO.Directory.Exists(folderEx07) = False Then
                System.IO.Directory.CreateDirectory(folderEx07)
            End If
            If System.IO.Directory.Exists(folderEx08) = False Then
                System.IO.Directory.CreateDirectory(folderEx08)
            End If
            If System.IO.Directory.Exists(folderEx09) = False Then
                System.IO.Directory.CreateDirectory(folderEx09)
            End If
            If System.IO.Directory.Exists(folderEx10) = False Then
                System.IO.Directory.CreateDirectory(folderEx10)
            End If
            If System.IO.Directory.Exists(folderEx11) = False Then
                System.IO.Directory.CreateDirectory(folderEx11)
            End If
            If System.IO.Directory.Exists(folderEx12) = False Then
                System.IO.Directory.CreateDirectory(folderEx12)
            End If
            If System.IO.Directory.Exists(folderEx13) = False Then
                System.IO.Directory.CreateDirectory(folderEx13)
            End If
        Catch ex As Exception
            logg("Error create_folder(), " & ex.Message)
        End Try
    End Sub
    Public Sub start_application()
        Try
            logg("Trying to start dratenex.exe, using this startup-command " & strStartup_application & IIf(mac_adress <> "", " /mac " & mac_adress, "") & IIf(updated_path <> "", " /path " & updated_path, "") & "...")
            Dim myProcess As New Process()
            With myProcess.StartInfo
                .FileName = "dratenex.exe"
                .WorkingDirectory = Directory.GetCurrentDirectory
                .WindowStyle = ProcessWindowStyle.Normal
                If strStartup_application <> "" Then
                    .Arguments = strStartup_application & IIf(mac_adress <> "", " mac_adress:" & mac_adress, "") & IIf(updated_path <> "", " path: " & updated_path, "")
                End If
            End With
            myProcess.Start()
            logg("Successfully started dratenex.exe ...")
        Catch ex As Exception
            logg("Error launching the application " & ex.Message)
        End Try
    End Sub

    Public Sub start_watchdog()
        Try
            If strFensavo_watchdog_path = "" Then Exit Sub
            logg("Trying to start fensavo_watchdog ...")
            Dim myProcess As New Process()
            With myProcess.StartInfo
                .FileName = "fensavo_watchdog.exe"
                logg("Path used when trying to start Fensavo_watchdog : " & Path.GetDirectoryName(strFensavo_watchdog_path).ToString)
                .WorkingDirectory = Path.GetDirectoryName(strFensavo_watchdog_path).ToString
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            myProcess.Start()
            logg("Succeeded in startint fensavo_watchdog ...")
        Catch ex As Exception
            logg("Error launching the fensavo_watchdog application " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Appends one timestamped line to a per-day file under fensavo_log. Every exception is
    ''' swallowed, so logging never interrupts the caller.
    ''' </summary>
    Public Sub logg(logg_data As String)
        Dim fsLogg_file As FileStream
        Dim swLogg_file As StreamWriter = Nothing
        Try
            Dim logg_filename As String

            logg_filename = System.IO.Directory.GetCurrentDirectory()
            If System.IO.Directory.Exists(logg_filename + "\fensavo_log\") = False Then
                System.IO.Directory.CreateDirectory(System.IO.Directory.GetCurrentDirectory() + "\fensavo_log\")
            End If
            ' The name is the year followed by the unpadded day of the year, e.g. day 45 gives the
            ' year digits then "45_pelrolor_logg.txt".
            logg_filename = logg_filename & "\fensavo_log\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_pelrolor_logg.txt"
            fsLogg_file = New FileStream(logg_filename, FileMode.Append, FileAccess.Write)
            swLogg_file = New StreamWriter(fsLogg_file)
            swLogg_file.WriteLine(Now & " - " & logg_data)
        Catch ex As Exception
        Finally
            ' Closing the StreamWriter flushes it and also closes the FileStream it wraps.
            If swLogg_file IsNot Nothing Then swLogg_file.Close()
            swLogg_file = Nothing
            fsLogg_file = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Copies Input into a new file by chained asynchronous reads and blocks on ev until GotData
    ''' signals the end. The input stream stays open because DontCloseInputStream is set.
    ''' </summary>
    Private Sub ExtractFileFromZip(ByVal Input As System.IO.Stream, ByVal FileName As String)
        Try
            Dim mystate As New State

            mystate.DontCloseInputStream = True
            mystate.OutputStream = New FileStream(FileName, FileMode.Create)
            mystate.InputStream = Input

            ' Starts the first read into the State's Data buffer; GotData continues the chain from
            ' there.
            mystate.InputStream.BeginRead(mystate.Data, 0, mystate.Data.Length, AddressOf Me.GotData, mystate)

            ev.WaitOne()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Each callback writes the bytes just read and starts the next read with the same State. A
    ''' read of zero bytes marks end of stream, which closes the output, optionally the input and
    ''' any Response, then sets ev.
    ''' </summary>
    Private Sub GotData(ByVal ar As IAsyncResult)
        Dim state As State = CType(ar.AsyncState, State)
        Dim read As Integer = state.InputStream.EndRead(ar)
        If read > 0 Then
            state.OutputStream.Write(state.Data, 0, read)
            state.InputStream.BeginRead(state.Data, 0, state.Data.Length, AddressOf Me.GotData, state)
        Else
            state.OutputStream.Close()
            If state.DontCloseInputStream = False Then
                If state.InputStream IsNot Nothing Then
                    state.InputStream.Close()
                End If
            End If
            If state.Response IsNot Nothing Then
                state.Response.Close()
            End If
            ev.Set()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the request succeeds and the final response URI equals the requested
    ''' one. A redirect therefore counts as failure, as does any exception, which is logged.
    ''' </summary>
    Public Function CheckURL(ByVal HostAddress As String) As Boolean
        Dim ReturnResult As Boolean = False
        ' The Uri is built outside the Try, so a malformed address throws to the caller instead of
        ' returning False.
        Dim CheckUri As New Uri(HostAddress)
        Dim HostRequest As System.Net.WebRequest
        HostRequest = System.Net.WebRequest.Create(CheckUri)
        Try
            Dim Response As System.Net.WebResponse = HostRequest.GetResponse()
            If Response.ResponseUri.Equals(CheckUri) Then ReturnResult = True
            Response.Close()
            HostRequest = Nothing
        Catch ex As Exception
            HostRequest = Nothing
            logg("Errors occurred in function CheckURL, message : " & ex.ToString)
        End Try
        Return ReturnResult
    End Function

    ''' <summary>
    ''' Shows the message form non-modally, centred, with a 20-point message font. Returns False
    ''' only when creating or showing the form throws.
    ''' </summary>
    Public Function show_msg(ByVal strMsg As String, ByVal intSeconds As Integer) As Boolean
        show_msg = True

        Try
            Dim frmThree_second_message As New frmThree_second_message
            frmThree_second_message.StartPosition = FormStartPosition.CenterScreen
            frmThree_second_message.message = strMsg
            frmThree_second_message.text_align = "middlecenter"
            frmThree_second_message.lblMessage.Font = New Font(frmThree_second_message.lblMessage.Font.FontFamily, 20)
            frmThree_second_message.header = ""
            frmThree_second_message.Show()
        Catch ex As Exception
            show_msg = False
            logg("Errors occurred in form1.vb, show_msg, message : " & ex.Message)
        End Try
    End Function
End Class
