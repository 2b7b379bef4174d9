''' <summary>
''' Sends "#select" followed by the given file name and parses the reply as a SeggerSelectResponse.
''' </summary>
Public Class SeggerSelectCommand
    Inherits SeggerCommand
    Sub New(ByVal ipAddress As String, ByVal port As Integer, ByVal fileName As String)
        MyBase.New(ipAddress, port, "#select " & fileName)
    End Sub
    Protected Overrides Function ParseResponse(ByVal response As String) As SeggerResponse
        Return New SeggerSelectResponse(response)
    End Function
End Class
