' Runs a handshake with a controller over OPC values to print labels through an EvoLabel web API.
' When the flag record changes, ProcessValueChanged starts the worker. DoWork acts only if the
' flag reads the print value. It then waits for the controller, builds the label variables from
' the mapped process records, and posts them with a bearer token. Finally it writes an OK or error
' value back to the same flag. Settings from ReloadSettings supply the API address, the
' credentials, the printer id, the layout and the variable-to-record map. The login token is
' cached in a field and shared across prints.
Imports DevExpress.Charts.Native
Imports DevExpress.Utils.CommonDialogs
Imports System.Data.OleDb
Imports System.Net
Imports System.Reflection
Imports System.Threading
Imports System.Data.SqlClient
Public Class FrontEvoLabelPrinter
    Inherits CommunicationModule

    ''' <summary>
    ''' Shared table of process values keyed by record number; both the flag record and every mapped
    ''' variable record are looked up here.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String

    Private api_url As String
    ''' <summary>
    ''' Setting keys are lowercased before lookup in ReloadSettings, so these names must match the
    ''' lowercase keys in the module settings.
    ''' </summary>
    Private api_url_module_setting As String = "url"
    Private api_user As String
    Private api_user_module_setting As String = "user"
    Private api_password As String
    Private api_password_module_setting As String = "password"
    ''' <summary>
    ''' Cached bearer token reused across prints; an empty value makes GetApiToken log in again on
    ''' the next send.
    ''' </summary>
    Private api_token As String

    Private front_print_flag_record_no As Integer

    Private front_evo_printer_id As Integer
    Private front_evo_printer_id_module_setting As String = "front_evo_printer_id"
    Private front_layout_name As String
    Private front_layout_name_module_settings As String = "front_layout_name"

    ''' <summary>
    ''' Label variable names; each one that exists as a module setting maps to a record number whose
    ''' current value is sent under that name.
    ''' </summary>
    Private front_mapping_names_module_settings() As String = {"pallantal", "artikelkod", "benamning1", "benamning2", "sscc", "batchnr", "content", "count", "datum"}

    Private dictMapping As New Dictionary(Of String, Integer)

    ''' <summary>
    ''' Handshake values on the flag record: the controller sets 1 to request a print, and this
    ''' module answers with 2 on success or 3 on failure.
    ''' </summary>
    Private PRINT_FLAG_PRINT As Integer = 1
    Private PRINT_FLAG_OK As Integer = 2
    Private PRINT_FLAG_ERROR As Integer = 3

    ''' <summary>
    ''' The given record number is the flag record; the module name embeds it and the machine id and
    ''' doubles as the log file name, so each instance logs separately.
    ''' </summary>
    Sub New(machine_id As String, record_no As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(1000)

        front_print_flag_record_no = record_no

        Me.dictProcess_parameters = dictProcess_parameters
        Me.machine_id = machine_id

        moduleName = "FrontEvoLabelPrinter_" & machine_id & "_" & front_print_flag_record_no
        loggFile = moduleName

        ' This callback is process-wide, so it applies to every HTTPS call in the process; it
        ' accepts a server certificate only when there are no policy errors.
        System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf CertificateValidationCallBack
    End Sub

    ''' <summary>
    ''' Only a change on the flag record starts the worker; every path returns False.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try

            If processValue Is Nothing Then Return False


            If processValue.Record_no = front_print_flag_record_no Then
                StartWorker()
            Else
                Return False
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Each setting is read in its own Try, so a missing or unconvertible key is logged and
    ''' replaced by a fallback ("", -1 or "default") without stopping the rest.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings Is Nothing Then Exit Sub

        OnLoggValue("-----Start loading module settings-----")

        Try
            api_url = ModuleSettings(api_url_module_setting.ToLower)
            OnLoggValue("api_url: " & api_url)
        Catch ex As Exception
            OnLoggValue("api_url_module_setting settings, missing: " & api_url_module_setting.ToLower)
            api_url = ""
        End Try

        Try
            api_user = ModuleSettings(api_user_module_setting.ToLower)
            OnLoggValue("api_user: " & api_user)
        Catch ex As Exception
            OnLoggValue("api_user_module_setting settings, missing: " & api_user_module_setting.ToLower)
            api_user = ""
        End Try

        Try
            api_password = ModuleSettings(api_password_module_setting.ToLower)
            OnLoggValue("api_password: " & If(String.IsNullOrEmpty(api_password), "", "********"))
        Catch ex As Exception
            OnLoggValue("api_password_module_setting settings, missing: " & api_password_module_setting.ToLower)
            api_password = ""
        End Try

        Try
            front_evo_printer_id = ModuleSettings(front_evo_printer_id_module_setting.ToLower)
            OnLoggValue("front_evo_printer_id: " & front_evo_printer_id)
        Catch ex As Exception
            OnLoggValue("front_evo_printer_id settings, missing: " & front_evo_printer_id_module_setting.ToLower)
            front_evo_printer_id = -1
        End Try

        Try
            front_layout_name = ModuleSettings(front_layout_name_module_settings.ToLower)
            OnLoggValue("front_evo_printer_id: " & front_layout_name)
        Catch ex As Exception
            OnLoggValue("front_evo_printer_id settings, missing: " & front_layout_name_module_settings.ToLower)
            front_layout_name = "default"
        End Try

        ' A mapping is added only once, so a later reload keeps the first record number for a name
        ' that is already mapped; names absent from the settings are never sent.
        For Each setting In front_mapping_names_module_settings
            If ModuleSettings.ContainsKey(setting) Then
                If dictMapping.ContainsKey(setting) = False Then
                    OnLoggValue("Adding " & setting & " with value " & ModuleSettings(setting) & " to parameter map.")
                    dictMapping.Add(setting, ModuleSettings(setting))
                End If
            End If
        Next

        OnLoggValue("-----Stop loading module settings-----")

    End Sub

    ''' <summary>
    ''' Nothing happens until the credentials, the URL and the flag record are all present.
    ''' </summary>
    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            If String.IsNullOrEmpty(api_user) Then Exit Sub
            If String.IsNullOrEmpty(api_password) Then Exit Sub
            If String.IsNullOrEmpty(api_url) Then Exit Sub
            If dictProcess_parameters Is Nothing Then Exit Sub
            If dictProcess_parameters.ContainsKey(front_print_flag_record_no) = False Then Exit Sub

            ' Once 2 or 3 is written back the flag no longer reads 1, so the same request is not
            ' printed twice; the controller must set 1 again.
            If FlagIsHigh() Then

                ' Give the controller time to populate the variables
                Thread.Sleep(3000)

                Dim parameters As PrintParameters = GetPrintParameters()
                If (parameters IsNot Nothing) Then
                    OnLoggValue("Parameters: " & vbCrLf & parameters.ToString())
                    If SendToPrinter(parameters) Then
                        OnLoggValue("Sent to printer Ok.")
                        WriteFlag(PRINT_FLAG_OK)
                    Else
                        OnLoggValue("Sent to printer NotOk")
                        WriteFlag(PRINT_FLAG_ERROR)
                    End If
                Else
                    OnLoggValue("Unable to load print parameters")
                    WriteFlag(PRINT_FLAG_ERROR)
                End If
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)

        End Try
    End Sub


    ''' <summary>
    ''' Up to two attempts with a token check before each. For example, a stale token gives 401 on
    ''' attempt 1, which clears the token, so attempt 2 logs in first and posts again.
    ''' </summary>
    Private Function SendToPrinter(parameters As PrintParameters) As Boolean
        Try
            Dim maxRetries As Integer = 2
            Dim retry As Integer = 0

            While retry < maxRetries
                GetApiToken()

                OnLoggValue("Attempt " & retry + 1 & " to PopulateStoredLayout")

                If PopulateStoredLayout(parameters) Then
                    Return True
                End If

                retry = retry + 1
            End While

            OnLoggValue("Unable to PopulateStoredLayout after " & retry & " attempts.")

            Return False


        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - SendToPrinter, message: " & ex.Message)
        End Try

        Return False
    End Function

    Private Function PopulateStoredLayout(parameters As PrintParameters) As Boolean
        Try

            ' With printer id 7 the path is /api/evolabel/7/populatestoredlayout; a missing
            ' setting leaves -1 in the path.
            Dim api As String = "/api/evolabel/" & front_evo_printer_id & "/populatestoredlayout"

            Dim message As ApiMessage = New ApiMessage(Newtonsoft.Json.JsonConvert.SerializeObject(parameters), api_url & api)
            Dim response As ApiResponse = message.Post(api_token, "application/json")

            Select Case response.StatusCode
                Case 200
                    OnLoggValue("StatusCode: " & response.StatusCode & ", response: " & response.Response)
                    Return True
                Case 401
                    OnLoggValue("StatusCode: " & response.StatusCode & ", response: " & response.Response & ", clear api_token to get a new one.")
                    ' Clearing the token makes the next GetApiToken call in the SendToPrinter loop
                    ' fetch a fresh one.
                    api_token = ""
                    Return False
                Case Else
                    OnLoggValue("StatusCode: " & response.StatusCode & ", response: " & response.Response)
                    Return False
            End Select

        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - SendProcessValueTAPI, message: " & ex.Message)
        End Try

        Return False
    End Function

    Private Function WriteFlag(flag As Integer) As Boolean
        ' Indexes the dictionary directly; DoWork has already confirmed the flag record exists
        ' before this is reached.
        Return WriteOpcValue(dictProcess_parameters(front_print_flag_record_no), flag)
    End Function

    Private Function FlagIsHigh() As Boolean
        Return ReadOpcValue(dictProcess_parameters(front_print_flag_record_no)) = PRINT_FLAG_PRINT
    End Function

    ''' <summary>
    ''' Builds the request from the layout name plus one variable per mapped record found in the
    ''' dictionary. A record that fails to read is logged and left out, and the others are still
    ''' sent.
    ''' </summary>
    Private Function GetPrintParameters() As PrintParameters
        Dim parameters As New PrintParameters()

        parameters.layoutName = front_layout_name
        For Each element In dictMapping
            If dictProcess_parameters.ContainsKey(element.Value) Then

                Try
                    ' The OPC value is passed as the variable's string value.
                    parameters.AddVariable(element.Key, ReadOpcValue(dictProcess_parameters(element.Value)))
                Catch ex As Exception
                    OnLoggValue("Exception in " & moduleName & " - GetPrintParameters, message: " & ex.Message)
                End Try


            End If
        Next

        Return parameters
    End Function

    Function CertificateValidationCallBack(sender As Object, ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Logs in only when no token is cached and keeps the returned token. A non-200 reply, an empty
    ''' body or an exception leaves the token empty, so the next attempt tries to log in again.
    ''' </summary>
    Private Sub GetApiToken()
        If String.IsNullOrEmpty(api_token) Then

            Try
                Dim message As APILogin
                Dim api As String = "/api/authentication/login"

                ' The login body carries the configured user and password plus the company id held
                ' by the base module.
                message = New APILogin(api_user, api_password, StrCompany_id)

                OnLoggValue("No token found. Fetching new from " & api_url & api)

                Dim url As ApiMessage = New ApiMessage(Newtonsoft.Json.JsonConvert.SerializeObject(message), api_url & api)
                Dim response As ApiResponse = url.Post("", "application/json")

                If response.StatusCode = 200 Then
                    Dim result As APILoginResponse = Newtonsoft.Json.JsonConvert.DeserializeObject(Of APILoginResponse)(response.Response)
                    If result IsNot Nothing Then
                        api_token = result.token
                        OnLoggValue("New token received")
                    Else
                        api_token = ""
                    End If
                Else
                    api_token = ""
                End If

                If String.IsNullOrEmpty(api_token) Then OnLoggValue("Unable to get new api_token. HTTPCode: " & response.StatusCode & ", response: " & response.Response)

            Catch ex As Exception
                OnLoggValue("Exception in GetAPIToken, message: " & ex.Message)
                api_token = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Serialized by Newtonsoft as a JSON object with the fields layoutName, copies (always 1 here)
    ''' and variables as a name-to-value map; this is both the request body and the logged text.
    ''' </summary>
    Private Class PrintParameters
        Public layoutName As String
        Public copies As Integer = 1
        Public variables As New Dictionary(Of String, String)()

        ''' <summary>
        ''' A repeated key overwrites the earlier value instead of throwing.
        ''' </summary>
        Public Sub AddVariable(key As String, value As String)
            If variables.ContainsKey(key) Then
                variables(key) = value
            Else
                variables.Add(key, value)
            End If
        End Sub

        Public Overrides Function ToString() As String
            Return Newtonsoft.Json.JsonConvert.SerializeObject(Me)
        End Function
    End Class
End Class
