''' <summary>
''' Holds one live-data process entry: its address, name, record number, decimal count and
''' visibility.
''' </summary>
Public Class clsLivedata_item
    Public strProcess_name As String
    Public strProcess_address As String
    Public intRecord_no As Integer
    Public intDecimals As Integer
    Public bolVisible As Boolean


    Public Sub New(process_address As String, process_name As String, recod_no As Integer, decimals As Integer, visible As Integer)
        strProcess_address = process_address
        strProcess_name = process_name
        intRecord_no = recod_no
        intDecimals = decimals
        ' Any nonzero visible value becomes True and zero becomes False.
        bolVisible = visible
    End Sub


End Class
