' Sends a stored message string as a UTF-8 POST body to a stored URL and wraps the outcome in an
' ApiResponse holding a status code and text. Post catches WebException: on success it returns the
' HTTP status and body, and on a web failure it returns a status plus the exception message, with
' any error body appended. An empty URL returns -1 with "URL MISSING" and makes no request.
Imports System.IO
Imports System.Net
Imports System.Text

Public Class ApiMessage
    Dim URL As String
    Dim Message As String

    Public Sub New(ByVal message As String, ByVal URL As String)
        Me.Message = message
        Me.URL = URL
    End Sub

    ''' <summary>
    ''' The same AcceptedContent value is used for both Content-Type and Accept, so passing another
    ''' type changes both. An empty bearerToken leaves out the Authorization header.
    ''' </summary>
    Public Function Post(Optional ByVal bearerToken As String = "", Optional AcceptedContent As String = "application/json") As ApiResponse
        If String.IsNullOrEmpty(URL) Then
            Return New ApiResponse(-1, "URL MISSING")
        End If

        Dim SendMessageResponse As DataSet = New DataSet()


        Dim exceptionMessage As String = "<UNINTIALIZED_RESPONSE>"

        Try
            Dim request As HttpWebRequest = WebRequest.Create(URL)
            Dim dataArray() As Byte = System.Text.Encoding.UTF8.GetBytes(Message)
            With request
                .Method = "POST"
                .ContentType = AcceptedContent
                .Accept = AcceptedContent
                If Not String.IsNullOrEmpty(bearerToken) Then
                    request.Headers.Add("Authorization", "Bearer " + bearerToken)
                End If
            End With
            ' Closing the request stream before GetResponse completes the body. HttpWebRequest
            ' raises WebException from GetResponse for error statuses, so only successful answers
            ' reach the Return below.
            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(dataArray, 0, dataArray.Length)
            dataStream.Close()

            Using response As HttpWebResponse = request.GetResponse()
                Using responseStream As Stream = response.GetResponseStream()
                    Using responseReader As StreamReader = New StreamReader(responseStream)
                        Dim responseContent As String = responseReader.ReadToEnd()

                        Return New ApiResponse(response.StatusCode, responseContent)
                    End Using
                End Using
            End Using

        Catch ex As WebException
            exceptionMessage = "<Error> - " + ex.Message

            ' This starts as the numeric WebExceptionStatus value, not an HTTP code. It is
            ' replaced by the real HTTP status only when the server sent a response, so a
            ' connection failure returns a transport status number.
            Dim statusCode As HttpStatusCode = ex.Status
            Dim responseMessage As String = ""
            If Not ex.Response Is Nothing Then
                Dim httpResponse As HttpWebResponse = ex.Response
                If Not httpResponse Is Nothing Then
                    statusCode = httpResponse.StatusCode
                End If
                If ex.Response.ContentLength Then
                    Using stream = ex.Response.GetResponseStream()
                        Using reader = New StreamReader(stream)
                            responseMessage = reader.ReadToEnd()
                        End Using
                    End Using
                End If
            End If


            If Not String.IsNullOrEmpty(responseMessage) Then
                exceptionMessage = exceptionMessage + " - " + responseMessage
            End If
            ' The returned text is the exception message, followed by a new line, "Response: " and
            ' the body when one was read.
            Return New ApiResponse(statusCode, ex.Message + IIf(String.IsNullOrEmpty(responseMessage), "", vbNewLine + "Response: " + responseMessage))

        End Try

        Return Nothing
    End Function


End Class

''' <summary>
''' StatusCode holds an HTTP status, a WebExceptionStatus value from Post's catch, or -1 when the
''' URL was empty.
''' </summary>
Public Class ApiResponse
    Public StatusCode As Integer
    Public Response As String

    Public Sub New(ByVal statusCode As Integer, ByVal response As String)
        Me.StatusCode = statusCode
        Me.Response = response
    End Sub

End Class
