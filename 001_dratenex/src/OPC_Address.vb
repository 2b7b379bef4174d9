''' <summary>
''' Groups the machine name, item and server class that identify one OPC item into public fields set
''' by the constructor.
''' </summary>
Public Class OPC_Address
    Public strMachine_name As String
    Public strOpc_item As String
    Public strServer_class As String

    Public Sub New(ByVal strMachine_name As String, ByVal strOpc_item As String, ByVal strServer_class As String)
        Me.strMachine_name = strMachine_name
        Me.strOpc_item = strOpc_item
        Me.strServer_class = strServer_class
    End Sub
End Class
