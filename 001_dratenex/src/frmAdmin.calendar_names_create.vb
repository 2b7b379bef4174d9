Imports Bugsnag

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Calendar template"

    Private Sub btnCalendar_template_schedule_delete_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_schedule_delete.Click
        Dim objrow As DataGridViewRow, sql As String

        objrow = dgvCalendar_template_schedule.CurrentRow
        sql = ""
        Try
            If IsNothing(objrow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            Else
                intRecord_no = objrow.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(18)) = MsgBoxResult.Ok Then
                    sql = "delete from object_calendar_template" _
                        & " where company_id = '" & StrCompany_id & "'" _
                        & " and record_no = " & intRecord_no

                    If BolProxy Then objws = webservicelocal_proxy()
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                    End If
                End If
                empty_calendar_template_schedule()
                load_calendar_template_schedule()
            End If
        Catch ex As Exception
            logg("Error btnCalendar_template_schedule_delete_Click, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_template_schedule_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalendar_template_schedule_add_Click(sender As Object, e As EventArgs) Handles btnCalendar_template_schedule_add.Click

        Try
            If IsNumeric(txtCalendar_template_schedule_day_no.Text) And cmbCalendar_template_schedule_day_type.Text <> "" Then
                save_calendar_template_schedule()
                empty_calendar_template_schedule()
                load_calendar_template_schedule()
            Else
                MsgBox(tlFensavo.Tl(518), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnCalendar_template_schedule_add_Click, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_template_schedule_add_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_calendar_template_schedule()
        Dim sql As String
        Dim day_type As Integer, day_type_str As String
        Dim day_no As Integer

        sql = ""
        Try
            If IsNumeric(txtCalendar_template_schedule_day_no.Text) And cmbCalendar_template_schedule_day_type.Text <> "" Then
                ' get the day type
                day_type_str = cmbCalendar_template_schedule_day_type.Text
                ' Find on which place the symbol is    
                Dim intPlaceOfSymbol As Integer = InStr(day_type_str, ":") - 1
                ' Get the string from left to the place of symbol - 1
                day_type = Trim(Strings.Left(day_type_str, intPlaceOfSymbol))

                ' day no
                day_no = txtCalendar_template_schedule_day_no.Text

                sql = "insert into object_calendar_template (company_id, calendar_template_id,day_number, day_type)" _
                    & " values ('" & StrCompany_id & "'," & intCalendar_template_id & "," & day_no & "," & day_type & ")"

                If BolProxy Then objws = webservicelocal_proxy()
                If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql) <> "OK" Then
                    MsgBox(tlFensavo.Tl(318), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                End If

            Else
                MsgBox(tlFensavo.Tl(510), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error save_calendar_template_schedule, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_calendar_template_schedule", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            Throw
        End Try

    End Sub

    Private Sub load_calendar_list()
        Dim ds As DataSet

        Try
            If BolProxy Then objws = webservicelocal_proxy()
            ds = objws.fensavo_get_created_calendars(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then
                convertFromLocalToDBTime(ds.Tables(0))
                Me.dgvCalendar_create_list.DataSource = ds.Tables(0)

                dgvCalendar_create_list.Columns("calendar_id").HeaderText = tlFensavo.Tl(255)
                dgvCalendar_create_list.Columns("calendar_description").HeaderText = tlFensavo.Tl(19)
                dgvCalendar_create_list.Columns("from_date").HeaderText = tlFensavo.Tl(77) & " " & tlFensavo.Tl(41)
                dgvCalendar_create_list.Columns("to_date").HeaderText = tlFensavo.Tl(78) & " " & tlFensavo.Tl(41)

                dgvCalendar_create_list.CurrentCell = Nothing

                btnCalendar_create_cancel.Focus()

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_calendar_list, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_calendar_list", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tsmiCalendar_calendar_template_Click(sender As Object, e As EventArgs) Handles tsmiCalendar_calendar_template.Click

        load_daytype_list()
        empty_calendar_name_template()
        load_calendar_template_name_list()
        empty_calendar_template_schedule()
        tabAdmin.SelectTab(tabpCalendar_template)
    End Sub
    Private Sub tsmiCalendar_calendar_Click(sender As Object, e As EventArgs) Handles tsmiCalendar_calendar.Click

        empty_calendar_name()
        load_calendar_name_list()
        load_calendar_template_name_list()
        load_calendar_list()

        dtpCalendar_create_from_date.Text = Now
        dtpCalendar_create_to_date.Text = Now

        tabAdmin.SelectTab(tabpCalendar)
    End Sub

#End Region

#Region "Show calendar"
    Private Sub btnCalendar_create_show_Click(sender As Object, e As EventArgs) Handles btnCalendar_create_show.Click
        Dim objrow As DataGridViewRow, id As Integer

        ' get the current row
        objrow = dgvCalendar_create_list.CurrentRow

        Try
            If IsNothing(objrow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
                Exit Sub
            End If
            If Not IsDBNull(objrow.Cells("calendar_id").Value) Then
                id = objrow.Cells("calendar_id").Value
            End If

            load_show_calendar(id)

            lblShow_calendar_head.Text = tlFensavo.Tl(18) & " " & id.ToString

            load_daytype_list()

            lblShow_calendar_description.Text = ""

            tabAdmin.SelectTab(tabpShow_calendar)
        Catch ex As Exception
            logg("Error btnCalendar_create_show_Click, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_create_show_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub


    Private Sub load_show_calendar(ByVal calendar_id As Integer)
        Dim ds As DataSet

        Try

            If BolProxy Then objws = webservicelocal_proxy()
            ds = objws.fensavo_get_calendar_schedule(StrCompany_id, StrCompany_key, calendar_id)

            If Not ds Is Nothing Then
                convertFromLocalToDBTime(ds)
                Me.dgvShow_calendar.DataSource = ds.Tables(0)

                dgvShow_calendar.Columns("record_no").Visible = False
                dgvShow_calendar.Columns("company_id").Visible = False
                dgvShow_calendar.Columns("calendar_id").HeaderText = tlFensavo.Tl(255)
                dgvShow_calendar.Columns("calendar_description").HeaderText = tlFensavo.Tl(19)
                dgvShow_calendar.Columns("date").HeaderText = tlFensavo.Tl(41)
                dgvShow_calendar.Columns("day_type").HeaderText = tlFensavo.Tl(246)
                dgvShow_calendar.Columns("day_type_description").HeaderText = tlFensavo.Tl(246) & " " & tlFensavo.Tl(19)

                dgvShow_calendar.CurrentCell = Nothing

                btnShow_calendar_cancel.Focus()

                intRecord_no = -1
            End If
        Catch ex As Exception
            logg("Error load_show_calendar, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_show_calendar", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

#Region "Calendar name"
    Private Sub btnCalendar_name_edit_Click(sender As Object, e As EventArgs) Handles btnCalendar_name_edit.Click
        Dim objrow As DataGridViewRow

        ' get the current row
        objrow = dgvCalendar_name.CurrentRow
        Try
            If IsNothing(objrow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            Else
                ' empty fields
                empty_calendar_name()

                If Not IsDBNull(objrow.Cells("calendar_id").Value) Then
                    txtCalendar_name_calendar_id.Text = objrow.Cells("calendar_id").Value
                End If
                If Not IsDBNull(objrow.Cells("calendar_description").Value) Then
                    txtCalendar_name_calendar_description.Text = objrow.Cells("calendar_description").Value
                End If
                If Not IsDBNull(objrow.Cells("notes").Value) Then
                    txtCalendar_name_calendar_note.Text = objrow.Cells("notes").Value
                End If

                intRecord_no = objrow.Cells("record_no").Value

                dgvCalendar_name.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("Error btnCalendar_name_edit_Click, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_name_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
        End Try
    End Sub

    Private Sub btnCalendar_name_update_Click(sender As Object, e As EventArgs) Handles btnCalendar_name_update.Click
        Try
            If IsNumeric(txtCalendar_name_calendar_id.Text) And txtCalendar_name_calendar_description.Text <> "" Then
                save_calendar_name(False)
                empty_calendar_name()
                load_calendar_name_list()
            Else
                MsgBox(tlFensavo.Tl(518), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnCalendar_name_update_Click, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_name_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_calendar_name(ByVal create_new As Boolean)
        Dim sql As String, ret As String
        Dim calendar_id As String, calendar_description As String, calendar_note As String

        sql = ""
        ret = ""

        Try

            calendar_id = txtCalendar_name_calendar_id.Text.Replace("'", "''")
            calendar_description = txtCalendar_name_calendar_description.Text.Replace("'", "''")
            calendar_note = txtCalendar_name_calendar_note.Text.Replace("'", "''")

            If create_new Then
                sql = "insert into object_shift_calendar(company_id, calendar_id, calendar_description, notes)" _
                    & " values ('" & StrCompany_id & "', '" & calendar_id & "', '" _
                    & calendar_description & "', '" & calendar_note & "')"
            Else
                sql = "update object_shift_calendar SET" _
                    & " calendar_id = '" & calendar_id & "'," _
                    & " calendar_description = '" & calendar_description & "'," _
                    & " notes = '" & calendar_note & "'" _
                    & " WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then objws = webservicelocal_proxy()
            ret = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql)
            If ret <> "OK" Then
                error_number(ret)
            End If
        Catch ex As Exception
            logg("Error save_calendar_name, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_calendar_name", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            Throw
        End Try
    End Sub

    Private Sub empty_calendar_name()
        txtCalendar_name_calendar_description.Text = ""
        txtCalendar_name_calendar_id.Text = ""
        txtCalendar_name_calendar_note.Text = ""
    End Sub

    Private Sub load_calendar_name_list()
        Dim ds As DataSet, i As Integer = 0, imax As Integer
        Try
            If BolProxy Then objws = webservicelocal_proxy()
            ds = objwsAdmin.fensavo_get_calendars(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then
                Me.dgvCalendar_name.DataSource = ds.Tables(0)

                dgvCalendar_name.Columns("record_no").Visible = False
                dgvCalendar_name.Columns("company_id").Visible = False
                dgvCalendar_name.Columns("calendar_id").HeaderText = tlFensavo.Tl(255)
                dgvCalendar_name.Columns("calendar_description").HeaderText = tlFensavo.Tl(19)
                dgvCalendar_name.Columns("notes").HeaderText = tlFensavo.Tl(115)


                ' Calendar id en record no en in combo cmbCalendar_create_calendar
                imax = ds.Tables("object_shift_calendar").Rows.Count

                If Not IsNothing(arrCalendar_id) Then Array.Clear(arrCalendar_id, 0, arrCalendar_id.Length)
                If Not IsNothing(arrCalendar_record_no) Then Array.Clear(arrCalendar_record_no, 0, arrCalendar_record_no.Length)

                ReDim arrCalendar_id(imax - 1)
                ReDim arrCalendar_record_no(imax - 1)

                cmbCalendar_create_calendar.Items.Clear()

                ' get the results
                For Each row As DataRow In ds.Tables("object_shift_calendar").Rows()
                    arrCalendar_record_no(i) = ds.Tables("object_shift_calendar").Rows(i)("record_no")
                    arrCalendar_id(i) = ds.Tables("object_shift_calendar").Rows(i)("calendar_id")
                    cmbCalendar_create_calendar.Items.Add(ds.Tables("object_shift_calendar").Rows(i)("calendar_id") & " : " & ds.Tables("object_shift_calendar").Rows(i)("calendar_description"))
                    i = i + 1
                Next

                Me.dgvCalendar_name.CurrentCell = Nothing

                btnCalendar_name_cancel.Focus()

                intRecord_no = -1
            End If

        Catch ex As Exception
            logg("Error load_calendar_name_list, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_calendar_name_list", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalendar_name_delete_Click(sender As Object, e As EventArgs) Handles btnCalendar_name_delete.Click
        Dim objrow As DataGridViewRow, sql As String

        objrow = dgvCalendar_name.CurrentRow
        sql = ""
        Try
            If IsNothing(objrow) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            Else
                intRecord_no = objrow.Cells("record_no").Value

                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(18)) = MsgBoxResult.Ok Then
                    sql = "delete from object_shift_calendar" _
                        & " where company_id = '" & StrCompany_id & "'" _
                        & " and record_no = " & intRecord_no

                    If BolProxy Then objws = webservicelocal_proxy()
                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, sql) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                    End If
                End If

                empty_calendar_name()
                load_calendar_name_list()
            End If
        Catch ex As Exception
            logg("Error btnCalendar_name_delete_Click, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_name_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub btnCalendar_name_save_Click(sender As Object, e As EventArgs) Handles btnCalendar_name_save.Click
        Try
            If IsNumeric(txtCalendar_name_calendar_id.Text) And txtCalendar_name_calendar_description.Text <> "" Then
                ' it is a save
                save_calendar_name(True)
                empty_calendar_name()
                load_calendar_name_list()

                DataManager.loadData(clsData.enmDataType.Calendar, True)
            Else
                MsgBox(tlFensavo.Tl(6636), MsgBoxStyle.Critical, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnCalendar_name_save_Click, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_name_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    Private Sub btnCalendar_name_cancel_Click(sender As Object, e As EventArgs) Handles btnCalendar_name_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub


    Private Sub btnCalendar_create_cancel_Click(sender As Object, e As EventArgs) Handles btnCalendar_create_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub

    Private Sub btnCalendar_create_new_Click(sender As Object, e As EventArgs) Handles btnCalendar_create_new.Click
        Try
            If cmbCalendar_create_calendar.Text <> "" And cmbCalendar_create_calendar_template.Text <> "" Then
                save_calendar()
                empty_calendar()
                load_calendar_list()
            Else
                MsgBox(tlFensavo.Tl(518), MsgBoxStyle.OkOnly, tlFensavo.Tl(18))
            End If
        Catch ex As Exception
            logg("Error btnCalendar_create_save_Click, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnCalendar_create_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub save_calendar()
        Dim ret As String, calendar_id As Integer, length_text As Integer, cutplace As Integer
        Dim from_date As String, to_date As String
        Dim calendar_template_id As Integer
        Dim ans As Integer

        ret = ""
        length_text = 0
        ans = 1

        Try
            ' calendar
            Dim str As String = cmbCalendar_create_calendar.Text

            ' get the length
            length_text = str.Length
            ' Find on which place the symbol is    
            cutplace = InStr(str, ":") - 1
            ' calendar
            calendar_id = Trim(Strings.Left(str, cutplace))
            Trim(Strings.Right(str, length_text - cutplace))

            ' calendar template
            Dim str_calendar_template_id As String = cmbCalendar_create_calendar_template.Text

            ' get the length
            length_text = str_calendar_template_id.Length
            ' Find on which place the symbol is    
            cutplace = InStr(str_calendar_template_id, ":") - 1
            ' calendar_template_id
            calendar_template_id = Trim(Strings.Left(str_calendar_template_id, cutplace))
            Trim(Strings.Right(str_calendar_template_id, length_text - cutplace))

            ' from date
            from_date = Format(dtpCalendar_create_from_date.Value, "yyyy-MM-dd")
            ' to date
            to_date = Format(dtpCalendar_create_to_date.Value, "yyyy-MM-dd")

            'test if a calendar template has 7 days otherwise show a dialog if the user want to go on
            If BolProxy Then objws = webservicelocal_proxy()
            ret = objws.fensavo_check_days_in_calendar_template(StrCompany_id, StrCompany_key, calendar_template_id)

            If ret = "Not 7 days" Then
                ans = MsgBox(tlFensavo.Tl(890) & vbCrLf & tlFensavo.Tl(891), MsgBoxStyle.OkCancel, tlFensavo.Tl(240))
            End If

            If ans = MsgBoxResult.Ok Then
                If BolProxy Then objws = webservicelocal_proxy()
                ret = objws.fensavo_new_calendar_15_2_69(StrCompany_id, StrCompany_key, usAdmin.Username,
                                             calendar_id, calendar_template_id, from_date, to_date)
                logg("frmAdmin, save_calendar : Save calendar from [" & from_date.ToString & "] to [" & to_date.ToString & "]", vbNullString, "yyyy-MM-dd HH:mm:ss", "")
                If ret = "exist" Then
                    MsgBox(tlFensavo.Tl(271) & " " & tlFensavo.Tl(272), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                ElseIf ret <> "OK" Then
                    MsgBox(tlFensavo.Tl(6635).Replace("[X]", vbCrLf), MsgBoxStyle.Exclamation, tlFensavo.Tl(18))
                End If
            End If
        Catch ex As Exception
            logg("Error save_calendar, " & ex.Message, vbNullString, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_calendar", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

End Class
