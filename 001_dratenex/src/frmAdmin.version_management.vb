' Administrative form handlers that move stop reasons between two list boxes and save the
' selection for a machine, show and save the version-update grid, and load the process-values
' grid. Every call goes through objws with StrCompany_id and StrCompany_key, and each handler
' catches its own exceptions, logs them, leaves a breadcrumb and reports them to Bugsnag instead
' of passing them on. The version handlers share reload_version_info, which rebinds
' dgvVersion_update after each change so the grid always shows what the service returned last.
Imports OpcLabs.EasyOpc.UA
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls


Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Moves the highlighted entries back from the selected list to the standard list, or shows a
    ''' prompt when nothing is highlighted.
    ''' </summary>
    Private Sub btnDeselect_stop_reasons_Click(sender As System.Object, e As System.EventArgs) Handles btnDeselect_stop_reasons.Click
        Try
            If lstSelected_stop_reasons.SelectedItems.Count > 0 Then
                ' SelectedItems shrinks as items are removed, so the loop keeps taking element 0
                ' until it is empty; the item is added to the standard list before removal because
                ' removing it first would shift SelectedItems(0) to the next entry.
                While (0 < lstSelected_stop_reasons.SelectedItems.Count)
                    lstStandard_stop_reasons.Items.Add(lstSelected_stop_reasons.SelectedItems(0))
                    lstSelected_stop_reasons.Items.Remove(lstSelected_stop_reasons.SelectedItems(0))
                End While
            Else
                MsgBox(tlFensavo.Tl(172) & " " & LCase(tlFensavo.Tl(614)) & " " & tlFensavo.Tl(1448))
            End If
        Catch ex As Exception
            logg("Errors occurred in btnDeselect_stop_reasons_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDeselect_stop_reasons_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Sends the codes of every entry in the selected list, not only highlighted ones, as the stop
    ''' reasons for strSelected_machine_id.
    ''' </summary>
    Private Sub btnUpdate_machine_stop_reasons_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdate_machine_stop_reasons.Click
        Try
            Dim c As Integer = 0
            ' Sized to the item count, so an empty list gives a zero-length array and the service
            ' receives no codes.
            Dim strSelected_stop_reasons = New String(lstSelected_stop_reasons.Items.Count - 1) {}
            Dim strStop_reason_code() As String

            For Each i As Object In lstSelected_stop_reasons.Items
                ' Element 1 of the parts that divide returns for the item text is kept as the
                ' code, so item text needs at least two parts or the index fails and the catch
                ' reports it.
                strStop_reason_code = divide(i.ToString(), "|")
                strSelected_stop_reasons(c) = strStop_reason_code(1)
                c += 1
            Next

            objws.fensavo_save_machine_stop_reasons(StrCompany_id, StrCompany_key, strSelected_machine_id, strSelected_stop_reasons)
            ' Calls the load handler directly to refresh the lists from the service after saving.
            btnMachine_stop_reasons_Click(Nothing, Nothing)
            MsgBox(tlFensavo.Tl(1992), MsgBoxStyle.Information, tlFensavo.Tl(43))

        Catch ex As Exception
            logg("Errors occurred in btnUpdate_machine_stop_reasons_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnUpdate_machine_stop_reasons_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiVersionManagement_update_Click(sender As System.Object, e As System.EventArgs)
        Try

        Catch ex As Exception
            logg("Errors occurred in tsmiVersionManagement_update_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiVersionManagement_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the update list and binds its first table, then sets captions and hides internal
    ''' columns.
    ''' </summary>
    Private Sub reload_version_info()
        Dim ds_version As New DataSet
        Try
            ds_version = objws.fensavo_get_object_system_update_list(StrCompany_id, StrCompany_key)
            ' Columns are configured only when ds_is_valid accepts the data set; otherwise the
            ' grid keeps its previous binding.
            If ds_is_valid(ds_version) Then
                dgvVersion_update.DataSource = ds_version.Tables(0).DefaultView
                dgvVersion_update.AutoSizeColumnsMode = Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
                dgvVersion_update.Columns("object_description").HeaderText = tlFensavo.Tl(1739)
                dgvVersion_update.Columns("department").HeaderText = tlFensavo.Tl(2)
                dgvVersion_update.Columns("last_reported_version").HeaderText = tlFensavo.Tl(1794) 'last reported version
                dgvVersion_update.Columns("update_ordered").HeaderText = tlFensavo.Tl(1795) 'update ordered
                dgvVersion_update.Columns("last_alive").HeaderText = tlFensavo.Tl(3721)
                dgvVersion_update.Columns("application").HeaderText = tlFensavo.Tl(3722)
                dgvVersion_update.Columns("windows_username").HeaderText = tlFensavo.Tl(3723)
                dgvVersion_update.Columns("mac_address").HeaderText = tlFensavo.Tl(3724)
                dgvVersion_update.Columns("startup_path").HeaderText = tlFensavo.Tl(877)

                ' Hidden columns stay in the bound table, so the save handler can still read
                ' record_no from each row.
                dgvVersion_update.Columns("record_no").Visible = False
                dgvVersion_update.Columns("company_id").Visible = False
            End If
            ' The fetch time is stamped even when the data set was rejected.
            lblVersion_upgrade_data_fetched_info.Text = tlFensavo.Tl(3726) & ": " & Now.ToString
        Catch ex As Exception
            logg("Errors occurred in reload_version_info, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - reload_version_info")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the grid before switching to the version tab, so the tab opens with current data.
    ''' </summary>
    Private Sub tsmieTouch_version_management_update_Click(sender As System.Object, e As System.EventArgs) Handles tsmieTouch_version_management_update.Click
        Try
            reload_version_info()

            tabAdmin.SelectTab("tabpVersion_update")
        Catch ex As Exception
            logg("Errors occurred in tsmiVersionManagement_update_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiVersionManagement_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnVersion_management_update_all_Click(sender As System.Object, e As System.EventArgs) Handles btnVersion_management_update_all.Click
        Try
            ' A true result shows nothing; a false one shows a message, and the grid is reloaded
            ' in both cases.
            If objws.fensavo_version_management_update_all_16_1_16(StrCompany_id, StrCompany_key) Then
            Else
                MsgBox(tlFensavo.Tl(465), MsgBoxStyle.Information, "Fensavo - eTouch")
            End If
            reload_version_info()
        Catch ex As Exception
            logg("Errors occurred in btnVersion_management_update_all_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnVersion_management_update_all_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds one string array per grid row from its application, MAC address, update flag and
    ''' record number and sends them all in one call.
    ''' </summary>
    Private Sub btneTouch_version_management_save_Click(sender As System.Object, e As System.EventArgs) Handles btneTouch_version_management_save.Click
        Dim inputs_arraylist As New ArrayList
        Dim dgvrTemp As New DataGridViewRow

        Try
            For Each dgvrTemp In dgvVersion_update.Rows
                Dim inputs(4) As String
                inputs(1) = IIf(IsDBNull(dgvrTemp.DataGridView("application", dgvrTemp.Index).Value), "", dgvrTemp.DataGridView("application", dgvrTemp.Index).Value.ToString)
                inputs(2) = IIf(IsDBNull(dgvrTemp.DataGridView("mac_address", dgvrTemp.Index).Value), "", dgvrTemp.DataGridView("mac_address", dgvrTemp.Index).Value)
                ' A null flag is sent as the text of TriState.False, which is "False".
                inputs(3) = IIf(IsDBNull(dgvrTemp.DataGridView("update_ordered", dgvrTemp.Index).Value), TriState.False.ToString, dgvrTemp.DataGridView("update_ordered", dgvrTemp.Index).Value)
                ' A null record number is sent as -1.
                inputs(4) = IIf(IsDBNull(dgvrTemp.DataGridView("record_no", dgvrTemp.Index).Value), -1, dgvrTemp.DataGridView("record_no", dgvrTemp.Index).Value)

                ' Adds a shallow copy of the row's array to the list.
                inputs_arraylist.Add(inputs.Clone)
            Next

            ' ToArray turns the list into an object array of string arrays, and the grid is then
            ' reloaded to show the saved state.
            objws.fensavo_version_management_updates_21_4_0(StrCompany_id, StrCompany_key, inputs_arraylist.ToArray)
            reload_version_info()
        Catch ex As Exception
            logg("Errors occurred in btneTouch_version_management_save_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_version_management_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the first table of the process values to the grid, restores the saved layout once, and
    ''' then sets the column captions.
    ''' </summary>
    Private Sub load_process_values_grid()

        Try
            Dim ds As DataSet = objws.fensavo_admin_get_process_values(StrCompany_id, StrCompany_key)
            gcProcess_values.DataSource = ds.Tables(0)

            ' The stored layout is applied only while the flag is set, and the flag is then
            ' cleared, so later reloads keep whatever layout the user has arranged.
            If bolLoad_layout_process_value Then
                restore_xml_settings(gcProcess_values, lhProcess_values_layout_handler, "admin_process_values")
                bolLoad_layout_process_value = False
            End If

            'set the headers
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvProcess_values.Columns
                ' Each caption is produced by translating the column's field name, which means
                ' captions follow the data set's field names.
                col.Caption = ttTranslate.translate(col.FieldName)
            Next

        Catch ex As Exception
            logg("Errors occurred in load_process_values_grid, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_process_values_grid")
            bugsnagClient.Notify(ex)
        End Try

    End Sub


End Class
