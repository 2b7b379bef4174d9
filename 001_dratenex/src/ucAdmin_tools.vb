''' <summary>
''' The tools of the company (frmAdmin's Tools menu): the tool list, creating a tool with its number
''' of inserts, and deleting the chosen tool.
''' </summary>
Public Class ucAdmin_tools

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        load_tools()
    End Sub

    Sub Translate()
        lblTool.Text = tlFensavo.Tl(496)
        lblInserts.Text = tlFensavo.Tl(783)
        btnSave.Text = tlFensavo.Tl(515)
        btnDelete.Text = tlFensavo.Tl(281)
    End Sub

    ''' <summary>
    ''' Shows the tools the service holds. The list keeps its rows when the call fails.
    ''' </summary>
    Private Sub load_tools()
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim ds As DataSet = objws.fensavo_get_tools_3_0_C(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then dgvTools.DataSource = ds.Tables(0)
        Catch ex As Exception
            logg("Exception in ucAdmin_tools - load_tools, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If String.IsNullOrWhiteSpace(txtTool_id.Text) Then Exit Sub
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim strReply As String = objws.fensavo_create_missing_tool(StrCompany_id, StrCompany_key, txtTool_id.Text.Trim, CDbl(nudInserts.Value))
            logg("ucAdmin_tools - btnSave_Click, tool " & txtTool_id.Text.Trim & ": " & strReply)
            txtTool_id.Text = ""
            load_tools()
        Catch ex As Exception
            logg("Exception in ucAdmin_tools - btnSave_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If dgvTools.CurrentRow Is Nothing OrElse Not dgvTools.Columns.Contains("tool_id") Then Exit Sub
            Dim strTool_id As String = CStr(dgvTools.CurrentRow.Cells("tool_id").Value)
            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(496)) <> MsgBoxResult.Ok Then Exit Sub
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            If objwsAdmin.fensavo_delete_tool(StrCompany_id, StrCompany_key, strTool_id, usFensavo.Username) Then
                load_tools()
            Else
                logg("ucAdmin_tools - btnDelete_Click, the service did not delete tool " & strTool_id)
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_tools - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

End Class
