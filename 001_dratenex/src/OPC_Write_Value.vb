''' <summary>
''' Holds one value to be written to an OPC address, an optional delay, and a parameter type that
''' stays "opc" unless the second constructor sets it; ToString joins the item name and the value.
''' </summary>
Public Class OPC_Write_Value

    Public opcAddress As OPC_Address
    Public strValue As String
    Public intDelay As Integer
    Public strProcess_parameter_type As String = "opc" ' opc or mqtt

    Sub New(opcAddress As OPC_Address, strValue As String, Optional intDelay As Integer = 0)
        Me.opcAddress = opcAddress
        Me.strValue = strValue
        Me.intDelay = intDelay
    End Sub
    Sub New(opcAddress As OPC_Address, strValue As String, intDelay As Integer, strProcess_parameter_type As String)
        Me.opcAddress = opcAddress
        Me.strValue = strValue
        Me.intDelay = intDelay
        Me.strProcess_parameter_type = strProcess_parameter_type
    End Sub

    Public Overrides Function ToString() As String
        Return opcAddress.strOpc_item & " " & strValue
    End Function

End Class
