' Handles saving an edited stop reason from the admin form and filling the machine checked combo
' box from stored conditions. The update button validates the input fields and saves through
' save_stopreason. It then reloads the shared stop reason data, rebuilds the grid and restores the
' user's place in it. The machine picker is either set from a condition record fetched from the
' web service or set to all machines.
Imports System.Data.SqlClient
Imports dratenex.TextToValue
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnStopreason_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopreason_update.Click
        Try
            ' All eight fields must be non-empty, and the five checked with IsNumeric must parse
            ' as numbers, before anything is saved; otherwise the else branch only shows a
            ' message.
            If txtStopreason_description.Text <> "" And _
            IsNumeric(txtStopreason_scrap_percentage.Text) And _
            txtStopreason_stopreason.Text <> "" And _
            IsNumeric(txtStopreason_stop_code_reuse_time.Text) And _
            cmbStopreason_code_type.Text <> "" And _
            cmbStopreason_group.Text <> "" And _
            IsNumeric(txtStopreason_vieworder.Text) And _
            IsNumeric(txtCountdown_time_seconds.Text) Then
                Dim intCurrentRow As Integer
                Dim intTopRowIndex As Integer

                ' A stop reason marked for the log book also needs a category, and this check runs
                ' only after the field check passes.
                If cbxStopreason_log_book.Checked = True And cmbStopreason_log_book_category.Text = "" Then
                    MsgBox(tlFensavo.Tl(743), , tlFensavo.Tl(423)) 'Cannot be empty
                    Exit Sub
                End If

                ' Reloading the grid resets its focus and scroll position, so both are read here
                ' and restored afterwards to keep the user on the same row.
                intCurrentRow = gvStop_reasons.FocusedRowHandle
                intTopRowIndex = gvStop_reasons.TopRowIndex

                ' Fields are cleared and data reloaded only when save_stopreason reports True, so
                ' a failed save keeps the user's input.
                If save_stopreason(False) = True Then
                    empty_stopreason()
                    DataManager.loadData(clsData.enmDataType.StopReason, True)
                    load_stop_reason_grid()
                    gvStop_reasons.FocusedRowHandle = intCurrentRow
                    gvStop_reasons.TopRowIndex = intTopRowIndex
                End If
            Else
                MsgBox(tlFensavo.Tl(535), , tlFensavo.Tl(423)) 'Cannot be empty
            End If
        Catch ex As Exception
            logg("Error btnStopreason_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Runs after success, failed validation, the early exit or an error, so the reset code
            ' combo is refilled in every case.
            load_cmb_reset_codes(cmbStopreason_reset_code)
        End Try
    End Sub
    Private Sub assign_set_machine_conditions(ByVal intMulti_condition_record_link As Integer)

        Try
            ' Clearing every check first means only machines in the fetched condition stay
            ' checked, and all stay unchecked if the dataset is not valid.
            For Each itm As CheckedListBoxItem In ccbeAdmin_stopreasons_machine_multi.Properties.Items
                itm.CheckState = CheckState.Unchecked
            Next

            Dim ds As DataSet
            ds = objws.fensavo_get_condition(StrCompany_id, StrCompany_key, intMulti_condition_record_link)
            If ds_is_valid(ds) Then
                Dim strTag, strValue As String

                For Each r As DataRow In ds.Tables(0).Rows
                    strTag = IIf(IsDBNull(r("tag")), "", r("tag"))
                    strValue = IIf(IsDBNull(r("value_1")), "", r("value_1"))

                    ' Only rows tagged machine_id are applied. value_1 is compared as text with
                    ' each item's TextToValue value, and null tag or value become empty strings.
                    If strTag = "machine_id" Then
                        For Each itm1 As CheckedListBoxItem In ccbeAdmin_stopreasons_machine_multi.Properties.Items
                            If CType(itm1.Value, TextToValue).value = strValue Then
                                itm1.CheckState = CheckState.Checked
                            End If
                        Next
                    End If
                Next
            End If

        Catch exA As Exception
            logg("Error assign_set_machine_conditions, " & exA.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - assign_set_machine_conditions", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(exA)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(423))
        End Try
    End Sub
    Private Sub assign_all_checkedComboBox_conditions(ByVal ctrl As DevExpress.XtraEditors.CheckedComboBoxEdit)

        Try
            ' Checks every item, so every listed machine is selected.
            For Each itm As CheckedListBoxItem In ctrl.Properties.Items
                itm.CheckState = CheckState.Checked
            Next
        Catch exA As Exception

        End Try
    End Sub
End Class
