' Turns event codes that a PLC writes into actions on a networked flasher, and writes a result
' code back for each one. ProcessValueChanged queues every change of the watched event parameter
' and starts the worker. DoWork then pops events one at a time, dispatches on the code, repeats an
' attempt while the result is in RetryCodes, and writes the result to the response parameter.
' Changing flasher files runs an external program through ExecuteFile to build files in a local
' per-part folder (GenerateUniFiles) and sends that folder over FTP (UploadFiles, FTPUpload). The
' read, flash and test-bit events use action objects that reach the flasher by IP address and
' port, and test results are also logged to a database. ReloadSettings fills the record links,
' paths and credentials; a missing setting leaves a sentinel (-1, an empty string or False) that
' the later checks reject.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Text


''' <summary>
''' Builds on CommunicationModule and uses its ModuleSettings, OnLoggValue, ReadOpcValue,
''' WriteOpcValue, ExecuteSqlQuery, StartWorker and DoWork members. Every PLC parameter it touches
''' is reached through dictProcess_parameters by record number.
''' </summary>
Public Class BELVOZAFlasherModule
    Inherits CommunicationModule

    ''' <summary>
    ''' One queued request from the PLC, holding the record it came from and the code read from it.
    ''' The Shared fields are the request codes that DoWork's Select Case compares EventCode
    ''' against.
    ''' </summary>
    Private Class PLCEvent
        Public record_no As Integer
        Public EventCode As Integer

        ''' <summary>
        ''' DoWork ends its whole run on this code without writing a response, so 0 never gets an
        ''' answer.
        ''' </summary>
        Public Shared NO_EVENT As Integer = 0
        Public Shared READ_ID As Integer = 10
        Public Shared FLASH_PROGRAM As Integer = 20

        Public Shared READ_CONTROL_SIGNAL As Integer = 99
        Public Shared READ_STROKE_LENGTH As Integer = 30


        Public Shared TEST_PASSED As Integer = 40
        Public Shared TEST_FAILED As Integer = 41
        Public Shared TEST_MANUALLY_SKIPPED As Integer = 42

        ''' <summary>
        ''' Code 1 asks for new flasher files: delete remote files, then generate and upload data,
        ''' optional lock and program files for the current part number.
        ''' </summary>
        Public Shared CHANGE_FLASHER_FILES As Integer = 1


        Public Sub New(ByVal record_no As Integer, ByVal EventCode As Integer)
            Me.record_no = record_no
            Me.EventCode = EventCode
        End Sub

        ''' <summary>
        ''' Used in log lines, e.g. record 12 with code 20 gives "record_no: 12, Event: 20".
        ''' </summary>
        Public Overrides Function ToString() As String
            Return "record_no: " & record_no & ", Event: " & EventCode
        End Function

    End Class

    ''' <summary>
    ''' Result codes written back to the PLC on vb_event_record_link. Several Ok codes reuse the
    ''' request code: a flash request 20 answers PROGRAM_FLASHED 20, the test events 40/41/42 answer
    ''' 40/41/42, and CHANGE_FLASHER_FILES 1 answers FLASHER_FILES_CHANGED 1. READ_ID 10 answers 10
    ''' for an empty id and 11 for a found one.
    ''' </summary>
    Private Class VBEvent

        Public Class Ok
            Public Shared NO_ID As Integer = 10
            Public Shared ID_FOUND As Integer = 11
            Public Shared PROGRAM_FLASHED As Integer = 20
            Public Shared CONTROL_SIGNAL_FOUND As Integer = 99
            Public Shared STROKE_LENGTH_FOUND As Integer = 30
            Public Shared TEST_BIT_WRITTEN_HIGH As Integer = 40
            Public Shared TEST_BIT_WRITTEN_LOW As Integer = 41
            Public Shared TEST_BIT_MANUALLY_SKIPPED As Integer = 42
            Public Shared FLASHER_FILES_CHANGED As Integer = 1
        End Class

        ''' <summary>
        ''' All failures are 1000 or higher and so lie above every Ok code, which lets one integer
        ''' tell success from failure. NOACTION 0 is only the starting value of response_case.
        ''' </summary>
        Public Class ErrorCodes
            Public Shared NOACTION As Integer = 0
            Public Shared UNKOWN As Integer = 1000
            Public Shared NETWORK As Integer = 1001
            Public Shared SEGGER As Integer = 1002
            Public Shared NO_POWER As Integer = 1003
            Public Shared ERROR_WHILE_FLASHING As Integer = 1004
            Public Shared TARGET_SYSTEM_HAS_NO_POWER As Integer = 1005
            Public Shared UNABLE_LOG_DATA As Integer = 1006
            Public Shared FTP As Integer = 1007
            Public Shared SEGGER_INTERNAL As Integer = 1008
            Public Shared FLASHER_PROGRAM As Integer = 1009
            Public Shared PLC_ERROR As Integer = 1010
            Public Shared FENSAVO_ERROR As Integer = 1011
        End Class
    End Class

    ''' <summary>
    ''' Keyed by record number. Every *_record_link field below is a key into this dictionary, and a
    ''' missing key is how DoWork detects an unconfigured link.
    ''' </summary>
    Protected dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)

    ''' <summary>
    ''' Set from sequence_record_link in the constructor. ProcessValueChanged only queues changes of
    ''' this record.
    ''' </summary>
    Private plc_event_record_link As Integer = -1
    ''' <summary>
    ''' Record the result code is written to. It stays -1 until ReloadSettings finds the setting,
    ''' and DoWork does nothing for an event unless this key exists.
    ''' </summary>
    Private vb_event_record_link As Integer = -1
    ''' <summary>
    ''' Each *_module_setting(s) string is the key ReloadSettings uses to read the matching field
    ''' from ModuleSettings.
    ''' </summary>
    Private vb_event_record_link_module_setting As String = "vb_event_record_link"

    ''' <summary>
    ''' Taken from the event parameter. Test-result logging only includes parameters whose
    ''' Machine_id equals it.
    ''' </summary>
    Private machine_id As String


    Private flasher_ip_address As String
    ''' <summary>
    ''' DoWork requires a value from 1 to 65535. The action objects receive it, but FTPUpload's URL
    ''' carries no port.
    ''' </summary>
    Private flasher_port As Integer
    Private flasher_ip_address_module_settings As String = "flasher_ip_address"
    Private flasher_port_module_settings As String = "flasher_port"


    ''' <summary>
    ''' Record that holds the pallet's part number. The part number names every hex, .UNI and .dat
    ''' file and the per-part upload folder.
    ''' </summary>
    Private pallet_part_no_record_link As Integer
    Private pallet_part_no_module_settings As String = "pallet_part_no"


    ''' <summary>
    ''' Record the valve id is written to by READ_ID and read from by FLASH_PROGRAM and test
    ''' logging.
    ''' </summary>
    Private valve_id_record_link As Integer
    Private valve_id_record_link_module_settings As String = "valve_id_record_link"


    Private control_signal_record_link As Integer
    Private control_signal_record_link_module_settings As String = "control_signal_record_link"

    Private stroke_length_record_link As Integer
    Private stroke_length_record_link_module_settings As String = "stroke_length_record_link"

    ''' <summary>
    ''' Group of process values logged with a test result. -1 (setting missing) skips database
    ''' logging, and the test bit is still written.
    ''' </summary>
    Private test_result_process_value_group As Integer
    Private test_result_process_value_group_module_settings As String = "test_result_process_value_group"


    ''' <summary>
    ''' Flasher project used for ordinary files. flasher_project_lock is used instead when lock
    ''' files are generated.
    ''' </summary>
    Private flasher_project As String
    Private flasher_project_module_settings As String = "flasher_project"

    Private flasher_project_lock As String
    Private flasher_project_lock_module_settings As String = "flasher_project_lock"


    ''' <summary>
    ''' When True, CHANGE_FLASHER_FILES also generates lock data files, and the test bit for a
    ''' passed test is written through the lock file instead of the data file.
    ''' </summary>
    Private lock_on_test_bit As Boolean
    Private lock_on_test_bit_module_settings As String = "lock_on_test_bit"

    Private flasher_exe_file As String
    Private flasher_exe_file_module_settings As String = "flasher_exe_file"

    ''' <summary>
    ''' Local folder holding the &lt;part_no&gt;_prog.hex and &lt;part_no&gt;_data.hex sources.
    ''' </summary>
    Private flasher_hex_files As String
    Private flasher_hex_files_module_settings As String = "flasher_hex_files"

    ''' <summary>
    ''' Local root under which a &lt;part_no&gt; folder is built and uploaded. GenerateUniFiles
    ''' appends a trailing separator to it if it lacks one.
    ''' </summary>
    Private flasher_send_files As String
    Private flasher_send_files_module_settings As String = "flasher_send_files"

    Private flasher_ftp_user As String
    Private flasher_ftp_password As String
    Private flasher_ftp_user_module_setting As String = "flasher_ftp_user"
    Private flasher_ftp_password_module_setting As String = "flasher_ftp_password"


    ''' <summary>
    ''' Only ERROR_WHILE_FLASHING makes DoWork repeat an attempt. Any other code ends the retry loop
    ''' at once.
    ''' </summary>
    Private RetryCodes() As Integer = {VBEvent.ErrorCodes.ERROR_WHILE_FLASHING}


    Private connection_string As String
    ''' <summary>
    ''' ProcessValueChanged adds to this queue and DoWork pops from it until Pop returns Nothing, so
    ''' events that arrive during a run are handled in that same run.
    ''' </summary>
    Private processValueChangeQueue As SingleQueue(Of PLCEvent) = New SingleQueue(Of PLCEvent)
    ''' <summary>
    ''' dictProcess_parameters(sequence_record_link) throws KeyNotFoundException if the event record
    ''' is not in the dictionary, so construction fails for an unknown record.
    ''' </summary>
    Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), ByVal sequence_record_link As Integer, ByVal connection_string As String)

        MyBase.New(5000)

        Me.VerifyOpcWrite = False

        Me.dictProcess_parameters = dictProcess_parameters


        ' The record number is part of the module and log file names, so several instances on
        ' different event records keep their logs apart.
        Me.moduleName = "BELVOZAFlasherModule_" & sequence_record_link
        Me.loggFile = Me.moduleName & "_" & dictProcess_parameters(sequence_record_link).Machine_id
        Me.machine_id = dictProcess_parameters(sequence_record_link).Machine_id
        Me.plc_event_record_link = sequence_record_link
        Me.connection_string = connection_string

    End Sub

    ''' <summary>
    ''' Reads every setting the module needs. Each one has its own Try, so a missing or
    ''' unconvertible value sets only that field to its sentinel and logs it, and the remaining
    ''' settings still load.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        ' Without settings the method returns before any field is touched, so values from an
        ' earlier load stay in effect.
        If Me.ModuleSettings Is Nothing Then
            Return
        End If

        Me.OnLoggValue("------------------Begin load settings------------------------")

        Try
            Me.vb_event_record_link = Me.ModuleSettings(vb_event_record_link_module_setting)
        Catch ex As Exception
            Me.vb_event_record_link = -1
            Me.OnLoggValue("Missing " & vb_event_record_link_module_setting & " unable to initialize flasher.")
        End Try

        Try
            Me.flasher_ip_address = Me.ModuleSettings(flasher_ip_address_module_settings)
        Catch ex As Exception
            Me.flasher_ip_address = ""
            Me.OnLoggValue("Missing " & flasher_ip_address_module_settings & " unable to initialize flasher.")
        End Try

        Try
            ' A value that cannot be converted to Integer also lands in the Catch. The resulting
            ' -1 fails DoWork's 1..65535 port check.
            Me.flasher_port = Me.ModuleSettings(flasher_port_module_settings)
        Catch ex As Exception
            Me.flasher_port = -1
            Me.OnLoggValue("Missing " & flasher_port_module_settings & " unable to initialize flasher.")
        End Try


        Try
            Me.pallet_part_no_record_link = Me.ModuleSettings(pallet_part_no_module_settings)
        Catch ex As Exception
            Me.pallet_part_no_record_link = -1
            Me.OnLoggValue("Missing " & pallet_part_no_module_settings & " unable to initialize flasher.")
        End Try


        Try
            Me.valve_id_record_link = Me.ModuleSettings(valve_id_record_link_module_settings)
        Catch ex As Exception
            Me.valve_id_record_link = -1
            Me.OnLoggValue("Missing " & valve_id_record_link_module_settings & " unable to perform valve id read command.")
        End Try


        Try
            Me.control_signal_record_link = Me.ModuleSettings(control_signal_record_link_module_settings)
        Catch ex As Exception
            Me.control_signal_record_link = -1
            Me.OnLoggValue("Missing " & control_signal_record_link_module_settings & " unable to perform control signal read command.")
        End Try

        Try
            Me.stroke_length_record_link = Me.ModuleSettings(stroke_length_record_link_module_settings)
        Catch ex As Exception
            Me.stroke_length_record_link = -1
            Me.OnLoggValue("Missing " & stroke_length_record_link_module_settings & " unable to perform stroke length read command.")
        End Try


        ' -1 is the value that the test-result branch checks to decide whether to log to the
        ' database.
        Try
            Me.test_result_process_value_group = Me.ModuleSettings(test_result_process_value_group_module_settings)
        Catch ex As Exception
            Me.test_result_process_value_group = -1
            Me.OnLoggValue("Missing " & test_result_process_value_group_module_settings & " unable to read test data.")
        End Try


        Try
            Me.flasher_project = Me.ModuleSettings(flasher_project_module_settings)
        Catch ex As Exception
            Me.flasher_project = ""
            Me.OnLoggValue(flasher_project_module_settings & " missing. Unable to perform write file sequence.")
        End Try

        Try
            Me.flasher_project_lock = Me.ModuleSettings(flasher_project_lock_module_settings)
        Catch ex As Exception
            Me.flasher_project_lock = ""
            Me.OnLoggValue(flasher_project_lock_module_settings & " missing. Unable to perform write file sequence.")
        End Try


        Try
            Me.flasher_exe_file = Me.ModuleSettings(flasher_exe_file_module_settings)
        Catch ex As Exception
            Me.flasher_exe_file = ""
            Me.OnLoggValue(flasher_exe_file_module_settings & " missing. Unable to perform write file sequence.")
        End Try


        Try
            Me.flasher_send_files = Me.ModuleSettings(flasher_send_files_module_settings)
        Catch ex As Exception
            Me.flasher_send_files = ""
            Me.OnLoggValue(flasher_send_files_module_settings & " missing. Unable to perform write file sequence.")
        End Try

        Try
            Me.flasher_hex_files = Me.ModuleSettings(flasher_hex_files_module_settings)
        Catch ex As Exception
            Me.flasher_hex_files = ""
            Me.OnLoggValue(flasher_hex_files_module_settings & " missing. Unable to perform write file sequence.")
        End Try

        Try
            Me.flasher_ftp_user = Me.ModuleSettings(flasher_ftp_user_module_setting)
        Catch ex As Exception
            Me.flasher_ftp_user = ""
            Me.OnLoggValue(flasher_ftp_user_module_setting & " missing. Unable to send files to flasher")
        End Try
        Try
            Me.flasher_ftp_password = Me.ModuleSettings(flasher_ftp_password_module_setting)
        Catch ex As Exception
            Me.flasher_ftp_password = ""
            Me.OnLoggValue(flasher_ftp_password_module_setting & " missing. Unable to send files to flasher")
        End Try


        Try
            ' A missing or unconvertible value leaves locking off. The log lines below record
            ' which mode is active.
            Me.lock_on_test_bit = Me.ModuleSettings(lock_on_test_bit_module_settings)
        Catch ex As Exception
            Me.lock_on_test_bit = False
            Me.OnLoggValue(lock_on_test_bit_module_settings & " missing.")
        End Try


        If Me.lock_on_test_bit = True Then
            Me.OnLoggValue("Will lock MCU on test bit write")
        Else
            Me.OnLoggValue("Will not lock MCU on test bit write")
        End If

        Me.OnLoggValue("------------------End load settings------------------------")

    End Sub

    ''' <summary>
    ''' Runs the external flasher program to turn &lt;part_no&gt;_prog.hex or
    ''' &lt;part_no&gt;_data.hex into a .UNI file, a .dat file and STM8AS.FENBENIX inside
    ''' &lt;flasher_send_files&gt;&lt;part_no&gt;\. Returns False when any input is missing or any
    ''' of the three files is absent afterwards. lock_mcu selects the lock project and adds "_lock"
    ''' to the .UNI name.
    ''' </summary>
    Private Function GenerateUniFiles(ByVal fileType As FlasherFileTypes, ByVal part_no As String, ByVal lock_mcu As String) As Boolean
        If String.IsNullOrEmpty(part_no) Then
            Me.OnLoggValue("No part_no is provided. Unable to gernerate .UNI-files.")
            Return False
        End If


        ' Lock files and ordinary files come from different projects. An empty project for the
        ' chosen mode stops generation with False.
        Dim flasher_project As String
        If lock_mcu Then
            flasher_project = Me.flasher_project_lock
        Else
            flasher_project = Me.flasher_project
        End If

        If String.IsNullOrEmpty(flasher_project) Then
            If lock_mcu Then
                Me.OnLoggValue("Flasher project for locking is not provided. Unable to generate .UNI-files.")
            Else
                Me.OnLoggValue("Flasher project is not provided. Unable to generate .UNI-files.")
            End If

            Return False
        End If
        If String.IsNullOrEmpty(Me.flasher_send_files) Then
            Me.OnLoggValue("Flasher destination folder is not provided. Unable to generate .UNI-files")
            Return False
        End If
        ' The field itself is changed, so the separator stays for later calls. UploadFiles builds
        ' its folder path from this field by plain concatenation and runs only after a successful
        ' GenerateUniFiles.
        If Me.flasher_send_files.EndsWith(IO.Path.DirectorySeparatorChar) = False Then
            Me.flasher_send_files = Me.flasher_send_files & IO.Path.DirectorySeparatorChar
        End If
        If String.IsNullOrEmpty(Me.flasher_hex_files) Then
            Me.OnLoggValue("Flasher source folder is not provided. Unable to generate .UNI-files")
            Return False
        End If
        If Me.flasher_hex_files.EndsWith(IO.Path.DirectorySeparatorChar) = False Then
            Me.flasher_hex_files = Me.flasher_hex_files & IO.Path.DirectorySeparatorChar
        End If

        ' Part "A123" gives "A123_prog.hex" for PROGRAM and "A123_data.hex" for DATA.
        Dim HexFileName As String = part_no & IIf(fileType = FlasherFileTypes.PROGRAM, "_prog", "_data") & ".hex"

        Dim HexFile = Me.flasher_hex_files & HexFileName
        ' With flasher_send_files "C:\send\" and part "A123", this is "C:\send\A123\".
        Dim DestinationFolder As String = Me.flasher_send_files & part_no & IO.Path.DirectorySeparatorChar

        ' For part "A123": PROGRAM gives A123_prog.UNI, DATA gives A123_data.UNI, and DATA with
        ' locking gives A123_data_lock.UNI. DoWork names these same files (in lower case) when it
        ' asks the flasher to use them.
        Dim UniFile = DestinationFolder & part_no & IIf(fileType = FlasherFileTypes.PROGRAM, "_prog", "_data") & IIf(lock_mcu, "_lock", "") & ".UNI"
        ' The .dat file takes the hex name with its extension swapped, e.g. A123_data.hex becomes
        ' A123_data.dat in the destination folder.
        Dim DatFile As String = DestinationFolder & HexFileName.Replace(".hex", ".dat")

        Dim FenbenixFile As String = DestinationFolder & "STM8AS.FENBENIX"

        Me.OnLoggValue("HexFileName: " & HexFileName)
        Me.OnLoggValue("HexFile: " & HexFile)

        Me.OnLoggValue("DestinationFolder: " & DestinationFolder)
        Me.OnLoggValue("UniFile: " & UniFile)
        Me.OnLoggValue("DatFile: " & DatFile)
        Me.OnLoggValue("FenbenixFile: " & FenbenixFile)

        Me.OnLoggValue("FlasherProject: " & flasher_project)

        ' CreateDirectory does nothing if the folder already exists, so repeated runs for one part
        ' reuse the folder.
        My.Computer.FileSystem.CreateDirectory(DestinationFolder)

        ' Old .UNI, .dat and .fenbenix files are removed before the flasher program runs. The existence
        ' checks below then pass only for files this run produced, and UploadFiles, which sends
        ' everything in the folder, sends only this generation. On Windows the patterns ignore
        ' case, so *.fenbenix also removes STM8AS.FENBENIX.
        For Each f In IO.Directory.GetFiles(DestinationFolder, "*.UNI", SearchOption.TopDirectoryOnly)
            Me.OnLoggValue("Deleting (local) " & f)
            IO.File.Delete(f)
        Next

        For Each f In IO.Directory.GetFiles(DestinationFolder, "*.dat", SearchOption.TopDirectoryOnly)
            Me.OnLoggValue("Deleting (local) " & f)
            IO.File.Delete(f)
        Next

        For Each f In IO.Directory.GetFiles(DestinationFolder, "*.fenbenix", SearchOption.TopDirectoryOnly)
            Me.OnLoggValue("Deleting (local) " & f)
            IO.File.Delete(f)
        Next


        ' Prepare the process to run
        Dim start As New ProcessStartInfo()
        ' Enter in the command line arguments, everything you would enter after the executable name itself
        Dim flasherFile = Me.flasher_exe_file

        ' Each path is wrapped in double quotes so that paths containing spaces stay single
        ' arguments. -exit comes last so the external program ends after saving.
        Dim arguments As New StringBuilder()
        arguments.Append("-openprj " & """" & flasher_project & """" & " ")
        arguments.Append("-opendat " & """" & HexFile & """" & " ")
        arguments.Append("-savedat " & """" & DatFile & """" & " ")
        arguments.Append("-savecfg " & """" & UniFile & """" & " ")
        arguments.Append("-exit")

        Me.OnLoggValue("Executing " & flasherFile & " " & arguments.ToString)
        start.FileName = flasherFile
        start.Arguments = arguments.ToString

        ' Redirect the output so that it can be logged
        start.UseShellExecute = False
        start.RedirectStandardOutput = True

        ' Run the external process
        Dim return_statement = Me.ExecuteFile(start)
        Me.OnLoggValue("Returned: " & return_statement)

        ' The output of the flasher program is only logged. Success is judged by these three files
        ' existing afterwards. STM8AS.FENBENIX is not named in the arguments and is expected to appear
        ' next to the .dat file.
        If My.Computer.FileSystem.FileExists(FenbenixFile) = False Then
            Me.OnLoggValue(FenbenixFile & " is missing")
            Return False
        End If

        If My.Computer.FileSystem.FileExists(DatFile) = False Then
            Me.OnLoggValue(DatFile & " is missing")
            Return False
        End If

        If My.Computer.FileSystem.FileExists(UniFile) = False Then
            Me.OnLoggValue(UniFile & " is missing")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Starts the process described by psi and reads its standard output to the end. The lines are
    ''' returned joined without separators, and each log entry shows everything read so far. Any
    ''' exception is logged and "error" is returned. The Using block disposes the Process object on
    ''' both paths.
    ''' </summary>
    Private Function ExecuteFile(ByVal psi As System.Diagnostics.ProcessStartInfo) As String
        Try
            Me.OnLoggValue("Start .exe-file: " & psi.FileName & " with arguments " & psi.Arguments)
            Using pExe As New Process()
            pExe.StartInfo = psi
            pExe.Start()
            Me.OnLoggValue(".exe file started as new process")

            Dim Output As String = ""
            ' Reading until EndOfStream is what makes the caller wait for the external program. No
            ' exit code is checked.
            Do While pExe.StandardOutput.EndOfStream = False
                Output = Output & pExe.StandardOutput.ReadLine
                Me.OnLoggValue("Output:" & Output)
            Loop

            Return Output
            End Using
        Catch ex As Exception
            Me.OnLoggValue("Exception in ExecuteFile - Message: " & ex.Message)
        End Try
        Return "error"
    End Function
    ''' <summary>
    ''' Only changes on the event record are queued, and the base implementation is still called for
    ''' every value. An exception while reading or queuing is logged and swallowed, so the base call
    ''' always happens.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue.Record_no = Me.plc_event_record_link Then
                Dim EventCode As Integer = processValue.vtqItem.Value
                Me.OnLoggValue("Event changed to " & EventCode)
                ' The new value is queued before the worker is started, so a worker that is
                ' already running picks it up in its Pop loop.
                Me.processValueChangeQueue.addValue(New PLCEvent(processValue.Record_no, EventCode))
                Me.StartWorker()
            End If

        Catch ex As Exception
            Me.OnLoggValue("Unable to set sequence. Message: " & ex.Message)
        End Try

        Return MyBase.ProcessValueChanged(processValue)
    End Function

    ''' <summary>
    ''' Maps an exception to a response code. A SeggerActionException with a SeggerCommandException
    ''' inside gives SEGGER_INTERNAL, a SeggerActionException with any other inner exception gives
    ''' SEGGER, and Nothing or any other type gives UNKOWN.
    ''' </summary>
    Private Function GetVbEventErrorCodes(ByRef exception As Exception) As Integer

        If exception Is Nothing Then
            Return VBEvent.ErrorCodes.UNKOWN
        End If

        If TypeOf exception Is SeggerAction.SeggerActionException Then
            If TypeOf exception.InnerException Is SeggerCommand.SeggerCommandException Then
                Return VBEvent.ErrorCodes.SEGGER_INTERNAL
            Else
                Return VBEvent.ErrorCodes.SEGGER
            End If
        End If

        Return VBEvent.ErrorCodes.UNKOWN

    End Function

    ''' <summary>
    ''' Sends every file in the local &lt;part_no&gt; folder to the flasher by FTP. Any exception
    ''' stops the loop, so the files after the failing one are not sent. The exception and its chain
    ''' of inner messages are logged and False is returned.
    ''' </summary>
    Private Function UploadFiles(ByVal part_no As String) As Boolean
        Try
            Dim folder As String = Me.flasher_send_files & part_no & IO.Path.DirectorySeparatorChar

            Me.OnLoggValue("Searching for files to upload in " & folder)
            ' GetFiles with only a folder lists the top level only. Since GenerateUniFiles just
            ' cleared old .UNI, .dat and .fenbenix files, the files sent are that generation's
            ' output plus any other file types left in the folder.
            For Each f In My.Computer.FileSystem.GetFiles(folder)
                Me.OnLoggValue(f & " found")
                Me.FTPUpload(f)
            Next


            Return True
        Catch ex As Exception
            Me.OnLoggValue("Unable to UploadFiles, message: " & ex.Message)
            Dim inner_ex = ex.InnerException
            While inner_ex IsNot Nothing
                Me.OnLoggValue(inner_ex.Message)
                inner_ex = inner_ex.InnerException
            End While
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Uploads one local file to the flasher's FTP root under the same file name, using the
    ''' configured user and password. Failures surface as exceptions from GetRequestStream or the
    ''' copy, and UploadFiles catches them. The server's reply is not read.
    ''' </summary>
    Private Sub FTPUpload(ByVal uploadFile As String)

        Dim rootPath As String = "ftp://" & Me.flasher_ip_address & "//" & System.IO.Path.GetFileName(uploadFile)
        Me.OnLoggValue("Uploading to " & rootPath)
        Dim request As FtpWebRequest = WebRequest.Create(rootPath)
        Me.OnLoggValue("Created web request")
        request.Credentials = New NetworkCredential(flasher_ftp_user, flasher_ftp_password)
        Me.OnLoggValue("Set credentials")
        request.Method = WebRequestMethods.Ftp.UploadFile
        Me.OnLoggValue("Method specified")
        Using requestFile As Stream = File.OpenRead(uploadFile)
            Using requestStream As Stream = request.GetRequestStream()
                requestFile.CopyTo(requestStream)
            End Using
        End Using
    End Sub


    ''' <summary>
    ''' Handles queued events one after another until the queue is empty. For each event it checks
    ''' the configuration, resolves the part number, runs the requested action with retries, and
    ''' writes the final code to the response record. An Exit Sub inside the loop ends the whole
    ''' run, writes no response, and leaves any later events in the queue until the next
    ''' StartWorker.
    ''' </summary>
    Protected Overrides Async Sub DoWork(sender As Object, e As DoWorkEventArgs)

        Dim ApplicationStartTime As Date = Now
        ' The loop ends when Pop returns Nothing. Each iteration pops the next event at its end,
        ' after the response has been written.
        Dim event_record As PLCEvent = Me.processValueChangeQueue.Pop

        While event_record IsNot Nothing

            Try
                ' The base DoWork runs once per event, before any checks.
                MyBase.DoWork(sender, e)

                If event_record.EventCode = PLCEvent.NO_EVENT Then Exit Sub


                ' These checks come before any action because the response is written through
                ' vb_event_record_link at the end. A missing response record, an empty IP address
                ' or a port outside 1..65535 ends the run here.
                If Me.dictProcess_parameters.ContainsKey(Me.vb_event_record_link) = False Then
                    Exit Sub
                End If
                If String.IsNullOrEmpty(Me.flasher_ip_address) Then
                    Exit Sub
                End If
                If Me.flasher_port > 65535 Or Me.flasher_port < 1 Then
                    Exit Sub
                End If

                If Me.dictProcess_parameters.ContainsKey(Me.pallet_part_no_record_link) = False Then
                    Exit Sub
                End If
                ' The cached value is used first. An empty part number triggers a direct OPC read
                ' of the same item, and if that read is also empty CHANGE_FLASHER_FILES reports
                ' PLC_ERROR.
                Dim part_no As String = Me.dictProcess_parameters(Me.pallet_part_no_record_link).vtqItem.Value

                If String.IsNullOrEmpty(part_no) Then
                    part_no = Me.ReadOpcValue(Me.dictProcess_parameters(Me.pallet_part_no_record_link).Opc_machine_name, Me.dictProcess_parameters(Me.pallet_part_no_record_link).Opc_server_class, Me.dictProcess_parameters(Me.pallet_part_no_record_link).Opc_item)
                End If
                Me.OnLoggValue("Part_no: " & part_no)
                ' These names match the .UNI files GenerateUniFiles uploads: for "A123" they are
                ' A123_prog.uni, A123_data.uni and A123_data_lock.uni.
                Dim flasherProgramPath As String = part_no & "_prog.uni"
                Dim flasherDataPath As String = part_no & "_data.uni"
                Dim flasherLockPath As String = part_no & "_data_lock.uni"
                ' NOACTION stays as the result only if no branch sets a code. response_case is not
                ' reset between retries, and each attempt sets it again.
                Dim response_case As Integer = VBEvent.ErrorCodes.NOACTION
                Me.OnLoggValue("Programfile: " & flasherProgramPath & ", datafile: " & flasherDataPath)
                Me.OnLoggValue("Execute event: " & event_record.ToString)

                ' Three attempts at most: after attempt 1 retries is 2, after attempt 2 it is 1,
                ' after attempt 3 it is 0 and the loop exits, whatever the code.
                Dim retries As Integer = 3
                Do 'Used to restart the whole function. To be able to continue to retry
                    Me.OnLoggValue("Remaining attempts " & retries)
                    Try

                        Select Case event_record.EventCode
                            Case PLCEvent.CHANGE_FLASHER_FILES
                                If String.IsNullOrEmpty(part_no) Then
                                    Me.OnLoggValue("Unable to get Part_no from PLC.")
                                    response_case = VBEvent.ErrorCodes.PLC_ERROR
                                Else
                                    ' Remote files are removed before anything is generated. If
                                    ' deletion fails, no local generation or upload happens and
                                    ' SEGGER is reported.
                                    Dim del As DeleteOldFilesAction = New DeleteOldFilesAction(Me.flasher_ip_address, Me.flasher_port)
                                    If Await del.Perform() = True Then
                                        'File is deleted
                                        Me.OnLoggValue("Deleted files (remote): ")
                                        For Each f In del.DeletedFiles
                                            Me.OnLoggValue(f.ToString)
                                        Next

                                        Me.OnLoggValue("Writing data file for part_no " & part_no)
                                        ' Generating and uploading must alternate. Each
                                        ' GenerateUniFiles call clears the part folder of .UNI,
                                        ' .dat and .fenbenix files, so the data files have to be
                                        ' uploaded before the lock or program files are generated
                                        ' over them.
                                        If Me.GenerateUniFiles(FlasherFileTypes.DATA, part_no, False) = True Then
                                            If Me.UploadFiles(part_no) = True Then

                                                ' This flag decides, at the program-file step,
                                                ' whether the lock step finished. It only matters
                                                ' when lock_on_test_bit is True.
                                                Dim lock_successful As Boolean = False
                                                If Me.lock_on_test_bit Then
                                                    Me.OnLoggValue("Lock on test bit is set. Generating lock files.")
                                                    If Me.GenerateUniFiles(FlasherFileTypes.DATA, part_no, True) = True Then
                                                        If Me.UploadFiles(part_no) = True Then
                                                            Me.OnLoggValue("Lock files generated and loaded to flasher")
                                                            lock_successful = True
                                                        Else
                                                            response_case = VBEvent.ErrorCodes.FTP

                                                        End If 'Unploaded lock-files
                                                    Else
                                                        Me.OnLoggValue("Unable to generate UNI-files with lock-mcu.")
                                                        response_case = VBEvent.ErrorCodes.FLASHER_PROGRAM
                                                    End If 'Able to generate lock-files
                                                Else
                                                    Me.OnLoggValue("No lock on test bit is set. Skipping generation of lock files.")
                                                End If 'Locking of MCU

                                                'Generates the program file without lock-files
                                                Me.OnLoggValue("Writing program file for part_no " & part_no)
                                                ' Program files are generated only when locking is
                                                ' off or the lock files were uploaded. If a lock
                                                ' step failed, this condition is False and the Else
                                                ' branch reports FLASHER_PROGRAM.
                                                If Me.lock_on_test_bit = False Or lock_successful Then
                                                    If Me.GenerateUniFiles(FlasherFileTypes.PROGRAM, part_no, False) = True Then
                                                        If Me.UploadFiles(part_no) = True Then
                                                            ' FLASHER_FILES_CHANGED is set only when all uploads
                                                            ' in the sequence succeeded.
                                                            response_case = VBEvent.Ok.FLASHER_FILES_CHANGED
                                                        Else
                                                            Me.OnLoggValue("Unable to upload program file for part_no " & part_no)
                                                            response_case = VBEvent.ErrorCodes.FTP
                                                        End If 'Upload of program-files
                                                    Else
                                                        Me.OnLoggValue("Unable to generate program file for part_no " & part_no)
                                                        response_case = VBEvent.ErrorCodes.FLASHER_PROGRAM
                                                    End If 'Generate program-files
                                                Else
                                                    Me.OnLoggValue("lock_on_test_bit is set and no lock files are generated.")
                                                    response_case = VBEvent.ErrorCodes.FLASHER_PROGRAM
                                                End If 'Generate normal files


                                            Else
                                                Me.OnLoggValue("Unable to upload data file for part_no " & part_no)
                                                response_case = VBEvent.ErrorCodes.FTP

                                            End If 'Upload data-file
                                        Else
                                            Me.OnLoggValue("Unable to generate data file for part_no " & part_no)
                                            response_case = VBEvent.ErrorCodes.FLASHER_PROGRAM
                                        End If ' Generate data-file
                                    Else
                                        Me.OnLoggValue("Unable to delete files from segger.")
                                        response_case = VBEvent.ErrorCodes.SEGGER
                                    End If


                                End If 'Part_no exists



                            ' Reads the id stored in the data file on the flasher and copies a
                            ' non-zero id to the valve id record. A missing valve id link gives
                            ' FENSAVO_ERROR without contacting the flasher.
                            Case PLCEvent.READ_ID

                                If Me.dictProcess_parameters.ContainsKey(Me.valve_id_record_link) Then

                                    Dim Action As ReadIDAction = New ReadIDAction(Me.flasher_ip_address, Me.flasher_port, flasherDataPath)

                                    If Await Action.Perform Then


                                        Me.OnLoggValue("Id: " & Action.ID)

                                        ' Action.ID is parsed as hexadecimal, e.g. "1A" becomes 26
                                        ' and an all-zero string becomes 0. A string that is not
                                        ' hex throws, and the attempt's Catch maps the exception
                                        ' to a code.
                                        Dim val As Integer = Convert.ToInt32(Action.ID, 16)
                                        If val = 0 Then
                                            Me.OnLoggValue("Id is empty.")
                                            response_case = VBEvent.Ok.NO_ID
                                            ' Exit Select skips the write, so an empty id leaves
                                            ' the PLC's valve id unchanged and answers NO_ID.
                                            Exit Select

                                        Else

                                            response_case = VBEvent.Ok.ID_FOUND
                                            Me.OnLoggValue("Id is not empty: " & val)
                                            Me.WriteOpcValue(Me.dictProcess_parameters(Me.valve_id_record_link), val)
                                            Me.OnLoggValue("Id written to " & Me.dictProcess_parameters(Me.valve_id_record_link).Parameter_name)
                                        End If
                                    Else
                                        Me.OnLoggValue("Unable to read from Id. " & Action.LastResponse.ToString)

                                        ' Error code 255 maps to ERROR_WHILE_FLASHING, the only
                                        ' code in RetryCodes, so this failure is tried again while
                                        ' attempts remain. Any other code ends with
                                        ' SEGGER_INTERNAL.
                                        If Action.LastResponse.ErrorCode = 255 Then
                                            response_case = VBEvent.ErrorCodes.ERROR_WHILE_FLASHING

                                        Else
                                            response_case = VBEvent.ErrorCodes.SEGGER_INTERNAL
                                        End If

                                    End If

                                Else
                                    Me.OnLoggValue("Unable to read Id. Configuration for valve_id_write_record_link is missing.")
                                    response_case = VBEvent.ErrorCodes.FENSAVO_ERROR
                                End If


                            ' Flashes the program and data files together with the valve id taken
                            ' from the PLC. A zero id, an id that is too long or a missing valve
                            ' id link stops before the flasher is contacted.
                            Case PLCEvent.FLASH_PROGRAM
                                'This id should equal the id that has been written to the valve earlier.
                                If Me.dictProcess_parameters.ContainsKey(Me.valve_id_record_link) Then
                                    ' The cached value is used first. A zero triggers a direct OPC
                                    ' read; if that read also gives zero, the branch at 738
                                    ' reports PLC_ERROR.
                                    Dim id_int As Integer = Me.dictProcess_parameters(Me.valve_id_record_link).vtqItem.Value
                                    If id_int = 0 Then
                                        Me.OnLoggValue("Id is zero. Try to manually read.")
                                        id_int = Me.ReadOpcValue(Me.dictProcess_parameters(Me.valve_id_record_link).Opc_machine_name, Me.dictProcess_parameters(Me.valve_id_record_link).Opc_server_class, Me.dictProcess_parameters(Me.valve_id_record_link).Opc_item)
                                    End If
                                    Me.OnLoggValue("Valve id: " & id_int)
                                    ' The format pads to twice NumberOfBytes hex digits. For
                                    ' example, if NumberOfBytes were 2 the format would be "X4"
                                    ' and id 26 would become "001A".
                                    Dim id_str As String = id_int.ToString("X" & (FlasherSettings.Id.NumberOfBytes * 2))
                                    Me.OnLoggValue("Valve id hex: " & id_str)


                                    If id_int <> 0 Then


                                        ' Padding only lengthens the string, so this check rejects
                                        ' ids whose hex form is longer than the width. With a
                                        ' 4-digit width, 70000 gives "11170" (5 digits) and
                                        ' PLC_ERROR.
                                        If id_str.Length = (FlasherSettings.Id.NumberOfBytes * 2) Then
                                            Dim Action As ProgramAndDataWithIdAction = New ProgramAndDataWithIdAction(Me.flasher_ip_address, Me.flasher_port, flasherDataPath, flasherProgramPath, id_str)
                                            Try

                                                If Await Action.Perform() = True Then
                                                    Me.OnLoggValue("Flashed files " & flasherProgramPath & " and " & flasherDataPath & " with Id " & id_int)
                                                    response_case = VBEvent.Ok.PROGRAM_FLASHED

                                                Else
                                                    Me.OnLoggValue("Failed to flash files " & flasherProgramPath & " and " & flasherDataPath & " with Id " & id_int)

                                                    If Action.LastResponse.ErrorCode = 255 Then
                                                        response_case = VBEvent.ErrorCodes.ERROR_WHILE_FLASHING

                                                    Else
                                                        response_case = VBEvent.ErrorCodes.SEGGER_INTERNAL
                                                    End If
                                                End If


                                            Catch ex As Exception
                                                response_case = VBEvent.ErrorCodes.UNKOWN
                                                If Action IsNot Nothing Then
                                                    If Action.LastResponse IsNot Nothing Then
                                                        If Action.LastResponse.ErrorCode = 255 Then
                                                            response_case = VBEvent.ErrorCodes.ERROR_WHILE_FLASHING
                                                        End If
                                                    End If
                                                End If

                                                If response_case = VBEvent.ErrorCodes.UNKOWN Then
                                                    response_case = Me.GetVbEventErrorCodes(ex)
                                                End If
                                                Me.OnLoggValue("Unable to flash data with id, message: " & ex.Message)
                                            End Try


                                        Else
                                            Me.OnLoggValue("Invalid length of Id " & id_str & ", must be " & (FlasherSettings.Id.NumberOfBytes * 2) & " characters long.")
                                            response_case = VBEvent.ErrorCodes.PLC_ERROR

                                        End If

                                    Else
                                        Me.OnLoggValue("Valve id is empty. Unable to flash")
                                        response_case = VBEvent.ErrorCodes.PLC_ERROR
                                    End If


                                Else
                                    Me.OnLoggValue("Unable to read Id. Configuration for valve_id_write_record_link is missing. Unable to perform flash.")
                                    response_case = VBEvent.ErrorCodes.FENSAVO_ERROR

                                End If
                            ' Reads a data block from the flasher and writes the control-signal
                            ' field to the PLC. The field's block, offset and width come from
                            ' FlasherSettings.ControlSignal.
                            Case PLCEvent.READ_CONTROL_SIGNAL
                                If Me.dictProcess_parameters.ContainsKey(Me.control_signal_record_link) Then

                                    Dim Action As ReadDataAction = New ReadDataAction(Me.flasher_ip_address, Me.flasher_port, flasherDataPath)

                                    Try

                                        If Await Action.Perform Then

                                            ' GetData returns the selected bytes as a hex string,
                                            ' which is parsed base 16 before it is written to the
                                            ' PLC. For example, "01F4" becomes 500.
                                            Dim dataStr As String = CType(Action.LastResponse, SeggerReadResponse).GetData(FlasherSettings.ControlSignal.AddressBlock, FlasherSettings.ControlSignal.Offset, FlasherSettings.ControlSignal.NumberOfBytes)
                                            Me.OnLoggValue("Control signal hex: " & dataStr)
                                            Dim val As Integer = Convert.ToInt32(dataStr, 16)

                                            Me.OnLoggValue("Control signal: " & val)
                                            Me.WriteOpcValue(Me.dictProcess_parameters(Me.control_signal_record_link), val)

                                            response_case = VBEvent.Ok.CONTROL_SIGNAL_FOUND
                                        Else
                                            Me.OnLoggValue("Unable to read control signal. " & Action.LastResponse.ToString)

                                            If Action.LastResponse.ErrorCode = 255 Then
                                                response_case = VBEvent.ErrorCodes.ERROR_WHILE_FLASHING

                                            Else
                                                response_case = VBEvent.ErrorCodes.UNKOWN
                                            End If

                                        End If

                                    Catch ex As Exception
                                        Me.OnLoggValue("Unable to read register " & FlasherSettings.ControlSignal.Address & ", message: " & ex.Message)
                                        response_case = Me.GetVbEventErrorCodes(ex)
                                    End Try


                                Else
                                    Me.OnLoggValue("Unable to control signal. Configuration for control_signal_write_record_link is missing.")
                                    response_case = VBEvent.ErrorCodes.FENSAVO_ERROR

                                End If


                            ' Same flow as the control signal, using the
                            ' FlasherSettings.StrokeLength block, offset and width and writing to
                            ' the stroke length record.
                            Case PLCEvent.READ_STROKE_LENGTH
                                If Me.dictProcess_parameters.ContainsKey(Me.stroke_length_record_link) Then

                                    Dim Action As ReadDataAction = New ReadDataAction(Me.flasher_ip_address, Me.flasher_port, flasherDataPath)
                                    Try

                                        If Await Action.Perform Then

                                            Dim dataStr As String = CType(Action.LastResponse, SeggerReadResponse).GetData(FlasherSettings.StrokeLength.AddressBlock, FlasherSettings.StrokeLength.Offset, FlasherSettings.StrokeLength.NumberOfBytes)
                                            Me.OnLoggValue("Stroke length hex: " & dataStr)
                                            Dim val As Integer = Convert.ToInt32(dataStr, 16)

                                            Me.OnLoggValue("Stroke length: " & val)
                                            Me.WriteOpcValue(Me.dictProcess_parameters(Me.stroke_length_record_link), val)

                                            response_case = VBEvent.Ok.STROKE_LENGTH_FOUND
                                        Else
                                            Me.OnLoggValue("Unable to read stroke length. " & Action.LastResponse.ToString)

                                            If Action.LastResponse.ErrorCode = 255 Then
                                                response_case = VBEvent.ErrorCodes.ERROR_WHILE_FLASHING

                                            Else
                                                response_case = VBEvent.ErrorCodes.SEGGER_INTERNAL
                                            End If

                                        End If

                                    Catch ex As Exception
                                        Me.OnLoggValue("Unable to read register " & FlasherSettings.StrokeLength.Address & ", message: " & ex.Message)
                                        response_case = Me.GetVbEventErrorCodes(ex)
                                    End Try


                                Else
                                    Me.OnLoggValue("Unable to stroke length. Configuration for stroke_length_record_link is missing.")
                                    response_case = VBEvent.ErrorCodes.FENSAVO_ERROR

                                End If


                            ' Handles all three test outcomes. Each is optionally logged to the
                            ' database first, and only a passed test writes a test bit to the
                            ' flasher. A failed database log stops the branch with
                            ' UNABLE_LOG_DATA.
                            Case PLCEvent.TEST_FAILED, PLCEvent.TEST_PASSED, PLCEvent.TEST_MANUALLY_SKIPPED
                                Try
                                    Dim test_result As String
                                    Dim response_case_ok As Integer
                                    Dim test_success As Boolean = False

                                    ' Passed maps to test bit "01" and TEST_BIT_WRITTEN_HIGH.
                                    ' Failed and skipped map to "00" and their own Ok codes, but
                                    ' that value is never sent because only a passed test writes
                                    ' to the flasher.
                                    If event_record.EventCode = PLCEvent.TEST_PASSED Then
                                        test_result = "01"
                                        response_case_ok = VBEvent.Ok.TEST_BIT_WRITTEN_HIGH
                                        test_success = True

                                    ElseIf event_record.EventCode = PLCEvent.TEST_FAILED Then
                                        test_result = "00"
                                        response_case_ok = VBEvent.Ok.TEST_BIT_WRITTEN_LOW
                                        test_success = False

                                    ElseIf event_record.EventCode = PLCEvent.TEST_MANUALLY_SKIPPED Then
                                        test_result = "00"
                                        response_case_ok = VBEvent.Ok.TEST_BIT_MANUALLY_SKIPPED
                                        test_success = False
                                    End If

                                    ' This starts as True so that, when no test group is
                                    ' configured, the test bit is still handled. It turns False
                                    ' only when a group exists and the database confirmation is
                                    ' missing.
                                    Dim logg_succesfull As Boolean = True

                                    If Me.test_result_process_value_group <> -1 Then
                                        logg_succesfull = False

                                        ' Throws if the valve id link is not configured. The Catch
                                        ' below maps the exception through GetVbEventErrorCodes,
                                        ' which gives UNKOWN.
                                        Dim id_int As Integer = Me.dictProcess_parameters(Me.valve_id_record_link).vtqItem.Value

                                        ' All values are logged in one transaction: one statement
                                        ' per parameter of the configured group on this machine,
                                        ' each tagged with the valve id. The batch ends with
                                        ' "select 1 as success" so the caller can confirm it
                                        ' reached the commit.
                                        Dim sql As StringBuilder = New StringBuilder
                                        sql.AppendLine("BEGIN TRAN")
                                        Me.OnLoggValue("Test results from group " & Me.test_result_process_value_group & ": ")
                                        For Each kvp As KeyValuePair(Of Integer, ProcessParameter) In Me.dictProcess_parameters
                                            If kvp.Value.Process_value_group_record_link = Me.test_result_process_value_group AndAlso Me.machine_id = kvp.Value.Machine_id Then
                                                sql.AppendLine(kvp.Value.create_logg_value_sql(kvp.Value.vtqItem.Value.ToString, kvp.Value.vtqItem.Quality, Now, id_int))
                                            End If

                                        Next

                                        sql.AppendLine("select 1 as success")
                                        sql.AppendLine("COMMIT TRAN")

                                        Me.OnLoggValue(vbCrLf & sql.ToString)

                                        Dim ds As DataSet

                                        ds = Me.ExecuteSqlQuery(sql.ToString, Me.connection_string, "", "NewDataTable", 15)
                                        ' Logging counts as successful only when ds_is_valid
                                        ' accepts the result and the first row of the first table
                                        ' has success = 1.
                                        logg_succesfull = ds_is_valid(ds) AndAlso ds.Tables(0).Rows(0).Item("success") = 1

                                        ' This is set unconditionally so that a failed log leaves
                                        ' UNABLE_LOG_DATA as the response. Every successful path
                                        ' below replaces it.
                                        response_case = VBEvent.ErrorCodes.UNABLE_LOG_DATA

                                    Else
                                        Me.OnLoggValue("Unable to logg test result. No test group given.")
                                    End If

                                    If logg_succesfull Then

                                        If test_success Then
                                            'Write to file-name
                                            Me.OnLoggValue("Write test bit to " & test_result)
                                            Dim program_file_name As String 'As configured for flasher (eg. _lock)
                                            ' With locking on, the test bit is written through
                                            ' A123_data_lock.uni (for part "A123"). That file
                                            ' exists on the flasher only if CHANGE_FLASHER_FILES
                                            ' generated lock files.
                                            If Me.lock_on_test_bit Then
                                                program_file_name = flasherLockPath
                                            Else
                                                program_file_name = flasherDataPath
                                            End If

                                            Me.OnLoggValue("Writing testbit with file " & program_file_name)
                                            Dim writeAction As WriteValuesAction = New WriteValuesAction(Me.flasher_ip_address, Me.flasher_port, program_file_name)
                                            writeAction.TestBit = test_result


                                            If Await writeAction.Perform Then

                                                ' Perform can succeed while the flasher's response
                                                ' still reports failure. That case maps to
                                                ' SEGGER_INTERNAL and is not retried.
                                                If writeAction.LastResponse.Ok Then

                                                    Me.OnLoggValue("Test bit written")
                                                    response_case = response_case_ok

                                                Else
                                                    Me.OnLoggValue("Unable to write test bit. " & vbCrLf & writeAction.LastResponse.ToString)
                                                    response_case = VBEvent.ErrorCodes.SEGGER_INTERNAL
                                                End If

                                            Else

                                                ' As with the other actions, code 255 gives
                                                ' ERROR_WHILE_FLASHING and so another attempt.
                                                If writeAction.LastResponse.ErrorCode = 255 Then
                                                    response_case = VBEvent.ErrorCodes.ERROR_WHILE_FLASHING

                                                Else
                                                    response_case = VBEvent.ErrorCodes.SEGGER_INTERNAL
                                                End If

                                                Me.OnLoggValue("Failed writeing test bit. " & writeAction.LastResponse.ToString)
                                            End If

                                        Else

                                            ' Failed and skipped tests need only the database log,
                                            ' so they report their Ok code without contacting the
                                            ' flasher.
                                            response_case = response_case_ok


                                        End If
                                    Else
                                        Me.OnLoggValue("Failed to log test results to database. Unable to proceed. Should this be a setting?")
                                    End If


                                Catch ex As Exception
                                    Me.OnLoggValue("Unable to write test bit. Message: " & ex.Message)
                                    response_case = Me.GetVbEventErrorCodes(ex)
                                End Try


                            ' An unknown code is answered with PLC_ERROR, and because PLC_ERROR is
                            ' not in RetryCodes it is not retried.
                            Case Else
                                Me.OnLoggValue("Event " & event_record.ToString & " is not supported.")
                                response_case = VBEvent.ErrorCodes.PLC_ERROR
                        End Select


                    Catch ex As Exception
                        Me.OnLoggValue("Exception when handling event: " & event_record.ToString & ", message: ")
                        Dim inner_ex As Exception = ex
                        While inner_ex IsNot Nothing
                            Me.OnLoggValue(inner_ex.Message)
                            inner_ex = inner_ex.InnerException
                        End While

                        response_case = Me.GetVbEventErrorCodes(ex)
                    End Try

                    ' retries is decremented after every attempt, whatever the result, so the
                    ' 3-attempt limit counts successes and failures alike.
                    retries -= 1
                    ' The attempt repeats only while attempts remain and the code is
                    ' ERROR_WHILE_FLASHING. Any success or other error goes straight to the
                    ' response write.
                    If retries > 0 And Me.RetryCodes.Contains(response_case) Then
                        Continue Do
                    End If

                    Exit Do
                Loop

                'Return Parameter to PLC
                Me.OnLoggValue("Response: " & response_case)
                ' Exactly one code is written per handled event, after all retries. The key was
                ' confirmed to exist before the attempts began.
                Me.WriteOpcValue(Me.dictProcess_parameters(Me.vb_event_record_link), response_case)


            Catch ex As Exception
                Me.OnLoggValue("Exception in DoWork, We should not be getting this error. It probably means that the PLC and fensavo will get out of sync. Message: " & ex.Message)

            End Try

            event_record = Me.processValueChangeQueue.Pop
        End While

        ' The time covers every event handled in this run, not one event.
        Dim eventDuration = (Now - ApplicationStartTime).TotalMilliseconds
        If eventDuration > 0 Then
            Me.OnLoggValue("Event duration " & eventDuration)
        End If

    End Sub

End Class
