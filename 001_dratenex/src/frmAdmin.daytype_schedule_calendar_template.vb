Imports Bugsnag
Imports dratenex.modShared
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnDaytype_schedule_edit_Click(sender As Object, e As EventArgs) Handles btnDaytype_schedule_edit.Click
        Try
            Dim row_focus As DataRow
            row_focus = gvDaytype_schedules.GetFocusedDataRow

            If IsNothing(row_focus) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
                Return
            End If
            Call empty_daytype_schedule()
            Dim stDefine As String
            Dim stRef As String
            If Not IsDBNull(row_focus.Item("day_type")) Then
                stRef = row_focus.Item("day_type")
                For i = 0 To arrDaytype.Length - 1
                    stDefine = cmbDaytype_schedule_daytype.Items.Item(i).ToString
                    Dim k As Integer = InStr(stDefine, ":") - 1
                    If Trim(Microsoft.VisualBasic.Left(stDefine, k)) = stRef Then
                        cmbDaytype_schedule_daytype.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If

            If Not IsDBNull(row_focus.Item("start_time")) Then
                dtpDaytype_schedule_starttime.Text = row_focus.Item("start_time")
            End If
            If Not IsDBNull(row_focus.Item("end_time")) Then
                dtpDaytype_schedule_stoptime.Text = row_focus.Item("end_time")
            End If
            If Not IsDBNull(row_focus.Item("shift_code")) Then
                stRef = row_focus.Item("shift_code")
                For i = 0 To arrShift_code.Length - 1
                    stDefine = cmbDaytype_schedule_shift.Items.Item(i).ToString
                    Dim k As Integer = InStr(stDefine, ":") - 1
                    If Trim(Microsoft.VisualBasic.Left(stDefine, k)) = stRef Then
                        cmbDaytype_schedule_shift.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
            intDaytype_schedules_record_no = row_focus.Item("record_no")
        Catch ex As Exception
            logg("Error btnDayttype_schedule_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDayttype_schedule_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_daytype_schedule()
        Try
            dtpDaytype_schedule_starttime.Value = IIf(dtpDaytype_schedule_stoptime.Text = "23:59:59", "1990-01-01 00:00:00", dtpDaytype_schedule_stoptime.Value)

            dtpDaytype_schedule_stoptime.Text = IIf(dtpDaytype_schedule_stoptime.Value.AddHours(+8).Hour < 8, "23:59:59", dtpDaytype_schedule_stoptime.Value.AddHours(+8))
            cmbDaytype_schedule_shift.SelectedIndex = -1
        Catch ex As Exception
            logg("Error frmAdmin, empty_daytype_schedule, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - empty_daytype_schedule", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDaytype_schedule_update_Click(sender As Object, e As EventArgs) Handles btnDaytype_schedule_update.Click
        Try
            If (cmbDaytype_schedule_daytype.Text <> "") And (cmbDaytype_schedule_shift.Text <> "") Then
                Dim curRow As Integer
                Dim topRow As Integer
                curRow = gvDaytype_schedules.FocusedRowHandle
                topRow = gvDaytype_schedules.TopRowIndex
                Call save_daytype_schedule(False)
                Call empty_daytype_schedule()
                Call load_daytype_schedule_list()
                gvDaytype_schedules.FocusedRowHandle = curRow
                gvDaytype_schedules.TopRowIndex = topRow
            Else
                MsgBox(tlFensavo.Tl(510), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnDaytype_schedule_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDaytype_schedule_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDaytype_schedule_save_Click(sender As Object, e As EventArgs) Handles btnDaytype_schedule_save.Click
        Try
            If cmbDaytype_schedule_daytype.Text <> "" Then
                Call save_daytype_schedule(True)
                Call empty_daytype_schedule()
                Call load_daytype_schedule_list()

                Dim focus_record As New Object
                Dim focus_row = -1
                focus_record = -1
                For k = 0 To gvDaytype_schedules.DataRowCount - 1
                    If gvDaytype_schedules.GetRowCellValue(k, "record_no") > focus_record Then
                        focus_record = gvDaytype_schedules.GetRowCellValue(k, "record_no")
                        focus_row = k
                    End If
                Next
                If (Not focus_row = -1) And (focus_record <> -1) Then
                    gvDaytype_schedules.FocusedRowHandle = focus_row
                End If
            Else
                MsgBox(tlFensavo.Tl(510), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnDaytype_schedule_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDaytype_schedule_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnDaytype_schedule_delete_Click(sender As Object, e As EventArgs) Handles btnDaytype_schedule_delete.Click
        Try
            Dim row_focus As DataRow
            row_focus = gvDaytype_schedules.GetFocusedDataRow

            Dim strResult = ""
            Dim stSQL = ""

            If IsNothing(row_focus) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
                Return
            Else
                intDaytype_schedules_record_no = row_focus.Item("record_no")
                Dim answer As MsgBoxResult = MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(18))

                Dim curRow As Integer
                Dim topRow As Integer
                curRow = gvDaytype_schedules.FocusedRowHandle
                topRow = gvDaytype_schedules.TopRowIndex
                If answer = MsgBoxResult.Ok Then
                    stSQL = "delete from object_day_type_schedule where company_id = '" + StrCompany_id + "' and record_no = " & intDaytype_schedules_record_no
                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, stSQL)
                    If strResult <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                    End If
                End If

                Call empty_daytype_schedule()
                Call load_daytype_schedule_list()
                gvDaytype_schedules.FocusedRowHandle = curRow
                gvDaytype_schedules.TopRowIndex = topRow
            End If
        Catch ex As Exception
            logg("Error btnDaytype_schedule_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnDaytype_schedule_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub empty_calendar_name_template()
        txtCalendar_template_name_id.Text = ""
        txtCalendar_template_name_description.Text = ""
        txtCalendar_template_name_note.Text = ""
    End Sub

    Private Sub empty_calendar_template_schedule()
        cmbCalendar_template_schedule_calendar_template.SelectedIndex = -1
        txtCalendar_template_schedule_day_no.Text = ""
        cmbCalendar_template_schedule_day_type.SelectedIndex = -1
    End Sub

    Dim arrCalendar_template_id() As Integer
    Dim arrCalendar_template_record_no() As Integer
    Private Sub load_calendar_template_name_list()
        Dim ds As DataSet
        Dim i As Integer = 0
        Dim rowcount As Integer
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ds = objws.fensavo_get_template(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                dgvCalendar_template_name.DataSource = ds.Tables(0)
                dgvCalendar_template_name.Columns("record_no").Visible = False
                dgvCalendar_template_name.Columns("calendar_template_id").HeaderText = tlFensavo.Tl(266)
                dgvCalendar_template_name.Columns("calendar_template_description").HeaderText = tlFensavo.Tl(19)
                dgvCalendar_template_name.Columns("notes").HeaderText = tlFensavo.Tl(115)

                dgvCalendar_template_name.CurrentCell = Nothing
                btnCalendar_template_cancel.Focus()
                intRecord_no = -1
            End If

            rowcount = ds.Tables("object_templates").Rows.Count

            If Not IsNothing(arrCalendar_template_id) Then
                Array.Clear(arrCalendar_template_id, 0, arrCalendar_template_id.Length)
            End If
            If Not IsNothing(arrCalendar_template_record_no) Then
                Array.Clear(arrCalendar_template_record_no, 0, arrCalendar_template_record_no.Length)
            End If

            ReDim arrCalendar_template_id(rowcount - 1)
            ReDim arrCalendar_template_record_no(rowcount - 1)

            cmbCalendar_template_schedule_calendar_template.Items.Clear()
            cmbCalendar_create_calendar_template.Items.Clear()
            For Each drRow As DataRow In ds.Tables("object_templates").Rows
                arrCalendar_template_record_no(i) = ds.Tables("object_templates").Rows(i).Item("record_no")
                arrCalendar_template_id(i) = ds.Tables("object_templates").Rows(i).Item("calendar_template_id")
                cmbCalendar_template_schedule_calendar_template.Items.Add(ds.Tables("object_templates").Rows(i).Item("calendar_template_id") & " : " & ds.Tables("object_templates").Rows(i).Item("calendar_template_description"))
                cmbCalendar_create_calendar_template.Items.Add(ds.Tables("object_templates").Rows(i).Item("calendar_template_id") & " : " & ds.Tables("object_templates").Rows(i).Item("calendar_template_description"))
                i += 1
            Next
        Catch ex As Exception
            logg("Error load_calendar_template_name_list, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_calendar_template_name_list", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalendar_template_cancel_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub btnCalendar_template_schedule_cancel_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_schedule_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    ''' <summary>
    ''' Updaten record
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnCalendar_template_update_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_update.Click
        Try
            If IsNumeric(txtCalendar_template_name_id.Text) And (txtCalendar_template_name_description.Text <> "") Then
                Call save_calendar_template_name(False)
                Call empty_calendar_name_template()
                Call load_calendar_template_name_list()
            Else
                MsgBox(tlFensavo.Tl(518), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnCalendar_template_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_template_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalendar_template_edit_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_edit.Click
        Dim temp_row As DataGridViewRow
        temp_row = dgvCalendar_template_name.CurrentRow

        Try

            If IsNothing(temp_row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))

                Return
            Else

                Call empty_calendar_name_template()

                If Not IsDBNull(temp_row.Cells("calendar_template_id").Value) Then
                    txtCalendar_template_name_id.Text = temp_row.Cells("calendar_template_id").Value
                End If
                If Not IsDBNull(temp_row.Cells("calendar_template_description").Value) Then
                    txtCalendar_template_name_description.Text = temp_row.Cells("calendar_template_description").Value
                End If
                If Not IsDBNull(temp_row.Cells("notes").Value) Then
                    txtCalendar_template_name_note.Text = temp_row.Cells("notes").Value
                End If

                intRecord_no = temp_row.Cells("record_no").Value

                dgvCalendar_template_name.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnCalendar_template_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_template_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalendar_template_delete_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_delete.Click
        Dim temp_row As DataGridViewRow
        temp_row = dgvCalendar_template_name.CurrentRow

        Dim strResult = ""
        Dim stSQL = ""
        Try
            If IsNothing(temp_row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))

                Return
            Else
                intRecord_no = temp_row.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(18)) = MsgBoxResult.Ok Then
                    stSQL = "delete from object_templates where company_id = '" + StrCompany_id + "' and record_no = " & intRecord_no
                    If BolProxy Then
                        objws = webservicelocal_proxy()
                    End If
                    strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, stSQL)
                    If Not strResult = "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                    End If
                End If
                Call empty_calendar_name_template()
                Call load_calendar_template_name_list()
            End If
        Catch ex As Exception
            logg("Error btnCalendar_template_delete_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_template_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalendar_template_save_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_save.Click
        Try
            If IsNumeric(txtCalendar_template_name_id.Text) And (txtCalendar_template_name_description.Text <> "") Then
                Call save_calendar_template_name(True)
                Call empty_calendar_name_template()
                Call load_calendar_template_name_list()
            Else
                MsgBox(tlFensavo.Tl(518), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnCalendar_template_save_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_template_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_calendar_template_name(create_new As Boolean)
        Dim stSQL = ""
        Dim strResult = ""
        Try
            Dim calendar_template_id As String = txtCalendar_template_name_id.Text.Replace("'", "''")
            Dim calendar_template_description As String = txtCalendar_template_name_description.Text.Replace("'", "''")
            Dim calendar_note As String = txtCalendar_template_name_note.Text.Replace("'", "''")

            If create_new Then
                stSQL = "insert into object_templates(company_id, calendar_template_id, calendar_template_description, notes) values ('" + StrCompany_id + "', '" + calendar_template_id + "', '" + calendar_template_description + "', '" + calendar_note + "')"
            Else
                stSQL = "update object_templates SET calendar_template_id = '" + calendar_template_id + "', calendar_template_description = '" + calendar_template_description + "', notes = '" + calendar_note + "' WHERE record_no = " & intRecord_no
            End If
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, stSQL)
            If strResult <> "OK" Then
                error_number(strResult)
            End If
        Catch ex As Exception
            logg("Error save_calendar_template_name, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_calendar_template_name", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalendar_template_schedule_show_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_schedule_show.Click
        Try
            Dim stCalendar_template As String = cmbCalendar_template_schedule_calendar_template.Text
            If stCalendar_template <> "" Then
                Dim strWork As String
                strWork = InStr(stCalendar_template, ":") - 1
                intCalendar_template_id = Trim(Microsoft.VisualBasic.Left(stCalendar_template, strWork))
                Call load_calendar_template_schedule()
            End If
        Catch ex As Exception
            logg("Error btnCalendar_template_schedule_show_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_template_schedule_show_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub load_calendar_template_schedule()
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim ds As DataSet
            ds = objws.fensavo_get_calendar_template_schedule(StrCompany_id, StrCompany_key, intCalendar_template_id)
            If Not ds Is Nothing Then
                dgvCalendar_template_schedule.DataSource = ds.Tables(0)
                dgvCalendar_template_schedule.Columns("record_no").Visible = False
                dgvCalendar_template_schedule.Columns("company_id").Visible = False
                dgvCalendar_template_schedule.Columns("calendar_template_id").HeaderText = tlFensavo.Tl(266)
                dgvCalendar_template_schedule.Columns("calendar_template_description").HeaderText = tlFensavo.Tl(256) + " " + tlFensavo.Tl(19)
                dgvCalendar_template_schedule.Columns("day_type_description").HeaderText = tlFensavo.Tl(246) + " " + tlFensavo.Tl(19)
                dgvCalendar_template_schedule.Columns("day_number").HeaderText = tlFensavo.Tl(258)
                dgvCalendar_template_schedule.Columns("day_type").HeaderText = tlFensavo.Tl(246)

                dgvCalendar_template_schedule.CurrentCell = Nothing
                btnCalendar_template_schedule_cancel.Focus()
                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_calendar_template_schedule, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_calendar_template_schedule", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
End Class
