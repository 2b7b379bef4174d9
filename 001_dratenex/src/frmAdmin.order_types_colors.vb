Imports DevExpress.Utils.VisualEffects
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpreadsheet.Model
Imports Newtonsoft.Json
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Parts"
    Private Sub btnParts_delete_Click(sender As Object, e As EventArgs) Handles btnParts_delete.Click
        Try
            Dim row As DataRow = gvParts.GetDataRow(gvParts.GetSelectedRows()(0))
            Dim strStm As String = ""

            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(473)) 'Det är inget objekt valt!  Objekt 
                Exit Sub
            End If

            intRecord_no = row.Item("record_no")

            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(473)) = MsgBoxResult.Ok Then 'Vill du radera markerad post? 'Objekt 

                Dim intFocusedRowHandle As Integer = gvParts.FocusedRowHandle

                Dim intTopRowIndex As Integer = gvParts.TopRowIndex

                strStm = "delete from object_parts where company_id = '" + StrCompany_id + "' and record_no = " + CStr(intRecord_no)
                If BolProxy Then
                    objws = webservicelocal_proxy()
                End If
                Dim strRes As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strStm)
                If strRes <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(473)) 'Problem att uppdatera databasen 'Objekt 
                Else
                    If Not objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", -1, "", "UpdateParts ") Then logg("frmAdmin, UpdateParts, failed creating event indicating stopreasons_parameter-update for update part ")
                End If

                empty_parts()
                load_parts_grid()

                gvParts.FocusedRowHandle = intFocusedRowHandle

                gvParts.TopRowIndex = intTopRowIndex
            End If
        Catch ex As Exception
            logg("Error btnParts_delete_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_delete_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnParts_save_Click(sender As Object, e As EventArgs) Handles btnParts_save.Click
        Try
            If txtParts_op_name.Text <> "" And txtParts_part_description.Text <> "" And IsNumeric(txtParts_op_no.Text) And txtParts_part_no.Text <> "" Then
                Dim intOp_no As Integer
                Try
                    intOp_no = CInt(txtParts_op_no.Text)
                Catch ex As Exception
                    intOp_no = 0
                End Try
                Dim dblPlanned_setup_time As Double
                If txtQuantity_per_package.Text.Contains(".") Or txtQuantity_per_package.Text.Contains(",") Then
                    show_three_second_message(tlFensavo.Tl(6699), ParentForm)
                    Exit Sub
                End If

                Try
                    logg("Exception occurred in btnParts_update,txtParts_planned_setup_time BEFORE conversion [" + txtParts_planned_setup_time.Text + "] ")
                    txtParts_planned_setup_time.Text = txtParts_planned_setup_time.Text.Replace(".", ",")
                    logg("Exception occurred in btnParts_update,txtParts_planned_setup_time AFTER conversion [" + txtParts_planned_setup_time.Text + "] ")
                    dblPlanned_setup_time = StringToDouble(txtParts_planned_setup_time.Text)
                Catch ex As Exception
                    logg("Exception occurred in btnParts_update, message : " + ex.Message + vbNewLine + "dblPlanned_setup_time [" + dblPlanned_setup_time.ToString + "], (then set to 0)")
                    dblPlanned_setup_time = 0
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", Bugsnag.BreadcrumbType.Log)
                    bugsnagClient.Notify(ex)
                End Try

                Dim dblPlanned_speed As Double
                Try
                    logg("Exception occurred in btnParts_update,txtParts_planned_speed BEFORE conversion [" + txtParts_planned_speed.Text + "] ")
                    txtParts_planned_speed.Text = txtParts_planned_speed.Text.Replace(".", ",")
                    logg("Exception occurred in btnParts_update,txtParts_planned_speed AFTER conversion [" + txtParts_planned_speed.Text + "] ")
                    dblPlanned_speed = StringToDouble(txtParts_planned_speed.Text)
                Catch ex As Exception
                    logg("Exception occurred in btnParts_update, message : " + ex.Message + vbNewLine + "dblPlanned_speed [" + dblPlanned_speed.ToString + "], (then set to 0)")
                    dblPlanned_speed = 0
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", Bugsnag.BreadcrumbType.Log)
                    bugsnagClient.Notify(ex)
                End Try
                Dim dblPlanned_unit_time As Double
                Try
                    logg("Exception occurred in btnParts_update,txtParts_planned_speed BEFORE conversion [" + txtParts_planned_unit_time.Text + "] ")
                    txtParts_planned_unit_time.Text = txtParts_planned_unit_time.Text.Replace(".", ",")
                    logg("Exception occurred in btnParts_update,txtParts_planned_speed AFTER conversion [" + txtParts_planned_unit_time.Text + "] ")
                    dblPlanned_unit_time = StringToDouble(txtParts_planned_unit_time.Text)
                Catch ex As Exception
                    logg("Exception occurred in btnParts_update, message : " + ex.Message + vbNewLine + "dblPlanned_unit_time [" + dblPlanned_unit_time.ToString + "], (then set to 0)")
                    dblPlanned_unit_time = 0
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", Bugsnag.BreadcrumbType.Log)
                    bugsnagClient.Notify(ex)
                End Try

                Dim dblQuantity_per_cycle As Double
                Try
                    txtParts_quantity_per_cycle.Text = txtParts_quantity_per_cycle.Text.Replace(".", ",")
                    dblQuantity_per_cycle = StringToDouble(txtParts_quantity_per_cycle.Text)
                Catch ex As Exception
                    logg("Exception occurred in btnParts_update, message : " + ex.Message + vbNewLine + "dblQuantity_per_cycle [" + dblQuantity_per_cycle.ToString + "] (then set to 0)")
                    dblQuantity_per_cycle = 0
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_update", Bugsnag.BreadcrumbType.Log)
                    bugsnagClient.Notify(ex)
                End Try

                If intOp_no > 0 And dblPlanned_setup_time >= 0 And dblPlanned_speed > 0 And dblPlanned_unit_time > 0 And dblQuantity_per_cycle > 0 Then

                    Dim intFocusedRowHandle As Integer = gvParts.FocusedRowHandle

                    Dim intTopRowIndex As Integer = gvParts.TopRowIndex

                    If save_parts(True) Then

                        empty_parts()
                        load_parts_grid()

                        gvParts.FocusedRowHandle = intFocusedRowHandle

                        gvParts.TopRowIndex = intTopRowIndex
                    End If
                Else
                    Dim strWhat As String = ""
                    If intOp_no <= 0 Then
                        strWhat = tlFensavo.Tl(4897) 'Arbetsoperationsnummer 
                    End If
                    If dblPlanned_setup_time < 0 Then
                        strWhat = tlFensavo.Tl(207) ' Inställningstid 
                    End If
                    If dblPlanned_speed <= 0 Then
                        strWhat = tlFensavo.Tl(967) ' Planerad hastighet 
                    End If
                    If dblPlanned_unit_time <= 0 Then
                        strWhat = tlFensavo.Tl(966) ' Planerad enhetstid 
                    End If
                    If dblQuantity_per_cycle <= 0 Then
                        strWhat = tlFensavo.Tl(816) ' Kvantitet/cykel 
                    End If
                    MsgBox(tlFensavo.Tl(818) + vbNewLine + "[" + strWhat + "]", MsgBoxStyle.OkOnly, tlFensavo.Tl(473))  'Planeringsdata är inte korrekt och kan därför inte sparas! 'Objekt 
                End If

            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(473)) ' Ofullständig data 'Objekt 
            End If
        Catch ex As Exception
            logg("Error btnParts_save_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnParts_save_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region

#Region "OrderTypes"
    Private Sub btnOrder_types_update_Click(sender As Object, e As EventArgs) Handles btnOrder_types_update.Click
        Try
            If txtOrder_types_id.Text <> "" And txtOrder_types_description.Text <> "" Then
                save_order_types(False)
                empty_order_types()
                load_order_types()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(-1)) ' Ofullständig data 
            End If
        Catch ex As Exception
            logg("Error btnOrder_types_update_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnOrder_types_update_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnOrder_types_edit_Click(sender As Object, e As EventArgs) Handles btnOrder_types_edit.Click
        Dim row As DataGridViewRow = dgvOrder_types.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(831)) 'Det är inget objekt valt!  'Objekttyper
            Else
                empty_order_types()
                If Not IsDBNull(row.Cells("code").Value) Then
                    txtOrder_types_id.Text = row.Cells("code").Value
                Else
                    txtOrder_types_id.Text = ""
                End If
                If Not IsDBNull(row.Cells("description").Value) Then
                    txtOrder_types_description.Text = row.Cells("description").Value
                Else
                    txtOrder_types_description.Text = ""
                End If
                If Not IsDBNull(row.Cells("note").Value) Then
                    txtOrder_types_note.Text = row.Cells("note").Value
                Else
                    txtOrder_types_note.Text = ""
                End If

                intRecord_no = row.Cells("record_no").Value
                dgvOrder_types.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnOrder_types_edit_Click, " + ex.Message)
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(831)) 'Fel!  'Kontakta din leverantör!  'Objekttyper
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnOrder_types_edit_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnOrder_types_delete_Click(sender As Object, e As EventArgs) Handles btnOrder_types_delete.Click
        Dim row As DataGridViewRow = dgvOrder_types.CurrentRow
        Dim strStm As String = ""
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(831)) 'Det är inget objekt valt!  'Objekttyper
                Exit Sub
            End If
            intRecord_no = row.Cells("record_no").Value
            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(831)) = MsgBoxResult.Ok Then 'Vill du radera markerad post?  'Objekttyper
                strStm = "delete from object_order_types where company_id = '" + StrCompany_id + "' and record_no = " + CStr(intRecord_no)
                Dim strRes As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strStm)
                If strRes <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(831)) 'Problem att uppdatera databasen 'Objekttyper
                End If
            End If
            empty_order_types()
            load_order_types()
        Catch ex As Exception
            logg("Error btnOrder_types_delete_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnOrder_types_delete_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnOrder_types_save_Click(sender As Object, e As EventArgs) Handles btnOrder_types_save.Click
        Try
            If txtOrder_types_id.Text <> "" And txtOrder_types_description.Text <> "" Then
                save_order_types(True)
                empty_order_types()
                load_order_types()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(831)) ' Ofullständig data 'Objekttyper
            End If
        Catch ex As Exception
            logg("Error btnOrder_types_save_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnOrder_types_save_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnOrder_types_cancel_Click(sender As Object, e As EventArgs) Handles btnOrder_types_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub empty_order_types()
        txtOrder_types_description.Text = ""
        txtOrder_types_id.Text = ""
        txtOrder_types_note.Text = ""
    End Sub
    Private Sub load_order_types()
        Try
            Dim ds As DataSet = objws.fensavo_get_order_types_list(StrCompany_id, StrCompany_key)
            If ds IsNot Nothing Then
                dgvOrder_types.DataSource = ds.Tables(0)
                dgvOrder_types.Columns("record_no").Visible = False
                dgvOrder_types.Columns("company_id").Visible = False
                dgvOrder_types.Columns("code").HeaderText = tlFensavo.Tl(831) 'Objekttyper
                dgvOrder_types.Columns("description").HeaderText = tlFensavo.Tl(19) 'Beskrivning
                dgvOrder_types.Columns("note").HeaderText = tlFensavo.Tl(115) 'Anteckning
                dgvOrder_types.CurrentCell = Nothing
                btnOrder_types_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_order_types, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_order_types", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub save_order_types(create_new As Boolean)
        Dim strStm As String = ""
        Dim strResult As String = ""
        Try
            Dim strCode As String = txtOrder_types_id.Text.Replace("'", "''")
            Dim strdescription As String = txtOrder_types_description.Text.Replace("'", "''")
            Dim strNote As String = txtOrder_types_note.Text.Replace("'", "''")
            If create_new Then
                strStm = "insert into object_order_types (company_id, code, description, note) values ('" + StrCompany_id + "', '" + strCode + "', '" + strdescription + "', '" + strNote + "')"
            Else
                strStm = "update object_order_types set code = '" + strCode + "', description = '" + strdescription + "', note = '" + strNote + "' where record_no = " + CStr(intRecord_no)
            End If
            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strStm)
            If strResult <> "OK" Then
                error_number(strResult)
            End If
        Catch ex As Exception
            logg("Error save_order_types, " + ex.Message)
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(831)) 'Fel!  'Kontakta din leverantör!  'Objekttyper
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_order_types", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
            Throw
        End Try
    End Sub
    Private Sub tsmiLog_book_order_types_Click(sender As Object, e As EventArgs) Handles tsmiLog_book_order_types.Click
        empty_order_types()
        load_order_types()
        tabAdmin.SelectTab(tabpOrder_types)
    End Sub
