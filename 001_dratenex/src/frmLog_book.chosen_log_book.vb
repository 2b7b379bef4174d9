Partial Public Class frmLog_book
    Inherits System.Windows.Forms.Form

    Private Sub show_choosen_log_book()
        Dim ds_log_book As DataSet
        Dim dgvr As DataGridViewRow = dgvLog_book.CurrentRow
        bolNew = False
        Try
            If IsNothing(dgvr) Then
                MsgBox(tlFensavo.Tl(441),, tlFensavo.Tl(692))
            Else
                intChoosen_log_book = dgvr.Cells.Item("record_no").Value
                lbllog_book_new.Text = tlFensavo.Tl(732) & " " & intChoosen_log_book.ToString
                If BolProxy Then objws = webservicelocal_proxy()
                ds_log_book = objws.fensavo_get_log_book_record(StrCompany_id, StrCompany_key, intChoosen_log_book)
                If IsNothing(ds_log_book) Then
                Else
                    empty_new_log_book()
                    Dim strEmployee, strOther_equipment As String
                    Dim intPriority As Integer
                    Dim strProb_desc, strRes_des, strTool, strStatus, strCategory, strDepartment, strLocation, strLocationDetail, strMachine_id, strEmployee_name As String
                    Dim dt_planned_start_time As DateTime
                    Dim strCreate_record_emp As String
                    Dim strClose_record_emp As String
                    Dim intCategory As Integer
                    intChoosen_log_book = ds_log_book.Tables("object_log_book").Rows(0).Item("record_no")
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("employee")) Then
                        strEmployee = ds_log_book.Tables("object_log_book").Rows(0).Item("employee")
                    Else
                        strEmployee = ""
                    End If
                    If strEmployee <> "" Then
                        strEmployee_name = get_employee_name(strEmployee)
                    Else
                        strEmployee_name = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("other_equipment")) Then
                        strOther_equipment = ds_log_book.Tables("object_log_book").Rows(0).Item("other_equipment")
                    Else
                        strOther_equipment = ""
                    End If

                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("priority")) Then
                        intPriority = ds_log_book.Tables("object_log_book").Rows(0).Item("priority")
                    Else
                        intPriority = 99
                    End If

                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("problem_description")) Then
                        strProb_desc = ds_log_book.Tables("object_log_book").Rows(0).Item("problem_description")
                    Else
                        strProb_desc = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("resolution_description")) Then
                        strRes_des = ds_log_book.Tables("object_log_book").Rows(0).Item("resolution_description")
                    Else
                        strRes_des = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("tool")) Then
                        strTool = ds_log_book.Tables("object_log_book").Rows(0).Item("tool")
                    Else
                        strTool = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("file_path")) Then
                        strLog_book_new_file_path = ds_log_book.Tables("object_log_book").Rows(0).Item("file_path")
                        lblNew_file.Text = tlFensavo.Tl(717) & ": " & strLog_book_new_file_path
                    Else
                        lblNew_file.Text = tlFensavo.Tl(717)
                        strLog_book_new_file_path = ""
                    End If

                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("status")) Then
                        strStatus = ds_log_book.Tables("object_log_book").Rows(0).Item("status")
                    Else
                        strStatus = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("category")) Then
                        strCategory = ds_log_book.Tables("object_log_book").Rows(0).Item("category")
                    Else
                        strCategory = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("department")) Then
                        strDepartment = ds_log_book.Tables("object_log_book").Rows(0).Item("department")
                    Else
                        strDepartment = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("location")) Then
                        strLocation = ds_log_book.Tables("object_log_book").Rows(0).Item("location")
                    Else
                        strLocation = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("location_detail")) Then
                        strLocationDetail = ds_log_book.Tables("object_log_book").Rows(0).Item("location_detail")
                    Else
                        strLocationDetail = ""
                    End If
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("machine_id")) Then
                        strMachine_id = Trim(ds_log_book.Tables("object_log_book").Rows(0).Item("machine_id"))
                    Else
                        strMachine_id = ""
                    End If

                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("planned_start_time")) Then
                        dt_planned_start_time = ds_log_book.Tables("object_log_book").Rows(0).Item("planned_start_time")
                    Else
                        dt_planned_start_time = Nothing
                    End If
                    strClose_record_emp = "-"
                    If Not IsDBNull(ds_log_book.Tables("object_log_book").Rows(0).Item("create_record_emp")) Then
                        strCreate_record_emp = Trim(ds_log_book.Tables("object_log_book").Rows(0).Item("create_record_emp"))
                    Else
                        strCreate_record_emp = ""
                    End If
                    load_new_log_book(strEmployee, strOther_equipment, intPriority, strProb_desc, strRes_des, strTool, strStatus, strCategory, strDepartment,
                                       strLocation, strLocationDetail, strMachine_id, strEmployee_name, If(dt_planned_start_time = Nothing, "", dt_planned_start_time.ToString), strCreate_record_emp, strClose_record_emp, "")
                    intCategory = cmbNew_category.SelectedIndex
                    set_location_label(intCategory)
                    tabLog_book.SelectTab(tabpNew)
                    dgvLog_book.CurrentCell = Nothing
                End If
            End If
        Catch ex As Exception
            logg("Error show_choosen_log_book, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnLog_book_new_time_save_Click(sender As Object, e As EventArgs) Handles btnNew_time_save.Click
        Dim strReturn As String = ""
        Try

            Dim bolSave As Boolean = False
            If bolNew Then
                bolSave = save_new_log_book()
            Else
                bolSave = True
            End If
            If bolSave Then
                If txtNew_time_time.Text <> "" And txtNew_time_employee.Text <> "" And IsNumeric(txtNew_time_time.Text) Then
                    If BolProxy Then objws = webservicelocal_proxy()
                    Dim dcTime As Double = txtNew_time_time.Text
                    Dim strEmployee As String = txtNew_time_employee.Text
                    If check_employee(strEmployee) Then
                        Dim strNote As String = txtNew_time_note.Text
                        strReturn = objws.fensavo_save_log_book_time(StrCompany_id, StrCompany_key, dcTime, strEmployee, intChoosen_log_book, frmClient.usClient.Username, strNote)
                        If strReturn <> "OK" Then
                            error_number(strReturn)
                        End If
                        empty_new_log_book_time()
                        load_new_log_book_time()
                    Else
                        MsgBox(tlFensavo.Tl(731),, tlFensavo.Tl(692))
                    End If

                Else
                    MsgBox(tlFensavo.Tl(535),, tlFensavo.Tl(692))
                End If
            Else
                MsgBox(tlFensavo.Tl(318),, tlFensavo.Tl(692))
            End If
        Catch ex As Exception
            logg("Error btnLog_book_new_time_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnLog_book_new_link_file_Click(sender As Object, e As EventArgs) Handles btnNew_link_file.Click
        ofdLog_book_new_file_link.InitialDirectory = "c:\"
        ofdLog_book_new_file_link.RestoreDirectory = True
        If ofdLog_book_new_file_link.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblNew_file.Text = tlFensavo.Tl(717) & ": " & ofdLog_book_new_file_link.FileName
            strLog_book_new_file_path = ofdLog_book_new_file_link.FileName
        End If
    End Sub

    Private Sub btnLog_book_new_material_save_Click(sender As Object, e As EventArgs) Handles btnNew_material_save.Click
        Dim strReturn As String = ""
        Try
            Dim bolSave As Boolean
            If bolNew Then
                bolSave = save_new_log_book()
            Else
                bolSave = True
            End If
            If bolSave Then
                If txtNew_material_employee.Text <> "" And IsNumeric(txtNew_material_used_qty.Text) Then
                    If BolProxy Then objws = webservicelocal_proxy()
                    Dim dc_planned_qty, dc_used_qty As Double
                    Dim strText, strEmployee, strPartNo As String
                    If IsNumeric(txtNew_material_pl_qty.Text) Then
                        dc_planned_qty = txtNew_material_pl_qty.Text
                    Else
                        dc_planned_qty = 0
                    End If

                    strText = txtNew_material_text.Text

                    dc_used_qty = txtNew_material_used_qty.Text
                    strEmployee = txtNew_material_employee.Text
                    If check_employee(strEmployee) Then
                        strPartNo = txtNew_material_part_no.Text
                        strReturn = objws.fensavo_save_log_book_material(StrCompany_id, StrCompany_key, intChoosen_log_book,
                                                                          strText, dc_planned_qty, dc_used_qty, strPartNo, strEmployee, frmClient.usClient.Username)
                        If strReturn <> "OK" Then
                            error_number(strReturn)
                        End If
                        empty_new_log_book_materiel()
                        load_new_log_book_materiel()
                    Else
                        MsgBox(tlFensavo.Tl(730),, tlFensavo.Tl(692))
                    End If
                Else
                    MsgBox(tlFensavo.Tl(535),, tlFensavo.Tl(692))
                End If
            End If
        Catch ex As Exception
            logg("Error btnLog_book_new_material_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnLog_book_show_list_Click(sender As Object, e As EventArgs) Handles btnLog_book_show_list.Click
        Try
            bolFilter = True
            Select Case intChoosen_log_book_list
                Case 1
                    strFilter1 = get_value_in_combobox(cmbLog_book_filter1)
                    strFilter4 = get_value_in_combobox(cmbLog_book_filter4)
                    Select Case cmbLog_book_filter2.Text
                        Case "", tlFensavo.Tl(570)
                            strFilter2 = ""
                        Case Else
                            strFilter2 = cmbLog_book_filter2.Text
                    End Select
                    Select Case cmbLog_book_filter3.Text
                        Case tlFensavo.Tl(580)
                            strFilter3 = "-"
                        Case Else
                            strFilter3 = get_value_in_combobox(cmbLog_book_filter3)
                    End Select
                    load_log_book_list()
                Case 2
                    strFilter1 = get_value_in_combobox(cmbLog_book_filter1)
                    strFilter4 = get_value_in_combobox(cmbLog_book_filter4)
                    Select Case cmbLog_book_filter2.Text
                        Case tlFensavo.Tl(580)
                            strFilter2 = "-"
                        Case Else
                            strFilter2 = get_value_in_combobox(cmbLog_book_filter2)
                    End Select
                    load_log_book_list()
                Case 3
                    strFilter1 = get_value_in_combobox(cmbLog_book_filter1)
                    strFilter4 = get_value_in_combobox(cmbLog_book_filter4)
                    If IsNumeric(txtLog_book_filter1.Text) Then strFilter2 = txtLog_book_filter1.Text Else strFilter2 = ""
                    Select Case cmbLog_book_filter3.Text
                        Case tlFensavo.Tl(580)
                            strFilter3 = "-"
                        Case Else
                            strFilter3 = get_value_in_combobox(cmbLog_book_filter3)
                    End Select
                    load_log_book_list()
                Case 4
                    strFilter1 = get_value_in_combobox(cmbLog_book_filter1)
                    strFilter4 = get_value_in_combobox(cmbLog_book_filter4)
                    Select Case cmbLog_book_filter2.Text
                        Case tlFensavo.Tl(580)
                            strFilter2 = "-"
                        Case Else
                            strFilter2 = get_value_in_combobox(cmbLog_book_filter2)
                    End Select
                    Select Case cmbLog_book_filter3.Text
                        Case tlFensavo.Tl(580)
                            strFilter3 = "-"
                        Case Else
                            strFilter3 = get_value_in_combobox(cmbLog_book_filter3)
                    End Select
                    Select Case cmbLog_book_filter5.Text
                        Case tlFensavo.Tl(742)
                            strFilter5 = "Ongoing"
                        Case tlFensavo.Tl(570) & " " & tlFensavo.Tl(931)
                            strFilter5 = "All"
                        Case Else
                            strFilter5 = get_value_in_combobox(cmbLog_book_filter5)
                    End Select
                    load_log_book_list()
                Case 5
                    strFilter1 = get_value_in_combobox(cmbLog_book_filter1)
                    strFilter4 = get_value_in_combobox(cmbLog_book_filter4)
                    Select Case cmbLog_book_filter2.Text
                        Case "", tlFensavo.Tl(570)
                            strFilter2 = ""
                        Case Else
                            strFilter2 = cmbLog_book_filter2.Text
                    End Select
                    Select Case cmbLog_book_filter3.Text
                        Case tlFensavo.Tl(580)
                            strFilter3 = "-"
                        Case Else
                            strFilter3 = get_value_in_combobox(cmbLog_book_filter3)
                    End Select
                    load_log_book_list()
                Case 6
                    Select Case cmbLog_book_filter1.Text
                        Case tlFensavo.Tl(742)
                            strFilter1 = "Ongoing"
                        Case tlFensavo.Tl(570) & " " & tlFensavo.Tl(931)
                            strFilter1 = "All"
                        Case Else
                            strFilter1 = get_value_in_combobox(cmbLog_book_filter1)
                    End Select
                    load_log_book_list()
                Case 7
                    btnLog_book_print_list.Visible = True
                    strFilter1 = get_value_in_combobox(cmbLog_book_filter1)
                    strFilter4 = get_value_in_combobox(cmbLog_book_filter4)
                    strFilter2 = get_value_in_combobox(cmbLog_book_filter2)
                    strFilter5 = get_value_in_combobox(cmbLog_book_filter5)
                    Select Case cmbLog_book_filter3.Text
                        Case tlFensavo.Tl(580)
                            strFilter3 = "-"
                        Case Else
                            strFilter3 = get_value_in_combobox(cmbLog_book_filter3)
                    End Select
                    load_log_book_list()
                Case 8
                    strFilter1 = get_value_in_combobox(cmbLog_book_filter1)
                    strFilter4 = get_value_in_combobox(cmbLog_book_filter4)
                    Select Case cmbLog_book_filter2.Text
                        Case tlFensavo.Tl(580)
                            strFilter2 = "-"
                        Case Else
                            strFilter2 = get_value_in_combobox(cmbLog_book_filter2)
                    End Select
                    Select Case cmbLog_book_filter3.Text
                        Case tlFensavo.Tl(580)
                            strFilter3 = "-"
                        Case Else
                            strFilter3 = get_value_in_combobox(cmbLog_book_filter3)
                    End Select
                    Select Case cmbLog_book_filter5.Text
                        Case tlFensavo.Tl(742)
                            strFilter5 = "Ongoing"
                        Case tlFensavo.Tl(570) & " " & tlFensavo.Tl(931)
                            strFilter5 = "All"
                        Case Else
                            strFilter5 = get_value_in_combobox(cmbLog_book_filter5)
                    End Select
                    load_log_book_list()
            End Select
        Catch ex As Exception
            logg("Error btnLog_book_show_list_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Function get_value_in_combobox(chosen_combo_box As ComboBox) As String
        Dim strReturn As String = ""
        Dim strValue As String = chosen_combo_box.Text
        Dim intPos As Integer

        Select Case strValue
            Case "", tlFensavo.Tl(570)
                strReturn = ""
            Case Else
                If chosen_combo_box.Items.Count > 0 Then
                    strValue = chosen_combo_box.Text
                    intPos = InStr(strValue, ":") - 1
                    If intPos > 0 Then
                        strReturn = Trim(Strings.Left(strValue, intPos))
                    Else
                        strReturn = ""
                    End If
                End If
        End Select

        Return strReturn
    End Function
    Private Sub choose_value_in_combobox(chosen_combo_box As ComboBox, choosen_value As String)
        Dim i As Integer
        Dim intPos, intItemCnt As Integer
        Dim strItem As String
        chosen_combo_box.SelectedIndex = -1
        intItemCnt = chosen_combo_box.Items.Count
        If intItemCnt > 0 Then
            For i = 0 To intItemCnt - 1
                strItem = chosen_combo_box.Items.Item(i).ToString
                If strItem = tlFensavo.Tl(570) Then
                    chosen_combo_box.SelectedIndex = i
                    Exit For
                End If
                intPos = InStr(strItem, ":") - 1
                If intPos <> -1 Then
                    strItem = Trim(Strings.Left(strItem, intPos))
                    If strItem = choosen_value Then
                        chosen_combo_box.SelectedIndex = i
                        Exit For
                    End If
                End If
            Next i
        End If


    End Sub
    Private Sub choose_value_in_combobox_end(chosen_combo_box As ComboBox, choosen_value As String)
        Dim i As Integer
        Dim intPos, intItemCnt As Integer
        Dim strItem As String
        chosen_combo_box.SelectedIndex = -1
        intItemCnt = chosen_combo_box.Items.Count
        If intItemCnt > 0 Then
            For i = 0 To intItemCnt - 1
                strItem = chosen_combo_box.Items.Item(i).ToString
                If strItem = "All" Then
                    chosen_combo_box.SelectedIndex = i
                    Exit For
                End If
                intPos = InStr(strItem, ":")
                If intPos <> -1 Then
                    strItem = Trim(Strings.Right(strItem, strItem.Length - intPos))

                    If strItem = choosen_value Then
                        chosen_combo_box.SelectedIndex = i
                        Exit For
                    End If
                End If
            Next i
        End If
    End Sub

    Private Sub btnLog_book_new_open_file_Click(sender As Object, e As EventArgs) Handles btnNew_open_file.Click
        Try
            Dim myProcess As New Process()
            With myProcess.StartInfo
                .FileName = strLog_book_new_file_path
                .WorkingDirectory = System.IO.Path.GetDirectoryName(strLog_book_new_file_path)
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            myProcess.Start()
        Catch ex As Exception
            logg("Error btnLog_book_new_open_file_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub dgvLog_book_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvLog_book.CellDoubleClick
        If e.RowIndex >= 0 Then
            show_choosen_log_book()
        End If
    End Sub

    Private Sub cmbLog_book_new_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbNew_category.SelectedIndexChanged
        Dim intCategory As Integer = cmbNew_category.SelectedIndex
        set_location_label(intCategory)
        choose_locations()
    End Sub
    Private Sub set_location_label(category As Integer)
        If arrCategory_location(category) Then
            lblNew_location.Text = tlFensavo.Tl(573) & " *"
            lblNew_location_detail.Text = tlFensavo.Tl(573) & " " & tlFensavo.Tl(66) & " *"
        Else
            lblNew_location.Text = tlFensavo.Tl(573)
            lblNew_location_detail.Text = tlFensavo.Tl(573) & " " & tlFensavo.Tl(66)
        End If
    End Sub
    Private Sub choose_locations()
        Try
            cmbNew_location.Items.Clear()
            cmbNew_location_detail.Items.Clear()
            Dim strCategory As String = get_value_in_combobox(cmbNew_category)
            If strCategory <> "" Then
                Dim i, intCnt As Integer
                intCnt = arrLocation_code.Length
                If intCnt > 0 Then
                    For i = 0 To intCnt - 1
                        If arrLocation_category(i) = strCategory Then
                            cmbNew_location.Items.Add(arrLocation_code(i) & " : " & arrLocation_description(i))
                        End If

                    Next i
                End If

            End If
        Catch ex As Exception
            logg("error choose_locations(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub choose_location_details()
        Try
            cmbNew_location_detail.Items.Clear()
            Dim strLocation As String = cmbNew_location.Text
            Dim i, intCnt, intPos As Integer
            Dim strLocationCode As String
            If strLocation <> "" Then
                intCnt = arrLocation_detail_location.Length
                If intCnt > 0 Then
                    For i = 0 To intCnt - 1
                        intPos = InStr(strLocation, ":") - 1
                        If intPos < 0 Then intPos = strLocation.Length
                        strLocationCode = Trim(Strings.Left(strLocation, intPos))
                        If arrLocation_detail_location(i) = strLocationCode Then
                            cmbNew_location_detail.Items.Add(arrLocation_detail_code(i) & " : " & arrLocation_detail_description(i))
                        End If
                    Next i
                End If


            End If
        Catch ex As Exception
            logg("error choose_location_details(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
