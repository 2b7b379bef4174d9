''' <summary>
''' Carries one log request in public fields filled by the constructor, which callers then read
''' directly.
''' </summary>
Public Class Logg_Write
    Public Message As String
    Public LoggLevel As Integer
    Public FileName As String
    Public Subfolder As String

    ''' <summary>
    ''' Only the message is required; otherwise the level defaults to -1, the file name to Nothing
    ''' and the subfolder to empty.
    ''' </summary>
    Public Sub New(ByVal Message As String, Optional ByVal LoggLevel As Integer = -1, Optional ByVal FileName As String = Nothing, Optional ByVal Subfolder As String = "")
        Me.Message = Message
        Me.LoggLevel = LoggLevel
        Me.FileName = FileName
        Me.Subfolder = Subfolder
    End Sub
End Class