#End Region

#Region "Color"
    Private Sub tsmiLog_book_color_Click(sender As Object, e As EventArgs) Handles tsmiLog_book_color.Click
        empty_color()
        load_color()
        tabAdmin.SelectTab(tabpColor)
    End Sub
    Private Sub btnColor_update_Click(sender As Object, e As EventArgs) Handles btnColor_update.Click
        Try
            If txtColor_id.Text <> "" And txtColor_description.Text <> "" Then
                save_color(False)
                empty_color()
                load_color()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(832)) ' Ofullständig data 'Färg
            End If
        Catch ex As Exception
            logg("Error btnColor_update_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnColor_update_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnColor_edit_Click(sender As Object, e As EventArgs) Handles btnColor_edit.Click
        Dim row As DataGridViewRow = dgvColor.CurrentRow
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(832)) 'Det är inget objekt valt! 'Färg
            Else
                empty_color()
                If Not IsDBNull(row.Cells("code").Value) Then
                    txtColor_id.Text = row.Cells("code").Value
                Else
                    txtColor_id.Text = ""
                End If
                If Not IsDBNull(row.Cells("description").Value) Then
                    txtColor_description.Text = row.Cells("description").Value
                Else
                    txtColor_description.Text = ""
                End If
                If Not IsDBNull(row.Cells("note").Value) Then
                    txtColor_note.Text = row.Cells("note").Value
                Else
                    txtColor_note.Text = ""
                End If
                intRecord_no = row.Cells("record_no").Value
                dgvColor.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnColor_edit_Click, " + ex.Message)
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(832)) 'Fel!  'Kontakta din leverantör!  'Färg
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnColor_edit_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnColor_delete_Click(sender As Object, e As EventArgs) Handles btnColor_delete.Click
        Dim row As DataGridViewRow = dgvColor.CurrentRow
        Dim strStm As String = ""
        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(832)) 'Det är inget objekt valt!  'Färg
                Exit Sub
            End If
            intRecord_no = row.Cells("record_no").Value
            If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(832)) = MsgBoxResult.Ok Then 'Vill du radera markerad post?  'Färg
                strStm = "delete from object_color where company_id = '" + StrCompany_id + "' and record_no = " + CStr(intRecord_no)
                Dim strRes As String = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strStm)
                If strRes <> "OK" Then
                    MsgBox(tlFensavo.Tl(509), vbExclamation, tlFensavo.Tl(832)) 'Problem att uppdatera databasen 'Färg
                End If
            End If
            empty_color()
            load_color()
        Catch ex As Exception
            logg("Error btnColor_delete_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnColor_delete_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnColor_save_Click(sender As Object, e As EventArgs) Handles btnColor_save.Click
        Try
            If txtColor_id.Text <> "" And txtColor_description.Text <> "" Then
                save_color(True)
                empty_color()
                load_color()
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(832)) ' Ofullständig data 'Färg
            End If
        Catch ex As Exception
            logg("Error btnColor_save_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnColor_save_Click", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnColor_cancel_Click(sender As Object, e As EventArgs) Handles btnColor_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub empty_color()
        txtColor_id.Text = ""
        txtColor_description.Text = ""
        txtColor_note.Text = ""
    End Sub
#End Region

End Class
