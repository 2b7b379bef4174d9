' Forwards changes of selected process values to an HTTP API as JSON events. ProcessValueChanged
' queues parameters flagged Send_to_websocket whose record number is known. DoWork drains the
' queue on the worker, logging in for a token when none is held and posting each value to
' /api/event. The token is kept in api_token and cleared on a 401 response, so the next item
' triggers a fresh login. Until ReloadSettings has found a url, user and password, DoWork returns
' before touching the queue, so queued items stay queued.
Imports System.ComponentModel
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json

Public Class WebsocketModule
    Inherits CommunicationModule

    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)

    Private api_url As String
    ''' <summary>
    ''' These are the keys looked up, lowercased, in ModuleSettings for the url, user and password.
    ''' </summary>
    Private api_url_module_setting As String = "url"
    Private api_user As String
    Private api_user_module_setting As String = "user"
    Private api_password As String
    Private api_password_module_setting As String = "password"
    ''' <summary>
    ''' Empty or Nothing means no token is held, and GetApiToken logs in only then.
    ''' </summary>
    Private api_token As String


    ''' <summary>
    ''' A parameter already in the queue is not added again.
    ''' </summary>
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)

    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(100)
        Me.dictProcess_parameters = dictProcess_parameters
        moduleName = "WebsocketModule"
        loggFile = moduleName
        queueProcess_parameter_changes.MaxSize = 100000
        ' This replaces the application-wide ServicePointManager callback, so it applies to every
        ' HTTPS call in the process, not only this module's.
        System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf CertificateValidationCallBack

    End Sub

    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then Return False
            ' Parameters not flagged for sending, or with a record number missing from the
            ' dictionary, are not queued.
            If processValue.Send_to_websocket AndAlso dictProcess_parameters.ContainsKey(processValue.Record_no) Then
                If Not queueProcess_parameter_changes.Contains(processValue) Then
                    queueProcess_parameter_changes.addValue(processValue)
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings Is Nothing Then Return
        OnLoggValue("-----Start loading module settings-----")

        ' A lookup that throws is logged and leaves the field empty, which keeps DoWork idle.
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
            ' The password itself is not logged; a non-empty one appears as asterisks.
            OnLoggValue("api_password: " & If(String.IsNullOrEmpty(api_password), "", "********"))
        Catch ex As Exception
            OnLoggValue("api_password_module_setting settings, missing: " & api_password_module_setting.ToLower)
            api_password = ""
        End Try

        OnLoggValue("-----Stop loading module settings-----")
    End Sub

    Protected Overrides Sub DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            If String.IsNullOrEmpty(api_user) Then Return
            If String.IsNullOrEmpty(api_password) Then Return
            If String.IsNullOrEmpty(api_url) Then Return
            If dictProcess_parameters Is Nothing Then Return

            ' Each item is popped before the token check, so an item taken while no token can be
            ' obtained is not sent.
            Dim processParam As ProcessParameter = queueProcess_parameter_changes.Pop()

            While Not processParam Is Nothing

                ' This does nothing while a token is held; after a 401 has cleared it, it logs in
                ' again before sending the next item.
                GetApiToken()

                If Not String.IsNullOrEmpty(api_token) Then
                    SendProcessValueToAPI(processParam)
                End If

                processParam = queueProcess_parameter_changes.Pop()
            End While
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub SendProcessValueToAPI(ByRef processParam As ProcessParameter)
        ' Failures are caught here, so one bad item does not end the drain loop in DoWork.
        Try
            Dim api_url_process_parameter As String = "/api/event"

            ' The event carries the record number, the value and quality of vtqItem, and the
            ' machine id, stamped with the local time of sending rather than of the change.
            Dim changeEvent As APIProcessValueChangeEvent = New APIProcessValueChangeEvent(processParam.Record_no, processParam.vtqItem.Value, Now, processParam.vtqItem.Quality, processParam.Machine_id)
            Dim eventMessage As ApiMessage = New ApiMessage(JsonConvert.SerializeObject(changeEvent), api_url & api_url_process_parameter)
            Dim eventResponse As ApiResponse = eventMessage.Post(api_token, "application/json")
            ' 200 is accepted silently, and 401 clears the token so GetApiToken fetches a new one;
            ' any other code is only logged and the item is not retried.
            Select Case eventResponse.StatusCode
                Case 200
                Case 401
                    OnLoggValue("StatusCode: " & eventResponse.StatusCode & ", response: " & eventResponse.Response & ", clear api_token to get a new one.")
                    api_token = ""
                Case Else
                    OnLoggValue("StatusCode: " & eventResponse.StatusCode & ", response: " & eventResponse.Response)
            End Select
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - SendProcessValueTAPI, message: " & ex.Message)
        End Try
    End Sub

    Public Function CertificateValidationCallBack(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        ' A server certificate is accepted only when the TLS handshake reported no policy errors.
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    Private Sub GetApiToken()
        If String.IsNullOrEmpty(api_token) Then
            Try
                ' The login body holds the user, the password and the company id, and it is posted
                ' with an empty token.
                Dim login As APILogin = New APILogin(api_user, api_password, modShared.StrCompany_id)
                Dim api_url_login As String = "/api/authentication/login"
                OnLoggValue("No token found. Fetching new from " & api_url & api_url_login)
                Dim loginMessage As ApiMessage = New ApiMessage(JsonConvert.SerializeObject(login), api_url & api_url_login)
                Dim loginResponse As ApiResponse = loginMessage.Post("", "application/json")
                ' A token is kept only for status 200 with a body that deserializes to a non-null
                ' response; every other outcome leaves the token empty and is logged.
                If loginResponse.StatusCode = 200 Then
                    Dim tokenResponse As APILoginResponse = JsonConvert.DeserializeObject(Of APILoginResponse)(loginResponse.Response)

                    If tokenResponse Is Nothing Then
                        api_token = ""
                    Else
                        api_token = tokenResponse.token
                        OnLoggValue("New token received.")
                    End If
                Else
                    api_token = ""
                End If

                If String.IsNullOrEmpty(api_token) Then
                    OnLoggValue("Unable to get new api_token. HTTPCode: " & loginResponse.StatusCode & ", response: " & loginResponse.Response)
                End If
            Catch ex As Exception
                OnLoggValue("Exception in GetAPIToken, message: " & ex.Message)
                ' Nothing counts as empty for String.IsNullOrEmpty, so DoWork skips sending, and
                ' the next item tries the login again.
                api_token = Nothing
            End Try
        End If
    End Sub


End Class
