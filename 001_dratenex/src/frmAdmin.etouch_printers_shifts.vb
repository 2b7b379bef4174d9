Imports System.Management
Imports DevExpress.XtraRichEdit
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadSheet
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraRichEdit.Import.Doc
Imports DevExpress.XtraRichEdit.Utils
Imports DevExpress.XtraSpreadsheet.Services
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Utils
Imports System.Security.Cryptography
Imports DevExpress.XtraPrinting

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btneTouch_scrap_reasons_save_Click(sender As Object, e As EventArgs) Handles btneTouch_scrap_reasons_save.Click
        Try
            Dim TopRowIndex As Integer = gveTouch_scrap_reasons.TopRowIndex
            Dim FRHndl As Integer = gveTouch_scrap_reasons.FocusedRowHandle
            If txteTouch_scrap_reasons.Text <> "" Then
                save_etouch_scrap_reasons(True)
                empty_eTouch_scrap_reasons()
                load_eTouch_scrap_reasons_list()
            Else
                MsgBox(tlFensavo.Tl(356), , tlFensavo.Tl(334))
            End If
            gveTouch_scrap_reasons.TopRowIndex = TopRowIndex
            gveTouch_scrap_reasons.FocusedRowHandle = FRHndl
        Catch ex As Exception
            logg("Error btneTouch_scrap_reasons_save_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_scrap_reasons_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub tsmiFile_exit_Click(sender As Object, e As EventArgs) Handles tsmiFile_exit.Click
        Me.Close()
    End Sub
    Private Sub tsmie_touch_printers_Click(sender As Object, e As EventArgs) Handles tsmie_touch_printers.Click
        empty_eTouch_printers()
        load_eTouch_printers_list()
        empty_eTouch_printers()
        tabAdmin.SelectTab(tabpeTouch_printers)
    End Sub
    Private Sub btneTouch_printers_cancel_Click(sender As Object, e As EventArgs) Handles btneTouch_printers_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub save_etouch_printers(create_new As Boolean)
        Dim StrQuery As String = ""
        Dim StrMsgres As String = ""
        Try
            Dim printer_name As String = txteTouch_printer_name.Text.Replace("'", "''")
            Dim printer_description As String = txteTouch_printer_description.Text.Replace("'", "''")
            Dim printer_no As String = txteTouch_printer_no.Text.Replace("'", "''")
            Dim printer_choice As String = Strings.Left(cmbeTouch_printer_choice.Text, 1).Replace("'", "''")
            If create_new Then
                StrQuery = "insert into object_printer (company_id, printer_no, printer_name, printer_description, printer_choice) values ('" + StrCompany_id + "', '" + printer_no + "', '" + printer_name + "', '" + printer_description + "', '" + printer_choice + "')"
            Else
                StrQuery = "update object_printer SET printer_no = '" + printer_no + "', printer_name = '" + printer_name + "', printer_description = '" + printer_description + "', printer_choice = '" + printer_choice + "' WHERE record_no = " & intRecord_no
            End If
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            StrMsgres = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrQuery)
            If StrMsgres <> "OK" Then
                error_number(StrMsgres)
            End If
        Catch ex As Exception
            logg("Error save_eTouch_parameters, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_eTouch_parameters")
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", , tlFensavo.Tl(334))
            Throw
        End Try
    End Sub

    Private Sub btneTouch_printers_save_Click(sender As Object, e As EventArgs) Handles btneTouch_printers_save.Click
        Try
            If txteTouch_printer_no.Text <> "" Then
                save_etouch_printers(True)
                empty_eTouch_printers()
                load_eTouch_printers_list()
            Else
                MsgBox(tlFensavo.Tl(507), , tlFensavo.Tl(334))
            End If
        Catch ex As Exception
            logg("Error btneTouch_printers_save_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_printers_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub empty_eTouch_printers()
        txteTouch_printer_description.Text = ""
        txteTouch_printer_name.Text = ""
        txteTouch_printer_no.Text = ""
    End Sub
    Private Sub load_eTouch_printers_list()
        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim ds As DataSet
            ds = objws.fensavo_get_printer(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                dgveTouch_printers.DataSource = ds.Tables(0)
                dgveTouch_printers.Columns("record_no").Visible = False
                dgveTouch_printers.Columns("company_id").Visible = False
                dgveTouch_printers.Columns("printer_no").HeaderText = tlFensavo.Tl(402)
                dgveTouch_printers.Columns("printer_name").HeaderText = tlFensavo.Tl(403)
                dgveTouch_printers.Columns("printer_description").HeaderText = tlFensavo.Tl(19)
                dgveTouch_printers.Columns("printer_choice").HeaderText = tlFensavo.Tl(567)
                cmbeTouch_printer_choice.Items.Clear()
                cmbeTouch_printer_choice.Items.Add("0 : " + tlFensavo.Tl(570))
                cmbeTouch_printer_choice.Items.Add("1 : " + tlFensavo.Tl(568))
                cmbeTouch_printer_choice.Items.Add("2 : " + tlFensavo.Tl(569))
                cmbeTouch_printer_choice.Items.Add("3 : " + tlFensavo.Tl(895))
                cmbeTouch_printer_choice.SelectedIndex = 0
                dgveTouch_printers.CurrentCell = Nothing
                btneTouch_printers_cancel.Focus()
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error loadeTouch_printers_list, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - loadeTouch_printers_list")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btneTouch_printers_update_Click(sender As Object, e As EventArgs) Handles btneTouch_printers_update.Click
        Try
            If txteTouch_printer_no.Text <> "" Then
                save_etouch_printers(False)
                empty_eTouch_printers()
                load_eTouch_printers_list()
            Else
                MsgBox(tlFensavo.Tl(507), , tlFensavo.Tl(334))
            End If
        Catch ex As Exception
            logg("Error btneTouch_printers_update_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_printers_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btneTouch_printers_delete_Click(sender As Object, e As EventArgs) Handles btneTouch_printers_delete.Click
        Dim DGR As DataGridViewRow = dgveTouch_printers.CurrentRow
        Dim StrQuery As String = ""
        Try
            If IsNothing(DGR) And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(334))
            Else
                If Not IsNothing(DGR) Then intRecord_no = DGR.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(334)) = MsgBoxResult.Ok Then
                    StrQuery = "delete from object_printer where company_id = '" + StrCompany_id + "' and record_no = " & intRecord_no
                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    Dim StrMsgres = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrQuery)
                    If StrMsgres <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(334))
                    End If
                End If
                empty_eTouch_printers()
                load_eTouch_printers_list()
            End If
        Catch ex As Exception
            logg("Error btneTouch_printers_delete_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_printers_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btneTouch_printers_edit_Click(sender As Object, e As EventArgs) Handles btneTouch_printers_edit.Click
        Dim DGR As DataGridViewRow = dgveTouch_printers.CurrentRow
        Try
            If IsNothing(DGR) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(334))
            Else
                empty_eTouch_printers()
                If Not IsDBNull(DGR.Cells("printer_no").Value) Then txteTouch_printer_no.Text = DGR.Cells("printer_no").Value
                If Not IsDBNull(DGR.Cells("printer_name").Value) Then txteTouch_printer_name.Text = DGR.Cells("printer_name").Value
                If Not IsDBNull(DGR.Cells("printer_description").Value) Then txteTouch_printer_description.Text = DGR.Cells("printer_description").Value
                If Not IsDBNull(DGR.Cells("printer_choice").Value) Then
                    Dim StrSearch As String = DGR.Cells("printer_choice").Value
                    Dim StrTmp As String
                    Dim intTmp As Integer = cmbeTouch_printer_choice.Items.Count
                    If intTmp > 0 Then
                        Dim intNumero As Integer
                        Dim intIndex As Integer
                        For intIndex = 0 To (intTmp - 1)
                            StrTmp = cmbeTouch_printer_choice.Items(intIndex).ToString
                            If StrTmp <> "-" Then
                                intNumero = InStr(StrTmp, ":", CompareMethod.Binary) - 1
                                StrTmp = Trim(Strings.Left(StrTmp, intNumero))
                                If StrTmp = StrSearch Then
                                    cmbeTouch_printer_choice.SelectedIndex = intIndex
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                Else
                    cmbeTouch_printer_choice.SelectedIndex = -1
                End If
                intRecord_no = DGR.Cells("record_no").Value
                dgveTouch_printers.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btneTouch_printers_edit_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_printers_edit_Click")
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", , tlFensavo.Tl(334))
        End Try
    End Sub
    Private Sub empty_shifts()
        txtShift_code.Text = ""
        txtShift_description.Text = ""
        txtShift_notes.Text = ""
        txtShift_code_reference.Text = ""
    End Sub
    Private Sub load_shifts_list()
        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            Dim ds As DataSet
            ds = objws.fensavo_get_shifts(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                dgvShifts.DataSource = ds.Tables(0)
                dgvShifts.Columns("record_no").Visible = False
                dgvShifts.Columns("shift_code").HeaderText = tlFensavo.Tl(250)
                dgvShifts.Columns("shift_description").HeaderText = tlFensavo.Tl(19)
                dgvShifts.Columns("notes").HeaderText = tlFensavo.Tl(115)
                dgvShifts.Columns("code_reference").HeaderText = tlFensavo.Tl(5418)
                dgvShifts.CurrentCell = Nothing
                btnShift_cancel.Focus()
                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_shifts_list, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_shifts_list")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub save_shifts(create_new As Boolean)
        Dim StrQuery As String = ""
        Dim StrMsgres As String = ""
        Try
            Dim shift_code As String = txtShift_code.Text.Replace("'", "''")
            Dim shift_description As String = txtShift_description.Text.Replace("'", "''")
            Dim notes As String = txtShift_notes.Text.Replace("'", "''")
            Dim code_reference As String = txtShift_code_reference.Text.Trim().Replace("'", "''")
            If create_new Then
                StrQuery = "insert into object_shifts (company_id, shift_code, shift_description, notes, code_reference) values ('" + StrCompany_id + "', '" + shift_code + "', '" + shift_description + "', '" + notes + "', '" + code_reference + "')"
            Else
                StrQuery = "update object_shifts SET shift_code = '" + shift_code + "', shift_description = '" + shift_description + "', notes = '" + notes + "', code_reference = '" + code_reference + "' WHERE record_no = " & intRecord_no
            End If
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If
            StrMsgres = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrQuery)
            If StrMsgres <> "OK" Then
                error_number(StrMsgres)
            End If
        Catch ex As Exception
            logg("Error save_shifts, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_shifts")
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", , tlFensavo.Tl(18))
            Throw
        End Try
    End Sub
    Private Sub btnShift_cancel_Click(sender As Object, e As EventArgs) Handles btnShift_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
    Private Sub btnShift_save_Click(sender As Object, e As EventArgs) Handles btnShift_save.Click
        Try
            If IsNumeric(txtShift_code.Text) And txtShift_description.Text <> "" Then
                save_shifts(True)
                empty_shifts()
                load_shifts_list()
            Else
                MsgBox(tlFensavo.Tl(508), , tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnshift_save_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnshift_save_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnShift_delete_Click(sender As Object, e As EventArgs) Handles btnShift_delete.Click
        Dim DGR As DataGridViewRow = dgvShifts.CurrentRow
        Dim StrQuery As String = ""
        Try
            If IsNothing(DGR) And intRecord_no = -1 Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(18))
            Else
                If Not IsNothing(DGR) Then intRecord_no = DGR.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(18)) = MsgBoxResult.Ok Then
                    StrQuery = "delete from object_shifts where company_id = '" + StrCompany_id + "' and record_no = " & intRecord_no
                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    Dim StrMsgres = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, StrQuery)
                    If StrMsgres <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                    End If
                End If
                empty_shifts()
                load_shifts_list()
            End If
        Catch ex As Exception
            logg("Error btnshift_delete_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnshift_delete_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnShift_edit_Click(sender As Object, e As EventArgs) Handles btnShift_edit.Click
        Dim DGR As DataGridViewRow = dgvShifts.CurrentRow
        Try
            If IsNothing(DGR) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(18))
            Else
                empty_shifts()
                If Not IsDBNull(DGR.Cells("shift_code").Value) Then txtShift_code.Text = DGR.Cells("shift_code").Value
                If Not IsDBNull(DGR.Cells("shift_description").Value) Then txtShift_description.Text = DGR.Cells("shift_description").Value
                If Not IsDBNull(DGR.Cells("notes").Value) Then txtShift_notes.Text = DGR.Cells("notes").Value
                If Not IsDBNull(DGR.Cells("code_reference").Value) Then txtShift_code_reference.Text = DGR.Cells("code_reference").Value
                intRecord_no = DGR.Cells("record_no").Value
                dgvShifts.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnShift_edit_Click, " + ex.Message)
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", , tlFensavo.Tl(18))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnShift_edit_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub btnShift_update_Click(sender As Object, e As EventArgs) Handles btnShift_update.Click
        Try
            If IsNumeric(txtShift_code.Text) And txtShift_description.Text <> "" Then
                save_shifts(False)
                empty_shifts()
                load_shifts_list()
            Else
                MsgBox(tlFensavo.Tl(508), , tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnshift_update_Click, " + ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnshift_update_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub tsmiCalendar_shift_Click(sender As Object, e As EventArgs) Handles tsmiCalendar_shift.Click
        empty_shifts()
        load_shifts_list()
        tabAdmin.SelectTab(tabpShift)
    End Sub
    Private Sub tsmiCalendat_daytype_Click(sender As Object, e As EventArgs) Handles tsmiCalendat_daytype.Click
        empty_daytype()
        load_daytype_list()
        load_shifts_list_daytype_schedule()
        load_daytype_schedule_list()
        tabAdmin.SelectTab(tabpDaytype)
    End Sub
    Private Sub empty_daytype()
        txtDaytype_daytype.Text = ""
        txtDaytype_description.Text = ""
        txtDaytype_notes.Text = ""
    End Sub

End Class
