''' <summary>
''' The server document folders that documents may be fetched from (frmAdmin's server document
''' folder tab): the list the service keeps, with adding a folder and deleting the chosen one,
''' through the server_document_folder function.
''' </summary>
Public Class ucApprovedDownloadFolders

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        load_folders()
    End Sub

    ''' <summary>
    ''' Shows the folders the service holds. The list keeps its rows when the call fails.
    ''' </summary>
    Private Sub load_folders()
        Try
            Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.server_document_folder)
            js.AddValue("feature", "get")
            Dim rd As FensavoReturnData = js.Execute
            If rd.call_code = FensavoReturnData.Errors.NoError Then
                Dim ds As DataSet = rd.GetReturnValue
                If ds_is_valid(ds) Then dgvFolders.DataSource = ds.Tables(0)
            Else
                logg("ucApprovedDownloadFolders - load_folders, call_code: " & rd.call_code & ", message: " & rd.call_message)
            End If
        Catch ex As Exception
            logg("Exception in ucApprovedDownloadFolders - load_folders, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            If String.IsNullOrWhiteSpace(txtFolder.Text) Then Exit Sub
            Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.server_document_folder)
            js.AddValue("feature", "insert")
            js.AddValue("folder", txtFolder.Text.Trim)
            Dim rd As FensavoReturnData = js.Execute
            If rd.call_code = FensavoReturnData.Errors.NoError Then
                txtFolder.Text = ""
                load_folders()
            Else
                logg("ucApprovedDownloadFolders - btnAdd_Click, call_code: " & rd.call_code & ", message: " & rd.call_message)
            End If
        Catch ex As Exception
            logg("Exception in ucApprovedDownloadFolders - btnAdd_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If dgvFolders.CurrentRow Is Nothing OrElse Not dgvFolders.Columns.Contains("record_no") Then Exit Sub
            Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.server_document_folder)
            js.AddValue("feature", "delete")
            js.AddValue("record_no", CInt(dgvFolders.CurrentRow.Cells("record_no").Value))
            Dim rd As FensavoReturnData = js.Execute
            If rd.call_code = FensavoReturnData.Errors.NoError Then
                load_folders()
            Else
                logg("ucApprovedDownloadFolders - btnDelete_Click, call_code: " & rd.call_code & ", message: " & rd.call_message)
            End If
        Catch ex As Exception
            logg("Exception in ucApprovedDownloadFolders - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

End Class
