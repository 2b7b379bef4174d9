' Handles the delete, save and cancel buttons of the machine tab on the admin form. Delete and
' save change machine records through objws. After that they clear the editor with empty_machine,
' reset the machine buffer and reload machine data through DataManager. They then restore the
' grid's focused row and scroll position. Cancel only returns to the welcome tab. Exceptions from
' delete and save are logged, left as breadcrumbs and sent to Bugsnag rather than propagated.
Imports DevExpress.XtraEditors
Partial Public Class frmAdmin
    Inherits XtraForm

    Private Sub btnMachine_delete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMachine_delete.Click
        Try
            Dim dr As DataRow = gvMachines.GetFocusedDataRow
            Dim strSQL As String = ""
            ' With no focused row there is nothing to delete, so the user is told and the handler
            ' stops before any remote call.
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(1))
                Exit Sub
            End If
            ' The grid position is taken before the reload so it can be put back afterwards.
            Dim rowHandle As Integer = gvMachines.FocusedRowHandle
            Dim topIndex As Integer = gvMachines.TopRowIndex
            ' intRecord_no is a form-level field, so the chosen record number stays set after this
            ' handler ends.
            intRecord_no = dr("record_no")
            Dim answer = MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(1))
            If answer = vbOK Then
                ' Single quotes are doubled so the company id stays inside its SQL string
                ' literals.
                Dim strCompany As String = Replace(StrCompany_id, "'", "''")
                ' Both deletes run in one transaction. Status rows go first, matched through the
                ' machine's object_no, and then the machine row itself.
                strSQL = "BEGIN TRAN" & vbCrLf
                strSQL = strSQL & "DELETE FROM object_status where company_id = '" & strCompany & "' AND machine_id = (SELECT object_no FROM object_machines where company_id = '" & strCompany & "' and record_no = " & intRecord_no.ToString & ")" & vbCrLf
                strSQL = strSQL & "DELETE FROM object_machines WHERE company_id = '" & strCompany & "' AND record_no = " & intRecord_no.ToString & vbCrLf
                strSQL = strSQL & "COMMIT TRAN"
                Dim stresult As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
                ' Only the exact reply "OK" counts as success, and only then is the UpdateMachine
                ' event created.
                If stresult <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(1))
                Else
                    If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, DateTime.Now, "", "", intRecord_no, "", "UpdateMachine") Then
                        logg("frmAdmin, UpdateMachine, failed creating event indicating machines updated ")
                    End If
                End If
            End If
            ' This refresh runs even when the user cancelled the prompt or the delete failed.
            empty_machine()
            objws.fensavo_reset_machine_buffer(StrCompany_id, StrCompany_key)
            DataManager.loadData(clsData.enmDataType.Machine)
            gvMachines.FocusedRowHandle = rowHandle
            gvMachines.TopRowIndex = topIndex
        Catch ex As Exception
            logg("Error btnMachine_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnMachine_save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMachine_save.Click
        Try
            Dim StrMachine = txtMachine_machine_id.Text
            Dim i = InStr(StrMachine, ":")
            ' The name check comes first; then all three fields must be non-empty and the machine
            ' id must be at most six characters.
            If machine_name_is_valid(StrMachine) Then
                If (txtMachine_machine_id.Text <> "") And (txtMachine_description.Text <> "") And (cmbMachine_department.Text <> "") And (txtMachine_machine_id.TextLength <= 6) Then

                    Dim rowHandle As Integer = gvMachines.FocusedRowHandle
                    Dim topIndex As Integer = gvMachines.TopRowIndex
                    ' The list is refreshed only when save_machine returns "OK", but the grid
                    ' position is restored either way.
                    Dim S As String = save_machine(True)
                    If S = "OK" Then
                        empty_machine()
                        objws.fensavo_reset_machine_buffer(StrCompany_id, StrCompany_key)
                        DataManager.loadData(clsData.enmDataType.Machine)
                    End If
                    gvMachines.FocusedRowHandle = rowHandle
                    gvMachines.TopRowIndex = topIndex
                Else
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(1))
                End If
            Else
                MsgBox(tlFensavo.Tl(7442).Replace("[X]", vbCrLf), MsgBoxStyle.Exclamation, StrApp)
            End If
        Catch ex As Exception
            logg("Error btnMachine_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The editor fields are left as they are; only the tab changes.
    ''' </summary>
    Private Sub btnMachine_cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMachine_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
End Class
