''' <summary>
''' Sends "#read" and parses the reply as a SeggerReadResponse holding status lines and data blocks.
''' </summary>
Public Class SeggerReadCommand
    Inherits SeggerCommand
    Sub New(ByVal ipAddress As String, ByVal port As Integer)
        MyBase.New(ipAddress, port, "#read")
    End Sub
    Protected Overrides Function ParseResponse(ByVal response As String) As SeggerResponse
        Return New SeggerReadResponse(response)
    End Function
End Class
