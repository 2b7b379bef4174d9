''' <summary>
''' Pairs an integer ID with display text, and ToString shows the text. Equals matches another
''' TextToID on both ID and text, an Integer on the ID alone, and any other object by comparing its
''' string form with the ID's, so "7" equals an item with ID 7.
''' </summary>
Public Class TextToID
    Public ID As Integer
    Public text As String

    Public Sub New(ID As Integer, text As String)
        Me.ID = ID
        Me.text = text
    End Sub

    Public Overrides Function ToString() As String
        Return text
    End Function

    Public Overrides Function Equals(obj As Object) As Boolean
        If obj Is Nothing Then
            Return False
        End If

        If TypeOf obj Is TextToID Then
            Return ID = DirectCast(obj, TextToID).ID And text = DirectCast(obj, TextToID).text
        End If

        If TypeOf obj Is Integer Then
            Return ID = obj
        End If

        Return obj.ToString.Equals(ID.ToString)

    End Function
End Class
