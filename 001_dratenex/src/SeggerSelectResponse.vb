''' <summary>
''' Holds a "#select" reply; only the base-class status fields are filled.
''' </summary>
Public Class SeggerSelectResponse
    Inherits SeggerResponse

    Sub New(ByVal responseMessage As String)
        MyBase.New(responseMessage)
    End Sub


    Protected Overrides Sub Parse()

    End Sub

End Class
