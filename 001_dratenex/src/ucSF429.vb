''' <summary>
''' SF429: asks the operator to confirm the scheduled verification of the machine. Confirming
''' stores the verified status on the server (sf429, feature "set"), which the eTouch timer reads
''' back with feature "get_status", and closes the dialog. A failed call keeps the dialog open.
''' </summary>
Public Class ucSF429
    Public ReadOnly Property machine_id As String

    Public Sub New(ByVal strMachine_id As String)
        InitializeComponent()
        machine_id = strMachine_id
        lblHeader.Text = tlFensavo.Tl(7594) & " - " & strMachine_id
        btnVerify.Text = tlFensavo.Tl(7594)
    End Sub

    Private Sub btnVerify_Click(sender As Object, e As EventArgs) Handles btnVerify.Click
        Try
            Dim clSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf429)
            clSend.AddValue("feature", "set")
            clSend.AddValue("verified_status", True)
            clSend.AddValue("machine_id", machine_id)
            If clSend.Execute().call_code = 0 Then
                ParentForm.Close()
            Else
                show_three_second_message(tlFensavo.Tl(7623), ParentForm, Nothing, 3)
            End If
        Catch ex As Exception
            logg("Exception in ucSF429, btnVerify_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
