''' <summary>
''' Sends "#fdelete" followed by the given file name and wraps the reply in a SeggerDeleteResponse.
''' </summary>
Public Class SeggerDeleteCommand
    Inherits SeggerCommand
    Sub New(ByVal ipAddress As String, ByVal port As Integer, ByVal filename As String)
        MyBase.New(ipAddress, port, "#fdelete " & filename)
    End Sub
    Protected Overrides Function ParseResponse(ByVal response As String) As SeggerResponse
        Return New SeggerDeleteResponse(response)
    End Function
End Class
