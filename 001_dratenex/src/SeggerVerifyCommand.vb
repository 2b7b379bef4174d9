''' <summary>
''' Sends "#verify" with no arguments and parses the reply as a SeggerVerifyResponse.
''' </summary>
Public Class SeggerVerifyCommand
    Inherits SeggerCommand
    Sub New(ByVal ipAddress As String, ByVal port As Integer)
        MyBase.New(ipAddress, port, "#verify")
    End Sub
    Protected Overrides Function ParseResponse(ByVal response As String) As SeggerResponse
        Return New SeggerVerifyResponse(response)
    End Function
End Class
