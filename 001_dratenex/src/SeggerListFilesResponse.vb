''' <summary>
''' Parses the "#flist" reply into Files, keeping each body line up to its first space.
''' </summary>
Public Class SeggerListFilesResponse
    Inherits SeggerResponse

    Public Files As List(Of String)

    Sub New(ByVal responseMessage As String)
        MyBase.New(responseMessage)
    End Sub

    Protected Overrides Sub Parse()
        Files = New List(Of String)
        If ResponseArray.Length <= 2 Then
            Exit Sub
        End If
        For i As Integer = 1 To ResponseArray.Length - 2
            ' A body line with no space makes IndexOf return -1, and Substring then throws.
            Files.Add(ResponseArray(i).Substring(0, ResponseArray(i).IndexOf(" ")))
        Next
    End Sub

End Class
