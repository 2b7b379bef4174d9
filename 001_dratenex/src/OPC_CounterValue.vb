''' <summary>
''' Plain value holder. Value starts at 0 and every flag starts True.
''' </summary>
Public Class OPC_CounterValue
    Public Value As Integer = 0
    Public Initialized As Boolean = True
    Public WriteOnChange As Boolean = True
    Public StorePreviousValueOnChange As Boolean = True
    Public TimeBetweenWrite As Integer
    Public GoodQuality As Boolean = True
End Class
