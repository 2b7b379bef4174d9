' Serializes a derived request object's own public fields to JSON and sends them to its EndPoint
' with PUT or POST, returning an ApiResponse of status code and body text. EndPoint, Method and
' BearerToken steer the request but are kept out of the body. Send dispatches on Method, and
' PutPost builds the HttpWebRequest, writes the UTF-8 body and turns both a success and a
' WebException into an ApiResponse; other exception types are not caught.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json

Public MustInherit Class FensavoApi
    ''' <summary>
    ''' JsonIgnore keeps this routing field out of the serialized body, so only the subclass's data
    ''' fields are sent.
    ''' </summary>
    <JsonIgnore>
    Public EndPoint As String

    <JsonIgnore>
    Public Method As String

    <JsonIgnore>
    Public BearerToken As String

    Protected Sub New(endPoint As String, method As String, BearerToken As String)
        Me.EndPoint = endPoint
        Me.Method = method
        Me.BearerToken = BearerToken
    End Sub

    Public Function ToJson() As String
        ' Serializes the runtime object, so a subclass's public fields, such as PrintStructure's
        ' MachineId and Amount, become the request body.
        Return JsonConvert.SerializeObject(Me)
    End Function

    Public Function Send() As ApiResponse
        ' Only PUT and POST are sent; any other method, GET included, throws instead of returning
        ' an ApiResponse.
        Select Case Me.Method
            Case "PUT", "POST"
                Return Me.PutPost()
            Case Else
                Throw New NotImplementedException(Me.Method + " is not implemented")
        End Select
    End Function

    Private Function PutPost() As ApiResponse
        Dim errorMessage = "<UNINTIALIZED_RESPONSE>"

        ' A missing URL comes back as code -1 instead of an exception.
        If String.IsNullOrEmpty(Me.EndPoint) Then
            Return New ApiResponse(-1, "URL MISSING")
        End If

        Dim message As String = Me.ToJson()

        If String.IsNullOrEmpty(message) Then
            Return New ApiResponse(-1, "UNITIALIZED_MESSAGE")
        End If

        ' UTF-8 encoding keeps non-ASCII characters in the body intact.
        Dim encoding As UTF8Encoding = New UTF8Encoding(False)

        Dim ResultDS As DataSet = New DataSet
        Dim WebServiceDS As DataSet = New DataSet

        Try
            Dim post As HttpWebRequest = WebRequest.Create(Me.EndPoint)
            Dim PostData As Byte() = encoding.GetBytes(message)

            post.Method = Me.Method
            post.ContentType = "application/json"
            post.Accept = "application/json"
            ' The Authorization header is added only when a token is given; without one the
            ' request goes out unauthenticated.
            If (Not String.IsNullOrEmpty(BearerToken)) Then
                post.Headers.Add("Authorization", "Bearer " + Me.BearerToken)
            End If
            Using Post2 = post.GetRequestStream
                Post2.Write(PostData, 0, PostData.Length)
                Post2.Close()
            End Using

            Using objResponse As HttpWebResponse = CType(post.GetResponse(), HttpWebResponse)
                Dim objStream As Stream = objResponse.GetResponseStream()
                Using objReader As New StreamReader(objStream)

                    Dim data = objReader.ReadToEnd

                    Return New ApiResponse(objResponse.StatusCode, data)
                End Using
            End Using

        Catch ex As WebException
            errorMessage = "<Error> - " + ex.Message
            ' Starts from the transport status (for example a connect failure or timeout) as a
            ' number, then is replaced by the HTTP status when the server answered, so a 404 reply
            ' yields 404.
            Dim sc = CInt(ex.Status)
            Dim description = ""
            If (ex.Response IsNot Nothing) Then
                Dim test = TryCast(ex.Response, HttpWebResponse)
                If (test IsNot Nothing) Then
                    sc = CInt(test.StatusCode)
                End If

                ' ContentLength is -1 when the length is unknown, so only a body declared as
                ' zero-length is skipped.
                If ex.Response.ContentLength <> 0 Then
                    Using stream As Stream = ex.Response.GetResponseStream()
                        Using reader = New StreamReader(stream)
                            description = reader.ReadToEnd()
                        End Using
                    End Using
                End If

            End If

            If (Not String.IsNullOrEmpty(description))
                errorMessage = errorMessage + " - " + description
            End If

            ' The message is the exception text, followed by a "Response:" line with the server's
            ' body when one was read.
            Return New ApiResponse(sc, ex.Message & IIf(String.IsNullOrEmpty(description), "", vbCrLf & "Response: " & description))
        End Try
    End Function
End Class
