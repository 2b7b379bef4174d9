Imports Newtonsoft.Json

' This class provides a method to load and save class objects from file. The class has to implement an interface (IClassStorage)
' The classDefaultParameters is an example of a class that is compatible.
Public Class ClassToFileManager
    Implements IClassStorage
    ''' <summary>
    ''' The file is named after the runtime type's Name without its namespace, so same-named types
    ''' share one file. An existing file is overwritten.
    ''' </summary>
    Public Sub Save(ByVal folder As String, ByVal obj As Object) Implements IClassStorage.Save
        IO.Directory.CreateDirectory(folder)
        Dim content As String = JsonConvert.SerializeObject(obj)
        IO.File.WriteAllText(folder & IO.Path.DirectorySeparatorChar & GetFileName(obj.GetType), content)
    End Sub
    Private Function GetFileName(type As Type)
        Return type.Name & ".json"
    End Function

    ''' <summary>
    ''' A missing file or bad JSON is logged and a new default t is returned instead of throwing. A
    ''' file containing only null returns Nothing.
    ''' </summary>
    Public Function Load(Of t As New)(ByVal folder As String) As t Implements IClassStorage.Load
        IO.Directory.CreateDirectory(folder)
        Try
            Dim content As String = IO.File.ReadAllText(folder & IO.Path.DirectorySeparatorChar & GetFileName(GetType(t)))
            Dim deserializedProduct As t = JsonConvert.DeserializeObject(Of t)(content)
            Return deserializedProduct
        Catch ex As Exception
            logg("Exception in ClassToFileManager when loading " & GetType(t).Name & " from folder " & folder & ". Message: " & ex.Message)
        End Try
        Return New t
    End Function

End Class
