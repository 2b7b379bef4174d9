''' <summary>
''' Parses the "#verify" reply. It collects the text after the first colon of every "#STATUS" body
''' line, in order. LastStatus returns the final entry, or "NOSTATUS" when there were none.
''' </summary>
Public Class SeggerVerifyResponse
    Inherits SeggerResponse

    Public Statuses As List(Of String)

    Public ReadOnly Property LastStatus() As String
        Get
            If Statuses.Count > 0 Then
                Return Statuses(Statuses.Count - 1)
            Else
                Return "NOSTATUS"
            End If
        End Get
    End Property


    Sub New(ByVal responseMessage As String)
        MyBase.New(responseMessage)
    End Sub

    Protected Overrides Sub Parse()
        Statuses = New List(Of String)
        If ResponseArray.Length <= 2 Then
            Exit Sub
        End If
        For i As Integer = 1 To ResponseArray.Length - 2
            If ResponseArray(i).StartsWith("#STATUS") Then
                Statuses.Add(ResponseArray(i).Substring(ResponseArray(i).IndexOf(":") + 1))
            End If
        Next
    End Sub

End Class
