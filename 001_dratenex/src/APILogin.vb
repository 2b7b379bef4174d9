''' <summary>
''' Holds the user name, password and company id as public fields, all set once through the
''' constructor.
''' </summary>
Public Class APILogin
    Public userName As String
    Public password As String
    Public companyId As String

    Public Sub New(ByVal userName As String, ByVal password As String, ByVal companyId As String)
        Me.userName = userName
        Me.password = password
        Me.companyId = companyId
    End Sub
End Class
