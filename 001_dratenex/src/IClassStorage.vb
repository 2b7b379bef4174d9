''' <summary>
''' Saves an object under a folder and loads back an instance of any type that has a parameterless
''' constructor.
''' </summary>
Public Interface IClassStorage
    Sub Save(folder As String, obj As Object)
    Function Load(Of t As New)(folder As String) As t
End Interface
