''' <summary>
''' Turns PLC login signals into fensavo calls for one machine. ProcessValueChanged queues changes
''' on the login trigger record or the employee id record, and DoWork drains and handles them. A
''' nonzero login trigger sends the current employee id and pin code for verification, then writes 3
''' on success or 2 on failure to the response record. An employee id changed to 0 signs every user
''' out of this machine. ReloadSettings supplies the id, pin code and response record numbers, while
''' the trigger record number comes from the constructor.
''' </summary>
Public Class PinCodeModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Held by reference to the caller's dictionary, so DoWork and the handlers read current values
    ''' from it by record number.
    ''' </summary>
    Dim dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Dim machine_id As String
    Dim employee_id_link As Integer
    Dim employee_password_link As Integer
    Dim response_process_value_link As Integer
    Dim login_attempt_link As Integer
    Dim employee_password_module_setting As String = "employee_password"
    Dim employee_id_module_setting As String = "employee_id"
    Dim response_process_value_link_module_setting As String = "response_process_value"
    ''' <summary>
    ''' Carries changed parameters from ProcessValueChanged to DoWork, with MaxSize set to 1000 in
    ''' the constructor.
    ''' </summary>
    Dim queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)

    ''' <summary>
    ''' An employee id equal to this value is treated as a logout of all users on the machine.
    ''' </summary>
    Dim employee_logout_value As Integer = 0

    ''' <summary>
    ''' record_link is the login trigger record, and the other links come from ReloadSettings.
    ''' </summary>
    Sub New(machine_id As String, record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters
        moduleName = "PinCodeModule"
        loggFile = moduleName & "_" & machine_id
        Me.login_attempt_link = record_link

        queueProcess_parameter_changes.MaxSize = 1000

    End Sub

    ''' <summary>
    ''' Ignores every change until ReloadSettings has set a pin code link other than -1. Only the
    ''' login trigger and employee id records are queued for DoWork, and the function returns False
    ''' in every path, including after queuing.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False

            If Me.employee_password_link = -1 Then Return False

            If processValue.Record_no = Me.login_attempt_link OrElse
                processValue.Record_no = Me.employee_id_link Then

                queueProcess_parameter_changes.addValue(processValue)
            Else
                Return False
            End If

        Catch ex As Exception
            OnLoggValue("Exception in PalletChangeModule - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False

    End Function

    ''' <summary>
    ''' Reads each link with a lowercased key and converts it to Integer. Any exception, such as a
    ''' missing key or a value that is not a number, logs the key and sets that link to -1, which
    ''' DoWork treats as unconfigured.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()

        If Me.ModuleSettings Is Nothing Then Return

        OnLoggValue("-----Start loading module settings-----")
        Try

            Me.employee_password_link = Me.ModuleSettings(Me.employee_password_module_setting.ToLower)
        Catch ex As Exception
            Me.OnLoggValue("employee_password_link settings, missing: " & Me.employee_password_module_setting.ToLower)
            Me.employee_password_link = -1
        End Try

        Try
            Me.employee_id_link = Me.ModuleSettings(Me.employee_id_module_setting.ToLower)
        Catch ex As Exception
            Me.OnLoggValue("employee_id_link settings, missing: " & Me.employee_id_module_setting.ToLower)
            Me.employee_id_link = -1
        End Try

        Try

            Me.response_process_value_link = Me.ModuleSettings(Me.response_process_value_link_module_setting.ToLower)
        Catch ex As Exception
            Me.OnLoggValue("response_process_value_link settings, missing: " & Me.response_process_value_link_module_setting.ToLower)
            Me.response_process_value_link = -1
        End Try

        OnLoggValue("-----Stop loading module settings-----")


    End Sub

    ''' <summary>
    ''' Returns without draining the queue until all three settings links are configured and present
    ''' in the dictionary, so queued changes wait there until the settings are valid.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try

            If dictProcess_parameters Is Nothing Then Return
            If Me.response_process_value_link = -1 Then Return
            If Me.employee_id_link = -1 Then Return
            If Me.employee_password_link = -1 Then Return

            If Me.dictProcess_parameters.ContainsKey(Me.employee_id_link) = False OrElse
                Me.dictProcess_parameters.ContainsKey(Me.response_process_value_link) = False OrElse
                Me.dictProcess_parameters.ContainsKey(Me.employee_password_link) = False Then Return


            ' Pops until Pop returns Nothing, so every change queued before that point is handled
            ' in this call.
            Dim SystemParameter1 As ProcessParameter = Me.queueProcess_parameter_changes.Pop
            While SystemParameter1 IsNot Nothing

                OnLoggValue("DoWork - " & SystemParameter1.Record_no & " - " & SystemParameter1.Parameter_name & " changed to " & SystemParameter1.vtqItem.Value)

                ' A record used as both trigger and employee id runs both handlers, the login
                ' first.
                If SystemParameter1.Record_no = Me.login_attempt_link Then OnLoggValue("DoWork - Handle login attempt.") : Me.HandleLoginAttempt(SystemParameter1)

                If SystemParameter1.Record_no = Me.employee_id_link Then OnLoggValue("DoWork - Handle employee change.") : Me.HandleEmployeeChange(SystemParameter1)

                SystemParameter1 = Me.queueProcess_parameter_changes.Pop


            End While

        Catch ex As Exception
            OnLoggValue("Exception in PinCodeModule - DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub HandleEmployeeChange(processParameter As ProcessParameter)
        Try

            OnLoggValue("HandleEmployeeChange - employee number changed to: " & processParameter.vtqItem.Value)

            ' Compared with 0. Any other id is only logged, because logins are handled through the
            ' trigger record.
            If processParameter.vtqItem.Value = Me.employee_logout_value Then
                'employee_logout_value = 0
                OnLoggValue("HandleEmployeeChange - employee number changed to employee_logout_value: " & Me.employee_logout_value & ". Log out all users on this machine.")
                ' Uses the shared web service object with the shared company id and key rather
                ' than JSON send data, and the response text is only logged.
                Dim logged_out_data As String = modShared.objws.fensavo_sign_out_all(modShared.StrCompany_id, modShared.StrCompany_key, Me.machine_id)
                OnLoggValue("HandleEmployeeChange - : Called fensavo_sign_out_all with response: " & logged_out_data & ".")
            Else
                OnLoggValue("HandleEmployeeChange - employee number not changed to employee_logout_value: " & Me.employee_logout_value & ".")
            End If

        Catch ex As Exception
            OnLoggValue("Exception in PinCodeModule - HandleEmployeeChange, message: " & ex.Message)
        End Try
    End Sub

    Private Sub HandleLoginAttempt(processParameter As ProcessParameter)
        Try


            Dim login_trigger_value As Integer = processParameter.vtqItem.Value

            OnLoggValue("login_trigger_value = " & login_trigger_value)

            ' A trigger of 0 writes no response at all, so the PLC gets a result only for nonzero
            ' triggers.
            If login_trigger_value <> 0 AndAlso dictProcess_parameters.ContainsKey(Me.employee_id_link) = True Then


                Dim EmployeeId As Integer
                ' A read that throws, for example when the parameter has no value yet, falls back
                ' to 0, and the request is still sent.
                Try
                    EmployeeId = dictProcess_parameters(Me.employee_id_link).vtqItem.Value
                Catch ex As Exception
                    EmployeeId = 0
                End Try
                OnLoggValue("EmployeeId = " & EmployeeId)

                Dim EmployeePassword As Integer
                Try

                    EmployeePassword = dictProcess_parameters(Me.employee_password_link).vtqItem.Value
                Catch ex As Exception
                    EmployeePassword = 0
                End Try
                OnLoggValue("EmployeePassword = ****")


                Dim verify_employee_code_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.verify_employee_with_pin_code)
                verify_employee_code_data.AddValue("employee", EmployeeId)
                verify_employee_code_data.AddValue("pin_code", EmployeePassword)
                verify_employee_code_data.AddValue("login", True)
                verify_employee_code_data.AddValue("machine_id", machine_id)

                OnLoggValue("Verify employee and pin_code for employee: " & EmployeeId)

                Dim operator_info As FensavoReturnData = verify_employee_code_data.Execute()
                OnLoggValue("Response: " & operator_info.ToString)
                Dim response_process_value As Integer
                ' Any valid response writes 3 and any invalid one writes 2. An exception from the
                ' call skips the write entirely and is only logged.
                If operator_info.ValidReturnData Then
                    'Success
                    response_process_value = 3

                Else
                    'Fail

                    response_process_value = 2


                End If

                WriteOpcValue(dictProcess_parameters(Me.response_process_value_link), response_process_value)

            End If

        Catch ex As Exception
            OnLoggValue("Exception in PinCodeModule - HandleLoginAttempt, message: " & ex.Message)
        End Try
    End Sub

End Class
