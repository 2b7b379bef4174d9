''' <summary>
''' Holds the connection settings and latest readings for one measuring device: host, port, a
''' request text ending in a newline, interval, OPC item name, values, change flag and status.
''' </summary>
Public Class Zumbach_frame
    Public bolZumbach_changed As Boolean
    Public dblZumbach_value As Double
    Public dblNew_zumbach_value As Double
    Public strZumbach_message As String = "DA" & vbNewLine
    Public strZumbach_server As String = "192.168.54.129"
    Public intZumbach_port As Integer = 2020
    Public strZumbach_status As String
    Public dtZumbach_last_run As DateTime
    Public strZumbach_opc_item As String = "zumbach_diameter"
    Public intInterval As Integer = 500
End Class
