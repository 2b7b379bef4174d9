' Talks to a Monitor G5 server over HTTP to look up printers and manufacturing order operations
' and to ask the server to print an operation's shop packet. Every request carries the Shared
' SessionId in the X-Monitor-SessionId header; CreateSessionId gets that id either by logging in
' or by reusing one that another process wrote to a per-company file, with a per-company lock file
' guarding the login. The session id, its validity flag and the printer cache are Shared, so all
' instances use them, while each instance keeps its own address, credentials and company id. When
' a public call gets HTTP 401, it marks the session invalid and calls itself with retryCounter +
' 1, which makes the repeat create a new session first. A retryCounter of 0 allows exactly one
' such repeat, and 1 or more allows none.
Imports System.IO
Imports System.Net
Imports Newtonsoft.Json

Public Class clsMonitorG5CommunicationManager
    ''' <summary>
    ''' Connection data for one server. Address is the base URL, and the methods add "/" only when
    ''' it is missing. Username and Password are sent only by the login request in CreateSessionId.
    ''' </summary>
    Public Class clsMonitorG5Settings
        Public Address As String
        Public Username As String
        Public Password As String
    End Class
    ''' <summary>
    ''' Per-instance values. The company id is part of the session and lock file names, so processes
    ''' with the same company id share one session file.
    ''' </summary>
    Private monitorG5Settings As clsMonitorG5Settings
    Private companyId As String

    ''' <summary>
    ''' Printer cache. It is shared by all instances and refreshed by GetPrinterIdFromPrinterName
    ''' once it is older than three hours. LastPrinterDownload is set only when a download returns
    ''' at least one printer.
    ''' </summary>
    Public Shared LastPrinterDownload As DateTime
    Public Shared Printers As G5ServerPrinters()

    ''' <summary>
    ''' Shared session state. An empty id or a False flag makes the next request call
    ''' CreateSessionId first, and a 401 response sets the flag to False.
    ''' </summary>
    Public Shared SessionId As String
    Public Shared SessionIdValid As Boolean

    Public Sub New(companyId As String, monitorG5Settings As clsMonitorG5Settings)
        Me.companyId = companyId
        Me.monitorG5Settings = monitorG5Settings
    End Sub

    ''' <summary>
    ''' Installed as the certificate validation callback before each request. It accepts the server
    ''' certificate only when the platform reported no SSL policy errors.
    ''' </summary>
    Private Function AllowAllConnections(sender As Object,
                                         certificate As System.Security.Cryptography.X509Certificates.X509Certificate,
                                         chain As System.Security.Cryptography.X509Certificates.X509Chain,
                                         sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function


    ''' <summary>
    ''' Returns the server printer id whose name matches printerName case-insensitively. It returns
    ''' -1 when no printer matches, when the download leaves no printers, or when any exception
    ''' occurs, for example a Nothing printerName.
    ''' </summary>
    Public Function GetPrinterIdFromPrinterName(printerName As String) As Long
        Try
            ' The cache is reloaded when it is empty or stale. For example, if the last download
            ' was at 09:00, then at 12:01 AddHours(3) gives 12:00, which is earlier than Now, so
            ' the printers are downloaded again.
            If Printers Is Nothing OrElse LastPrinterDownload.AddHours(3) < Now Then
                DownloadPrinters(0)
            End If

            If Printers IsNot Nothing Then
                ' The first printer whose lowered name equals the lowered argument wins, so with
                ' duplicate names only the earliest one in the server's list is returned.
                For Each Printer In Printers
                    If Printer.Name.ToLower = printerName.ToLower Then
                        Return Printer.Id
                    End If
                Next
            Else
                logg("clsMonitorG5CommunicationManager - GetPrinterFromPrinterName, No printers exist after downloading printers. ")
            End If
            Return -1
        Catch ex As Exception
            logg("Exception occured in clsMonitorG5CommunicationManager - PrintOperationCard, message: " & ex.Message)
            Return -1
        End Try

    End Function

    ''' <summary>
    ''' Fills the Shared Printers array from the server's printer list. It returns nothing, and
    ''' callers check Printers afterwards. Any failure is logged and leaves Printers as Nothing.
    ''' </summary>
    Public Sub DownloadPrinters(retryCounter As Integer)
        Try
            ' Printers is cleared before the request, so a failed download never leaves an old
            ' list behind and GetPrinterIdFromPrinterName sees Nothing.
            Printers = Nothing

            ' A session is created before the request so that the header below carries a usable
            ' id.
            If String.IsNullOrEmpty(SessionId) OrElse SessionIdValid = False Then
                CreateSessionId()
            End If

            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                New System.Net.Security.RemoteCertificateValidationCallback(AddressOf AllowAllConnections)

            Dim fulladdress As String = monitorG5Settings.Address
            If Not fulladdress.EndsWith("/") Then
                fulladdress &= "/"
            End If
            fulladdress &= "api/v1/Common/ServerPrinters"

            logg("clsMonitorG5CommunicationManager - DownloadPrinters, fulladdress: " & fulladdress)

            Dim req As HttpWebRequest = WebRequest.Create(fulladdress)
            req.Method = "GET"
            req.UserAgent = "fensavo"
            req.Headers.Add("X-Monitor-SessionId", SessionId)


            Dim resp As HttpWebResponse = req.GetResponse()
            Dim receiveStream As System.IO.Stream = resp.GetResponseStream()
            Dim readStream As StreamReader = New StreamReader(receiveStream)
            Dim json As String = readStream.ReadToEnd()
            resp.Close()

            If Not String.IsNullOrEmpty(json) Then
                Dim settings As New Newtonsoft.Json.JsonSerializerSettings
                settings.NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
                settings.MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore

                ' The settings ignore null values and JSON members that G5ServerPrinters does not
                ' have, so extra server fields do not make deserialization fail.
                Printers = JsonConvert.DeserializeObject(Of G5ServerPrinters())(json, settings)
                ' Only a non-empty list updates the timestamp. An empty list is requested once
                ' more when retryCounter is 0. After that retry the empty array stays in Printers
                ' and the timestamp stays old, so the next lookup downloads again.
                If Printers.Length > 0 Then
                    LastPrinterDownload = Now
                ElseIf retryCounter < 1 Then
                    DownloadPrinters(retryCounter + 1)
                End If

            End If
        Catch ex As WebException
            logg("WebException occured in clsMonitorG5CommunicationManager - DownloadPrinters, message: " & ex.Message)
            Dim responseMessage As String
            logg("http response: " & ex.Status)

            ' The error body is read only for logging. When ex.Response is Nothing, for example on
            ' a connection failure, the read throws and the error is ignored.
            Try
                Dim receiveStream As Stream = ex.Response.GetResponseStream()
                Dim readStream = New StreamReader(receiveStream)
                responseMessage = readStream.ReadToEnd()
                logg("WebException occured in clsMonitorG5CommunicationManager - DownloadPrinters, response message: " & responseMessage)
            Catch exp As Exception

            End Try
            logg("http response: " & ex.Status)
            ' Only an HTTP error status can carry a response with a status code. Other
            ' WebException kinds end with the log line below and no retry.
            If (ex.Status = System.Net.WebExceptionStatus.ProtocolError) Then

                Dim httpResponse As System.Net.HttpWebResponse =
                        DirectCast(ex.Response, System.Net.HttpWebResponse)

                If (httpResponse IsNot Nothing) Then
                    If (httpResponse.StatusCode = System.Net.HttpStatusCode.Unauthorized) Then
                        ' Setting the flag to False makes the recursive call below create a new
                        ' session before it repeats the download.
                        SessionIdValid = False
                        If retryCounter < 1 Then
                            DownloadPrinters(retryCounter + 1)
                        End If
                    End If
                End If
            End If
            logg("WebException occured in clsMonitorG5CommunicationManager - DownloadPrinters, bolSessionIdValid: " & SessionIdValid & ", message: " & ex.Message & vbNewLine & "responseMessage: " & responseMessage)
        Catch ex As Exception
            logg("WebException occured in clsMonitorG5CommunicationManager - DownloadPrinters, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes SessionId usable and reports success. It first tries to adopt an id that another
    ''' process saved, then waits for a login in progress, and otherwise logs in itself and saves
    ''' the new id to the shared file. The result is False on failure; the value is not checked by
    ''' any shown caller.
    ''' </summary>
    Private Function CreateSessionId() As Boolean
        ' Both the session file and the lock file live in the parent of the current working
        ' directory, so their location depends on the directory the process was started from.
        Dim attachmentsFolder As String = System.IO.Directory.GetParent(System.IO.Directory.GetCurrentDirectory()).FullName
        Dim lockCreated As Boolean = False

        Try
            If File.Exists(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_session_id.txt") Then
                Dim successReports As String = System.IO.File.ReadAllText(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_session_id.txt")
                ' A saved id that equals the current SessionId is the one that just failed, so it
                ' is not adopted again, and the code goes on to log in.
                If successReports <> SessionId Then
                    SessionId = successReports
                    SessionIdValid = True
                    Return True
                End If
            End If

            ' An existing lock file means another process is logging in. This call waits 3000 ms
            ' and then adopts the saved id only if it has changed. It never creates or deletes
            ' that other process's lock.
            If File.Exists(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_lock_file.txt") Then
                Threading.Thread.Sleep(3000)
                If File.Exists(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_session_id.txt") AndAlso System.IO.File.ReadAllText(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_session_id.txt") <> SessionId Then
                    SessionId = System.IO.File.ReadAllText(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_session_id.txt")
                    SessionIdValid = True
                    Return True
                Else
                    ' In a Boolean function, Nothing returns False, so the caller continues with
                    ' the old SessionId.
                    Return Nothing
                End If
            End If
            ' The lock is created before the login request. Setting lockCreated lets the Finally
            ' block remove the lock on every exit path, but only when this call created it.
            System.IO.File.Create(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_lock_file.txt").Close()
            lockCreated = True

            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                New System.Net.Security.RemoteCertificateValidationCallback(AddressOf AllowAllConnections)

            ' A trailing slash is removed here. The other calls add a slash only if it is
            ' missing.
            Dim req As HttpWebRequest = WebRequest.Create(monitorG5Settings.Address.TrimEnd("/"c) & "/login")

            ' ForceRelogin is sent as True in the login body together with the configured
            ' credentials, serialized as JSON and encoded as UTF-8 bytes below.
            Dim json As String = New GenericJsonDictionary() From {
                {"Username", monitorG5Settings.Username},
                {"Password", monitorG5Settings.Password},
                {"ForceRelogin", True}
            }.ToJson()

            Dim postData As Byte() = System.Text.Encoding.UTF8.GetBytes(json)

            req.Method = "Post"
            req.UserAgent = "fensavo"
            req.ContentType = "application/json"
            req.ContentLength = postData.Length
            req.GetRequestStream.Write(postData, 0, postData.Length)

            Dim resp As HttpWebResponse = req.GetResponse()
            Dim receiveStream As System.IO.Stream = resp.GetResponseStream()
            Dim readStream As StreamReader = New StreamReader(receiveStream)
            readStream.ReadToEnd()

            ' The session id comes back in the X-Monitor-SessionId response header, not in the
            ' body. The loop keeps the last matching header, and when none is present SessionId
            ' keeps its previous value.
            Try
                For i As Integer = 0 To resp.Headers.Count - 1
                    If resp.Headers.Keys(i) = "X-Monitor-SessionId" Then
                        SessionId = resp.Headers(i)
                    End If
                Next
                resp.Close()
                ' The id is marked valid and written to the per-company file so that other
                ' processes can adopt it in the steps above. Errors in this block are only logged,
                ' and the method still returns True below.
                SessionIdValid = True
                If Not File.Exists(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_session_id.txt") Then
                    System.IO.File.Create(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_session_id.txt").Close()
                End If
                System.IO.File.WriteAllText(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_session_id.txt", SessionId)
                If File.Exists(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_lock_file.txt") Then
                    File.Delete(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_lock_file.txt")
                End If
            Catch ex As Exception
                logg("Exception occured in clsMonitorG5ReportCommunicationManager - CreateSessionId, failed to retrieve token, message: " & ex.Message)
            End Try
            logg("clsMonitorG5ReportCommunicationManager - CreateSessionId, SessionID created")
            Return True
        Catch ex As Exception
            logg("Exception occured in clsMonitorG5ReportCommunicationManager - CreateSessionId, message: " & ex.Message)
        Finally
            ' This runs on every exit path. It removes the lock only when this call created it, so
            ' a lock left by a waiting process's owner is not touched.
            If lockCreated AndAlso File.Exists(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_lock_file.txt") Then
                File.Delete(attachmentsFolder & Path.DirectorySeparatorChar & companyId & "_monitorG5_lock_file.txt")
            End If
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Looks up the order operation whose ReportNumber equals CardNo and returns its Id. It returns
    ''' -1 when nothing is found or on failure. The declared return type is Object, so callers
    ''' receive a boxed Long or Integer.
    ''' </summary>
    Public Function GetOperationIdFromCardNo(CardNo As String, retryCounter As Integer)

        Try
            If String.IsNullOrEmpty(SessionId) OrElse SessionIdValid = False Then
                CreateSessionId()
            End If


            System.Net.ServicePointManager.ServerCertificateValidationCallback =
                New System.Net.Security.RemoteCertificateValidationCallback(AddressOf AllowAllConnections)

            Dim fulladdress As String = monitorG5Settings.Address
            If Not fulladdress.EndsWith("/") Then
                fulladdress &= "/"
            End If
            ' CardNo goes into an OData filter as a quoted string. Single quotes are doubled and
            ' Nothing becomes empty, so "A'B" gives $filter=ReportNumber eq 'A''B'.
            fulladdress &= "api/v1/Manufacturing/ManufacturingOrderOperations?$filter=ReportNumber eq '" & If(CardNo, "").Replace("'", "''") & "'"

            logg("clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, fullAddress: " & fulladdress)

            Dim req As HttpWebRequest = WebRequest.Create(fulladdress)
            req.Method = "GET"
            req.UserAgent = "fensavo"
            req.Headers.Add("X-Monitor-SessionId", SessionId)


            Dim resp As HttpWebResponse = req.GetResponse()
            Dim receiveStream As System.IO.Stream = resp.GetResponseStream()
            Dim readStream As StreamReader = New StreamReader(receiveStream)
            Dim json As String = readStream.ReadToEnd()
            resp.Close()

            If Not String.IsNullOrEmpty(json) Then
                logg("clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, json: " & json)

                Dim settings As New Newtonsoft.Json.JsonSerializerSettings
                settings.NullValueHandling = Newtonsoft.Json.NullValueHandling.Ignore
                settings.MissingMemberHandling = Newtonsoft.Json.MissingMemberHandling.Ignore

                Dim orderOperations As G5OrderOperation() = JsonConvert.DeserializeObject(Of G5OrderOperation())(json, settings)
                ' When several operations match, only the first one in the server's order is used.
                If orderOperations IsNot Nothing AndAlso orderOperations.Length > 0 Then
                    Return orderOperations(0).Id
                Else
                    ' An empty result is queried once more when retryCounter is 0 and gives -1
                    ' when it is 1 or more. The repeat reuses the same session because
                    ' SessionIdValid is unchanged.
                    If retryCounter < 1 Then
                        logg("clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, could not find order operation id, retryCounter: " & retryCounter)
                        Return GetOperationIdFromCardNo(CardNo, retryCounter + 1)
                    Else
                        logg("clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, could not find order operation id, will not retry anymore")
                        Return -1
                    End If
                End If
            Else
                logg("clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, json is empty")
                Return -1
            End If
        Catch ex As WebException
            logg("WebException occured in clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, message: " & ex.Message)
            Dim responseMessage As String
            logg("http response: " & ex.Status)

            Try
                Dim receiveStream As Stream = ex.Response.GetResponseStream()
                Dim readStream = New StreamReader(receiveStream)
                responseMessage = readStream.ReadToEnd()
                logg("WebException occured in clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, response message: " & responseMessage)
            Catch exp As Exception

            End Try
            logg("http response: " & ex.Status)
            If (ex.Status = System.Net.WebExceptionStatus.ProtocolError) Then

                Dim httpResponse As System.Net.HttpWebResponse =
                        DirectCast(ex.Response, System.Net.HttpWebResponse)

                If (httpResponse IsNot Nothing) Then
                    If (httpResponse.StatusCode = System.Net.HttpStatusCode.Unauthorized) Then
                        ' After a 401, the one allowed retry runs with SessionIdValid False, so
                        ' the repeat logs in again. A 401 on the retry itself falls through to -1.
                        SessionIdValid = False
                        If retryCounter < 1 Then
                            Return GetOperationIdFromCardNo(CardNo, retryCounter + 1)
                        End If
                    End If
                End If
            End If
            logg("WebException occured in clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, bolSessionIdValid: " & SessionIdValid & ", message: " & ex.Message & vbNewLine & "responseMessage: " & responseMessage)
        Catch ex As Exception
            logg("Exception occured in clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, message: " & ex.Message)
        End Try
        ' Reached after any WebException that was not retried, or after any other exception.
        Return -1
    End Function

    ''' <summary>
    ''' Asks the server to print the default shop packet of one operation on one server printer. It
    ''' returns True only when the response body is the text "true" in any letter case. Failures
    ''' give False, and a 401 is retried once with a new session.
    ''' </summary>
    Public Function PrintOperationCard(PrinterId As Long, OperationId As Long, retryCounter As Integer) As Boolean
        Try
            ' The package is sent as JSON, using the properties of G5PrintDefaultShopPackage as
            ' Newtonsoft serializes them.
            Dim printPackage As New G5PrintDefaultShopPackage
            printPackage.OperationId = OperationId
            printPackage.ServerPrinterId = PrinterId

            Dim encoding As New System.Text.UTF8Encoding

            System.Net.ServicePointManager.ServerCertificateValidationCallback =
               New System.Net.Security.RemoteCertificateValidationCallback(AddressOf AllowAllConnections)


            Dim fulladdress As String = monitorG5Settings.Address
            If Not fulladdress.EndsWith("/") Then
                fulladdress &= "/"
            End If
            fulladdress &= "api/v1/Manufacturing/ManufacturingOrderOperations/PrintDefaultShopPacket"

            Dim req As HttpWebRequest = WebRequest.Create(fulladdress)
            req.Method = "POST"
            req.UserAgent = "fensavo"
            ' A new session is created first when the shared SessionId is empty or invalid.
            If String.IsNullOrEmpty(SessionId) OrElse SessionIdValid = False Then
                CreateSessionId()
            End If
            req.Headers.Add("X-Monitor-SessionId", SessionId)
            req.ContentType = "application/json"
            req.Accept = "application/json"
            logg("clsMonitorG5CommunicationManager - PrintOperationCard, starting converting data")
            Dim monitorData As String = JsonConvert.SerializeObject(printPackage)
            logg("clsMonitorG5CommunicationManager - PrintOperationCard, converting data done")

            Dim body As String = monitorData
            logg("clsMonitorG5CommunicationManager - PrintOperationCard, body: " & body)
            Dim postData = encoding.GetBytes(body)
            req.ContentLength = postData.Length
            ' ContentLength must equal the byte count of the UTF-8 body, which is why it is set
            ' from postData before the stream is written. Closing the stream finishes the body
            ' before GetResponse is called.
            Dim requestStream = req.GetRequestStream()
            requestStream.Write(postData, 0, postData.Length)
            requestStream.Close()

            Dim resp As HttpWebResponse = req.GetResponse()
            Dim receiveStream As System.IO.Stream = resp.GetResponseStream()
            Dim readStream As StreamReader = New StreamReader(receiveStream)
            Dim response As String = readStream.ReadToEnd()
            resp.Close()

            logg("clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, returned value: " & response)

            ' The server's answer is compared as plain text, so a JSON-quoted "true" or any other
            ' body gives False.
            If response.ToLower = "true" Then
                Return True
            Else
                Return False
            End If


        Catch ex As WebException
            logg("WebException occured in clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, message: " & ex.Message)
            Dim responseMessage As String
            logg("http response: " & ex.Status)

            Try
                Dim receiveStream As Stream = ex.Response.GetResponseStream()
                Dim readStream = New StreamReader(receiveStream)
                responseMessage = readStream.ReadToEnd()
                logg("WebException occured in clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, response message: " & responseMessage)
            Catch exp As Exception

            End Try
            logg("http response: " & ex.Status)
            If (ex.Status = System.Net.WebExceptionStatus.ProtocolError) Then

                Dim httpResponse As System.Net.HttpWebResponse =
                        DirectCast(ex.Response, System.Net.HttpWebResponse)

                If (httpResponse IsNot Nothing) Then
                    If (httpResponse.StatusCode = System.Net.HttpStatusCode.Unauthorized) Then
                        ' SessionIdValid set to False makes the single recursive retry create a
                        ' new session before it adds the header.
                        SessionIdValid = False
                        If retryCounter < 1 Then
                            Return PrintOperationCard(PrinterId, OperationId, retryCounter + 1)
                        End If
                    End If
                End If
            End If
            logg("WebException occured in clsMonitorG5CommunicationManager - GetOperationIdFromCardNo, bolSessionIdValid: " & SessionIdValid & ", message: " & ex.Message & vbNewLine & "responseMessage: " & responseMessage)
        Catch ex As Exception
            logg("Exception occured in clsMonitorG5CommunicationManager - PrintOperationCard, message: " & ex.Message)
        End Try
        ' Reached after logged exceptions that were not retried, including a 401 when retryCounter
        ' is already 1.
        Return False
    End Function
End Class
