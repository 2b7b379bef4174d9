''' <summary>
''' Reports scrap on the given card (work order) at the given machine, the same receive_scrap call
''' frmManual_scrap makes for a machine, here with the card number. type_of_form names the use the
''' caller opens it for ("scrap_report").
''' </summary>
Public Class frmReport_scrap
    Public type_of_form As String = ""
    Public machine_id As String = ""
    Public card_no As String = ""

    Private Sub frmReport_scrap_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Text = tlFensavo.Tl(5969)
            lblScrap_reason.Text = tlFensavo.Tl(357)
            lblQuantity.Text = tlFensavo.Tl(4688)
            btnReport.Text = tlFensavo.Tl(588)
            btnCancel.Text = tlFensavo.Tl(484)
            lblCard_no_value.Text = card_no

            Dim data As clsData = usFensavo.dataManager.loadSynchronusDataClass(New clsDataDescriptor(clsData.enmDataType.ScrapReason, False))
            If data IsNot Nothing AndAlso data.getData IsNot Nothing AndAlso data.getData.Tables.Contains(data.dataTableName) Then
                For Each row As DataRow In data.getData.Tables(data.dataTableName).Rows
                    cbxScrap_reason.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))
                Next
                If cbxScrap_reason.Items.Count > 0 Then cbxScrap_reason.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in frmReport_scrap - Load, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            If cbxScrap_reason.SelectedItem Is Nothing OrElse nudQuantity.Value = 0 Then
                MsgBox(tlFensavo.Tl(5966))
                Exit Sub
            End If
            Dim jsData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.receive_scrap)
            jsData.AddValue("machine_id", machine_id)
            jsData.AddValue("trans_time", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            jsData.AddValue("card_no", card_no)
            jsData.AddValue("scrap_reason", CType(cbxScrap_reason.SelectedItem, TextToValue).value)
            jsData.AddValue("scrap_qty", Convert.ToDouble(nudQuantity.Value))
            jsData.AddValue("scrap_text", "")
            jsData.AddValue("employee", usFensavo.Username)
            jsData.AddValue("assign_p_order", False)
            jsData.AddValue("trigger_logic", 1)
            Dim jsReturn As FensavoReturnData = jsData.Execute
            If jsReturn.ValidReturnData() Then
                Close()
            Else
                logg("Failed reporting scrap on card " & card_no & ", message : " & jsReturn.call_message)
                MsgBox(If(jsReturn.call_message_translation <> 0, tlFensavo.Tl(jsReturn.call_message_translation), jsReturn.call_message), MsgBoxStyle.Exclamation, modStart.StrApp)
            End If
        Catch ex As Exception
            logg("Exception in frmReport_scrap - btnReport_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
