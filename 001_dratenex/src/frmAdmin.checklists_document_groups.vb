Imports System.Data.SqlClient
Imports System.IO.Compression
Imports NCalc
Imports Newtonsoft.Json
Imports System.Web.Script.Serialization
Imports Newtonsoft.Json.Linq
Imports MQTTnet
Imports MQTTnet.Client

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Administration - Checklist" '============================= Administration - Checklist ==========================================================

    Private Sub btnChecklist_edit_Click(sender As Object, e As EventArgs) Handles btnChecklist_edit.Click
        Dim dgvR As DataGridViewRow
        dgvR = dgvChecklist.CurrentRow
        Try
            If IsNothing(dgvR) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(938))
            Else
                'KRYDSTABELL IKKE REGISTRERT MED VEIEDITERING - OVERFØR VERDIER MANUELT
                empty_checklist()
                If Not IsDBNull(dgvR.Cells("document_group_id").Value) Then
                    Dim choose_value As String = dgvR.Cells("document_group_id").Value
                    choose_value_in_combobox(cmbChecklist_document_group, choose_value)
                Else
                    cmbChecklist_document_group.SelectedIndex = -1
                End If
                If Not IsDBNull(dgvR.Cells("code").Value) Then
                    txtChecklist_id.Text = dgvR.Cells("code").Value
                Else
                    txtChecklist_id.Text = Now
                End If
                If Not IsDBNull(dgvR.Cells("description").Value) Then
                    txtChecklist_description.Text = dgvR.Cells("description").Value
                Else
                    txtChecklist_description.Text = ""
                End If
                If Not IsDBNull(dgvR.Cells("part_no").Value) Then
                    txtChecklist_part_no.Text = dgvR.Cells("part_no").Value
                Else
                    txtChecklist_part_no.Text = ""
                End If
                If Not IsDBNull(dgvR.Cells("document_link").Value) Then
                    txtChecklist_document_path.Text = dgvR.Cells("document_link").Value
                Else
                    txtChecklist_document_path.Text = ""
                End If

                If Not IsDBNull(dgvR.Cells("machine_id").Value) Then
                    Dim choose_value As String = dgvR.Cells("machine_id").Value.ToString
                    choose_value_in_combobox(cbxChecklist_machine_id, choose_value)
                Else
                    cbxChecklist_machine_id.SelectedIndex = -1
                End If
                If Not IsDBNull(dgvR.Cells("op_number").Value) Then
                    txtChecklist_op_no.Text = dgvR.Cells("op_number").Value
                Else
                    txtChecklist_op_no.Text = ""
                End If

                intRecord_no = dgvR.Cells("record_no").Value
                dgvChecklist.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error btnChecklist_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(938))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnChecklist_delete_Click(sender As Object, e As EventArgs) Handles btnChecklist_delete.Click
        Dim dgvR As DataGridViewRow
        dgvR = dgvChecklist.CurrentRow
        Dim strR As String = ""
        Try

            If IsNothing(dgvR) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(938))
            Else
                intRecord_no = dgvR.Cells("record_no").Value
                Dim res As Integer = MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(938))
                If res = 1 Then

                    'OK
                    strR = "delete from object_checklist where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    MsgBox(strR)


                    If BolProxy = True Then
                        objws = webservicelocal_proxy()
                    End If

                    Dim strErr As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strR)

                    If strErr <> "OK" Then

                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(938))
                    End If
                Else

                    'ABORT
                End If
                empty_checklist()
                load_checklist()
            End If

        Catch ex As Exception
            logg("Error btnChecklist_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnChecklist_save_Click(sender As Object, e As EventArgs) Handles btnChecklist_save.Click
        Try
            If txtChecklist_id.Text <> "" And txtChecklist_description.Text <> "" Then
                If save_checklist(True) Then
                    empty_checklist()
                    load_checklist()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(938))
            End If
        Catch ex As Exception
            logg("Error btnChecklist_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnChecklist_cancel_Click(sender As Object, e As EventArgs) Handles btnChecklist_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_checklist()
        txtChecklist_id.Text = ""
        txtChecklist_description.Text = ""
        txtChecklist_part_no.Text = ""
        cmbChecklist_document_group.SelectedIndex = -1
        cbxChecklist_machine_id.SelectedIndex = -1
        txtChecklist_op_no.Text = ""
        txtChecklist_document_path.Text = ""

    End Sub

    Private Sub load_checklist()
        Dim ikt_line2 As Integer = 0
        Dim dsChecklist, dsDoc_groups As DataSet

        Dim dsMachine_list As New DataSet
        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            dsChecklist = objwsAdmin.fensavo_get_checklist_3_0(StrCompany_id, StrCompany_key)
            If Not dsChecklist Is Nothing Then
                dgvChecklist.DataSource = dsChecklist.Tables(0)
                dgvChecklist.Columns("record_no").Visible = False
                dgvChecklist.Columns("company_id").Visible = False

                dgvChecklist.Columns("code").HeaderText = tlFensavo.Tl(940)
                dgvChecklist.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvChecklist.Columns("part_no").HeaderText = tlFensavo.Tl(393)
                dgvChecklist.Columns("document_group_id").HeaderText = tlFensavo.Tl(871) & " " & tlFensavo.Tl(199)
                dgvChecklist.Columns("op_number").HeaderText = tlFensavo.Tl(1269)
                dgvChecklist.Columns("machine_id").HeaderText = tlFensavo.Tl(179)
                dgvChecklist.Columns("document_link").HeaderText = tlFensavo.Tl(877)

                cmbChecklist_document_group.Items.Clear()
                dsDoc_groups = objws.fensavo_get_document_groups(StrCompany_id, StrCompany_key)
                If Not dsDoc_groups Is Nothing Then
                    For Each dR As DataRow In dsDoc_groups.Tables("object_document_groups").Rows
                        cmbChecklist_document_group.Items.Add(dsDoc_groups.Tables("object_document_groups").Rows(ikt_line2).Item("code") & " : " & dsDoc_groups.Tables("object_document_groups").Rows(ikt_line2).Item("description"))
                        ikt_line2 = ikt_line2 + 1
                    Next
                End If

                cmbChecklist_document_group.Items.Add(tlFensavo.Tl(580))

                cbxChecklist_machine_id.Items.Clear()
                'MACHINE LIST
                dsMachine_list = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)

                For Each dR As DataRow In dsMachine_list.Tables(0).Rows
                    cbxChecklist_machine_id.Items.Add(dR("object_no") & ":" & dR("object_description"))
                Next


                dgvChecklist.CurrentCell = Nothing
                intRecord_no = -1

            End If

        Catch ex As Exception
            logg("Error load_checklist, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_checklist", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Function save_checklist(create_new As Boolean) As Boolean
        Dim strSQL, strErr As String
        Dim BolOK As Boolean = True
        strErr = ""
        strSQL = ""

        Try
            Dim strCode As String = Replace(txtChecklist_id.Text, "'", "''")
            Dim strDescription As String = Replace(txtChecklist_description.Text, "'", "''")
            Dim strPart_no As String = Replace(txtChecklist_part_no.Text, "'", "''")
            Dim strDocument_group As String
            Dim strOp_no As String = "NULL"
            Dim strMachine As String
            Dim strDocument_path As String

            If cmbChecklist_document_group.Text = tlFensavo.Tl(580) Then
                strDocument_group = "-"
            Else
                strDocument_group = Replace(get_value_in_combobox(cmbChecklist_document_group), "'", "''")
            End If

            If Trim(txtChecklist_op_no.Text) <> "" Then
                If IsNumeric(txtChecklist_op_no.Text) = True Then
                    strOp_no = Trim(txtChecklist_op_no.Text)
                Else
                    MsgBox(tlFensavo.Tl(1269) & " " & tlFensavo.Tl(1352), vbExclamation, "Fensavo - Admin")
                    Return False
                End If
            End If
            strMachine = Replace(get_value_in_combobox(cbxChecklist_machine_id), "'", "''")
            strDocument_path = Replace(Trim(txtChecklist_document_path.Text), "'", "''")

            If create_new = True Then
                strSQL = "insert into object_checklist (company_id, code, description, part_no, document_group_id, op_number, machine_id, document_link) values ('" & StrCompany_id & "', '" & strCode & "', '" & strDescription & "', '" & strPart_no & "', '" & strDocument_group & "', " & strOp_no & ", '" & strMachine & "', '" & strDocument_path & "')"
            Else
                strSQL = "update object_checklist set code = '" & strCode & "', description = '" & strDescription & "', part_no = '" & strPart_no & "', document_group_id = '" & strDocument_group & "', op_number = " & strOp_no & ", machine_id = '" & strMachine & "', document_link = '" & strDocument_path & "' where record_no = " & intRecord_no
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            strErr = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)

            If strErr <> "OK" Then
                error_number(strErr)
            End If


        Catch ex As Exception
            logg("Error save_checklist, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_checklist", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            BolOK = False
        End Try

        Return BolOK

    End Function

#End Region   'Administration - Checklist


#Region "Administrasjon - Doc_groups" '================================
    Private Sub tsmiBasic_document_groups_Click(sender As Object, e As EventArgs) Handles tsmiBasic_document_groups2.Click
        empty_document_groups()
        load_document_groups()
        tabAdmin.SelectTab(tabpDocument_groups)
    End Sub

    Private Sub btnDocument_groups_update_Click(sender As Object, e As EventArgs) Handles btnDocument_groups_update.Click
        Try
            If txtDocument_groups_id.Text <> "" And txtDocument_groups_description.Text <> "" And IsNumeric(txtDocument_groups_view_order.Text) Then
                save_document_groups(False)
                empty_document_groups()
                load_document_groups()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(871) & " " & tlFensavo.Tl(905))
            End If
        Catch ex As Exception
            logg("Error btnDocument_groups_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDocument_groups_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnDocument_groups_edit_Click(sender As Object, e As EventArgs) Handles btnDocument_groups_edit.Click
        Dim dgvR As DataGridViewRow
        dgvR = dgvDocument_groups.CurrentRow
        Try
            If IsNothing(dgvR) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(871) & " " & tlFensavo.Tl(905))
            Else
                'KRYDSTABELL IKKE REGISTRERT MED VEIEDITERING - OVERFØR VERDIER MANUELT
                empty_document_groups()
                If Not IsDBNull(dgvR.Cells("code").Value) Then
                    txtDocument_groups_id.Text = dgvR.Cells("code").Value
                Else
                    txtDocument_groups_id.Text = ""
                End If
                If Not IsDBNull(dgvR.Cells("description").Value) Then
                    txtDocument_groups_description.Text = dgvR.Cells("description").Value
                Else
                    txtDocument_groups_description.Text = ""
                End If
                If Not IsDBNull(dgvR.Cells("note").Value) Then
                    txtDocument_groups_note.Text = dgvR.Cells("note").Value
                Else
                    txtDocument_groups_note.Text = ""
                End If
                If Not IsDBNull(dgvR.Cells("view_order").Value) Then
                    txtDocument_groups_view_order.Text = dgvR.Cells("view_order").Value
                Else
                    txtDocument_groups_view_order.Text = ""
                End If

                intRecord_no = dgvR.Cells("record_no").Value
                dgvDocument_groups.CurrentCell = Nothing
            End If

        Catch ex As Exception
            logg("Error btnDocument_groups_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(905))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDocument_groups_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnDocument_groups_delete_Click(sender As Object, e As EventArgs) Handles btnDocument_groups_delete.Click
        Dim dgvR As DataGridViewRow
        dgvR = dgvDocument_groups.CurrentRow
        Dim strR As String = ""
        Try

            If IsNothing(dgvR) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(871) & " " & tlFensavo.Tl(905))
            Else
                intRecord_no = dgvR.Cells("record_no").Value
                Dim res As Integer = MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(871) & " " & tlFensavo.Tl(905))
                If res = 1 Then

                    'OK
                    strR = "delete from object_document_groups where company_id = '" & StrCompany_id & "' and record_no = " & intRecord_no

                    If BolProxy = True Then
                        objws = webservicelocal_proxy()
                    End If

                    Dim strErr As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strR)

                    If strErr <> "OK" Then

                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(871) & " " & tlFensavo.Tl(905))
                    End If
                Else

                    'ABORT
                End If
                empty_document_groups()
                load_document_groups()
            End If

        Catch ex As Exception
            logg("Error btnDocument_groups_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDocument_groups_delete_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnDocument_groups_save_Click(sender As Object, e As EventArgs) Handles btnDocument_groups_save.Click
        Try
            If txtDocument_groups_id.Text <> "" And txtDocument_groups_description.Text <> "" And IsNumeric(txtDocument_groups_view_order.Text) Then
                save_document_groups(True)
                empty_document_groups()
                load_document_groups()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(871) & " " & tlFensavo.Tl(905))
            End If
        Catch ex As Exception
            logg("Error btnDocument_groups_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDocument_groups_save_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub

    Private Sub btnDocument_groups_cancel_Click(sender As Object, e As EventArgs) Handles btnDocument_groups_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub empty_document_groups()
        txtDocument_groups_id.Text = ""
        txtDocument_groups_description.Text = ""
        txtDocument_groups_note.Text = ""
        txtDocument_groups_view_order.Text = ""
    End Sub

    Private Sub load_document_groups()
        Dim ds As DataSet
        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ds = objws.fensavo_get_document_groups(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                dgvDocument_groups.DataSource = ds.Tables(0)
                dgvDocument_groups.Columns("record_no").Visible = False
                dgvDocument_groups.Columns("company_id").Visible = False

                dgvDocument_groups.Columns("code").HeaderText = tlFensavo.Tl(199)
                dgvDocument_groups.Columns("description").HeaderText = tlFensavo.Tl(19)
                dgvDocument_groups.Columns("view_order").HeaderText = tlFensavo.Tl(264)
                dgvDocument_groups.Columns("note").HeaderText = tlFensavo.Tl(115)

                dgvDocument_groups.CurrentCell = Nothing
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_document_groups, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_document_groups", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_document_groups(create_new As Boolean)
        Dim strSQL, strErr As String
        strErr = ""
        strSQL = ""

        Try
            Dim strCode As String = Replace(txtDocument_groups_id.Text, "'", "''")
            Dim strDescription As String = Replace(txtDocument_groups_description.Text, "'", "''")
            Dim strNote As String = Replace(txtDocument_groups_note.Text, "'", "''")
            Dim intView_order As Integer = CInt(txtDocument_groups_view_order.Text)

            If create_new = True Then
                strSQL = "insert into object_document_groups (company_id, code, description, note, view_order) values ('" & StrCompany_id & "', '" & strCode & "', '" & strDescription & "', '" & strNote & "', " & intView_order & ")"
            Else
                strSQL = "update object_document_groups set code = '" & strCode & "', description = '" & strDescription & "', note = '" & strNote & "', view_order = " & intView_order & " where record_no = " & intRecord_no
            End If

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            strErr = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)

            If strErr <> "OK" Then
                error_number(strErr)
            End If


        Catch ex As Exception
            logg("Error save_checklist, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_checklist", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(871) & " " & tlFensavo.Tl(905))
            Throw
        End Try

    End Sub


#End Region

#Region "Administration - Checklist Lines" '==================================== Administration - Checklist Lines ==================================================

    Private Sub btnChecklist_line_update_Click(sender As Object, e As EventArgs) Handles btnChecklist_line_update.Click
        Try
            If cmbChecklist_line_checklist_id.Text <> "" And cmbChecklist_line_query.Text <> "" And IsNumeric(txtChecklist_line_rownumber.Text) Then
                save_checklist_lines(False)
                empty_checklist_lines()
                load_checklist_lines()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(939))
            End If
        Catch ex As Exception
            logg("Error btnChecklist_line_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnChecklist_line_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

#End Region


End Class
