''' <summary>
''' Base for parsed device replies. The constructor splits the reply into CRLF-separated lines and
''' sets Acknowledged, Ok or ErrorCode and ErrorMessage from the first and last lines. It then calls
''' the subclass's Parse for the lines between them.
''' </summary>
Public MustInherit Class SeggerResponse

    Public Acknowledged As Boolean = False
    Public Ok As Boolean = False
    Public ErrorCode As Integer = 0
    Public ErrorMessage As String = ""
    Protected ResponseArray As String()
    Private ResponseMessage As String

    Private ResponseSeparator As String = vbCrLf

    Sub New(ByVal responseMessage As String)

        If String.IsNullOrEmpty(responseMessage) Then
            Throw New FormatException("Response is empty")
        End If

        Me.ResponseMessage = responseMessage
        ResponseArray = Split(responseMessage, ResponseSeparator)
        ' Drops the piece after the final CRLF, which is empty when the reply ends with CRLF.
        Array.Resize(ResponseArray, ResponseArray.Length - 1)

        If ResponseArray(0).StartsWith("#NACK") Then
            Acknowledged = False
        Else
            Acknowledged = True
            If ResponseArray(ResponseArray.Length - 1).StartsWith("#OK") Then
                Ok = True
            Else
                Try
                    ' For example, a last line "#ERR042 no file" gives code 42 and message " no
                    ' file". A shorter or non-numeric line throws.
                    ErrorCode = Integer.Parse(ResponseArray(ResponseArray.Length - 1).Substring(4, 3))
                    ErrorMessage = ResponseArray(ResponseArray.Length - 1).Substring(7)
                Catch ex As Exception
                    Throw New Exception("Unable to get ErrorCode and ErrorMessage from " & ResponseArray(ResponseArray.Length - 1))
                End Try
            End If
        End If

        ' Parse runs inside this constructor, before derived field initializers, and also runs for
        ' NACK and error replies.
        Parse()

    End Sub

    Protected MustOverride Sub Parse()

    Public Overrides Function ToString() As String
        Return "Acknowledged: " & Acknowledged & ", Ok: " & Ok & ", ErrorCode: " & ErrorCode & ", ErrorMessage: " & ErrorMessage & ", ResponseMessage: " & ResponseMessage
    End Function
End Class
