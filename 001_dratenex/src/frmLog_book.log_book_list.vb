' Loads the log book list, sets up its filter controls and fills the entry panel for a single log
' book record, all on the form's own controls and fields. intChoosen_log_book_list picks one of
' eight list modes and is read by load_log_book_list, fill_log_book_list_datagrid and
' log_book_filter alike. log_book_filter sets the labels and combo boxes for a mode.
' load_log_book_list copies the strFilter1 to strFilter5 values into the form's strLog_book_*
' fields when bolFilter is set, asks objws for a DataSet and passes it to
' fill_log_book_list_datagrid, which binds the first table and sets each column's header, width
' and visibility. load_new_log_book fills the entry panel either blank, when bolNew is set, or
' from the values of an existing record passed in as arguments.
Partial Class frmLog_book
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The strLog_book_* fields keep their values between calls, so when bolFilter is False the
    ''' filters set on an earlier load are used again. Any exception, from the service or from a
    ''' conversion, is caught and logged. Because each case clears the grid first, a failed load
    ''' leaves an empty grid.
    ''' </summary>
    Private Sub load_log_book_list()
        ' objws is swapped for the proxy before the Try, so a failure inside webservicelocal_proxy
        ' is not caught by the handler below and reaches the caller.
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If
        Try
            Dim log_book As DataSet
            ' Only modes 1 to 8 are handled. Any other value leaves the grid as it was and only
            ' moves the focus.
            Select Case intChoosen_log_book_list
                Case 1
                    ' Clearing the source first means that a result of Nothing, or an exception,
                    ' shows an empty grid and not the previous mode's rows.
                    dgvLog_book.DataSource = Nothing
                    If bolFilter = True Then
                        strLog_book_category_from = strFilter1
                        strLog_book_category_to = strFilter4
                        strLog_book_employee = strFilter2
                        strLog_book_department = strFilter3
                    End If
                    ' Slots a mode does not use get an empty string. Across the cases, the fifth
                    ' argument carries the machine, the sixth and seventh the category range, the
                    ' eighth the employee, the ninth a reference time, the tenth a status and the
                    ' last two a tool range.
                    log_book = objws.fensavo_get_log_book_list_2_4_G(StrCompany_id, StrCompany_key, 1, strLog_book_department, "", strLog_book_category_from, strLog_book_category_to, strLog_book_employee, Now(), "", "", "")
                    If log_book IsNot Nothing Then
                        fill_log_book_list_datagrid(log_book)
                    End If
                Case 2
                    dgvLog_book.DataSource = Nothing
                    If bolFilter = True Then
                        strLog_book_category_from = strFilter1
                        strLog_book_category_to = strFilter4
                        ' The department comes from the second filter here. This matches
                        ' log_book_filter, which in mode 2 loads the department list into the
                        ' second combo and hides the third.
                        strLog_book_department = strFilter2
                    End If
                    log_book = objws.fensavo_get_log_book_list_2_4_G(StrCompany_id, StrCompany_key, 2, strLog_book_department, "", strLog_book_category_from, strLog_book_category_to, "", Now(), "", "", "")
                    If log_book IsNot Nothing Then
                        fill_log_book_list_datagrid(log_book)
                    End If
                Case 3
                    dgvLog_book.DataSource = Nothing
                    If bolFilter = True Then
                        strLog_book_category_from = strFilter1
                        strLog_book_category_to = strFilter4
                        ' CDbl throws on text that is not a number, an empty string included. The
                        ' Catch then logs the error and the grid stays empty.
                        dblLog_book_hours = CDbl(strFilter2)
                        strLog_book_department = strFilter3
                    End If
                    ' Mode 3 sends a cutoff time in place of Now(). For example, with
                    ' dblLog_book_hours = 8 at 14:30, last_time is 06:30 on the same day.
                    Dim last_time As Date = DateAdd(DateInterval.Hour, -dblLog_book_hours, Now())
                    log_book = objws.fensavo_get_log_book_list_2_4_G(StrCompany_id, StrCompany_key, 3, strLog_book_department, "", strLog_book_category_from, strLog_book_category_to, "", last_time, "", "", "")
                    If log_book IsNot Nothing Then
                        fill_log_book_list_datagrid(log_book)
                    End If
                Case 4
                    dgvLog_book.DataSource = Nothing
                    If bolFilter = True Then
                        strLog_book_category_from = strFilter1
                        strLog_book_category_to = strFilter4
                        strLog_book_machine = strFilter2
                        strLog_book_department = strFilter3
                        strLog_book_status = strFilter5
                    End If
                    ' Mode 4 is the only case that fills the machine slot, with
                    ' strLog_book_machine.
                    log_book = objws.fensavo_get_log_book_list_2_4_G(StrCompany_id, StrCompany_key, 4, strLog_book_department, strLog_book_machine, strLog_book_category_from, strLog_book_category_to, "", Now(), strFilter5, "", "")
                    If log_book IsNot Nothing Then
                        fill_log_book_list_datagrid(log_book)
                    End If
                Case 5
                    dgvLog_book.DataSource = Nothing
                    If bolFilter = True Then
                        strLog_book_category_from = strFilter1
                        strLog_book_category_to = strFilter4
                        strLog_book_employee = strFilter2
                        strLog_book_department = strFilter3
                    End If
                    log_book = objws.fensavo_get_log_book_list_2_4_G(StrCompany_id, StrCompany_key, 5, strLog_book_department, "", strLog_book_category_from, strLog_book_category_to, strLog_book_employee, Now(), "", "", "")
                    If log_book IsNot Nothing Then
                        fill_log_book_list_datagrid(log_book)
                    End If
                Case 6
                    dgvLog_book.DataSource = Nothing
                    If bolFilter = True Then
                        strLog_book_status = strFilter1
                    End If
                    ' The employee always comes from frmClient.usClient, and this overwrites any
                    ' strLog_book_employee left by another mode. The department and category slots
                    ' are left empty.
                    strLog_book_employee = frmClient.usClient.Employee
                    log_book = objws.fensavo_get_log_book_list_2_4_G(StrCompany_id, StrCompany_key, 6, "", "", "", "", strLog_book_employee, Now(), strLog_book_status, "", "")
                    If log_book IsNot Nothing Then
                        fill_log_book_list_datagrid(log_book)
                    End If
                Case 7
                    dgvLog_book.DataSource = Nothing
                    If bolFilter = True Then
                        strLog_book_category_from = strFilter1
                        strLog_book_category_to = strFilter4
                        strLog_book_tool_from = strFilter2
                        strLog_book_tool_to = strFilter5
                    End If
                    ' The department is not refreshed from the filters in this mode, so the value
                    ' left by the last mode or filter is sent.
                    log_book = objws.fensavo_get_log_book_list_2_4_G(StrCompany_id, StrCompany_key, 7, strLog_book_department, "", strLog_book_category_from, strLog_book_category_to, "", Now(), "", strLog_book_tool_from, strLog_book_tool_to)
                    If log_book IsNot Nothing Then
                        fill_log_book_list_datagrid(log_book)
                    End If
                Case 8
                    dgvLog_book.DataSource = Nothing
                    If bolFilter = True Then
                        strLog_book_category_from = strFilter1
                        strLog_book_category_to = strFilter4
                        strLog_book_machine = strFilter2
                        strLog_book_department = strFilter3
                        strLog_book_status = strFilter5
                    End If
                    ' Mode 8 sends mode number 4 to the service, so its query has the same form as
                    ' mode 4. The grid setup still sees intChoosen_log_book_list = 8 and takes the
                    ' path for modes other than 3.
                    log_book = objws.fensavo_get_log_book_list_2_4_G(StrCompany_id, StrCompany_key, 4, strLog_book_department, strLog_book_machine, strLog_book_category_from, strLog_book_category_to, "", Now(), strFilter5, "", "")
                    If log_book IsNot Nothing Then
                        fill_log_book_list_datagrid(log_book)
                    End If
            End Select
        Catch ex As Exception
            ' The grid was already cleared in the case that failed, so the user sees an empty list
            ' and the message goes only to the log.
            logg("Error load_log_book_list, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Focus is set after both success and failure.
        dgvLog_book.Focus()
    End Sub

    ''' <summary>
    ''' The grid is bound to Tables(0), so a DataSet with no tables throws at once. Columns are
    ''' looked up by name, and a missing name gives Nothing, so setting a property on it throws. The
    ''' Catch then ends the setup, and the remaining columns keep their defaults. All headers come
    ''' from tlFensavo.Tl lookups.
    ''' </summary>
    Private Sub fill_log_book_list_datagrid(log_book As DataSet)
        Try


            dgvLog_book.DataSource = log_book.Tables(0)
            ' These columns stay in the bound table, where code can still read them, but are
            ' hidden from the user.
            dgvLog_book.Columns("company_id").Visible = False
            dgvLog_book.Columns("category_code").Visible = False
            dgvLog_book.Columns("category").Visible = False
            dgvLog_book.Columns("location").Visible = False
            dgvLog_book.Columns("location_detail").Visible = False
            dgvLog_book.Columns("location_code").Visible = False
            dgvLog_book.Columns("location_detail_code").Visible = False
            dgvLog_book.Columns("transaction_link").Visible = False
            dgvLog_book.Columns("status").Visible = False
            dgvLog_book.Columns("employee").Visible = False
            dgvLog_book.Columns("create_record_emp").Visible = False
            dgvLog_book.Columns("order_type_description").Visible = False
            dgvLog_book.Columns("color_description").Visible = False

            ' Only mode 3 touches username, employee_time, note and time. Those columns must exist
            ' in a mode 3 result, or setup stops here.
            If intChoosen_log_book_list = 3 Then
                dgvLog_book.Columns("username").Visible = False
                dgvLog_book.Columns("employee_time").HeaderText = tlFensavo.Tl(578)
                dgvLog_book.Columns("employee_time").Width = 50
                dgvLog_book.Columns("note").HeaderText = tlFensavo.Tl(115)
                dgvLog_book.Columns("note").Width = 50
                dgvLog_book.Columns("time").HeaderText = tlFensavo.Tl(27)
                dgvLog_book.Columns("time").Width = 50
            End If

            dgvLog_book.Columns("record_no").HeaderText = tlFensavo.Tl(327)
            dgvLog_book.Columns("record_no").Width = 50
            dgvLog_book.Columns("machine_id").HeaderText = tlFensavo.Tl(1)
            dgvLog_book.Columns("machine_id").Width = 50
            dgvLog_book.Columns("department").HeaderText = tlFensavo.Tl(2)
            dgvLog_book.Columns("department").Width = 75
            dgvLog_book.Columns("planned_start_time").HeaderText = tlFensavo.Tl(607) & " " & tlFensavo.Tl(457)
            dgvLog_book.Columns("planned_start_time").Width = 100
            dgvLog_book.Columns("status_note").HeaderText = tlFensavo.Tl(32)
            dgvLog_book.Columns("status_note").Width = 50
            dgvLog_book.Columns("other_equipment").HeaderText = tlFensavo.Tl(701)
            dgvLog_book.Columns("other_equipment").Width = 75
            dgvLog_book.Columns("tool").HeaderText = tlFensavo.Tl(704)
            dgvLog_book.Columns("tool").Width = 50
            dgvLog_book.Columns("user_first_last_name").HeaderText = tlFensavo.Tl(770)
            dgvLog_book.Columns("user_first_last_name").Width = 120
            ' created_first_last_name is skipped for mode 3. For every other mode it must be
            ' present in the result, or the Catch ends the setup before the description columns.
            If intChoosen_log_book_list <> 3 Then
                dgvLog_book.Columns("created_first_last_name").HeaderText = tlFensavo.Tl(757)
                dgvLog_book.Columns("created_first_last_name").Width = 120
            End If

            ' Wrapping lets long text in the 200-wide description columns break over several lines
            ' within a cell.
            dgvLog_book.DefaultCellStyle.WrapMode = DataGridViewTriState.True

            dgvLog_book.Columns("problem_description").HeaderText = tlFensavo.Tl(40)
            dgvLog_book.Columns("problem_description").Width = 200
            dgvLog_book.Columns("resolution_description").HeaderText = tlFensavo.Tl(703)
            dgvLog_book.Columns("resolution_description").Width = 200

            dgvLog_book.Columns("latest_update_by").HeaderText = tlFensavo.Tl(716)
            dgvLog_book.Columns("latest_update_by").Width = 70

            dgvLog_book.Columns("priority").HeaderText = tlFensavo.Tl(702)
            dgvLog_book.Columns("priority").Width = 50
            dgvLog_book.Columns("file_path").HeaderText = tlFensavo.Tl(717)
            dgvLog_book.Columns("file_path").Width = 100
            dgvLog_book.Columns("category_description").HeaderText = tlFensavo.Tl(332)
            dgvLog_book.Columns("category_description").Width = 50
            dgvLog_book.Columns("location_description").HeaderText = tlFensavo.Tl(573)
            dgvLog_book.Columns("location_description").Width = 75
            dgvLog_book.Columns("location_detail_description").HeaderText = tlFensavo.Tl(573) & " " & tlFensavo.Tl(66)
            dgvLog_book.Columns("location_detail_description").Width = 100
            dgvLog_book.Columns("date_time").HeaderText = tlFensavo.Tl(41)
            dgvLog_book.Columns("date_time").Width = 100

            dgvLog_book.Columns("machine_priority_description").HeaderText = tlFensavo.Tl(764)
            dgvLog_book.Columns("machine_priority_description").Width = 100
        Catch ex As Exception
            logg("Error fill_log_book_list_datagrid, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' There is no Try in this method, so an exception from any list loader reaches the caller.
    ''' Each case sets the title label, shows or hides the five filter labels, the five combos and
    ''' the text box, then fills the visible combos. Which combo holds which list differs by mode,
    ''' and load_log_book_list reads the filters in the matching order.
    ''' </summary>
    Private Sub log_book_filter()

        Select Case intChoosen_log_book_list
            Case 1  'ultimi inserimenti, data inserimento, bottone nuova registrazione
                lblLog_book.Text = tlFensavo.Tl(692) & " - " & tlFensavo.Tl(696)
                lblLog_book_filter1.Visible = True
                lblLog_book_filter2.Visible = True
                lblLog_book_filter3.Visible = True
                lblLog_book_filter4.Visible = True
                lblLog_book_filter5.Visible = False
                cmbLog_book_filter1.Visible = True
                cmbLog_book_filter2.Visible = True
                cmbLog_book_filter3.Visible = True
                cmbLog_book_filter4.Visible = True
                cmbLog_book_filter5.Visible = False
                txtLog_book_filter1.Visible = False
                lblLog_book_filter1.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(77)
                lblLog_book_filter4.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(78)
                lblLog_book_filter2.Text = tlFensavo.Tl(578)
                lblLog_book_filter3.Text = tlFensavo.Tl(2)
                ' The department list is loaded first and the two Tl entries are appended after
                ' it, so they are the last items in the combo.
                get_department_list(1, cmbLog_book_filter3)
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(570))
                load_category(cmbLog_book_filter1)
                ' Setting SelectedIndex to 0 throws on an empty list (no categories), and this
                ' method has no Try: the first item is chosen only where there is one.
                If cmbLog_book_filter1.Items.Count > 0 Then cmbLog_book_filter1.SelectedIndex = 0
                load_category(cmbLog_book_filter4)
                ' The "to" category defaults to the last item and the "from" category to the
                ' first, so the initial range spans every category. With 5 categories, "from" is
                ' index 0 and "to" is index 4. With no categories, count1 is -1, which clears the
                ' selection without throwing.
                Dim count1 As Integer = cmbLog_book_filter4.Items.Count - 1
                cmbLog_book_filter4.SelectedIndex = count1
                load_employee(cmbLog_book_filter2)
            Case 2  'ultimi inserimenti, data attuale, bottone nuova registrazione
                lblLog_book.Text = tlFensavo.Tl(692) & " - " & tlFensavo.Tl(694)
                lblLog_book_filter1.Visible = True
                lblLog_book_filter2.Visible = True
                lblLog_book_filter3.Visible = False
                lblLog_book_filter4.Visible = True
                lblLog_book_filter5.Visible = False
                cmbLog_book_filter1.Visible = True
                cmbLog_book_filter2.Visible = True
                cmbLog_book_filter3.Visible = False
                cmbLog_book_filter4.Visible = True
                cmbLog_book_filter5.Visible = False
                txtLog_book_filter1.Visible = False
                lblLog_book_filter1.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(77)
                lblLog_book_filter4.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(78)
                lblLog_book_filter2.Text = tlFensavo.Tl(2)
                ' In mode 2 the department list goes into the second combo, and the third combo is
                ' hidden.
                get_department_list(1, cmbLog_book_filter2)
                cmbLog_book_filter2.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter2.Items.Add(tlFensavo.Tl(570))
                load_category(cmbLog_book_filter1)
                If cmbLog_book_filter1.Items.Count > 0 Then cmbLog_book_filter1.SelectedIndex = 0
                load_category(cmbLog_book_filter4)
                Dim count1 As Integer = cmbLog_book_filter4.Items.Count - 1
                cmbLog_book_filter4.SelectedIndex = count1
            Case 3  'ultime ore inserite
                lblLog_book.Text = tlFensavo.Tl(692) & " - " & tlFensavo.Tl(697)
                lblLog_book_filter1.Visible = True
                lblLog_book_filter2.Visible = True
                lblLog_book_filter3.Visible = True
                lblLog_book_filter4.Visible = True
                lblLog_book_filter5.Visible = False
                cmbLog_book_filter1.Visible = True
                ' Mode 3 hides the second combo and shows the text box instead. load_log_book_list
                ' reads this mode's second filter as a number of hours and converts it with CDbl.
                cmbLog_book_filter2.Visible = False
                cmbLog_book_filter4.Visible = True
                txtLog_book_filter1.Visible = True
                cmbLog_book_filter3.Visible = True
                cmbLog_book_filter5.Visible = False
                lblLog_book_filter1.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(77)
                lblLog_book_filter4.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(78)
                lblLog_book_filter2.Text = tlFensavo.Tl(733)
                lblLog_book_filter3.Text = tlFensavo.Tl(2)
                get_department_list(1, cmbLog_book_filter3)
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(570))
                load_category(cmbLog_book_filter1)
                If cmbLog_book_filter1.Items.Count > 0 Then cmbLog_book_filter1.SelectedIndex = 0
                load_category(cmbLog_book_filter4)
                Dim count1 As Integer = cmbLog_book_filter4.Items.Count - 1
                cmbLog_book_filter4.SelectedIndex = count1
            Case 4  'ultime macchine aperte
                lblLog_book.Text = tlFensavo.Tl(692) & " - " & tlFensavo.Tl(695)
                lblLog_book_filter1.Visible = True
                lblLog_book_filter2.Visible = True
                lblLog_book_filter3.Visible = True
                lblLog_book_filter4.Visible = True
                lblLog_book_filter5.Visible = True
                cmbLog_book_filter1.Visible = True
                cmbLog_book_filter2.Visible = True
                cmbLog_book_filter3.Visible = True
                cmbLog_book_filter4.Visible = True
                txtLog_book_filter1.Visible = False
                cmbLog_book_filter5.Visible = True
                lblLog_book_filter1.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(77)
                lblLog_book_filter4.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(78)
                lblLog_book_filter2.Text = tlFensavo.Tl(1)
                lblLog_book_filter3.Text = tlFensavo.Tl(2)
                lblLog_book_filter5.Text = tlFensavo.Tl(32)
                get_department_list(1, cmbLog_book_filter3)
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(570))
                ' The machine list gets the same two appended entries as the department list, so
                ' both end with the same pair of items.
                get_machine_list(cmbLog_book_filter2, "", False, False, False)
                cmbLog_book_filter2.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter2.Items.Add(tlFensavo.Tl(570))
                load_category(cmbLog_book_filter1)
                ' Both category bounds get the same preset from the same list, so they start at
                ' the same category.
                choose_value_in_combobox_end(cmbLog_book_filter1, tlFensavo.Tl(1))
                load_category(cmbLog_book_filter4)
                choose_value_in_combobox_end(cmbLog_book_filter4, tlFensavo.Tl(1))
                ' The status list ends with two extra entries. In mode 4, load_log_book_list sends
                ' strFilter5 as the status.
                load_status(cmbLog_book_filter5)
                cmbLog_book_filter5.Items.Add(tlFensavo.Tl(570) & " " & tlFensavo.Tl(931))
                cmbLog_book_filter5.Items.Add(tlFensavo.Tl(742))
            Case 5  'lavori nuova registrazione aperta
                lblLog_book.Text = tlFensavo.Tl(692) & " - " & tlFensavo.Tl(715)
                lblLog_book_filter1.Visible = True
                lblLog_book_filter2.Visible = True
                lblLog_book_filter3.Visible = True
                lblLog_book_filter4.Visible = True
                lblLog_book_filter5.Visible = False
                cmbLog_book_filter1.Visible = True
                cmbLog_book_filter2.Visible = True
                cmbLog_book_filter3.Visible = True
                cmbLog_book_filter4.Visible = True
                txtLog_book_filter1.Visible = False
                cmbLog_book_filter5.Visible = False
                lblLog_book_filter1.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(77)
                lblLog_book_filter4.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(78)
                lblLog_book_filter2.Text = tlFensavo.Tl(578)
                lblLog_book_filter3.Text = tlFensavo.Tl(2)
                get_department_list(1, cmbLog_book_filter3)
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(570))
                load_category(cmbLog_book_filter1)
                If cmbLog_book_filter1.Items.Count > 0 Then cmbLog_book_filter1.SelectedIndex = 0
                load_category(cmbLog_book_filter4)
                Dim count1 As Integer = cmbLog_book_filter4.Items.Count - 1
                cmbLog_book_filter4.SelectedIndex = count1
                load_employee(cmbLog_book_filter2)
            Case 6  'storico lavorazioni
                lblLog_book.Text = tlFensavo.Tl(692) & " - " & tlFensavo.Tl(720)
                lblLog_book_filter1.Visible = True
                lblLog_book_filter2.Visible = False
                lblLog_book_filter3.Visible = False
                lblLog_book_filter4.Visible = False
                lblLog_book_filter5.Visible = False
                cmbLog_book_filter1.Visible = True
                cmbLog_book_filter2.Visible = False
                cmbLog_book_filter3.Visible = False
                cmbLog_book_filter4.Visible = False
                txtLog_book_filter1.Visible = False
                cmbLog_book_filter5.Visible = False
                lblLog_book_filter1.Text = tlFensavo.Tl(32)
                ' Only the first filter is shown in mode 6, and it holds the status list.
                ' load_log_book_list reads it as strLog_book_status in this mode.
                load_status(cmbLog_book_filter1)
                cmbLog_book_filter1.Items.Add(tlFensavo.Tl(570) & " " & tlFensavo.Tl(931))
                cmbLog_book_filter1.Items.Add(tlFensavo.Tl(742))

            Case 7  'Utensili
                lblLog_book.Text = tlFensavo.Tl(692) & " - " & tlFensavo.Tl(704)
                lblLog_book_filter1.Visible = True
                lblLog_book_filter2.Visible = True
                lblLog_book_filter3.Visible = True
                lblLog_book_filter4.Visible = True
                lblLog_book_filter5.Visible = True
                cmbLog_book_filter1.Visible = True
                cmbLog_book_filter2.Visible = True
                cmbLog_book_filter3.Visible = True
                cmbLog_book_filter4.Visible = True
                txtLog_book_filter1.Visible = False
                cmbLog_book_filter5.Visible = True
                lblLog_book_filter1.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(77)
                lblLog_book_filter4.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(78)
                lblLog_book_filter2.Text = tlFensavo.Tl(704) & ", " & tlFensavo.Tl(77)
                lblLog_book_filter5.Text = tlFensavo.Tl(704) & ", " & tlFensavo.Tl(78)
                lblLog_book_filter3.Text = tlFensavo.Tl(2)
                get_department_list(1, cmbLog_book_filter3)
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(570))
                load_category(cmbLog_book_filter1)
                ' Both category bounds are preset to "3", so the tool view starts on a single
                ' category.
                choose_value_in_combobox(cmbLog_book_filter1, "3")
                load_category(cmbLog_book_filter4)
                choose_value_in_combobox(cmbLog_book_filter4, "3")
                ' Both tool lists are built from whatever strLog_book_department holds at this
                ' moment, not from the department combo filled just above.
                fill_tool_combobox(cmbLog_book_filter2, False, strLog_book_department)
                ' The first tool is the lower bound and the last tool the upper bound. On an empty
                ' list the guard skips the first assignment, and the upper index becomes -1, which
                ' clears the selection.
                If cmbLog_book_filter2.Items.Count > 0 Then cmbLog_book_filter2.SelectedIndex = 0
                fill_tool_combobox(cmbLog_book_filter5, False, strLog_book_department)
                Dim count1 As Integer = cmbLog_book_filter5.Items.Count - 1
                cmbLog_book_filter5.SelectedIndex = count1
            Case 8  'Storico robot
                lblLog_book.Text = tlFensavo.Tl(692) & " - " & tlFensavo.Tl(516) & " " & tlFensavo.Tl(872)
                lblLog_book_filter1.Visible = True
                lblLog_book_filter2.Visible = True
                lblLog_book_filter3.Visible = True
                lblLog_book_filter4.Visible = True
                lblLog_book_filter5.Visible = True
                cmbLog_book_filter1.Visible = True
                cmbLog_book_filter2.Visible = True
                cmbLog_book_filter3.Visible = True
                cmbLog_book_filter4.Visible = True
                txtLog_book_filter1.Visible = False
                cmbLog_book_filter5.Visible = True
                lblLog_book_filter1.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(77)
                lblLog_book_filter4.Text = tlFensavo.Tl(332) & ", " & tlFensavo.Tl(78)
                lblLog_book_filter2.Text = tlFensavo.Tl(1)
                lblLog_book_filter3.Text = tlFensavo.Tl(2)
                lblLog_book_filter5.Text = tlFensavo.Tl(32)
                get_department_list(1, cmbLog_book_filter3)
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter3.Items.Add(tlFensavo.Tl(570))
                get_machine_list(cmbLog_book_filter2, "", False, False, False)
                cmbLog_book_filter2.Items.Add(tlFensavo.Tl(580))
                cmbLog_book_filter2.Items.Add(tlFensavo.Tl(570))
                load_category(cmbLog_book_filter1)
                choose_value_in_combobox(cmbLog_book_filter1, "1")
                load_category(cmbLog_book_filter4)
                ' The upper category bound is preset to the value last_robot returns for this
                ' list, and the lower bound to "1".
                Dim robot As String = last_robot(cmbLog_book_filter4)
                choose_value_in_combobox(cmbLog_book_filter4, robot)
                load_status(cmbLog_book_filter5)
                cmbLog_book_filter5.Items.Add(tlFensavo.Tl(570) & " " & tlFensavo.Tl(931))
                cmbLog_book_filter5.Items.Add(tlFensavo.Tl(742))
            ' Any other mode leaves the labels and combos as they were.
            Case Else

        End Select

    End Sub

    ''' <summary>
    ''' bolNew picks between two paths. When it is set, the panel is reset and defaults are filled
    ''' in. Otherwise the panel is filled from the arguments of an existing record. priority
    ''' defaults to 99 when not given.
    ''' </summary>
    Private Sub load_new_log_book(Optional employee As String = "", Optional other_equipment As String = "", Optional priority As Integer = 99, Optional problem_description As String = "", Optional resolution_description As String = "", Optional tool As String = "", Optional status As String = "", Optional category As String = "", Optional department As String = "", Optional location As String = "", Optional location_detail As String = "", Optional machine As String = "", Optional employee_name As String = "", Optional planned_start_date As String = "", Optional create_emp As String = "", Optional the_color As String = "-", Optional order_type As String = "")

        ' The department, machine and category lists are loaded before either path, so the later
        ' choose_value_in_combobox calls can find their values. One Tl entry is appended to the
        ' department and machine lists, and it is the item the "-" case picks further down.
        get_department_list(1, cmbNew_department)
        cmbNew_department.Items.Add(tlFensavo.Tl(580))
        get_machine_list(cmbNew_machine, "", False, False, False)
        cmbNew_machine.Items.Add(tlFensavo.Tl(580))
        load_category(cmbNew_category)


        If bolNew = True Then

            ' The record, material and time parts are reset before the defaults are set, so
            ' nothing from a record shown earlier carries over.
            empty_new_log_book()
            empty_new_log_book_materiel()
            empty_new_log_book_time()

            dtpNew_planned_start_date.Value = Now()
            dtpNew_planned_start_time.Value = Now()
            txtNew_created_by.Text = frmClient.usClient.Employee
            lblNew_created_by2.Text = Trim(frmClient.usClient.First_name) & " " & Trim(frmClient.usClient.Last_name)

            ' A new record starts in the department the list is filtered on, with status "1".
            choose_value_in_combobox(cmbNew_department, strLog_book_department)
            choose_value_in_combobox(cmbNew_status, "1")
            ' The location lists are emptied for a new record. In the edit path they are refilled
            ' through choose_locations and choose_location_details.
            cmbNew_location.Items.Clear()
            cmbNew_location_detail.Items.Clear()


        Else
            txtNew_employee.Text = employee
            txtNew_other_equipment.Text = other_equipment
            ' The Integer is turned into text by implicit conversion, so the default shows as
            ' "99".
            txtNew_priority.Text = priority
            lblNew_employee_name.Text = employee_name
            Dim chars() As String
            Dim chars_count As Integer

            Dim create_employee_name As String

            ' An empty create_emp skips the name lookup and leaves the creator label blank.
            If create_emp <> "" Then
                create_employee_name = get_employee_name(create_emp)
            Else
                create_employee_name = ""
            End If

            lblNew_created_by2.Text = create_employee_name

            txtNew_created_by.Text = create_emp

            ' The pieces that divide returns for the LF separator are joined again with CR LF, so
            ' a Windows TextBox shows the breaks. Every piece, the last one included, gets a CR
            ' LF. If divide gives "a" and "b", the text becomes "a", CR LF, "b", CR LF. With a
            ' single piece the text is used unchanged.
            chars = divide(problem_description, Chr(10))
            chars_count = chars.Length - 1
            txtNew_problem_description.Text = ""
            If chars_count > 0 Then
                For c As Integer = 0 To chars_count
                    txtNew_problem_description.Text += chars(c) & Chr(13) & Chr(10)
                Next

            Else
                txtNew_problem_description.Text = problem_description
            End If

            ' The resolution text is rebuilt the same way, with a CR LF after every piece.
            chars = divide(resolution_description, Chr(10))
            chars_count = chars.Length - 1
            txtNew_resolution_description.Text = ""
            If chars_count > 0 Then
                For c As Integer = 0 To chars_count
                    txtNew_resolution_description.Text += chars(c) & Chr(13) & Chr(10)
                Next

            Else
                txtNew_resolution_description.Text = resolution_description
            End If

            ' Both an empty tool and "-" mean no tool, so the selection is cleared instead of
            ' searched for.
            If tool = "" Or tool = "-" Then
                cmbNew_tool.SelectedIndex = -1
            Else
                choose_value_in_combobox(cmbNew_tool, tool)
            End If

            ' The file path comes from the form field strLog_book_new_file_path, not from an
            ' argument.
            lblNew_file.Text = tlFensavo.Tl(717) & ": " & strLog_book_new_file_path

            Dim planned_start_date_dt As String

            ' An empty or unparsable date falls back to the current time, so the pickers never get
            ' an invalid Value.
            If planned_start_date <> "" And IsDate(planned_start_date) Then
                planned_start_date_dt = planned_start_date
            Else
                planned_start_date_dt = Now()
            End If

            ' Both pickers get the same instant, one for its date part and one for its time part.
            dtpNew_planned_start_date.Value = CDate(planned_start_date_dt)
            dtpNew_planned_start_time.Value = CDate(planned_start_date_dt)
            choose_value_in_combobox(cmbNew_status, status)
            choose_value_in_combobox(cmbNew_category, category)
            ' The category is selected before choose_locations runs, and the location before
            ' choose_location_details runs. Each choose_* call follows the selection it comes
            ' after, so keep this order when changing it.
            choose_locations()
            choose_value_in_combobox(cmbNew_location, location)
            choose_location_details()
            choose_value_in_combobox(cmbNew_location_detail, location_detail)
            ' "-" picks the last item, which is the entry appended at the top of this method. With
            ' 6 departments plus the appended entry, count1 is 7 and index 6 is chosen.
            If department = "-" Then
                Dim count1 As Integer = cmbNew_department.Items.Count
                cmbNew_department.SelectedIndex = count1 - 1
            Else
                choose_value_in_combobox(cmbNew_department, department)
            End If
            ' The machine list ends with its own appended entry in the same way, so "-" selects
            ' that entry.
            If machine = "-" Then
                Dim count1 As Integer = cmbNew_machine.Items.Count
                cmbNew_machine.SelectedIndex = count1 - 1
            Else
                choose_value_in_combobox(cmbNew_machine, machine)
            End If
            ' The time and material parts of the record are loaded only after all the other fields
            ' are set.
            load_new_log_book_time()
            load_new_log_book_materiel()

            ' The title uses intChoosen_log_book, the record number, which is a different field
            ' from intChoosen_log_book_list, the list mode.
            lbllog_book_new.Text = tlFensavo.Tl(732) & " " & intChoosen_log_book.ToString

        End If

    End Sub
End Class
