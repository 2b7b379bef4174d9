''' <summary>
''' Holds a "#fdelete" reply; only the base-class status fields are filled.
''' </summary>
Public Class SeggerDeleteResponse
    Inherits SeggerResponse

    Sub New(ByVal responseMessage As String)
        MyBase.New(responseMessage)
    End Sub


    Protected Overrides Sub Parse()

    End Sub


End Class
