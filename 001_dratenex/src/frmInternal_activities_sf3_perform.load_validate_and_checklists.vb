' Loads a spreadsheet template into the form and fills its named cells with data from one internal
' activity, then writes edited cells back when the user confirms. On Shown, the template is loaded
' and checked for required defined names, and the checklist rows are then fetched in a background
' worker. When the worker finishes, map_checklists and map_other write the values into cells on
' the UI thread. map_checklists fills dictCell_map with cell name to checklist record_no pairs,
' and map_other queues ChecklistMapItem entries; save_checklists relies on both. Which cells are
' loaded and which are saved depends on the Read, Write or ReadWrite entry for each name in
' dictCell_rights.
Imports DevExpress.Spreadsheet

Partial Public Class frmInternal_activities_sf3_perform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Filled on the worker thread by bgwLoad_data_DoWork and read on the UI thread only after
    ''' RunWorkerCompleted. Table 0 holds one row per checklist item, and map_other also reads
    ''' activity-level columns from its first row.
    ''' </summary>
    Private dsChecklists As DataSet
    ''' <summary>
    ''' Set by validate_worksheet when a required name is missing. The Shown handler checks it,
    ''' because Me.Close inside validate_worksheet does not stop the rest of Shown.
    ''' </summary>
    Private bolTemplate_invalid As Boolean = False

    Friend WithEvents scSpread_sheet As DevExpress.XtraSpreadsheet.SpreadsheetControl


    ''' <summary>
    ''' The order matters: the template must be loaded before rights are set and names are
    ''' validated, because both work on the loaded workbook. A load failure logs the error, closes
    ''' the form and skips everything else.
    ''' </summary>
    Private Sub frmInternal_activities_sf3_perform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        translate_form()
        CenterForm(Me, Me.Owner)

        Try
            scSpread_sheet.LoadDocument(strTemplate_file)
        Catch ex As Exception
            MsgBox("Unable to load the template " & strTemplate_file & ".", vbOKOnly + vbCritical, "Load")
            logg("Exception in frmInternal_activities_sf3_perform - Shown, message: " & ex.Message)
            Me.Close()
            Exit Sub
        End Try

        set_read_write_rights_on_cells()
        ' The required-name list must be built before validate_worksheet runs, because that method
        ' loops over lstTemplate_required_fields.
        add_required_template_fields()
        validate_worksheet()
        If bolTemplate_invalid Then
            Exit Sub
        End If

        ' OK stays disabled while the worker runs. RunWorkerCompleted enables it again only after
        ' a successful load and only when bolEditable is set.
        btnOk.Enabled = False
        load_data()
        scSpread_sheet.ActiveWorksheet.ScrollTo(0, 0)

        If bolEditable = False Then
            btnOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Lists the defined names that every template must contain. Creating a new list on each call
    ''' keeps repeated calls from adding duplicates.
    ''' </summary>
    Private Sub add_required_template_fields()
        lstTemplate_required_fields = New List(Of String)
        lstTemplate_required_fields.Add("dimension")
        lstTemplate_required_fields.Add("timestamp")
        lstTemplate_required_fields.Add("tag")
        lstTemplate_required_fields.Add("color")
        lstTemplate_required_fields.Add("reason")
        lstTemplate_required_fields.Add("m_weight")
        lstTemplate_required_fields.Add("status")
        lstTemplate_required_fields.Add("mak_1")
        lstTemplate_required_fields.Add("mak_1_nok")
        lstTemplate_required_fields.Add("mak_2")
        lstTemplate_required_fields.Add("mak_2_nok")
        lstTemplate_required_fields.Add("curve")
        lstTemplate_required_fields.Add("curve_nok")
        lstTemplate_required_fields.Add("dist_pig")
        lstTemplate_required_fields.Add("dist_pig_nok")
        lstTemplate_required_fields.Add("diff_mfr")
        lstTemplate_required_fields.Add("test_date")
        lstTemplate_required_fields.Add("username")
        lstTemplate_required_fields.Add("aw")
        lstTemplate_required_fields.Add("bw")
        lstTemplate_required_fields.Add("cw")
        lstTemplate_required_fields.Add("dw")
        lstTemplate_required_fields.Add("ax")
        lstTemplate_required_fields.Add("bx")
        lstTemplate_required_fields.Add("cx")
        lstTemplate_required_fields.Add("dx")
        lstTemplate_required_fields.Add("aw_max")
        lstTemplate_required_fields.Add("bw_max")
        lstTemplate_required_fields.Add("cw_max")
        lstTemplate_required_fields.Add("dw_max")
        lstTemplate_required_fields.Add("aw_min")
        lstTemplate_required_fields.Add("bw_min")
        lstTemplate_required_fields.Add("cw_min")
        lstTemplate_required_fields.Add("dw_min")
        lstTemplate_required_fields.Add("ay")
        lstTemplate_required_fields.Add("by")
        lstTemplate_required_fields.Add("cy")
        lstTemplate_required_fields.Add("dy")
        lstTemplate_required_fields.Add("w_avg")
    End Sub
    Private Sub load_data()
        ' RunWorkerAsync throws if the worker is already running, so a second request made during
        ' a load is ignored.
        If bgwLoad_data.IsBusy = False Then
            bgwLoad_data.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and touches no controls. A nonzero call_code is turned into an
    ''' exception so that the failure reaches RunWorkerCompleted through e.Error, and dsChecklists
    ''' keeps its old value in that case.
    ''' </summary>
    Private Sub bgwLoad_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_data.DoWork
        Try
            Dim ojb As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_internal_activity_action_list_checklist)
            Dim fensavo_return_data As New FensavoReturnData

            ojb.AddValue("record_no", intActivity_record_no)

            fensavo_return_data = ojb.Execute()

            If fensavo_return_data.call_code <> 0 Then
                Throw New Exception(fensavo_return_data.call_message)
            End If

            dsChecklists = fensavo_return_data.GetReturnValue

        Catch ex As Exception
            ' The exception is logged and passed on, so RunWorkerCompleted sees it in e.Error.
            logg("Exception in frmInternal_activities_sf3_perform - bgwLoad_data_DoWork, message: " & ex.Message)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Checks that each required name resolves to a cell in the workbook. The loop does not exit on
    ''' a miss, so every missing name gets its own message box.
    ''' </summary>
    Private Sub validate_worksheet()
        Try

            For Each strName In lstTemplate_required_fields
                If get_cell_by_name(strName, scSpread_sheet.ActiveWorksheet.Workbook) Is Nothing Then
                    MsgBox("Mallen " & strTemplate_file & " är ogiltlig. Mallen saknar en cell med namnet: " & strName, vbOKOnly + vbCritical, "Fel i mallen")
                    bolTemplate_invalid = True
                    Me.Close()
                End If
            Next

        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf3_perform - validate_worksheet, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For each row with a non-empty question_note, the name is mapped to the row's record_no only
    ''' the first time it appears and only if the template defines a cell with that name; later rows
    ''' with the same name are skipped. The value is written as a date, a number or text, depending
    ''' on the name.
    ''' </summary>
    Private Sub map_checklists()
        Try
            Dim strChecklist_name, strChecklist_value, strWorksheet_name As String
            Dim intChecklist_record_no As Integer

            Dim ws As Worksheet = scSpread_sheet.ActiveWorksheet

            For Each dr As DataRow In dsChecklists.Tables.Item(0).Rows
                ' A DBNull question_note becomes an empty string, so that row is skipped entirely.
                strChecklist_name = IIf(IsDBNull(dr.Item("question_note")), "", dr.Item("question_note"))

                If String.IsNullOrEmpty(strChecklist_name) = False Then
                    strChecklist_value = IIf(IsDBNull(dr.Item("entered_value")), "", dr.Item("entered_value"))
                    ' A DBNull record_no fails this conversion; the outer Catch then logs it, and
                    ' the remaining rows are not mapped.
                    intChecklist_record_no = dr.Item("record_no")

                    If dictCell_map.ContainsKey(strChecklist_name) = False Then
                        'Check if the cell is defined in the template:
                        Dim cell As Cell
                        cell = get_cell_by_name(strChecklist_name, ws.Workbook)

                        If cell Is Nothing = False Then
                            ' The mapping is added even when rights stop the value from being
                            ' loaded. A Write-only cell therefore starts empty but is still saved
                            ' back by save_checklists.
                            dictCell_map.Add(strChecklist_name, intChecklist_record_no)

                            ' Only the six listed names are handled as text or dates; every other
                            ' name, for example "aw" or "w_avg", is treated as numeric.
                            Select Case strChecklist_name
                                Case "line"
                                    strWorksheet_name = "text"
                                Case "part_type"
                                    strWorksheet_name = "text"
                                Case "timestamp"
                                    strWorksheet_name = "datetime"
                                Case "comment"
                                    strWorksheet_name = "text"
                                Case "test_date"
                                    strWorksheet_name = "datetime"
                                Case "operator"
                                    strWorksheet_name = "text"
                                Case Else
                                    strWorksheet_name = "numeric"
                            End Select

                            'Move data into worksheet
                            If String.IsNullOrEmpty(strChecklist_value) = False AndAlso load_checklist_to_cell(strChecklist_name) Then

                                Select Case strWorksheet_name
                                    Case "datetime"
                                        Try
                                            ' If CDate cannot parse the string under the current
                                            ' culture, the raw text is stored instead, so the
                                            ' value is still shown. The numeric branch falls back
                                            ' the same way when StringToDouble throws.
                                            cell.SetValue(CDate(strChecklist_value))
                                        Catch ex2 As Exception
                                            cell.SetValue(strChecklist_value)
                                        End Try
                                    Case "numeric"
                                        Try
                                            cell.SetValue(StringToDouble(strChecklist_value))
                                        Catch ex2 As Exception
                                            cell.SetValue(strChecklist_value)
                                        End Try
                                    Case Else
                                        cell.SetValue(strChecklist_value)
                                End Select

                            End If
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf3_perform - map_checklists, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after map_checklists, so it overwrites whatever that method put into cells such as
    ''' "status", "part_type", "dimension" or "tag". Lookup failures for "dimension" and "tag" are
    ''' caught locally, so the remaining cells are still filled.
    ''' </summary>
    Private Sub map_other()
        Try
            'First store the employee in a cell in the workbook where we store some information about the save event. 
            Dim cell As Cell
            cell = get_cell_by_name("username", scSpread_sheet.ActiveWorksheet.Workbook)
            If cell Is Nothing = False Then
                cell.SetValue(strEmployee)
            End If

            ' The activity-level cells are filled only when ds_is_valid accepts the loaded data;
            ' only the username cell is written otherwise.
            If ds_is_valid(dsChecklists) Then
                'Info:
                cell = get_cell_by_name("machine_id", scSpread_sheet.ActiveWorksheet.Workbook)
                If cell Is Nothing = False Then
                    cell.SetValue(dsChecklists.Tables.Item(0).Rows.Item(0).Item("machine_id"))
                End If

                cell = get_cell_by_name("part_type", scSpread_sheet.ActiveWorksheet.Workbook)
                If cell Is Nothing = False Then
                    cell.SetValue(dsChecklists.Tables.Item(0).Rows.Item(0).Item("part_type_id"))
                End If

                cell = get_cell_by_name("status", scSpread_sheet.ActiveWorksheet.Workbook)
                If cell Is Nothing = False Then
                    cell.SetValue(dsChecklists.Tables.Item(0).Rows.Item(0).Item("action_status"))
                End If

                ' The cell receives "id/description". For example, part_type_id 12 with
                ' description "Pipe" gives "12/Pipe". If the lookup throws or returns an empty
                ' description, only the id is written.
                cell = get_cell_by_name("dimension", scSpread_sheet.ActiveWorksheet.Workbook)
                If cell Is Nothing = False Then
                    Dim strType_description As String

                    Try
                        strType_description = objws.fensavo_get_part_type_by_id(StrCompany_id, StrCompany_key, dsChecklists.Tables.Item(0).Rows.Item(0).Item("part_type_id")).Tables.Item(0).Rows.Item(0).Item("part_type_description")
                    Catch ex As Exception
                        strType_description = ""
                    End Try

                    If String.IsNullOrEmpty(strType_description) = False Then
                        cell.SetValue(dsChecklists.Tables.Item(0).Rows.Item(0).Item("part_type_id") & "/" & strType_description)
                    Else
                        cell.SetValue(dsChecklists.Tables.Item(0).Rows.Item(0).Item("part_type_id"))
                    End If

                    ' The description, which may be empty, is queued for save_checklists to send
                    ' by name. The text in the cell is not what gets sent.
                    lstChecklistMapItem.Add(New ChecklistMapItem(intActivity_record_no, "dimension", strType_description))
                End If

                cell = get_cell_by_name("tag", scSpread_sheet.ActiveWorksheet.Workbook)
                If cell Is Nothing = False Then
                    Dim strPart_description As String
                    Try
                        strPart_description = objws.fensavo_get_part_from_part_no(StrCompany_id, StrCompany_key, dsChecklists.Tables.Item(0).Rows.Item(0).Item("part_no")).Tables.Item(0).Rows.Item(0).Item("part_description")
                    Catch ex As Exception
                        strPart_description = ""
                    End Try

                    cell.SetValue(strPart_description)
                    ' On a failed lookup the cell is cleared to an empty string, and that empty
                    ' value is also queued for saving.
                    lstChecklistMapItem.Add(New ChecklistMapItem(intActivity_record_no, "tag", strPart_description))
                End If

                cell = get_cell_by_name("customer", scSpread_sheet.ActiveWorksheet.Workbook)
                If cell Is Nothing = False Then
                    ' A DBNull part_no is skipped here, because get_customer takes a String.
                    If IsDBNull(dsChecklists.Tables.Item(0).Rows.Item(0).Item("part_no")) = False Then
                        cell.SetValue(get_customer(dsChecklists.Tables.Item(0).Rows.Item(0).Item("part_no")))
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf3_perform - map_other, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the customer name (k_namn) for a part number and caches it in dictCustomer_parts.
    ''' Only found, non-null names are cached, so a miss queries the server again on the next call.
    ''' An empty part_no, a miss or any exception returns "".
    ''' </summary>
    Private Function get_customer(part_no As String) As String
        Try
            If String.IsNullOrEmpty(part_no) = False Then
                If dictCustomer_parts.ContainsKey(part_no) Then
                    Return dictCustomer_parts(part_no)
                Else
                    Dim ds_erp_customer_parts As DataSet = objws.fensavo_get_erp_customer_parts(StrCompany_id, StrCompany_key, part_no)
                    If ds_is_valid(ds_erp_customer_parts) Then
                        If IsDBNull(ds_erp_customer_parts.Tables(0).Rows(0)("k_namn")) = False Then
                            dictCustomer_parts.Add(part_no, ds_erp_customer_parts.Tables(0).Rows(0)("k_namn"))
                            Return ds_erp_customer_parts.Tables(0).Rows(0)("k_namn")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf0_perform - get_comment_data, message: " & ex.Message)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Runs on the UI thread. After a load error it shows a message and leaves OK disabled.
    ''' scSpread_sheet is enabled only on the success path.
    ''' </summary>
    Private Sub bgwLoad_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                MsgBox("Error occurred while loading data. See logg for more information.", vbOKOnly + vbExclamation, "Load")
                Exit Sub
            End If
            map_checklists()
            map_other()

            scSpread_sheet.Enabled = True
            If bolEditable Then
                btnOk.Enabled = True
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf3_perform - bgwLoad_data_DoWork, message: " & ex.Message)
            MsgBox("Error occurred while loading data. See logg for more information.", vbOKOnly + vbExclamation, "Load")
        End Try
    End Sub

    ''' <summary>
    ''' Resolves a workbook-level defined name to the top-left cell of its range. Any exception
    ''' while resolving, such as for a name the workbook lacks, yields Nothing, and every caller
    ''' treats Nothing as an absent cell.
    ''' </summary>
    Private Function get_cell_by_name(strName As String, workbook As IWorkbook) As Cell
        Try
            Return workbook.DefinedNames.GetDefinedName(strName).Range(0)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The form closes only when all three steps succeed. If the status is saved but the checklists
    ''' fail, the new status stays on the server and the form remains open.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            If validate_status() Then
                If save_test_status() Then
                    If save_checklists() Then
                        Me.Close()
                    End If
                End If
            Else
                MsgBox("Ogiltlig status angiven. Var god sätt en giltlig status.", vbOKOnly + vbExclamation, "Ogiltlig status")
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf3_perform - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Parses the formatted DisplayText of the status cell. For example, "1" passes, "2" is
    ''' rejected by status_is_valid, and an empty cell makes CInt throw, which returns False.
    ''' </summary>
    Private Function validate_status() As Boolean
        Dim cell As Cell
        Dim intStatus As Integer

        cell = get_cell_by_name("status", scSpread_sheet.ActiveWorksheet.Workbook)

        If cell Is Nothing Then
            Return False
        End If

        Try
            intStatus = CInt(cell.DisplayText)
        Catch ex As Exception
            Return False
        End Try

        Return status_is_valid(intStatus)
    End Function

    ''' <summary>
    ''' Only the codes 0, 1, 3 and 4 are accepted; 2 and every other value are rejected.
    ''' </summary>
    Private Function status_is_valid(intStatus As Integer) As Boolean
        Select Case intStatus
            Case 0 '0 = Created
                Return True
            Case 1 '1 = Accepted
                Return True
            Case 3 ' 3 = Partially Rejected
                Return True
            Case 4 ' 4 = Rejected
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Statuses 1, 3 and 4 need a Yes from the user before the update is sent; choosing No returns
    ''' False without calling the server. Status 0 is sent without asking.
    ''' </summary>
    Private Function save_test_status() As Boolean
        ' This function saves the status of the internal_activities_action_lists
        Try
            Dim worksheet As Worksheet = scSpread_sheet.ActiveWorksheet
            Dim cell As Cell
            Dim intStatus As Integer = 0

            cell = get_cell_by_name("status", worksheet.Workbook)
            If cell Is Nothing = False Then
                Try
                    intStatus = CInt(cell.DisplayText)
                Catch ex As Exception
                    ' Falls back to 0, which sends the update without the confirmation prompt.
                    intStatus = 0
                End Try
            End If

            If intStatus = 1 Or intStatus = 3 Or intStatus = 4 Then

                If MessageBox.Show("Testet är godkänt och kommer att stängas." & vbNewLine &
                                   "Är all angiven data korrekt?", "Test avslutas", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If

            Dim ojb As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
            Dim fensavo_return_data As New FensavoReturnData

            ojb.AddValue("record_no", intActivity_record_no)
            ojb.AddValue("who", strEmployee)
            ' The timestamp is local time in "yyyy-MM-dd HH:mm:ss" format, the same format
            ' save_checklists uses.
            ojb.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            ojb.AddValue("status", intStatus)

            fensavo_return_data = ojb.Execute()

            ' Server error codes are logged and shown, and the function returns False, so
            ' btnOk_Click does not save the checklists.
            If fensavo_return_data.call_code <> 0 Then
                logg("frmInternal_activities_sf3_perform.save_test_status : Error returned from fensavo_update_internal_activity_action_list_status, message : " & fensavo_return_data.call_message)
                MsgBox("Error occurred while saving the status. See logg for more information.", vbOKOnly + vbExclamation, "Save")
                Return False
            End If
            Return True
        Catch ex As Exception
            logg("Exception in frminternal_activities_sf3_perform - save_test_status, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Walks the workbook's defined names and sends only those that map_checklists recorded in
    ''' dictCell_map and that have Write or ReadWrite rights. A failed call is logged and the loop
    ''' continues, so one bad item does not block the others. The overall result is False only after
    ''' every item has been tried.
    ''' </summary>
    Private Function save_checklists() As Boolean
        Try
            Dim worksheet As Worksheet = scSpread_sheet.ActiveWorksheet
            Dim checklist_value As String
            Dim intStatus, intRecord_no As Integer
            Dim bolSave_failed As Boolean = False

            For Each definedName As DefinedName In worksheet.Workbook.DefinedNames

                If dictCell_map.ContainsKey(definedName.Name) Then
                    If synchronize_cell_to_checklist(definedName.Name) Then
                        intRecord_no = dictCell_map(definedName.Name)
                        ' Cell values are sent as their string form. A cell with text gets item
                        ' status 1, and an empty cell gives "" and status 0.
                        checklist_value = definedName.Range(0).Value.ToString
                        If String.IsNullOrEmpty(checklist_value) = False Then
                            intStatus = 1
                        Else
                            intStatus = 0
                        End If

                        Dim ojb As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_checklist)
                        Dim fensavo_return_data As New FensavoReturnData

                        ojb.AddValue("record_no", intRecord_no)
                        ojb.AddValue("entered_value", checklist_value)
                        ojb.AddValue("who", strEmployee)
                        ojb.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                        ojb.AddValue("status", intStatus)

                        fensavo_return_data = ojb.Execute()

                        If fensavo_return_data.call_code <> 0 Then
                            logg("frmInternal_activities_sf3_perform.save_checklists : Error(s) occurred trying to call fensavo_update_internal_activity_action_list_checklist, message : " & fensavo_return_data.call_message)
                            bolSave_failed = True
                        End If
                    End If
                End If
            Next

            ' Queued entries are sent by name with a fixed status of 1, even when earlier updates
            ' failed. These results are not inspected, so they never set bolSave_failed.
            For Each map As ChecklistMapItem In lstChecklistMapItem
                objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, map.Record_no, map.Entered_Value, 1, map.Question_note, strEmployee)
            Next

            If bolSave_failed Then
                MsgBox("Error occurred while saving the checklists. See logg for more information.", vbOKOnly + vbExclamation, "Save")
                Return False
            End If

            Return True
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf3_perform - save_checklists, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True for Read or ReadWrite. A name with Write only, or with no entry in
    ''' dictCell_rights, is never filled from the server.
    ''' </summary>
    Private Function load_checklist_to_cell(strChecklist_name As String) As Boolean
        If dictCell_rights.ContainsKey(strChecklist_name) Then
            If dictCell_rights(strChecklist_name) = Read Then
                Return True
            ElseIf dictCell_rights(strChecklist_name) = ReadWrite Then
                Return True
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' The counterpart of load_checklist_to_cell: Write or ReadWrite cells are sent back, while
    ''' Read-only cells and unlisted names are never saved.
    ''' </summary>
    Private Function synchronize_cell_to_checklist(strCell_name As String) As Boolean
        If dictCell_rights.ContainsKey(strCell_name) Then
            If dictCell_rights(strCell_name) = Write Then
                Return True
            ElseIf dictCell_rights(strCell_name) = ReadWrite Then
                Return True
            End If
        End If
        Return False
    End Function
End Class
