' Handles the new-entry tab of the log book form. It validates a log book entry, saves it through
' the shared web service object objws, reloads the saved row into the editor, and fills the time
' grid, the material grid and the lookup lists. Before each service call, objws is rebuilt from
' webservicelocal_proxy() whenever BolProxy is set. Form-level state ties the methods together.
' load_new_log_book_time sets bolTime, which save_new_log_book reads to decide whether status "3"
' is allowed. save_new_log_book updates intChoosen_log_book, which the time and material loaders
' then pass to the service. Each method catches its own exceptions and passes the message to logg
' instead of rethrowing.
Imports OpcLabs.EasyOpc.Factory
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc
Imports System.Resources
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.Charts.Native
Imports DevExpress.XtraScheduler
Partial Public Class frmLog_book
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the new-entry fields and sends them to fensavo_save_log_book_2_4_B. When a DataSet
    ''' comes back, it reads the first row of object_log_book back into the editor through
    ''' load_new_log_book. Returns True only when the service returned a DataSet. Any failed
    ''' validation shows a message box and returns False.
    ''' </summary>
    Private Function save_new_log_book() As Boolean
        ' Default result, so the early exit and every failed validation branch return False.
        save_new_log_book = False
        Try
            ' Category, machine and department must all have text; otherwise the Tl(535) message
            ' is shown. The non-short-circuit And evaluates all three comparisons.
            If cmbNew_category.Text <> "" And cmbNew_machine.Text <> "" And cmbNew_department.Text <> "" Then
                Dim dsLog_book As DataSet
                Dim strPriority As String
                Dim bolEmp As Boolean
                Dim bolMod As Boolean
                Dim strEmp As String = ""
                Dim intPriority As Integer
                Dim strProblem As String
                Dim strResolution As String
                Dim strmachine_id As String
                Dim strdepartment As String
                Dim dtmLog_book_date As DateTime
                Dim dtmLog_book_start_time As DateTime
                Dim strcreated_by As String
                Dim strtool As String
                Dim strcategory As String
                Dim strother_equipment As String
                Dim strlocation As String
                Dim strlocation_detail As String
                Dim strstatus As String
                Dim bolTool As Boolean
                Dim intCategory As Integer
                ' The status starts from the status combo value and may be overridden by the
                ' prompt below before it is sent.
                strstatus = get_value_in_combobox(cmbNew_status)
                strResolution = txtNew_resolution_description.Text
                ' The prompt appears only when a resolution text is entered and time entries exist
                ' (bolTime, set by load_new_log_book_time). Answering Yes switches the status to
                ' "3"; answering No keeps the combo status.
                If strResolution <> "" And bolTime = True Then
                    If MsgBox(tlFensavo.Tl(820), MsgBoxStyle.YesNo, tlFensavo.Tl(692)) = MsgBoxResult.Yes Then
                        strstatus = "3"
                    End If
                End If
                ' Statuses "3" and "4" need an employee. Without one, the user is told, the
                ' employee box is focused and the function exits with False. This check runs after
                ' the prompt, so a status just set to "3" there is checked too.
                If txtNew_employee.Text = "" And (strstatus = "3" Or strstatus = "4") Then
                    MsgBox(tlFensavo.Tl(494) + " " + tlFensavo.Tl(578), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
                    Me.txtNew_employee.Focus()
                    Exit Function
                End If
                strEmp = txtNew_employee.Text
                ' An empty employee is accepted (bolEmp True); a non-empty one must pass
                ' check_employee.
                If strEmp <> "" Then
                    bolEmp = check_employee(strEmp)
                Else
                    bolEmp = True
                End If
                Dim WO_code As String
                ' Unlike the employee, the created-by code is required. An empty code makes bolMod
                ' False, which blocks the save with the Tl(730) message unless the time check also
                ' fails.
                WO_code = txtNew_created_by.Text
                If WO_code <> "" Then
                    bolMod = check_employee(WO_code)
                Else
                    bolMod = False
                End If
                Dim bolTime_1 As Boolean
                ' bolTime_1 is False only for status "3" with no time entries. For example, status
                ' "3" with bolTime False gives False and the Tl(766)/Tl(767) message, while any
                ' other status gives True.
                If strstatus = "3" Then
                    If bolTime = True Then
                        bolTime_1 = True
                    Else
                        bolTime_1 = False
                    End If
                Else
                    bolTime_1 = True
                End If
                strtool = get_value_in_combobox(cmbNew_tool)
                ' An empty tool, or the Tl(833) entry, passes validation and is sent as an empty
                ' string. Any other value must be accepted by check_tool_inserts_id.
                If strtool = "" Or strtool = tlFensavo.Tl(833) Then
                    bolTool = True
                    If strtool = tlFensavo.Tl(833) Then
                        strtool = ""
                    End If
                Else
                    bolTool = check_tool_inserts_id(strtool)
                End If
                ' Set to "1", so the non-empty test below passes and the same value later goes to
                ' load_new_log_book. The document id is likewise set to "-".
                Dim varstrWork_order_no As String = "1"
                Dim strLog_book_doc_id As String
                strLog_book_doc_id = "-"
                If varstrWork_order_no <> "" Then
                    ' The checks nest in this order: tool, then employee/created-by/time, then
                    ' category with location. Each failing level shows its own message and skips
                    ' the service call.
                    If bolTool = True Then
                        If bolEmp = True And bolMod = True And bolTime_1 = True Then
                            ' check_category receives the category's index rather than its text,
                            ' together with the location and location detail values. A False
                            ' result shows the Tl(743)/Tl(66) message.
                            intCategory = cmbNew_category.SelectedIndex
                            strcategory = get_value_in_combobox(cmbNew_category)
                            strlocation_detail = get_value_in_combobox(cmbNew_location_detail)
                            strlocation = get_value_in_combobox(cmbNew_location)
                            If check_category(intCategory, strlocation, strlocation_detail) = True Then
                                strother_equipment = txtNew_other_equipment.Text
                                strPriority = txtNew_priority.Text
                                ' Non-numeric or empty priority text becomes 99; for example "5"
                                ' gives 5 and "" gives 99. "2.5" passes IsNumeric, and CInt rounds
                                ' it to 2. A number too large for Integer throws; the exception is
                                ' logged and the result is False.
                                If IsNumeric(strPriority) Then
                                    intPriority = CInt(strPriority)
                                Else
                                    intPriority = 99
                                End If
                                strProblem = txtNew_problem_description.Text
                                ' strPriority is reused as scratch space for the combo text. The
                                ' Tl(580) entry is sent as "-" for the machine here, and for the
                                ' department below; otherwise the combo value is used.
                                strPriority = cmbNew_machine.Text
                                If strPriority = tlFensavo.Tl(580) Then
                                    strmachine_id = "-"
                                Else
                                    strmachine_id = get_value_in_combobox(cmbNew_machine)
                                End If
                                strPriority = cmbNew_department.Text
                                If strPriority = tlFensavo.Tl(580) Then
                                    strdepartment = "-"
                                Else
                                    strdepartment = get_value_in_combobox(cmbNew_department)
                                End If
                                ' The date and time picker texts are joined with a space and
                                ' parsed by CDate under the current culture. A combination it
                                ' cannot parse throws; the exception is logged and the result is
                                ' False.
                                dtmLog_book_date = CDate(dtpNew_planned_start_date.Text + " " + dtpNew_planned_start_time.Text)
                                strcreated_by = txtNew_created_by.Text
                                If BolProxy Then
                                    objws = webservicelocal_proxy()
                                End If
                                Dim strWork_order_no As String = "1"
                                ' Sends the collected values together with the form-level bolNew
                                ' flag, the current file path and intChoosen_log_book. A Nothing
                                ' result ends the method with False and no message.
                                dsLog_book = objws.fensavo_save_log_book_2_4_B(StrCompany_id, StrCompany_key, bolNew,
                                                                        strmachine_id, strdepartment, strstatus,
                                                                        strother_equipment,
                                                                        strcategory, strtool, strEmp,
                                                                        strlocation, strlocation_detail, strProblem, strResolution, 0, frmClient.usClient.Username,
                                                                        intPriority, dtmLog_book_date, strLog_book_new_file_path, intChoosen_log_book,
                                                                        strcreated_by, strWork_order_no, strLog_book_doc_id)
                                If IsNothing(dsLog_book) = False Then
                                    save_new_log_book = True
                                    ' The editor is cleared first and then refilled from the
                                    ' returned row, so afterwards it shows what the service
                                    ' stored, not what was typed.
                                    empty_new_log_book()
                                    '''''''''Esco lasciando la pagina
                                    intChoosen_log_book = CInt(dsLog_book.Tables("object_log_book").Rows(0).Item("record_no"))
                                    ' Each column below follows the same pattern: DBNull maps to
                                    ' an empty string (99 for priority); otherwise the value is
                                    ' converted with CStr or CInt.
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("employee")) = False Then
                                        strEmp = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("employee"))
                                    Else
                                        strEmp = ""
                                    End If
                                    Dim strEmp_name As String
                                    If strEmp <> "" Then
                                        strEmp_name = get_employee_name(strEmp)
                                        ' The looked-up name is cut to its first 18 characters;
                                        ' for example, a 25-character name keeps only the first
                                        ' 18.
                                        strEmp_name = Strings.Left(strEmp_name, 18)
                                    Else
                                        strEmp_name = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("other_equipment")) = False Then
                                        strother_equipment = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("other_equipment"))
                                    Else
                                        strother_equipment = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("priority")) = False Then
                                        intPriority = CInt(dsLog_book.Tables("object_log_book").Rows(0).Item("priority"))
                                    Else
                                        intPriority = 99
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("problem_description")) = False Then
                                        strProblem = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("problem_description"))
                                    Else
                                        strProblem = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("resolution_description")) = False Then
                                        strResolution = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("resolution_description"))
                                    Else
                                        strResolution = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("tool")) = False Then
                                        strtool = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("tool"))
                                    Else
                                        strtool = ""
                                    End If
                                    ' The returned file path replaces the form-level
                                    ' strLog_book_new_file_path and is shown after the Tl(717)
                                    ' label. A null path clears the field and leaves the bare
                                    ' label.
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("file_path")) = False Then
                                        strLog_book_new_file_path = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("file_path"))
                                        lblNew_file.Text = tlFensavo.Tl(717) + ": " + strLog_book_new_file_path
                                    Else
                                        lblNew_file.Text = tlFensavo.Tl(717)
                                        strLog_book_new_file_path = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("status")) = False Then
                                        strstatus = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("status"))
                                    Else
                                        strstatus = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("category")) = False Then
                                        strcategory = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("category"))
                                    Else
                                        strcategory = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("department")) = False Then
                                        strdepartment = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("department"))
                                    Else
                                        strdepartment = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("location")) = False Then
                                        strlocation = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("location"))
                                    Else
                                        strlocation = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("location_detail")) = False Then
                                        strlocation_detail = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("location_detail"))
                                    Else
                                        strlocation_detail = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("machine_id")) = False Then
                                        ' The machine id is trimmed, unlike the other text columns
                                        ' read here.
                                        strmachine_id = Trim(CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("machine_id")))
                                    Else
                                        strmachine_id = ""
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("planned_start_time")) = False Then
                                        ' The stored start time is trimmed and parsed again with
                                        ' CDate, so a value the current culture cannot read throws
                                        ' and is logged.
                                        dtmLog_book_start_time = CDate(Trim(CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("planned_start_time"))))
                                    Else
                                        ' A saved row with a null planned_start_time falls back to
                                        ' the planned date and time entered for this save.
                                        dtmLog_book_start_time = dtmLog_book_date
                                    End If
                                    If IsDBNull(dsLog_book.Tables("object_log_book").Rows(0).Item("create_record_emp")) = False Then
                                        strcreated_by = CStr(dsLog_book.Tables("object_log_book").Rows(0).Item("create_record_emp"))
                                    Else
                                        strcreated_by = ""
                                    End If

                                    ' bolNew is cleared, so the next save of this entry passes
                                    ' False to the service.
                                    bolNew = False
                                    ' The start time is passed as text through ToString, formatted
                                    ' by the current culture.
                                    load_new_log_book(strEmp, strother_equipment, intPriority, strProblem, strResolution, strtool, strstatus, strcategory,
                                                      strdepartment, strlocation, strlocation_detail, strmachine_id, strEmp_name, dtmLog_book_start_time.ToString,
                                                      strcreated_by, strLog_book_doc_id, varstrWork_order_no)
                                    ' The confirmation appears only after the editor has been
                                    ' reloaded from the saved row.
                                    MsgBox(tlFensavo.Tl(819), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
                                End If
                            Else
                                MsgBox(tlFensavo.Tl(743) + "/" + tlFensavo.Tl(66), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
                            End If
                        Else
                            ' When the time check failed, its message takes priority. Otherwise
                            ' the failure came from the employee or created-by check.
                            If bolTime_1 = False Then
                                MsgBox(tlFensavo.Tl(766) + tlFensavo.Tl(767), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
                            Else
                                MsgBox(tlFensavo.Tl(730), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
                            End If
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(788), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
                    End If
                End If
            Else
                '''vuol dire che è stato già chiuso
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
            End If
        Catch ex As Exception
            ' Any exception is logged with its message. The result is then False, even when the
            ' save call itself had already returned a DataSet.
            logg("Error save_new_log_book, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            save_new_log_book = False
        End Try
    End Function
    ''' <summary>
    ''' Clears the time grid and its entry boxes; bolTime and intChoosen_log_book_time keep their
    ''' values.
    ''' </summary>
    Private Sub empty_new_log_book_time()
        dgvNew_time.DataSource = Nothing
        txtNew_time_employee.Text = ""
        txtNew_time_note.Text = ""
        txtNew_time_time.Text = ""
    End Sub

    ''' <summary>
    ''' Fetches the time entries for intChoosen_log_book and sets bolTime to whether any rows came
    ''' back. save_new_log_book uses bolTime to allow status "3".
    ''' </summary>
    Private Sub load_new_log_book_time()
        Try
            'Verifico se esiste qualche imputazione importo zero 
            bolTime = False
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim dataset_Log_book_time As DataSet = objws.fensavo_get_log_book_time(StrCompany_id, StrCompany_key, intChoosen_log_book)
            ' OrElse skips the Rows access when the result is Nothing. A zero-row table also
            ' counts as having no time entries. If the named table is absent, Tables returns
            ' Nothing and the Rows access throws, so the exception is logged.
            If IsNothing(dataset_Log_book_time) OrElse dataset_Log_book_time.Tables("object_log_book_time").Rows.Count = 0 Then
                bolTime = False
            Else
                bolTime = True
            End If
            If IsNothing(dataset_Log_book_time) = False Then
                ' Binds the first table, then hides the internal columns by name. A missing column
                ' name returns Nothing and throws, which is logged after the grid is already
                ' bound.
                dgvNew_time.DataSource = dataset_Log_book_time.Tables(0)
                dgvNew_time.Columns("company_id").Visible = False
                dgvNew_time.Columns("username").Visible = False
                dgvNew_time.Columns("log_order_no").Visible = False

                dgvNew_time.Columns("time").HeaderText = tlFensavo.Tl(27)
                dgvNew_time.Columns("date_time").HeaderText = tlFensavo.Tl(41)
                dgvNew_time.Columns("employee").HeaderText = tlFensavo.Tl(578)
                dgvNew_time.Columns("note").HeaderText = tlFensavo.Tl(115)
                ' Clearing the current cell and setting intChoosen_log_book_time to -1 leaves no
                ' time row selected after each reload.
                dgvNew_time.CurrentCell = Nothing
                intChoosen_log_book_time = -1
            End If
        Catch ex As Exception
            logg("Error load_new_log_book_time, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Clears the material grid and its entry boxes; intChoosen_log_book_material keeps its value.
    ''' </summary>
    Private Sub empty_new_log_book_materiel()
        dgvNew_material.DataSource = Nothing
        txtNew_material_employee.Text = ""
        txtNew_material_pl_qty.Text = ""
        txtNew_material_text.Text = ""
        txtNew_material_used_qty.Text = ""
        txtNew_material_part_no.Text = ""
    End Sub

    ''' <summary>
    ''' Loads the material rows for intChoosen_log_book, hides the internal columns, sets the
    ''' headers and clears the selection to -1. A Nothing result leaves the grid as it was.
    ''' </summary>
    Private Sub load_new_log_book_materiel()
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim dataset_Log_book_material As DataSet = objws.fensavo_get_log_book_material(StrCompany_id, StrCompany_key, intChoosen_log_book)
            If IsNothing(dataset_Log_book_material) = False Then
                dgvNew_material.DataSource = dataset_Log_book_material.Tables(0)
                dgvNew_material.Columns("company_id").Visible = False
                dgvNew_material.Columns("username").Visible = False
                dgvNew_material.Columns("log_order_no").Visible = False

                dgvNew_material.Columns("planned_qty").HeaderText = tlFensavo.Tl(503)
                dgvNew_material.Columns("date_time").HeaderText = tlFensavo.Tl(41)
                dgvNew_material.Columns("employee").HeaderText = tlFensavo.Tl(578)
                dgvNew_material.Columns("text").HeaderText = tlFensavo.Tl(366)
                dgvNew_material.Columns("part_no").HeaderText = tlFensavo.Tl(393)
                dgvNew_material.Columns("used_qty").HeaderText = tlFensavo.Tl(700)
                dgvNew_material.CurrentCell = Nothing
                intChoosen_log_book_material = -1
            End If
        Catch ex As Exception
            logg("Error load_new_log_book_material, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Tests only category and machine before calling save_new_log_book, which repeats the test
    ''' with department added.
    ''' </summary>
    Private Sub btnLog_book_new_save_Click(sender As Object, e As System.EventArgs) Handles btnNew_save.Click
        Try
            If cmbNew_category.Text <> "" And cmbNew_machine.Text <> "" Then
                save_new_log_book()
            Else
                '''vuol dire che è stato già chiuso
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(692))
            End If
        Catch ex As Exception
            logg("Error btnLog_book_new_save_Click, " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns from the edit tab to the list tab when the user's type is at least the level
    ''' required for "View Log book". Otherwise it shows the required level and the user's current
    ''' level.
    ''' </summary>
    Private Sub btnLog_book_new_cancel_Click(sender As Object, e As System.EventArgs) Handles btnNew_cancel.Click
        Dim intUserType As Integer

        'CODICE PER VERIFICARE IL LIVELLO DI SICUREZZA NECESSARIO per eseguire l'operazione
        StrSite = "View Log book"
        If bolCheck_security = True Then
            ' When bolCheck_security is False, intUserType stays 0, so the comparison below passes
            ' for any user type of 0 or more.
            intUserType = check_security(StrSite)
        End If
        If frmClient.usClient.Usertype >= intUserType Then
            ' The print-list button is shown only when list 7 is the chosen list.
            If intChoosen_log_book_list = 7 Then
                btnLog_book_print_list.Visible = True
            Else
                btnLog_book_print_list.Visible = False
            End If
            ' Setting intChoosen_log_book to -1 leaves no entry selected once the list tab is
            ' back.
            intChoosen_log_book = -1
            lblMessage.Text = tlFensavo.Tl(470)
            Application.DoEvents()  'Va sempre inserito per rimuovere messaggi occulti di aspetta in attesa ed altri
            tabLog_book.SelectTab(tabpLog_book)
        Else
            MsgBox(tlFensavo.Tl(286) + " " + CStr(intUserType) + vbCrLf + tlFensavo.Tl(287) + " " + frmClient.usClient.Usertype,
                   MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
        End If
        ' This runs whether or not access was granted and replaces the Tl(470) text. The label
        ' becomes empty when BolNetwork is set and no message is pending, shows StrMessage when
        ' one exists, and otherwise shows Tl(469).
        If BolNetwork = True And StrMessage = "" Then
            '(non sono nulla)"
            lblMessage.Text = ""
        ElseIf StrMessage <> "" Then
            '(la variabile messaggio viene popolata in clsClient con eventualmente un messaggio prima di uscire)
            lblMessage.Text = StrMessage
        Else
            lblMessage.Text = tlFensavo.Tl(469)
        End If
    End Sub
    ''' <summary>
    ''' Refills the given combo from the status table with one item per row, written as "code : "
    ''' followed by the Tl text of that row. The row's description column must hold an integer for
    ''' the Tl lookup. A non-numeric description throws at CInt; the exception is logged, and the
    ''' items added before that row remain.
    ''' </summary>
    Private Sub load_status(ByVal chosen_combobox As ComboBox)
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim dsLog_book_status As DataSet = objws.fensavo_get_log_book_status(StrCompany_id, StrCompany_key)
            If IsNothing(dsLog_book_status) = False Then
                chosen_combobox.Items.Clear()
                ' intRow indexes the same rows in step with the For Each loop, starting at 0.
                Dim intRow As Integer = 0
                Dim intTemp As Integer
                For Each dr As DataRow In dsLog_book_status.Tables("object_log_book_status").Rows
                    intTemp = CInt(dsLog_book_status.Tables("object_log_book_status").Rows(intRow).Item("description"))
                    chosen_combobox.Items.Add(dsLog_book_status.Tables("object_log_book_status").Rows(intRow).Item("code") & " : " & tlFensavo.Tl(intTemp))
                    intRow = intRow + 1
                Next
            End If
        Catch ex As Exception
            logg("error load_category(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Adds the employee of each AlUser item, then always appends Tl(570) as the last item. When
    ''' AlUser is Nothing the list is not cleared, so Tl(570) is added to whatever items it already
    ''' held.
    ''' </summary>
    Private Sub load_employee(ByVal chosen_combobox As ComboBox)
        Dim inti As Integer = 0
        Try
            Dim intNum As Integer = If(IsNothing(AlUser), 0, AlUser.Count)
            If IsNothing(AlUser) = False Then
                chosen_combobox.Items.Clear()
                For inti = 0 To intNum - 1
                    chosen_combobox.Items.Add(AlUser.Item(inti).employee)
                Next
            End If
            chosen_combobox.Items.Add(tlFensavo.Tl(570))
        Catch ex As Exception
            logg("error load_employee(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Copies the location table into three parallel form-level arrays (code, description,
    ''' category). Index i in each array refers to the same row.
    ''' </summary>
    Private Sub load_location()
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim dsLoaction As DataSet = objws.fensavo_get_log_book_location(StrCompany_id, StrCompany_key)
            If IsNothing(dsLoaction) = False Then
                Dim intNum As Integer = dsLoaction.Tables("object_log_book_location").Rows.Count
                ' ReDim without Preserve discards the previous contents. With zero rows the upper
                ' bound is -1, which gives empty arrays. A Nothing result skips this block and
                ' leaves the previous arrays as they were.
                ReDim arrLocation_description(intNum - 1)
                ReDim arrLocation_code(intNum - 1)
                ReDim arrLocation_category(intNum - 1)
                Dim inti As Integer = 0
                For Each dr As DataRow In dsLoaction.Tables("object_log_book_location").Rows
                    arrLocation_code(inti) = dsLoaction.Tables("object_log_book_location").Rows(inti).Item("code")
                    arrLocation_description(inti) = dsLoaction.Tables("object_log_book_location").Rows(inti).Item("description")
                    arrLocation_category(inti) = dsLoaction.Tables("object_log_book_location").Rows(inti).Item("category")
                    inti = inti + 1
                Next
            End If
        Catch ex As Exception
            logg("error load_loaction(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Works like load_location for location details: the location, code and description arrays
    ''' share row indexes, and ReDim discards their old contents.
    ''' </summary>
    Private Sub load_location_detail()
        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim dsLoaction_detail As DataSet = objws.fensavo_get_log_book_location_detail(StrCompany_id, StrCompany_key)
            If IsNothing(dsLoaction_detail) = False Then
                Dim intNum As Integer = dsLoaction_detail.Tables("object_log_book_location_detail").Rows.Count
                ReDim arrLocation_detail_location(intNum - 1)
                ReDim arrLocation_detail_description(intNum - 1)
                ReDim arrLocation_detail_code(intNum - 1)
                Dim inti As Integer = 0
                For Each dr As DataRow In dsLoaction_detail.Tables("object_log_book_location_detail").Rows
                    arrLocation_detail_location(inti) = dsLoaction_detail.Tables("object_log_book_location_detail").Rows(inti).Item("location")
                    arrLocation_detail_code(inti) = dsLoaction_detail.Tables("object_log_book_location_detail").Rows(inti).Item("code")
                    arrLocation_detail_description(inti) = dsLoaction_detail.Tables("object_log_book_location_detail").Rows(inti).Item("description")
                    inti = inti + 1
                Next
            End If
        Catch ex As Exception
            logg("error load_loaction_detail(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Opens the entry chosen in the list through show_choosen_log_book.
    ''' </summary>
    Private Sub btnLog_book_show_Click(sender As Object, e As EventArgs) Handles btnLog_book_show.Click
        show_choosen_log_book()
    End Sub
End Class
