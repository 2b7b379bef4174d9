''' <summary>
''' Sends "#flist" with no arguments and parses the reply as a SeggerListFilesResponse.
''' </summary>
Public Class SeggerListFilesCommand
    Inherits SeggerCommand
    Sub New(ByVal ipAddress As String, ByVal port As Integer)
        MyBase.New(ipAddress, port, "#flist")
    End Sub
    Protected Overrides Function ParseResponse(ByVal response As String) As SeggerResponse
        Return New SeggerListFilesResponse(response)
    End Function
End Class
