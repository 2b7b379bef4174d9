Imports DevExpress.Utils
Imports DevExpress.XtraGrid

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Security
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.XtraCharts
Imports DevExpress.Spreadsheet
Imports DevExpress.Data.Filtering
Imports Bugsnag



Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnCategory_delete_Click(sender As System.Object, e As System.EventArgs) Handles btnCategory_delete.Click
        Dim row As DataGridViewRow
        row = dgvCategory.CurrentRow

        Dim strSQL As String = ""

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(332))
                Exit Sub
            End If

            intRecord_no = row.Cells("record_no").Value

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(332)) = MsgBoxResult.Ok Then
                strSQL = "delete from object_machine_categories where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                If BolProxy = True Then objws = webservicelocal_proxy()
                If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL) <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(332))
                Else
                    If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "", -1, "", "UpdateCategory") Then
                        logg("frmAdmin, UpdateCategory, failed creating event indicating category updated ")
                    End If
                End If
            End If
            empty_category()
            load_category()

            Dim ds As DataSet = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                For Each machineRow As DataRow In ds.Tables(0).Rows
                    If Not (Not IsDBNull(machineRow.Item("category")) AndAlso machineRow.Item("category") <> "") Then
                        MsgBox(tlFensavo.Tl(4173), MsgBoxStyle.Critical)
                        Exit For
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Error btnCategory_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCategory_delete_Click", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCategory_save_Click(sender As System.Object, e As System.EventArgs) Handles btnCategory_save.Click
        Try
            If InStr(txtCategory_category.Text, ":") > 0 Then
                MsgBox(tlFensavo.Tl(545) & " " & tlFensavo.Tl(332), MsgBoxStyle.OkOnly, tlFensavo.Tl(332))
                Exit Sub
            End If

            If txtCategory_category.Text <> "" And txtCategory_description.Text <> "" Then
                save_category(True)
                empty_category()
                load_category()
                Dim ds As DataSet = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        If Not (Not IsDBNull(row.Item("category")) AndAlso row.Item("category") <> "") Then
                            MsgBox(tlFensavo.Tl(4173), MsgBoxStyle.Exclamation)
                            Exit For
                        End If
                    Next
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(332))
            End If
        Catch ex As Exception
            logg("Error btncategory_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btncategory_save_Click", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCategory_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCategory_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_zone()
        txtZone_description.Text = ""
        txtZone_note.Text = ""
        txtZone_zone.Text = ""
    End Sub

    Private Sub load_zone()
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            Dim ds As DataSet = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 2)
            If Not ds Is Nothing Then
                dgvZone.DataSource = ds.Tables(0)
                dgvZone.Columns("record_no").Visible = False
                dgvZone.Columns("company_id").Visible = False
                dgvZone.Columns("code").HeaderText = tlFensavo.Tl(331)
                dgvZone.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvZone.Columns("notes").HeaderText = tlFensavo.Tl(115)
                dgvZone.CurrentCell = Nothing
                btnZone_cancel.Focus()
                intRecord_no = -1
            End If
            DataManager.loadData(clsData.enmDataType.Zone, True)

        Catch ex As Exception
            logg("Error load_zone, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_zone", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_zone(ByVal create_new As Boolean)
        Dim strSQL As String = ""
        Dim strOutput As String = ""
        Try
            Dim strZone As String = Replace(txtZone_zone.Text, "'", "''")
            Dim strDescription As String = Replace(txtZone_description.Text, "'", "''")
            Dim strNote As String = Replace(txtZone_note.Text, "'", "''")

            If create_new Then
                strSQL = "insert into object_zones " & _
                         "(company_id, code, description, notes) values " & _
                         "('" & StrCompany_id & "'" & _
                         ", '" & strZone & "'" & _
                         ", '" & strDescription & "'" & _
                         ", '" & strNote & "'" & _
                         ")"
            Else
                strSQL = "update object_zones SET code = '" & strZone & "'" & _
                                              ", description = '" & strDescription & "'" & _
                                              ", notes = '" & strNote & "'" & _
                         " WHERE record_no = " & intRecord_no

            End If

            If BolProxy = True Then objws = webservicelocal_proxy()
            strOutput = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)

            DataManager.loadData(clsData.enmDataType.Zone, True)

            If strOutput <> "OK" Then
                error_number(strOutput)
                Exit Sub
            Else
                If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "", -1, "", "UpdateZone") Then
                    logg("frmAdmin, UpdateZone, failed creating event indicating zone updated ")
                End If
            End If

        Catch ex As Exception
            logg("Error save_zone, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_zone", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnZone_update_Click(sender As System.Object, e As System.EventArgs) Handles btnZone_update.Click
        Try
            If InStr(txtZone_zone.Text, ":") > 0 Then
                MsgBox(tlFensavo.Tl(545) & " " & tlFensavo.Tl(331), MsgBoxStyle.OkOnly, tlFensavo.Tl(331))
                Exit Sub
            End If

            If txtZone_zone.Text <> "" And txtZone_description.Text <> "" Then
                save_zone(False)
                empty_zone()
                load_zone()
                Dim ds As DataSet = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        If Not (Not IsDBNull(row.Item("zone")) AndAlso row.Item("zone") <> "") Then
                            MsgBox(tlFensavo.Tl(4173), MsgBoxStyle.Exclamation)
                            Exit For
                        End If
                    Next
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(331))
            End If
        Catch ex As Exception
            logg("Error btnZone_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnZone_update_Click", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnZone_edit_Click(sender As System.Object, e As System.EventArgs) Handles btnZone_edit.Click

        Dim row As DataGridViewRow
        row = dgvZone.CurrentRow

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(331))
                Exit Sub
            End If

            If Not (IsDBNull(row.Cells("code").Value)) Then
                txtZone_zone.Text = row.Cells("code").Value
            End If
            If Not (IsDBNull(row.Cells("description").Value)) Then
                txtZone_description.Text = row.Cells("description").Value
            End If
            If Not (IsDBNull(row.Cells("notes").Value)) Then
                txtZone_note.Text = row.Cells("notes").Value
            End If
            intRecord_no = row.Cells("record_no").Value

            dgvZone.CurrentCell = Nothing
        Catch ex As Exception
            logg ("Error btnZone_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(331))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnZone_edit_Click", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnZone_delete_Click(sender As System.Object, e As System.EventArgs) Handles btnZone_delete.Click
        Dim row As DataGridViewRow
        row = dgvZone.CurrentRow

        Dim strSQL As String = ""
        Dim strOutput As String
        Try
        If IsNothing(row) Then
            MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(331))
            Exit Sub
        End If
        intRecord_no = row.Cells("record_no").Value

        If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(331)) = MsgBoxResult.Ok Then
            strSQL = "delete from object_zones where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
            If BolProxy = True Then objws = webservicelocal_proxy()
            strOutput = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)

            DataManager.loadData(clsData.enmDataType.Zone, True)

            If strOutput <> "OK" Then
                MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(331))
                Exit Sub
                Else
                    If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), "", "", -1, "", "UpdateZone") Then
                        logg("frmAdmin, UpdateZone, failed creating event indicating zone updated ")
                    End If
                End If
        End If
        empty_zone()
        load_zone()

        Dim ds As DataSet = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                For Each machineRow As DataRow In ds.Tables(0).Rows
                    If Not (Not IsDBNull(machineRow.Item("zone")) AndAlso machineRow.Item("zone") <> "") Then
                        MsgBox(tlFensavo.Tl(4173), MsgBoxStyle.Exclamation)
                        Exit For
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Error btnZone_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnZone_delete_Click", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnZone_save_Click(sender As System.Object, e As System.EventArgs) Handles btnZone_save.Click

        Try
            If InStr(txtZone_zone.Text, ":") > 0 Then
                MsgBox(tlFensavo.Tl(545) & " " & tlFensavo.Tl(331), MsgBoxStyle.OkOnly, tlFensavo.Tl(331))
                Exit Sub
            End If

            If txtZone_zone.Text <> "" And txtZone_description.Text <> "" Then
                save_zone(True)
                empty_zone()
                load_zone()
                Dim ds As DataSet = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        If Not (Not IsDBNull(row.Item("zone")) AndAlso row.Item("zone") <> "") Then
                            MsgBox(tlFensavo.Tl(4173), MsgBoxStyle.Exclamation)
                            Exit For
                        End If
                    Next
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(331))
            End If
        Catch ex As Exception
            logg("Error btnZone_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnZone_save_Click", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnZone_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnZone_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub tsmiBasic_category_Click(sender As System.Object, e As System.EventArgs) Handles tsmiBasic_category.Click
        empty_category()
        load_category()
        tabAdmin.SelectTab(tabpCategory)
    End Sub

    Private Sub tsmiBasic_zone_Click(sender As System.Object, e As System.EventArgs) Handles tsmiBasic_zone.Click
        empty_zone()
        load_zone()
        tabAdmin.SelectTab(tabpZone)
    End Sub

    Private Sub load_stop_reason_grid()
        Try
            Dim ds As DataSet = objwsAdmin.dratenex_get_all_stop_reason_list_3_0_N(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                logg("load_stopreason 1")
                gcStop_reasons.DataSource = ds.Tables(0)
                If bolLoad_layout_stop_reason Then
                    restore_xml_settings(gcStop_reasons, lhStop_reason_layout_handler, "admin_stop_reason")
                    bolLoad_layout_stop_reason = False
                End If

                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvStop_reasons.Columns
                    col.Caption = ttTranslate.translate(col.FieldName)
                    If col.FieldName = "order_time" Then col.Caption = tlFensavo.Tl(464) ' added since translation reads "delivery time" which is the same in german.
                Next

                Try
                    Dim view As New DataView
                    view.Table = ds.Tables(0)
                    view.Sort = "stop_code asc"
                    view.RowFilter = "active = 'True' or active is null"
                    Dim dt As DataTable
                    dt = view.ToTable

                    cmbStopreason_at_reset.Items.Clear()
                    cmbStopreason_at_reset.Items.Add(New TextToValue("-", "<" & tlFensavo.Tl(833) & ">"))

                    For Each row As DataRow In dt.Rows
                        cmbStopreason_at_reset.Items.Add(New TextToValue(row("stop_code"), row("stop_code") & " : " & row("stop_description")))
                    Next row
                Catch ex As Exception
                    logg("error get_stopreason_and_codes_list(), " & ex.Message)
                    LeaveBreadCrumbs("Errors occurred frmAdmin - get_stopreason_and_codes_list", BreadcrumbType.Log)
                    bugsnagClient.Notify(ex)
                End Try
            End If

                DataManager.loadData(clsData.enmDataType.StopReason, True)

        Catch ex As Exception
            logg("exception occured in frmAdmin - load_stop_reason_grid, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_stop_reason_grid", BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
End Class
