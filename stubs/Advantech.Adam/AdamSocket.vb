' Stand-in for Advantech's ADAM .NET library (AdamSocket and its Modbus reads; not served by any
' registry). The ADAM modules are devices on the plant network and none is reachable here:
' Connect reports failure and the Modbus reads return False with no data.
Imports System.Net.Sockets

Namespace Advantech.Adam

    Public Enum AdamType
        Adam6000
    End Enum

    ' Only declared as a field's type by the code; no value of it is named.
    Public Enum Adam6000Type
        Value0
    End Enum

    Public Class AdamSocket
        Private ReadOnly modbusPart As New Modbus()

        Public Property ConnectTimeout As Integer
        Public Property SendTimeout As Integer
        Public Property ReceiveTimeout As Integer

        Public Sub SetTimeout(connectTimeout As Integer, sendTimeout As Integer, receiveTimeout As Integer)
            Me.ConnectTimeout = connectTimeout
            Me.SendTimeout = sendTimeout
            Me.ReceiveTimeout = receiveTimeout
        End Sub

        Public Function Connect(type As AdamType, ipAddress As String, protocol As ProtocolType) As Boolean
            Return False
        End Function

        Public Function Connect(ipAddress As String, protocol As ProtocolType, port As Integer) As Boolean
            Return False
        End Function

        Public Sub Disconnect()
        End Sub

        Public Function Modbus() As Modbus
            Return modbusPart
        End Function
    End Class

    Public Class Modbus
        Public Function ReadHoldingRegs(startAddress As Integer, count As Integer, ByRef data As Integer()) As Boolean
            data = Nothing
            Return False
        End Function
    End Class

End Namespace
