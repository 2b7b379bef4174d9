''' <summary>
''' A PUT request whose JSON body carries the machine, card, amount, logic and two flags. The URL
''' appends machineId and cardNo to server, and the constructor always sets ConfirmPallet and
''' NeverPrint to True.
''' </summary>
Public Class PrintStructure
    Inherits FensavoApi

    Public MachineId As String
    Public CardNo As String
    Public Amount As Integer
    Public Logic As String = "OnPrep"
    Public ConfirmPallet As Boolean
    Public NeverPrint As Boolean

    Public Sub New(machineId As String, cardNo As String, amount As Integer, logic As String, bearerToken As String, server As String)
        MyBase.New(server + "/api/print/structure/" + machineId + "/" + cardNo, "PUT", bearerToken)

        Me.MachineId = machineId
        Me.CardNo = cardNo
        Me.Amount = amount
        Me.Logic = logic
        Me.ConfirmPallet = True
        Me.NeverPrint = True
    End Sub
End Class
