Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading
Imports System.Web.Script.Serialization
Imports Newtonsoft.Json

Public Class FrontReportQuantityModule
    Inherits CommunicationModule

    ''' <summary>
    ''' Process parameters keyed by record number; the flag, pallet-amount and work-order lookups
    ''' below all index into this shared dictionary.
    ''' </summary>
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private connection_string As String
    Private machine_id As String
    Private m3_url As String
    Private front_print_flag_record_no As Integer
    ''' <summary>
    ''' Handshake values on the flag parameter: the PLC side sets PRINT (1) to ask for a report, and
    ''' DoWork answers by writing OK (2) or ERROR (3), so the flag is only 1 again when a new
    ''' request arrives.
    ''' </summary>
    Private PRINT_FLAG_PRINT As Short = 1
    Private PRINT_FLAG_OK As Short = 2
    Private PRINT_FLAG_ERROR As Short = 3
    ''' <summary>
    ''' Record numbers read from module settings in ReloadSettings; they are set to -1 when the
    ''' setting is missing or is not a number.
    ''' </summary>
    Private amount_on_pallet_record_link As Integer
    Private amount_on_pallet_record_link_module_setting As String = "amount_on_pallet_record_link"
    Private work_order_record_link As Integer
    Private work_order_record_link_module_setting As String = "work_order_record_link"
    ''' <summary>
    ''' Starts 100 hours in the past so that the first GetM3Token call always fetches a new token
    ''' instead of reusing oldToken.
    ''' </summary>
    Private tokenExpiration As Date = Now.AddHours(-100)
    ''' <summary>
    ''' Holds the full Authorization header value ("Bearer " plus the access token), not the bare
    ''' token.
    ''' </summary>
    Private oldToken As String
    Private grant_type As String
    Private client_id As String
    Private client_secret As String
    Private username As String
    Private password As String
    Private content_type As String
    Private authenticationURL As String
    Private company_id As String
    Private company_key As String

    ''' <summary>
    ''' Snapshot of the two PLC values read for one report; ToString gives JSON for the log.
    ''' </summary>
    Private Class PLCValues
        Public AmountOnPallet As Integer
        Public WorkOrder As String

        Public Overrides Function ToString() As String
            Return JsonConvert.SerializeObject(Me)
        End Function
    End Class

    Private Class WorkOrder
        Public RecordNo As Integer
        Public CardNo As String
        Public WorkOrderNumber As String
        Public OperationNumber As Integer
        Public PartNumber As String

        ''' <summary>
        ''' Each column is converted implicitly to the field type; a DBNull or non-numeric op_number
        ''' throws here, which GetWaitingWorkOrder catches and turns into Nothing.
        ''' </summary>
        Sub New(ByRef row As DataRow)
            Me.RecordNo = row("record_no")
            Me.CardNo = row("card_no")
            Me.WorkOrderNumber = row("work_order_no")
            Me.PartNumber = row("part_no")
            Me.OperationNumber = row("op_number")
        End Sub

        Public Overrides Function ToString() As String
            Return JsonConvert.SerializeObject(Me)
        End Function
    End Class

    ''' <summary>
    ''' Only this count is read from the service reply; other JSON properties are ignored on
    ''' deserialization.
    ''' </summary>
    Private Class M3Response
        Public nrOfSuccessfullTransactions As Integer
    End Class

    Public Sub New(ByVal machine_id As String, ByVal record_no As Integer,
    ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter),
    ByVal connection_string As String, ByVal company_id As String, ByVal company_key As String)
        MyBase.New(1000) 'alltid 1000 millisekunder, kojraperiod
        Me.front_print_flag_record_no = record_no
        Me.dictProcess_parameters = dictProcess_parameters
        Me.machine_id = machine_id
        ' The name is also used as the log file name, so each machine and flag record gets its own
        ' log, e.g. machine "7" with record 42 gives "FrontReportQuantityModule_7_42".
        moduleName = "FrontReportQuantityModule_" & machine_id & "_" & Me.front_print_flag_record_no
        loggFile = moduleName
        Me.connection_string = connection_string
        Me.company_id = company_id
        Me.company_key = company_key
    End Sub

    ''' <summary>
    ''' Always returns False; its only effect is to start the worker when the changed parameter is
    ''' the print flag, and any other record number is ignored.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(ByVal processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            If processValue.Record_no = front_print_flag_record_no Then
                StartWorker()
            Else
                Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception In " & Me.moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function

    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        If ModuleSettings IsNot Nothing Then
            OnLoggValue("-----Start loading module settings-----")
            OnLoggValue("Settings from module settings")
            For Each setting As KeyValuePair(Of String, String) In ModuleSettings
                OnLoggValue(setting.Key & " - " & setting.Value)
            Next

            Try
                ' The string setting is converted implicitly to Integer; a missing key or
                ' non-numeric text throws and falls to -1. Unless the parameter dictionary has a
                ' key -1, GetPlcValues then fails and DoWork writes the error flag.
                amount_on_pallet_record_link = ModuleSettings(amount_on_pallet_record_link_module_setting)
                OnLoggValue("amount_on_pallet_record_link: " & amount_on_pallet_record_link)
            Catch ex As Exception
                amount_on_pallet_record_link = -1
                OnLoggValue("Unable to set amount_on_pallet_record_link.")
            End Try

            Try
                work_order_record_link = ModuleSettings(work_order_record_link_module_setting)
                OnLoggValue("work_order_record_link: " & work_order_record_link)
            Catch ex As Exception
                work_order_record_link = -1
                OnLoggValue("Unable to set work_order_record_link.")
            End Try

            OnLoggValue("M3 connection settings from webservice")
            ' The connection and credential values are fetched on every reload through objws,
            ' under the "zallevio_import" table name, and are not cached elsewhere.
            m3_url = objws.fensavo_get_multitable_value(company_id, company_key, "zallevio_import", "base_adress")
            OnLoggValue("M3_url: " & m3_url)
            client_id = objws.fensavo_get_multitable_value(company_id, company_key, "zallevio_import", "client_id")
            OnLoggValue("client_id: " & client_id)
            client_secret = objws.fensavo_get_multitable_value(company_id, company_key, "zallevio_import", "client_secret")
            ' The secret and the password are masked in the log when present; an empty value logs
            ' as empty.
            OnLoggValue("client_secret: " & If(String.IsNullOrEmpty(client_secret), "", "*****"))
            username = objws.fensavo_get_multitable_value(company_id, company_key, "zallevio_import", "username")
            OnLoggValue("username: " & username)
            password = objws.fensavo_get_multitable_value(company_id, company_key, "zallevio_import", "password")
            OnLoggValue("password: " & If(String.IsNullOrEmpty(password), "", "*****"))
            content_type = objws.fensavo_get_multitable_value(company_id, company_key, "zallevio_import", "content_type")
            OnLoggValue("content_type: " & content_type)
            grant_type = objws.fensavo_get_multitable_value(company_id, company_key, "zallevio_import", "grant_type")
            OnLoggValue("grant_type: " & grant_type)
            authenticationURL = objws.fensavo_get_multitable_value(company_id, company_key, "zallevio_import", "authenticationURL")
            OnLoggValue("authenticationURL: " & authenticationURL)

            OnLoggValue("-----Stop loading module settings-----")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the call gets HTTP 200 and the reply reports a nonzero transaction
    ''' count; every failure, including exceptions, gives False.
    ''' </summary>
    Private Function SendReportingToM3(ByRef plcValues As PLCValues, ByRef workOrder As WorkOrder) As Boolean
        'Example: <m3_url>PMS070MI/RptOperation?CONO=100&FACI=010&DSP1=1&PRNO=40100036&MFNO=512459-005&OPNO=10&MAQA=<quantity>
        Try
            Dim envelope As String = m3_url & "PMS070MI/RptOperation?" & GetUrlString(plcValues, workOrder)
            OnLoggValue("Envelope: " & envelope)
            Dim token As String
            ' The token comes from the cache or from a new request; it is Nothing when no access
            ' token could be obtained.
            token = GetM3Token(company_id, company_key)
            logg("Url: " & envelope, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Dim myReq As HttpWebRequest = CType(WebRequest.Create(envelope), HttpWebRequest)

            ' These ServicePointManager settings are process-wide and take effect for requests
            ' created afterwards. They are set after GetM3Token has run, so a first token request
            ' goes out under whatever settings were in effect before.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate

            myReq.Method = "GET"
            myReq.ContentType = "application/xml;charset=utf-8"
            ' The cached value already carries the "Bearer " prefix, so it is sent as the whole
            ' header value.
            myReq.Headers.Add("Authorization", token) 'ersätter username i stället
            myReq.Accept = "*/*"
            myReq.KeepAlive = True

            OnLoggValue("Creating request ....")
            Using myResp As HttpWebResponse = myReq.GetResponse()
            OnLoggValue("Response fetched ....")
            Dim receiveStream As Stream = myResp.GetResponseStream()
            OnLoggValue("Response stream created ....")
            Using readStream As New StreamReader(receiveStream)
            OnLoggValue("Responsereader created ....")
            Dim reply As String = readStream.ReadToEnd

            OnLoggValue(reply)

            Dim deserialized_response As M3Response = JsonConvert.DeserializeObject(Of M3Response)(reply)
            ' The count converts implicitly to Boolean: 0 gives False and any other value, e.g. 1,
            ' gives True.
            If myResp.StatusCode = HttpStatusCode.OK AndAlso deserialized_response.nrOfSuccessfullTransactions Then
                Return True
            End If
            End Using
            End Using
        Catch ex As Exception
            logg("Exception in SendReportingToM3, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function

    Private Function ValidateServerCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal policyErrors As SslPolicyErrors) As Boolean
        ' Accepts a server certificate only when .NET found no policy errors for it.
        Return policyErrors = SslPolicyErrors.None
    End Function

    Private Function GetM3Token(ByVal company_id As String, ByVal company_key As String) As String
        'Send the request To the server
        Dim encoding As New ASCIIEncoding
        Dim request_str As String = ""
        Try
            'If we have an old token and it has at least 10 minutes left before expiration, use that one
            If Now <= tokenExpiration.AddMinutes(-10) AndAlso Not String.IsNullOrEmpty(oldToken) Then
                OnLoggValue("##" & company_id & " Token exists, using old one. ")
                Return oldToken
            End If
            Dim req As HttpWebRequest = CType(WebRequest.Create(authenticationURL), HttpWebRequest)
            ' Every field is URL-encoded, so the body is plain ASCII and ASCIIEncoding loses no
            ' characters.
            request_str = "grant_type=" & WebUtility.UrlEncode(grant_type) & "&client_id=" & WebUtility.UrlEncode(client_id) & "&client_secret=" & WebUtility.UrlEncode(client_secret) &
            "&username=" & WebUtility.UrlEncode(username) & "&password=" & WebUtility.UrlEncode(password)
            Dim data As Byte() = encoding.GetBytes(request_str)
            req.Method = "POST"
            req.ContentType = "application/x-www-form-urlencoded"
            req.ContentLength = data.Length
            req.Headers.Add("Authorization", "Basic")

            OnLoggValue("##" & company_id & " creating token 1")
            ' The start time is taken before the request is sent, so the stored expiry counts from
            ' before the round trip and errs early.
            Dim newExpiration As Date = Now
            Using stream As Stream = req.GetRequestStream()
                stream.Write(data, 0, data.Length)
            End Using
            OnLoggValue("creating token 1.5")
            Using tokenResp As HttpWebResponse = DirectCast(req.GetResponse(), HttpWebResponse)
            Dim response As Stream = tokenResp.GetResponseStream()
            OnLoggValue("creating token 1.6")
            Using reader As New StreamReader(response)
            OnLoggValue("creating token 2")
            Dim responseFromServer As String = reader.ReadToEnd
            OnLoggValue("creating token 3")
            Dim js As JavaScriptSerializer = New JavaScriptSerializer
            ' The reply is read as a flat string-to-string map; token_type and ext_expires_in are
            ' read but not used afterwards.
            Dim responseValuesDictionary As Dictionary(Of String, String) = js.Deserialize(Of Dictionary(Of String, String))(responseFromServer)
            Dim token_type As String
            Dim access_token As String
            Dim expires_in As Integer
            Dim ext_expires_in As Integer
            If responseValuesDictionary IsNot Nothing AndAlso responseValuesDictionary.Count > 0 Then
                If responseValuesDictionary.ContainsKey("token_type") Then
                    token_type = responseValuesDictionary("token_type")
                End If
                If responseValuesDictionary.ContainsKey("access_token") Then
                    access_token = responseValuesDictionary("access_token")
                End If
                If responseValuesDictionary.ContainsKey("expires_in") Then
                    ' If expires_in is absent it stays 0, so the expiry equals the request start
                    ' time and the next call fetches a new token.
                    expires_in = responseValuesDictionary("expires_in")
                End If
                If responseValuesDictionary.ContainsKey("ext_expires_in") Then
                    ext_expires_in = responseValuesDictionary("ext_expires_in")
                End If
            End If

            ' The cache is only updated on success; a reply without access_token leaves oldToken
            ' and tokenExpiration unchanged, and the function returns Nothing.
            If Not String.IsNullOrEmpty(access_token) Then
                Dim return_value As String = "Bearer " & access_token
                newExpiration = newExpiration.AddSeconds(expires_in)
                oldToken = return_value
                tokenExpiration = newExpiration
                Return return_value
            End If
            End Using
            End Using

        Catch ex As WebException
            OnLoggValue("##" & company_id & " Errors (webex) occurred in get_dynamics_token, message : " & ex.Message)
        Catch ex As Exception
            OnLoggValue("##" & company_id & " Errors (generic exception) occurred in get_dynamics_token, message : " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The early exits write no flag, so an unconfigured module leaves the PLC flag at its current
    ''' value. Once the flag reads as PRINT, every path inside the If writes either OK or ERROR.
    ''' </summary>
    Protected Overrides Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        Try
            'Make sure that we have the required settings
            If String.IsNullOrEmpty(m3_url) Then
                Exit Sub
            End If
            If dictProcess_parameters Is Nothing Then
                Exit Sub
            End If
            If Not dictProcess_parameters.ContainsKey(front_print_flag_record_no) Then
                Exit Sub
            End If

            'Make sure that the flag is high and that there actually is a reason to send to M3
            If FlagIsHigh() Then
                'Give the plc a chance to update focus
                Thread.Sleep(1000)
                ' The values are read after the one-second pause, so they reflect what the PLC has
                ' written by then.
                Dim plcValues As PLCValues = GetPlcValues()
                If plcValues IsNot Nothing Then
                    OnLoggValue("plcValues: " & vbCrLf & plcValues.ToString)

                    ' The work order number read from the PLC selects the database row; no match
                    ' also leads to the error flag.
                    Dim workorder As WorkOrder = GetWaitingWorkOrder(plcValues.WorkOrder)
                    If workorder IsNot Nothing Then
                        OnLoggValue("workorder: " & vbCrLf & workorder.ToString)
                        'We have a work order, should be all set to send to M3
                        If SendReportingToM3(plcValues, workorder) Then
                            OnLoggValue("Sent to M3 Ok.")
                            WriteFlag(Me.PRINT_FLAG_OK)
                        Else
                            OnLoggValue("Sent to M3 NotOk")
                            WriteFlag(Me.PRINT_FLAG_ERROR)
                        End If
                    Else
                        OnLoggValue("Unable to load workorder: " & plcValues.WorkOrder)
                        WriteFlag(Me.PRINT_FLAG_ERROR)
                    End If

                Else
                    OnLoggValue("Unable to load plc values")
                    WriteFlag(Me.PRINT_FLAG_ERROR)
                End If
            End If

        Catch ex As Exception
            OnLoggValue("Exception in " & Me.moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes to the same print flag parameter that FlagIsHigh reads; a missing key throws, which
    ''' DoWork's outer handler logs.
    ''' </summary>
    Private Function WriteFlag(ByVal flag As Integer) As Boolean
        Return WriteOpcValue(dictProcess_parameters(Me.front_print_flag_record_no), flag)
    End Function

    Private Function FlagIsHigh() As Boolean
        ' High means exactly PRINT (1); OK (2) and ERROR (3) both count as low, so a finished
        ' report is not sent again.
        Return (ReadOpcValue(dictProcess_parameters(Me.front_print_flag_record_no)) = Me.PRINT_FLAG_PRINT)
    End Function

    Private Function GetPlcValues() As PLCValues
        Try
            Dim plcValues As New PLCValues
            ' Either lookup throws when its record link is -1 or absent from the dictionary; the
            ' catch then returns Nothing.
            plcValues.AmountOnPallet = ReadOpcValue(dictProcess_parameters(amount_on_pallet_record_link))
            plcValues.WorkOrder = ReadOpcValue(dictProcess_parameters(work_order_record_link))
            Return plcValues
        Catch ex As Exception
            OnLoggValue("Unable to getplcvalues, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    Private Function GetWaitingWorkOrder(ByVal workOrderNumber As String) As WorkOrder
        Try
            ' Single quotes are doubled in each value before it is placed in the SQL text. TOP 1
            ' with order by record_no desc picks the newest matching row when the same work order
            ' number appears more than once.
            Dim sql As String = "SELECT TOP 1 * from object_work_order where company_id = '" & Replace(StrCompany_id, "'", "''") &
                "' and machine_id = '" & Replace(machine_id, "'", "''") & "' and work_order_no = '" & Replace(workOrderNumber, "'", "''") & "' order by record_no desc"
            ' The query goes through ExecuteSqlQuery with the connection string passed to the
            ' constructor and a timeout argument of 15.
            Dim ds As DataSet = ExecuteSqlQuery(sql, connection_string, "", "NewDataTable", 15)
            If ds_is_valid(ds) Then
                ' Only the first row of the first table is used.
                Return New WorkOrder(ds.Tables(0).Rows(0))
            End If
        Catch ex As Exception
            OnLoggValue("Exception in GetWaitingWorkOrder, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The three fixed parameters are always present. PRNO, MFNO and OPNO are added only with a
    ''' work order, and MAQA only with PLC values; OPNO is an Integer converted to text.
    ''' </summary>
    Private Function GetUrlString(ByRef plcValues As PLCValues, ByRef workOrder As WorkOrder) As String
        Dim dict As New Dictionary(Of String, String)
        dict.Add("CONO", "100")
        dict.Add("FACI", "010")
        dict.Add("DSP1", "1")
        If workOrder IsNot Nothing Then
            dict.Add("PRNO", workOrder.PartNumber)
            dict.Add("MFNO", workOrder.WorkOrderNumber)
            dict.Add("OPNO", workOrder.OperationNumber)
        End If
        If plcValues IsNot Nothing Then
            dict.Add("MAQA", plcValues.AmountOnPallet.ToString)
        End If

        Dim sb As New StringBuilder
        ' Pairs are joined with "&" and no leading separator; for example, an AmountOnPallet of 24
        ' contributes "MAQA=24".
        For Each item As KeyValuePair(Of String, String) In dict
            If sb.Length > 0 Then
                sb.Append("&")
            End If
            sb.Append(item.Key & "=" & item.Value)
        Next

        Return sb.ToString
    End Function
End Class
