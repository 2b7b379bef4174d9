''' <summary>
''' Holds a single public token string field; nothing in this class sets it.
''' </summary>
Public Class APILoginResponse
    Public token As String
End Class
