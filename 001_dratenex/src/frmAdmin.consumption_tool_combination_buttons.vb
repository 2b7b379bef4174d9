Imports dratenex.modShared
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports dratenex.frmMasterReportDocument
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting

Imports Newtonsoft.Json
Imports DevExpress.XtraLayout
Imports Bugsnag
Imports dratenex.modGoogle
Imports dratenex.modTranslate

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Consumption cut tool combination"

    Private Sub btnConsumption_tool_combination_edit_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_combination_edit.Click
        Dim row As DataGridViewRow = dgvConsumption_tool_combination.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(841))
                Exit Sub
            End If

            If Not IsDBNull(row.Cells("position").Value) Then
                Dim pos As String = row.Cells("position").Value
                If pos <> "" Then
                    choose_value_in_combobox(cmbConsumption_tool_combination_position, pos)
                Else
                    cmbConsumption_tool_combination_position.SelectedIndex = -1
                End If

            Else
                cmbConsumption_tool_combination_position.SelectedIndex = -1
            End If

            If Not IsDBNull(row.Cells("comp_no").Value) Then
                txtConsumption_tool_combination_comp_no1.Text = row.Cells("comp_no").Value
            Else
                txtConsumption_tool_combination_comp_no1.Text = ""
            End If

            If Not IsDBNull(row.Cells("comp_no2").Value) Then
                txtConsumption_tool_combination_comp_no2.Text = row.Cells("comp_no2").Value
            Else
                txtConsumption_tool_combination_comp_no2.Text = ""
            End If

            If Not IsDBNull(row.Cells("comp_no3").Value) Then
                txtConsumption_tool_combination_comp_no3.Text = row.Cells("comp_no3").Value
            Else
                txtConsumption_tool_combination_comp_no3.Text = ""
            End If

            If Not IsDBNull(row.Cells("comp_no4").Value) Then
                txtConsumption_tool_combination_comp_no4.Text = row.Cells("comp_no4").Value
            Else
                txtConsumption_tool_combination_comp_no4.Text = ""
            End If

            If Not IsDBNull(row.Cells("comp_no5").Value) Then
                txtConsumption_tool_combination_comp_no5.Text = row.Cells("comp_no5").Value
            Else
                txtConsumption_tool_combination_comp_no5.Text = ""
            End If

            If Not IsDBNull(row.Cells("base_holder").Value) Then
                txtConsumption_tool_combination_base_holder.Text = row.Cells("base_holder").Value
            Else
                txtConsumption_tool_combination_base_holder.Text = ""
            End If

            If Not IsDBNull(row.Cells("steel_holder").Value) Then
                txtConsumption_tool_combination_steel_holder.Text = row.Cells("steel_holder").Value
            Else
                txtConsumption_tool_combination_steel_holder.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_1").Value) Then
                txtConsumption_tool_combination_tool_1.Text = row.Cells("tool_1").Value
            Else
                txtConsumption_tool_combination_tool_1.Text = ""
            End If

            If Not IsDBNull(row.Cells("notes").Value) Then
                txtConsumption_tool_combination_note.Text = row.Cells("notes").Value
            Else
                txtConsumption_tool_combination_note.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_x").Value) Then
                txtConsumption_tool_combination_l1_1.Text = row.Cells("tool_x").Value
            Else
                txtConsumption_tool_combination_l1_1.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_x2").Value) Then
                txtConsumption_tool_combination_L1_2.Text = row.Cells("tool_x2").Value
            Else
                txtConsumption_tool_combination_L1_2.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_x3").Value) Then
                txtConsumption_tool_combination_l1_3.Text = row.Cells("tool_x3").Value
            Else
                txtConsumption_tool_combination_l1_3.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_x4").Value) Then
                txtConsumption_tool_combination_l1_4.Text = row.Cells("tool_x4").Value
            Else
                txtConsumption_tool_combination_l1_4.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_x5").Value) Then
                txtConsumption_tool_combination_l1_5.Text = row.Cells("tool_x5").Value
            Else
                txtConsumption_tool_combination_l1_5.Text = ""
            End If


            If Not IsDBNull(row.Cells("tool_y").Value) Then
                txtConsumption_tool_combination_l2_1.Text = row.Cells("tool_y").Value
            Else
                txtConsumption_tool_combination_l2_1.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_y2").Value) Then
                txtConsumption_tool_combination_l2_2.Text = row.Cells("tool_y2").Value
            Else
                txtConsumption_tool_combination_l2_2.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_y3").Value) Then
                txtConsumption_tool_combination_l2_3.Text = row.Cells("tool_y3").Value
            Else
                txtConsumption_tool_combination_l2_3.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_y4").Value) Then
                txtConsumption_tool_combination_l2_4.Text = row.Cells("tool_y4").Value
            Else
                txtConsumption_tool_combination_l2_4.Text = ""
            End If
            If Not IsDBNull(row.Cells("tool_y5").Value) Then
                txtConsumption_tool_combination_l2_5.Text = row.Cells("tool_y5").Value
            Else
                txtConsumption_tool_combination_l2_5.Text = ""
            End If


            If Not IsDBNull(row.Cells("tool_z").Value) Then
                txtConsumption_tool_combination_l3_1.Text = row.Cells("tool_z").Value
            Else
                txtConsumption_tool_combination_l3_1.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_z2").Value) Then
                txtConsumption_tool_combination_l3_2.Text = row.Cells("tool_z2").Value
            Else
                txtConsumption_tool_combination_l3_2.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_z3").Value) Then
                txtConsumption_tool_combination_l3_3.Text = row.Cells("tool_z3").Value
            Else
                txtConsumption_tool_combination_l3_3.Text = ""
            End If

            If Not IsDBNull(row.Cells("tool_z4").Value) Then
                txtConsumption_tool_combination_l3_4.Text = row.Cells("tool_z4").Value
            Else
                txtConsumption_tool_combination_l3_4.Text = ""
            End If
            If Not IsDBNull(row.Cells("tool_z5").Value) Then
                txtConsumption_tool_combination_l3_5.Text = row.Cells("tool_z5").Value
            Else
                txtConsumption_tool_combination_l3_5.Text = ""
            End If

            If Not IsDBNull(row.Cells("interval").Value) Then
                txtConsumption_tool_combination_intervall.Text = row.Cells("interval").Value
            Else
                txtConsumption_tool_combination_intervall.Text = ""
            End If

            If Not IsDBNull(row.Cells("type1").Value) Then
                txtConsumption_tool_combination_type1.Text = row.Cells("type1").Value

            Else
                txtConsumption_tool_combination_type1.Text = ""
            End If

            If Not IsDBNull(row.Cells("type2").Value) Then
                txtConsumption_tool_combination_type2.Text = row.Cells("type2").Value
            Else
                txtConsumption_tool_combination_type2.Text = ""
            End If

            If Not IsDBNull(row.Cells("type3").Value) Then
                txtConsumption_tool_combination_type3.Text = row.Cells("type3").Value
            Else
                txtConsumption_tool_combination_type3.Text = ""
            End If

            If Not IsDBNull(row.Cells("type4").Value) Then
                txtConsumption_tool_combination_type4.Text = row.Cells("type4").Value

            Else
                txtConsumption_tool_combination_type4.Text = ""
            End If

            If Not IsDBNull(row.Cells("type5").Value) Then
                txtConsumption_tool_combination_type5.Text = row.Cells("type5").Value
            Else
                txtConsumption_tool_combination_type5.Text = ""
            End If

            If Not IsDBNull(row.Cells("comp_note1").Value) Then
                txtConsumption_tool_combination_comp_note1.Text = row.Cells("comp_note1").Value
            Else
                txtConsumption_tool_combination_comp_note1.Text = ""
            End If

            If Not IsDBNull(row.Cells("comp_note2").Value) Then
                txtConsumption_tool_combination_comp_note2.Text = row.Cells("comp_note2").Value
            Else
                txtConsumption_tool_combination_comp_note2.Text = ""
            End If


            If Not IsDBNull(row.Cells("comp_note3").Value) Then
                txtConsumption_tool_combination_comp_note3.Text = row.Cells("comp_note3").Value
            Else
                txtConsumption_tool_combination_comp_note3.Text = ""
            End If


            If Not IsDBNull(row.Cells("comp_note4").Value) Then
                txtConsumption_tool_combination_comp_note4.Text = row.Cells("comp_note4").Value
            Else
                txtConsumption_tool_combination_comp_note4.Text = ""
            End If

            If Not IsDBNull(row.Cells("comp_note5").Value) Then
                txtConsumption_tool_combination_comp_note5.Text = row.Cells("comp_note5").Value
            Else
                txtConsumption_tool_combination_comp_note5.Text = ""
            End If

            If Not IsDBNull(row.Cells("cut_position1").Value) Then
                txtConsumption_tool_combination_cut_position1.Text = row.Cells("cut_position1").Value
            Else
                txtConsumption_tool_combination_cut_position1.Text = ""
            End If

            If Not IsDBNull(row.Cells("cut_position2").Value) Then
                txtConsumption_tool_combination_cut_position2.Text = row.Cells("cut_position2").Value
            Else
                txtConsumption_tool_combination_cut_position2.Text = ""
            End If


            If Not IsDBNull(row.Cells("cut_position3").Value) Then
                txtConsumption_tool_combination_cut_position3.Text = row.Cells("cut_position3").Value
            Else
                txtConsumption_tool_combination_cut_position3.Text = ""
            End If

            If Not IsDBNull(row.Cells("cut_position4").Value) Then
                txtConsumption_tool_combination_cut_position4.Text = row.Cells("cut_position4").Value
            Else
                txtConsumption_tool_combination_cut_position4.Text = ""
            End If

            If Not IsDBNull(row.Cells("cut_position5").Value) Then
                txtConsumption_tool_combination_cut_position5.Text = row.Cells("cut_position5").Value
            Else
                txtConsumption_tool_combination_cut_position5.Text = ""
            End If

            If Not IsDBNull(row.Cells("radie1").Value) Then
                txtConsumption_tool_combination_radie1.Text = row.Cells("radie1").Value
            Else
                txtConsumption_tool_combination_radie1.Text = ""
            End If

            If Not IsDBNull(row.Cells("radie2").Value) Then
                txtConsumption_tool_combination_radie2.Text = row.Cells("radie2").Value
            Else
                txtConsumption_tool_combination_radie2.Text = ""
            End If

            If Not IsDBNull(row.Cells("radie3").Value) Then
                txtConsumption_tool_combination_radie3.Text = row.Cells("radie3").Value
            Else
                txtConsumption_tool_combination_radie3.Text = ""
            End If


            If Not IsDBNull(row.Cells("radie4").Value) Then
                txtConsumption_tool_combination_radie4.Text = row.Cells("radie4").Value
            Else
                txtConsumption_tool_combination_radie4.Text = ""
            End If
            If Not IsDBNull(row.Cells("radie5").Value) Then
                txtConsumption_tool_combination_radie5.Text = row.Cells("radie5").Value
            Else
                txtConsumption_tool_combination_radie5.Text = ""
            End If


            intRecord_no = row.Cells("record_no").Value

            dgvConsumption_tool_combination.CurrentCell = Nothing

        Catch ex As Exception
            logg("Error btnConsumption_tool_combination_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(841))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_combination_edit_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_combination_delete_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_combination_delete.Click
        Dim row As DataGridViewRow = dgvConsumption_tool_combination.CurrentRow
        Dim strSQL As String = ""
        Try
            If IsNothing(row) And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(841))
                Exit Sub
            End If

            If Not IsNothing(row) Then intRecord_no = row.Cells("record_no").Value

            If MsgBox(tlFensavo.Tl(499), vbOKCancel, tlFensavo.Tl(841)) = MsgBoxResult.Ok Then
                strSQL = "delete from object_consumption_tool_combination where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no
                If BolProxy Then objws = webservicelocal_proxy()
                If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL) <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), vbExclamation + vbOKOnly, tlFensavo.Tl(841))
                End If
            End If
            empty_consumption_tool_combination()
            load_consumption_tool_combination()
        Catch ex As Exception
            logg("Error btnConsumption_tool_combination_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_combination_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_combination_save_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_combination_save.Click
        Try
            If save_consumption_tool_combination(True) Then
                empty_consumption_tool_combination()
                load_consumption_tool_combination()
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_combination_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_combination_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnConsumption_tool_combination_cancel_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_combination_cancel.Click

        tabAdmin.SelectTab(tabpWelcome)

    End Sub

    Private Sub btnConsumption_tool_combination_show_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_combination_show.Click

        empty_consumption_tool_combination_machine_part()
        empty_consumption_tool_combination()
        load_consumption_tool_combination()

    End Sub

#End Region


#Region " Attendance allowed"

    Private Sub cmbStopreason_pager_group_message_SelectedIndexChanged(sender As Object, e As EventArgs)

        strPager_group = get_value_in_combobox(cmbStopreason_pager_group_message)
        get_pager_id_list(strPager_group, cmbStopreason_pager_id_message)

    End Sub

#End Region

#Region "Pager Group"

    Private Sub tsmiPager_groups_Click(sender As Object, e As EventArgs) Handles tsmiPager_groups.Click

        empty_pager_group()
        load_pager_group()

        tabAdmin.SelectTab(tabpPager_groups)

    End Sub

#End Region


    Private Sub btnPager_groups_update_Click(sender As Object, e As EventArgs) Handles btnPager_groups_update.Click
        Try
            If txtPager_group_id.Text <> "" And txtPager_group_description.Text <> "" Then
                save_pager_group(False)
                empty_pager_group()
                load_pager_group()
            Else
                MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(827))
            End If
        Catch ex As Exception
            logg("Error btnPager_group_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPager_group_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnPager_groups_edit_Click(sender As Object, e As EventArgs) Handles btnPager_groups_edit.Click
        Dim row As DataGridViewRow = dgvPager_group.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(827))
                Exit Sub
            End If

            If Not IsDBNull(row.Cells("group_id").Value) Then
                txtPager_group_id.Text = row.Cells("group_id").Value
            Else
                txtPager_group_id.Text = ""
            End If

            If Not IsDBNull(row.Cells("description").Value) Then
                txtPager_group_description.Text = row.Cells("description").Value
            Else
                txtPager_group_description.Text = ""
            End If


            intRecord_no = row.Cells("record_no").Value
            dgvPager_group.CurrentCell = Nothing

        Catch ex As Exception
            logg("Error btnPager_group_edit_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnPager_group_edit_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
