' Lets a user record and edit log book entries for the one machine chosen in frmClient: the form
' lists that machine's existing entries from the web service, and offers cascading category,
' location and location detail choices for a new or edited entry. Load fills the grid and caches
' every location and location detail row in parallel arrays; choosing a category filters locations
' from those arrays, and choosing a location filters its details. Double-clicking a grid row
' copies that entry into the inputs and stores its record number in intChoosen_log_book, which
' enables Update. Saving or updating resets the inputs and reloads the grid.
Option Explicit On

Public Class frmLog_book_small

    ''' <summary>
    ''' Starts as the machine chosen in frmClient, but show_choosen_log_book overwrites it with the
    ''' machine_id of the row that was double-clicked.
    ''' </summary>
    Dim strMachine_id As String
    Dim strDepartment As String
    ''' <summary>
    ''' Record number of the entry being edited; -1 means no entry has been picked. It is passed to
    ''' both web service save calls.
    ''' </summary>
    Dim intChoosen_log_book As Integer

    ''' <summary>
    ''' The three location arrays are parallel: the same index holds the code, description and
    ''' category of one row from the location table.
    ''' </summary>
    Dim arrLocation_code() As String
    Dim arrLocation_description() As String
    Dim arrLocation_category() As String

    ''' <summary>
    ''' Parallel arrays for location details; arrLocation_detail_location holds the parent location
    ''' code, which choose_location_details matches against the code in cmbLocation.
    ''' </summary>
    Dim arrLocation_detail_location() As String
    Dim arrLocation_detail_code() As String
    Dim arrLocation_detail_description() As String

    ''' <summary>
    ''' The location arrays must be loaded before any category is chosen, because choose_locations
    ''' reads them rather than calling the service.
    ''' </summary>
    Private Sub frmLog_book_small_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        strMachine_id = frmClient.usClient.Chosen_machine_id
        strDepartment = frmClient.usClient.Chosen_department

        translate_form()
        load_log_books_list()
        load_location()
        load_location_detail()

        ' The location combos start empty and are only filled when a category is chosen, through
        ' cmbCategory_SelectedIndexChanged.
        cmbLocation_detail.Items.Clear()
        cmbLocation.Items.Clear()


        load_category_array()
        load_category(cmbCategory)

        txtProblem_description.Text = ""
        ' Nothing is being edited yet, so Update stays disabled until a grid row is
        ' double-clicked.
        intChoosen_log_book = -1
        btnUpdate.Enabled = False
    End Sub
    Private Sub translate_form()
        Try
            Text = tlFensavo.Tl(1166) 'Log book for individual machine
            lblEmployee.Text = tlFensavo.Tl(763)
            lblLocation.Text = tlFensavo.Tl(573)
            lblLocation_detail.Text = tlFensavo.Tl(573) & " " & tlFensavo.Tl(66)
            lblProblem_description.Text = tlFensavo.Tl(40)
            lblCategory.Text = tlFensavo.Tl(332)
            lblLogbook_list_head.Text = tlFensavo.Tl(928) 'Logbook item without description
            btnSave_new.Text = tlFensavo.Tl(515)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnCancel.Text = tlFensavo.Tl(484)

        Catch ex As Exception
            logg("error translate_form(), " & ex.Message)
        End Try
    End Sub

    Private Sub load_log_books_list()
        Try
            ' With a proxy the service object is rebuilt on each call; otherwise the existing
            ' objws is reused.
            If BolProxy Then
                objws = webservicelocal_proxy()
            Else
            End If

            Dim ds As DataSet = objws.fensavo_get_log_book_on_machine(StrCompany_id, StrCompany_key, strMachine_id)
            If Not ds Is Nothing Then
                ' The code columns are hidden rather than removed, because show_choosen_log_book
                ' still reads category, location, location_detail and machine_id from the row
                ' cells.
                dgvLog_book.DataSource = ds.Tables(0)
                dgvLog_book.Columns("company_id").Visible = False
                dgvLog_book.Columns("machine_id").Visible = False
                dgvLog_book.Columns("category").Visible = False
                dgvLog_book.Columns("location").Visible = False
                dgvLog_book.Columns("location_detail").Visible = False

                dgvLog_book.Columns("record_no").HeaderText = tlFensavo.Tl(327) 'Record no
                dgvLog_book.Columns("record_no").Width = 50

                dgvLog_book.Columns("date_time").HeaderText = tlFensavo.Tl(41) 'Date / Time 
                dgvLog_book.Columns("date_time").Width = 100

                dgvLog_book.Columns("category_description").HeaderText = tlFensavo.Tl(332) 'Category 
                dgvLog_book.Columns("category_description").Width = 50

                dgvLog_book.Columns("problem_description").HeaderText = tlFensavo.Tl(40) 'Problem description
                dgvLog_book.Columns("problem_description").Width = 200

                dgvLog_book.Columns("location_description").HeaderText = tlFensavo.Tl(573) & " " & tlFensavo.Tl(19) 'Location
                dgvLog_book.Columns("location_description").Width = 75

                dgvLog_book.Columns("location_detail_description").HeaderText = tlFensavo.Tl(573) & " " & tlFensavo.Tl(66) & " " & tlFensavo.Tl(19) 'Location_detail 
                dgvLog_book.Columns("location_detail_description").Width = 100

                dgvLog_book.Columns("create_record_emp").HeaderText = tlFensavo.Tl(757) 'Employee
                dgvLog_book.Columns("create_record_emp").Width = 50

                ' The machine label is only set when the service returned a dataset.
                lblMachine.Text = tlFensavo.Tl(1) & ":" & strMachine_id


                ' Clearing the current cell leaves no row preselected after binding or reloading.
                dgvLog_book.CurrentCell = Nothing
            End If
        Catch ex As Exception
            logg("error load_log_books_list(), " & ex.Message)
        End Try
    End Sub

    Private Sub load_location()
        Dim ds As DataSet
        Dim ipos, icount As Integer
        Dim rowTool_data As DataRow
        ipos = 0

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ds = objws.fensavo_get_log_book_location(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then
                ' With zero rows, ReDim to an upper bound of -1 gives empty arrays, so later
                ' Length checks see 0 and add nothing.
                icount = ds.Tables("object_log_book_location").Rows.Count
                ReDim arrLocation_description(icount - 1)
                ReDim arrLocation_code(icount - 1)
                ReDim arrLocation_category(icount - 1)
                ' The loop variable is not used; ipos walks the same rows by index, in the same
                ' order, so each array slot matches one row.
                For Each rowTool_data In ds.Tables("object_log_book_location").Rows
                    arrLocation_code(ipos) = CStr(ds.Tables("object_log_book_location").Rows(ipos)("code"))
                    arrLocation_description(ipos) = CStr(ds.Tables("object_log_book_location").Rows(ipos)("description"))
                    arrLocation_category(ipos) = CStr(ds.Tables("object_log_book_location").Rows(ipos)("category"))
                    ipos = ipos + 1
                Next rowTool_data
            End If
        Catch ex As Exception
            logg("error load_loaction(), " & ex.Message)
        End Try
    End Sub

    Private Sub load_location_detail()
        Dim ds As DataSet
        Dim ipos, icount As Integer
        Dim rowTool_data As DataRow
        ipos = 0

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ds = objws.fensavo_get_log_book_location_detail(StrCompany_id, StrCompany_key)

            If Not ds Is Nothing Then
                ' Same pattern as load_location: one slot per row, with all three arrays sized
                ' from the same row count.
                icount = ds.Tables("object_log_book_location_detail").Rows.Count
                ReDim arrLocation_detail_location(icount - 1)
                ReDim arrLocation_detail_description(icount - 1)
                ReDim arrLocation_detail_code(icount - 1)
                For Each rowTool_data In ds.Tables("object_log_book_location_detail").Rows
                    arrLocation_detail_location(ipos) = CStr(ds.Tables("object_log_book_location_detail").Rows(ipos)("location"))
                    arrLocation_detail_code(ipos) = CStr(ds.Tables("object_log_book_location_detail").Rows(ipos)("code"))
                    arrLocation_detail_description(ipos) = CStr(ds.Tables("object_log_book_location_detail").Rows(ipos)("description"))
                    ipos = ipos + 1
                Next rowTool_data
            End If
        Catch ex As Exception
            logg("error load_loaction_detail(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds cmbLocation with the cached locations whose category equals the given value
    ''' exactly, as "code : description" items. For example, rows (L1, M) and (L2, E) with category
    ''' "M" add only "L1 : " plus L1's description. The detail combo is cleared too, since its items
    ''' belong to the old location.
    ''' </summary>
    Private Sub choose_locations(category As String)
        Try
            Dim ipos, icount As Integer
            cmbLocation.Items.Clear()
            cmbLocation_detail.Items.Clear()

            Select Case category
                ' An empty category leaves both combos empty.
                Case ""

                Case Else
                    ipos = 0
                    icount = arrLocation_code.Length
                    If icount > 0 Then
                        For ipos = 0 To icount - 1
                            If arrLocation_category(ipos) = category Then
                                cmbLocation.Items.Add(arrLocation_code(ipos) & " : " & arrLocation_description(ipos))
                            End If
                        Next ipos
                    End If

            End Select
        Catch ex As Exception
            logg("error choose_locations(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds cmbLocation_detail from the cached details whose parent location equals the code
    ''' part of cmbLocation.Text.
    ''' </summary>
    Private Sub choose_location_details()
        Try
            Dim ipos, icount As Integer
            Dim start_pos As Integer
            Dim str_search As String
            cmbLocation_detail.Items.Clear()

            Select Case cmbLocation.Text
                Case ""

                Case Else
                    ipos = 0
                    icount = arrLocation_detail_location.Length
                    If icount > 0 Then
                        For ipos = 0 To icount - 1
                            ' The code is the text before the first colon, trimmed. For "A1 :
                            ' Hall", InStr returns 4, Left takes 3 characters and Trim gives "A1".
                            ' If the text has no colon, Left gets a length of -1 and throws, so
                            ' the error is logged and the list stays empty.
                            start_pos = InStr(cmbLocation.Text, ":") - 1 'get code
                            str_search = Trim(Microsoft.VisualBasic.Left(cmbLocation.Text, start_pos))
                            If arrLocation_detail_location(ipos) = str_search Then
                                cmbLocation_detail.Items.Add(arrLocation_detail_code(ipos) & " : " & arrLocation_detail_description(ipos))
                            End If
                        Next ipos
                    End If

            End Select
        Catch ex As Exception
            logg("error choose_location_details(), " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A new location choice refills the detail list, keeping the two combos consistent.
    ''' </summary>
    Private Sub cmbLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLocation.SelectedIndexChanged
        choose_location_details()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Sends the edited fields for intChoosen_log_book to the update service call. Update is only
    ''' enabled after a row has been double-clicked.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            Else
            End If
            Dim strResult As String
            Dim strProblem_description As String
            Dim intLocation, intLocation_detail As String

            Dim strEmployee As String = txtEmployee.Text
            ' If the employee check fails, nothing is sent and the inputs are kept, so the user
            ' can correct the name.
            If check_employee(strEmployee) Then
                strProblem_description = txtProblem_description.Text
                intLocation = get_value_in_combobox(cmbLocation)
                intLocation_detail = get_value_in_combobox(cmbLocation_detail)

                strResult = objws.fensavo_save_log_book_machine_2_3_K(StrCompany_id, StrCompany_key, strMachine_id, intChoosen_log_book, strProblem_description, intLocation, intLocation_detail, frmClient.usClient.Username, strEmployee)
                ' The service answers with the string "OK" on success; any other string is passed
                ' to error_number for reporting.
                If strResult = "OK" Then
                Else
                    error_number(strResult)
                End If
                ' The grid reloads and the form resets whether or not the update succeeded. Save
                ' New is enabled again here, after the double-click disabled it.
                load_log_books_list()
                txtEmployee.Text = ""
                cmbLocation_detail.Items.Clear()
                cmbLocation.SelectedIndex = -1
                txtProblem_description.Text = ""
                intChoosen_log_book = -1
                btnUpdate.Enabled = False
                btnSave_new.Enabled = True
            Else
                MsgBox(tlFensavo.Tl(730), MsgBoxStyle.Exclamation, tlFensavo.Tl(692))
            End If

        Catch ex As Exception
            logg("error btnSave_Click(), " & ex.Message)
        End Try
    End Sub

    Private Sub dgvLog_book_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvLog_book.CellDoubleClick
        ' RowIndex -1 is the header row, so header double-clicks are ignored.
        If e.RowIndex >= 0 Then
            ' Save New stays disabled while an existing entry is loaded, so the loaded entry is
            ' updated rather than saved again as new.
            btnSave_new.Enabled = False
            show_choosen_log_book()
        End If
    End Sub

    Private Sub show_choosen_log_book()
        ' After a double-click, CurrentRow is the clicked row.
        Dim row As DataGridViewRow = Me.dgvLog_book.CurrentRow

        Try
            If IsNothing(row) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(692)) 'No record selected
                Exit Sub
            End If
            strMachine_id = CStr(row.Cells("machine_id").Value)
            intChoosen_log_book = CInt(row.Cells("record_no").Value)

            lblMachine.Text = tlFensavo.Tl(1) & ":" & strMachine_id & ", " & tlFensavo.Tl(692) & ":" & CStr(intChoosen_log_book)

            Dim str_problem_description As String
            Dim str_category As String
            Dim str_location As String
            Dim str_location_detail As String

            Dim str_employee As String
            ' CStr on DBNull throws, so every nullable cell is checked first and mapped to an
            ' empty string.
            If Not IsDBNull(row.Cells("create_record_emp").Value) Then
                str_employee = CStr(row.Cells("create_record_emp").Value)
            Else
                str_employee = ""
            End If
            txtEmployee.Text = str_employee

            'Problem description
            If Not IsDBNull(row.Cells("problem_description").Value) Then
                str_problem_description = CStr(row.Cells("problem_description").Value)
            Else
                str_problem_description = ""
            End If
            txtProblem_description.Text = str_problem_description

            'category
            If Not IsDBNull(row.Cells("category").Value) Then
                ' Codes are trimmed so they compare equal to the cached codes used to build the
                ' combo items.
                str_category = Trim(CStr(row.Cells("category").Value))
            Else
                str_category = ""
            End If
            choose_value_in_combobox(cmbCategory, str_category)

            'location
            If Not IsDBNull(row.Cells("location").Value) Then
                str_location = Trim(CStr(row.Cells("location").Value))
            Else
                str_location = ""
            End If
            choose_value_in_combobox(cmbLocation, str_location)

            'location_detail
            If Not IsDBNull(row.Cells("location_detail").Value) Then
                str_location_detail = Trim(CStr(row.Cells("location_detail").Value))
            Else
                str_location_detail = ""
            End If
            ' The order matters: choose_locations clears both location combos, so the location
            ' must be selected again after the list is rebuilt. Only then can the detail list be
            ' built for that location and the detail value selected.
            choose_locations(str_category)
            choose_value_in_combobox(cmbLocation, str_location)
            choose_location_details()
            choose_value_in_combobox(cmbLocation_detail, str_location_detail)

            ' The current cell is cleared again so the grid shows no selection; another entry
            ' needs a new double-click.
            dgvLog_book.CurrentCell = Nothing
            btnUpdate.Enabled = True
        Catch ex As Exception
            logg("Error show_choosen_log_book, " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Dim strResult As String
        ' Validation messages and the form reset happen inside save_new_log_book; the returned
        ' value is not used here.
        strResult = save_new_log_book()
    End Sub

    Private Function save_new_log_book() As Boolean
        save_new_log_book = False
        Try
            ' All five inputs must be non-empty before the employee and category checks run;
            ' otherwise message 535 is shown and nothing is sent.
            If cmbCategory.Text <> "" And cmbLocation.Text <> "" And cmbLocation_detail.Text <> "" And txtEmployee.Text <> "" And txtProblem_description.Text <> "" Then
                Dim strTechnician As String
                Dim strAssign_maint_department As String
                Dim idNumber As Integer
                Dim strProblem_description As String
                Dim strSolving_description As String
                Dim strActivity_code As String
                Dim strStatus As String
                Dim strCategory As String
                Dim strLocation_detail As String
                Dim strLocation As String
                Dim dtMSQL_date_time As DateTime
                Dim strEmployee As String = txtEmployee.Text
                If check_employee(strEmployee) Then
                    strTechnician = ""
                    ' The category index is taken from the combo before the code values are read,
                    ' and it is passed with the location codes to check_category.
                    Dim intCategory_index As Integer = cmbCategory.SelectedIndex
                    strCategory = get_value_in_combobox(cmbCategory)
                    strLocation_detail = get_value_in_combobox(cmbLocation_detail)
                    strLocation = get_value_in_combobox(cmbLocation)
                    If check_category(intCategory_index, strLocation, strLocation_detail) Then
                        strAssign_maint_department = ""
                        strActivity_code = ""
                        Dim strOperation As String
                        Dim strRemarks As String = ""
                        Dim strRecord_serial_no As String = ""
                        ' Fixed values sent for every new entry: status "1", id 99 and operation
                        ' "-", with empty technician, department, activity, solving, remarks and
                        ' serial fields.
                        strStatus = "1"
                        strSolving_description = ""
                        idNumber = 99
                        strOperation = "-"
                        strProblem_description = txtProblem_description.Text
                        dtMSQL_date_time = Now()
                        If BolProxy Then
                            objws = webservicelocal_proxy()
                        Else
                        End If

                        ' A Nothing dataset (the save failed) is reported and the form is kept;
                        ' otherwise the list reloads and the form resets.
                        Dim dsResult As DataSet
                        ' intChoosen_log_book is passed too. On this path it is normally -1,
                        ' because Save New is disabled while a double-clicked entry is loaded.
                        dsResult = objws.fensavo_save_log_book_2_4_B(StrCompany_id, StrCompany_key, True, strMachine_id, strDepartment, strStatus, strAssign_maint_department, _
                                                           strCategory, strActivity_code, strTechnician, strLocation, strLocation_detail, strProblem_description, _
                                                           strSolving_description, 0, frmClient.usClient.Username, idNumber, dtMSQL_date_time, _
                                                           strRecord_serial_no, intChoosen_log_book, strEmployee, strRemarks, strOperation)
                        If dsResult Is Nothing Then
                            MsgBox(tlFensavo.Tl(318), vbExclamation)
                            Exit Function
                        End If
                        ' On success the grid is reloaded and all inputs, including the category,
                        ' are reset to the no-entry state.
                        load_log_books_list()
                        txtEmployee.Text = ""
                        cmbLocation_detail.Items.Clear()
                        cmbLocation.SelectedIndex = -1
                        cmbCategory.SelectedIndex = -1
                        txtProblem_description.Text = ""
                        intChoosen_log_book = -1
                        btnUpdate.Enabled = False
                    Else
                        ' Shown when check_category rejects the category, location and location
                        ' detail combination; the inputs are kept.
                        MsgBox(tlFensavo.Tl(743) & "/" & tlFensavo.Tl(66), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
                    End If
                Else
                    MsgBox(tlFensavo.Tl(730), MsgBoxStyle.Exclamation, tlFensavo.Tl(692)) 'Incorrect employee login name
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
            End If
        Catch ex As Exception
            ' Exceptions are logged and the form is left as it was.
            logg("Error save_new_log_book, " & ex.Message)
            save_new_log_book = False
        End Try
    End Function

    ''' <summary>
    ''' The category code from the combo drives location filtering; an empty code clears both
    ''' location combos.
    ''' </summary>
    Private Sub cmbCategory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCategory.SelectedIndexChanged
        Dim strCategory As String = get_value_in_combobox(cmbCategory)
        choose_locations(strCategory)
    End Sub

    ''' <summary>
    ''' Content clicks do nothing; an entry is only loaded through CellDoubleClick.
    ''' </summary>
    Private Sub dgvLog_book_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvLog_book.CellContentClick

    End Sub
End Class
