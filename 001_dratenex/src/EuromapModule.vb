' Runs a robot-to-PLC handshake over OPC process parameters for one machine. When the robot asks
' for a program, the worker reads a program id from the robot data record and asks the fensavo
' euromap function to upload that program's mold data to this machine. It then writes a command
' and status pair back to the PLC records. ProcessValueChanged only starts the worker, and DoWork
' picks the write or reset branch from the current robot and PLC command values. Each upload is
' tracked in a server integration log, and ReloadSettings must load the three record links before
' VerifySettings lets DoWork run.
Imports System.IO

Public Class EuromapModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Held by reference to the caller's dictionary, so DoWork reads the values the caller keeps
    ''' current, keyed by record number.
    ''' </summary>
    Dim dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Dim machine_id As String
    ''' <summary>
    ''' Record number of the robot command. It is set from the constructor argument, not from
    ''' settings, and changes on it are what start the worker.
    ''' </summary>
    Dim rob_command_record_link As Integer
    ''' <summary>
    ''' ReloadSettings sets this and the two PLC links below to -1 when their setting is missing or
    ''' not an integer, and VerifySettings treats -1 as not configured.
    ''' </summary>
    Dim rob_data_record_link As Integer = -1
    Dim rob_data_record_link_module_setting As String = "rob_data_record_link"
    Dim plc_command_record_link As Integer
    Dim plc_command_record_link_module_setting As String = "plc_command_record_link"
    Dim plc_data_record_link As Integer
    Dim plc_data_record_link_module_setting As String = "plc_data_record_link"
    ''' <summary>
    ''' Sent as the feature value of every euromap request.
    ''' </summary>
    Dim EUROMAP_FEATURE As String = "upload_mold_data"

    ''' <summary>
    ''' Values the robot writes to the robot command record: 1 asks for a program load and 0 clears
    ''' the request.
    ''' </summary>
    Private Class ROB_COMMAND
        Public Shared NO_NEW_PROGRAM As Integer = 0
        Public Shared NEW_PROGRAM As Integer = 1
    End Class

    ''' <summary>
    ''' Values written to the PLC command record. IsWriteProgram requires READY and IsResetFlags
    ''' requires COMPLETED, so the record alternates between them over one load cycle.
    ''' </summary>
    Private Class PLC_COMMAND
        Public Shared READY As Integer = 0
        Public Shared COMPLETED As Integer = 1
    End Class
    ''' <summary>
    ''' Result codes written to the PLC data record together with each PLC command.
    ''' </summary>
    Private Class PLC_DATA
        Public Shared NO_DATA As Integer = 0
        Public Shared PROGRAM_LOADED As Integer = 1
        Public Shared NO_PROGRAM_FOUND As Integer = 3
        Public Shared MACHINE_NOT_READY As Integer = 4
        Public Shared COMMUNICATION_PROBLEM As Integer = 5
    End Class

    Public ReadOnly Property MachineId As String
        Get
            Return machine_id
        End Get
    End Property

    Public Sub ResetTimer()
        Me.tmrTimer.Stop()
        Me.tmrTimer.Start()

    End Sub





    ''' <summary>
    ''' The base constructor gets 1000. The two PLC links and the robot data link come from
    ''' ReloadSettings, not from here, and VerifyOpcWrite is switched off for this module's OPC
    ''' writes.
    ''' </summary>
    Sub New(machine_id As String, process_value_record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)

        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        Me.rob_command_record_link = process_value_record_link
        moduleName = "EuromapModule"
        Me.loggFile = Me.moduleName & "_" & machine_id
        Me.VerifyOpcWrite = False

    End Sub

    ''' <summary>
    ''' Starts the worker only when the changed value is the robot command record, but any other
    ''' non-null value still returns True without work. Returns False for Nothing or when an
    ''' exception is caught.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False


            If processValue.Record_no = Me.rob_command_record_link Then

                StartWorker()

            End If
            Return True
        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - ProcessValueChanged, message: " & ex.Message)
        End Try

        Return False

    End Function

    ''' <summary>
    ''' Returns True only when the dictionary exists, each settings-driven link is not -1 and has a
    ''' parameter in it, and the robot command parameter already holds a value. Otherwise DoWork
    ''' skips the whole cycle and nothing is written to the PLC.
    ''' </summary>
    Private Function VerifySettings() As Boolean

        If dictProcess_parameters Is Nothing Then
            'No paremeters on machine
            Return False
        End If
        If Me.rob_data_record_link = -1 Then
            'Not settings for this module
            Return False
        End If
        If Not dictProcess_parameters.ContainsKey(Me.rob_data_record_link) Then
            'parameter does not exist on machine
            Return False
        End If
        If Me.plc_data_record_link = -1 Then
            'Not settings for this module
            Return False
        End If
        If Not dictProcess_parameters.ContainsKey(Me.plc_data_record_link) Then
            'parameter does not exist on machine
            Return False
        End If
        If Me.plc_command_record_link = -1 Then
            'Not settings for this module
            Return False
        End If
        If Not dictProcess_parameters.ContainsKey(Me.plc_command_record_link) Then
            'parameter does not exist on machine
            Return False
        End If


        ' Without a value here, the Value reads in IsWriteProgram and IsResetFlags would throw.
        If dictProcess_parameters(rob_command_record_link).vtqItem Is Nothing Then
            'On startup
            Return False
        End If
        Return True

    End Function


    ''' <summary>
    ''' Runs one cycle of the handshake. Example: robot command 1 and PLC command 0 with program id
    ''' 57 trigger an upload that ends with PLC command 1 and a result code. Once the robot sets its
    ''' command back to 0 while the PLC command is 1, the next cycle writes 0 and NO_DATA. Any other
    ''' combination writes nothing.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try

            If VerifySettings() = False Then Return

            If IsWriteProgram() Then

                ' The program id comes from the robot data record, converted to Integer from the
                ' parameter value.
                Dim program_id As Integer = dictProcess_parameters(Me.rob_data_record_link).vtqItem.Value

                ' Opens a log entry before the call. The returned record number, or -1 if the
                ' insert failed, is passed to each later update so that update closes this entry.
                Dim integration_log_record_no As Integer = Me.UpdateIntegrationLog("new", "Write program " & program_id, "")

                ' Ids of zero or below skip the server call and go straight to NO_PROGRAM_FOUND.
                If program_id > 0 Then

                    Dim euromap_request As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_euromap)
                    euromap_request.AddValue("feature", Me.EUROMAP_FEATURE)
                    euromap_request.AddValue("machine_id", machine_id)
                    euromap_request.AddValue("program_id", program_id)
                    ' 2 * 60 * 1000 = 120000, a two-minute timeout in milliseconds for the upload
                    ' call.
                    euromap_request.Timeout = 2 * 60 * 1000


                    OnLoggValue("Performing " & euromap_request.ToString)
                    OnLoggValue("On data: " & Me.EUROMAP_FEATURE & ", " & machine_id & ", " & program_id)

                    ' Each outcome below, including an exception from the call, ends by writing
                    ' COMPLETED with a result code.
                    Try

                        'Execute and get the return data in json format
                        Dim return_data As FensavoReturnData = euromap_request.Execute

                        'Verify validation of return data
                        If return_data.ValidReturnData() Then
                            Me.UpdateIntegrationLog("ok", "Program " & program_id & " loaded to machine " & machine_id, "Response: " & return_data.ToString, integration_log_record_no)
                            Me.SetPlcResponse(PLC_COMMAND.COMPLETED, PLC_DATA.PROGRAM_LOADED)
                            OnLoggValue("Program " & program_id & " loaded to machine " & machine_id & ". Response: " & return_data.ToString)


                        ElseIf return_data.call_code = 6 AndAlso return_data.call_message.Contains("No file found") Then
                            'Not found
                            'Return of no file found when letting server search for address with feature upload_mold_data

                            Me.UpdateIntegrationLog("error", "Program " & program_id & " not found in fensavo", "Response: " & return_data.ToString, integration_log_record_no)
                            ' Only server code 6 with a "No file found" message is reported as
                            ' NO_PROGRAM_FOUND. This branch closes the entry opened above.
                            Me.SetPlcResponse(PLC_COMMAND.COMPLETED, PLC_DATA.NO_PROGRAM_FOUND)

                            OnLoggValue("Program " & program_id & " not found in fensavo. Response: " & return_data.ToString)

                        Else
                            ' Any other invalid response, whatever its code, is reported to the
                            ' PLC as COMMUNICATION_PROBLEM.
                            Me.UpdateIntegrationLog("error", "Unable to load program " & program_id & " to machine " & machine_id, "Response: " & return_data.ToString, integration_log_record_no)
                            OnLoggValue("Unable to load program " & program_id & " to machine " & machine_id & ". Response: " & return_data.ToString)
                            'not known error
                            Me.SetPlcResponse(PLC_COMMAND.COMPLETED, PLC_DATA.COMMUNICATION_PROBLEM)
                        End If

                    Catch ex As Exception
                        'Unexpected error
                        OnLoggValue("Exception in EuromapModule - When writing response, message: " & ex.Message)
                        ' Closes the same log entry as an error.
                        Me.UpdateIntegrationLog("error", "Exception when loading " & program_id & " to machine " & machine_id, "Message: " & ex.Message, integration_log_record_no)
                        'not known error
                        Me.SetPlcResponse(PLC_COMMAND.COMPLETED, PLC_DATA.COMMUNICATION_PROBLEM)
                    End Try
                Else
                    'Not found
                    Me.SetPlcResponse(PLC_COMMAND.COMPLETED, PLC_DATA.NO_PROGRAM_FOUND)
                End If

            ElseIf IsResetFlags() Then
                ' Clears the PLC side after the robot has withdrawn its request, so IsWriteProgram
                ' can match the next request.
                Me.SetPlcResponse(PLC_COMMAND.READY, PLC_DATA.NO_DATA)
            End If

        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' With record_no above -1 the call updates that entry and stamps end_time, and with the
    ''' default -1 it inserts a new entry with start_time. It returns the server's call_message
    ''' converted to Integer, which DoWork uses as the entry's record number. It returns -1 when the
    ''' response is invalid or an exception is caught, so a caller that passes that -1 back later
    ''' makes a second insert instead of an update.
    ''' </summary>
    Private Function UpdateIntegrationLog(status As String, message As String, note As String, Optional record_no As Integer = -1) As Integer
        Try
            Dim log_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.integration_log)

            If record_no > -1 Then
                log_data.AddValue("feature", "update")
                log_data.AddValue("record_no", record_no)
                log_data.AddValue("end_time", Now)
            Else
                log_data.AddValue("feature", "insert")
                log_data.AddValue("start_time", Now)
            End If
            log_data.AddValue("message", message)
            log_data.AddValue("note", note)


            log_data.AddValue("type", moduleName)
            log_data.AddValue("status", status)
            log_data.AddValue("machine_id", machine_id)
            ' max_time_minutes is 2, the same span as the two-minute request timeout in DoWork.
            log_data.AddValue("max_time_minutes", 2)

            Dim log_data_response As FensavoReturnData = log_data.Execute()

            If log_data_response.ValidReturnData() Then
                Return log_data_response.call_message
            End If
        Catch ex As Exception
            OnLoggValue("Exception in EuromapModule - UpdateIntergrationLog, message: " & ex.Message)
        End Try

        Return -1

    End Function

    ''' <summary>
    ''' Writes the command record before the data record. It then blocks the worker thread for 5000
    ''' ms, so DoWork does not return until five seconds after each response.
    ''' </summary>
    Private Sub SetPlcResponse(plc_command As Integer, plc_data As Integer)

        WriteOpcValue(Me.dictProcess_parameters(Me.plc_command_record_link), plc_command)
        WriteOpcValue(Me.dictProcess_parameters(Me.plc_data_record_link), plc_data)

        System.Threading.Thread.Sleep(5000)

    End Sub


    ''' <summary>
    ''' True when the robot has cleared its request (0) and the PLC still shows COMPLETED (1).
    ''' </summary>
    Private Function IsResetFlags() As Boolean
        Return (Me.dictProcess_parameters(Me.rob_command_record_link).vtqItem.Value = ROB_COMMAND.NO_NEW_PROGRAM) AndAlso (Me.dictProcess_parameters(Me.plc_command_record_link).vtqItem.Value = PLC_COMMAND.COMPLETED)
    End Function

    ''' <summary>
    ''' True when the robot requests a new program (1) and the PLC shows READY (0). DoWork checks
    ''' this first, and it cannot hold together with IsResetFlags because the PLC command cannot be
    ''' 0 and 1 at once.
    ''' </summary>
    Private Function IsWriteProgram() As Boolean
        Return (Me.dictProcess_parameters(Me.rob_command_record_link).vtqItem.Value = ROB_COMMAND.NEW_PROGRAM) AndAlso (Me.dictProcess_parameters(Me.plc_command_record_link).vtqItem.Value = PLC_COMMAND.READY)
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()

        ' Returns early and keeps the previous links when there are no module settings.
        If Me.ModuleSettings Is Nothing Then Return

        OnLoggValue("--- Load settings started ---")

        Try
            ' Each link is set to -1 before parsing, so a missing key, or a value Integer.Parse
            ' rejects, leaves it at -1. For example, a setting of "12" gives 12 and "abc" gives
            ' -1, and the logged value shows which.
            Me.rob_data_record_link = -1
            If Me.ModuleSettings.ContainsKey(Me.rob_data_record_link_module_setting) Then
                Me.rob_data_record_link = Integer.Parse(Me.ModuleSettings(Me.rob_data_record_link_module_setting))
            Else
                OnLoggValue(Me.rob_data_record_link_module_setting & " not provided. Unable to run module.")
            End If
        Catch ex As Exception
            OnLoggValue("Unable to load " & Me.rob_data_record_link_module_setting & ".")
        End Try
        OnLoggValue("rob_data_record_link: " & Me.rob_data_record_link)

        Try
            Me.plc_data_record_link = -1
            If Me.ModuleSettings.ContainsKey(Me.plc_data_record_link_module_setting) Then
                Me.plc_data_record_link = Integer.Parse(Me.ModuleSettings(Me.plc_data_record_link_module_setting))
            Else
                OnLoggValue(Me.plc_data_record_link_module_setting & " not provided. Unable to run module.")
            End If
        Catch ex As Exception
            OnLoggValue("Unable to load " & Me.plc_data_record_link_module_setting & ".")
        End Try
        OnLoggValue("plc_data_record_link: " & Me.plc_data_record_link)

        Try
            Me.plc_command_record_link = -1
            If Me.ModuleSettings.ContainsKey(Me.plc_command_record_link_module_setting) Then
                Me.plc_command_record_link = Integer.Parse(Me.ModuleSettings(Me.plc_command_record_link_module_setting))
            Else
                OnLoggValue(Me.plc_command_record_link_module_setting & " not provided. Unable to run module.")
            End If
        Catch ex As Exception
            OnLoggValue("Unable to load " & Me.plc_command_record_link_module_setting & ".")
        End Try
        OnLoggValue("plc_command_record_link: " & Me.plc_command_record_link)


        OnLoggValue("--- Load settings ended ---")

    End Sub

End Class
