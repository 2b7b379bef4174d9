''' <summary>
''' A named time range from StartTime to StopTime. ToString returns the name, so anything that
''' displays the object shows that name.
''' </summary>
Public Class TimePeriod
    Public StartTime As Date
    Public StopTime As Date

    Public Name As String

    Public Sub New(Name As String, StartTime As Date, StopTime As Date)
        Me.Name = Name
        Me.StartTime = StartTime
        Me.StopTime = StopTime
    End Sub

    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class
