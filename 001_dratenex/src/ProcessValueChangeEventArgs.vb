''' <summary>
''' Carries a record number with its value, timestamp and quality as one ValueTimestampQuality; one
''' constructor builds it, defaulting quality to 192, the other takes one already built.
''' </summary>
Public Class ProcessValueChangeEventArgs
    Public Record_no As Integer
    Public VTQ As ValueTimestampQuality

    Public Sub New(Record_no As Integer, Value As Object, Timestamp As DateTime, Optional Quality As Int16 = 192)
        Me.Record_no = Record_no
        VTQ = New ValueTimestampQuality(Value, Timestamp, Quality)
    End Sub

    Public Sub New(Record_no As Integer, VTQ As ValueTimestampQuality)
        Me.Record_no = Record_no
        Me.VTQ = VTQ
    End Sub
End Class
