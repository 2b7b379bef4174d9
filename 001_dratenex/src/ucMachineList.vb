''' <summary>
''' The machine list (get_machine_list) in a grid. The SF36 flag the creator passes is kept in
''' bolSF36_active.
''' </summary>
Public Class ucMachineList
    Inherits ucDataSetTabs

    Private bolSF36_active As Boolean

    Public Sub New(bolSF36_active As Boolean)

        Me.Name = "ucMachineList"
        Me.bolSF36_active = bolSF36_active
        Try
            Title = tlFensavo.Tl(1)
            Dim jsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_machine_list)
            jsd.AddValue("machine_id", "")
            Dim retval As FensavoReturnData = jsd.Execute
            If retval.ValidReturnData() Then show_tables(retval.GetReturnValue())
        Catch ex As Exception
            logg("Exception in ucMachineList - New, message: " & ex.Message)
        End Try
    End Sub

End Class
