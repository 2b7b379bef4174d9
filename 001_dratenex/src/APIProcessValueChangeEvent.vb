''' <summary>
''' Carries one process value change as public fields: record number, value, timestamp, quality and
''' machine come from the constructor, while Type starts as "ProcessValueChange".
''' </summary>
Public Class APIProcessValueChangeEvent
    Public Type As String = "ProcessValueChange"
    Public RecordNo As Integer
    Public Value As Object
    Public Timestamp As DateTime
    Public Quality As Int16
    Public Machine As String

    Public Sub New(ByVal recordNo As Integer, ByVal value As Object, ByVal timestamp As DateTime, ByVal Quality As Int16, ByVal Machine As String)
        Me.RecordNo = recordNo
        Me.Value = value
        Me.Timestamp = timestamp
        Me.Quality = Quality
        Me.Machine = Machine
    End Sub

End Class
