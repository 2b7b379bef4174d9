' Loads a spreadsheet template, checks that it holds every required named cell, then fetches one
' activity's checklist rows in a background worker and writes their values into the cells whose
' defined names match each row's question_note. Control runs from the Shown handler through
' template load, cell rights, required-field validation and the worker start. The worker's
' completion handler fills the sheet with map_checklists and then map_other, and enables saving.
' On OK the pressure and status cells are validated, the overall status is posted, and each mapped
' cell with write rights is written back through the record number stored in dictCell_map while
' loading.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet

Partial Public Class frmInternal_activities_sf2_perform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every named-cell lookup in this class resolves against the workbook of this control's active
    ''' worksheet.
    ''' </summary>
    Friend WithEvents scSpread_sheet As DevExpress.XtraSpreadsheet.SpreadsheetControl

    ''' <summary>
    ''' Record number of the activity. It is sent as record_no when loading and when saving the
    ''' status, and is stored on every custom map item.
    ''' </summary>
    Private intActivity_record_no As Integer
    ''' <summary>
    ''' Assigned on the worker thread and read only after RunWorkerCompleted. Row 0 of table 0 also
    ''' supplies the machine and part data used by map_other.
    ''' </summary>
    Private dsChecklists As DataSet
    ''' <summary>
    ''' Set by validate_worksheet; Shown stops before starting the worker when it is True.
    ''' </summary>
    Private bolTemplate_invalid As Boolean = False
    ''' <summary>
    ''' Written into the username cell and sent as "who" with every save call.
    ''' </summary>
    Private strEmployee As String

    ' global list of template required fields
    Private bolEditable As Boolean

    ''' <summary>
    ''' The order matters: the template has to be loaded before rights are set and names are
    ''' validated, because both read the workbook's defined names.
    ''' </summary>
    Private Sub frmInternal_activities_sf2_perform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CenterForm(Me, Me.Owner)
        translate_form()

        ' load template
        Try
            scSpread_sheet.LoadDocument(strTemplate_file)
        Catch ex As Exception
            ' A template that fails to load closes the form, and Return keeps the later steps from
            ' running against an empty control.
            MsgBox("Unable to load the template " & strTemplate_file & ".", MsgBoxStyle.Critical, "Load")
            logg("Exception in frmInternal_activities_sf2_perform - Shown, message: " & ex.Message)
            Me.Close()
            Return
        End Try
        set_read_write_rights_on_cells()
        add_required_template_fields()
        validate_worksheet()
        ' Returning here keeps the background load from starting for a template that lacks
        ' required names.
        If bolTemplate_invalid Then
            Exit Sub
        End If

        ' disable buttons until work sheet has been populated
        btnOk.Enabled = False


        ' Starts the asynchronous fetch. The sheet is filled and OK is re-enabled only in the
        ' completion handler.
        load_data()

        ' scroll to top
        scSpread_sheet.ActiveWorksheet.ScrollTo(0, 0)

        ' if already performed - disable buttons
        If bolEditable = False Then
            btnOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds a fresh list of defined names the template must contain, so repeated calls do not
    ''' duplicate entries. The _1 and _2 suffixes give two parallel sets of six readings, six
    ''' differences and an average.
    ''' </summary>
    Private Sub add_required_template_fields()
        lstTemplate_required_fields = New List(Of String)()
        lstTemplate_required_fields.Add("material")
        lstTemplate_required_fields.Add("batch_nr")
        lstTemplate_required_fields.Add("temp")
        lstTemplate_required_fields.Add("pressure")
        lstTemplate_required_fields.Add("t_time")
        lstTemplate_required_fields.Add("dimension")
        lstTemplate_required_fields.Add("timestamp")
        lstTemplate_required_fields.Add("tag")
        lstTemplate_required_fields.Add("machine_id")
        lstTemplate_required_fields.Add("w1_1")
        lstTemplate_required_fields.Add("w2_1")
        lstTemplate_required_fields.Add("w3_1")
        lstTemplate_required_fields.Add("w4_1")
        lstTemplate_required_fields.Add("w5_1")
        lstTemplate_required_fields.Add("w6_1")
        lstTemplate_required_fields.Add("w1diff_1")
        lstTemplate_required_fields.Add("w2diff_1")
        lstTemplate_required_fields.Add("w3diff_1")
        lstTemplate_required_fields.Add("w4diff_1")
        lstTemplate_required_fields.Add("w5diff_1")
        lstTemplate_required_fields.Add("w6diff_1")
        lstTemplate_required_fields.Add("wavg_1")
        lstTemplate_required_fields.Add("w1_2")
        lstTemplate_required_fields.Add("w2_2")
        lstTemplate_required_fields.Add("w3_2")
        lstTemplate_required_fields.Add("w4_2")
        lstTemplate_required_fields.Add("w5_2")
        lstTemplate_required_fields.Add("w6_2")
        lstTemplate_required_fields.Add("w1diff_2")
        lstTemplate_required_fields.Add("w2diff_2")
        lstTemplate_required_fields.Add("w3diff_2")
        lstTemplate_required_fields.Add("w4diff_2")
        lstTemplate_required_fields.Add("w5diff_2")
        lstTemplate_required_fields.Add("w6diff_2")
        lstTemplate_required_fields.Add("wavg_2")
        lstTemplate_required_fields.Add("mfr_raw")
        lstTemplate_required_fields.Add("mfr_sample")
        lstTemplate_required_fields.Add("diff_mfr")
        lstTemplate_required_fields.Add("test_date")
        lstTemplate_required_fields.Add("username")
        lstTemplate_required_fields.Add("status")
    End Sub

    Private Sub load_data()
        ' RunWorkerAsync throws if the worker is already running, so a second call while busy is
        ' ignored.
        If bgwLoad_data.IsBusy <> True Then
            ' Start the asynchronous operation.
            bgwLoad_data.RunWorkerAsync()
        End If
    End Sub

    Private Sub bgwLoad_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_data.DoWork
        Try
            ' Requests the action list checklist rows that belong to this activity's record
            ' number.
            Dim obj_send_data As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_internal_activity_action_list_checklist)
            Dim obj_return_data As New FensavoReturnData()
            obj_send_data.AddValue("record_no", intActivity_record_no)
            obj_return_data = obj_send_data.Execute()

            ' Runs on the worker thread and touches no controls. If the call fails, the exception
            ' is passed on to RunWorkerCompleted, which informs the user and keeps saving
            ' disabled.
            dsChecklists = obj_return_data.GetReturnValue()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf2_perform - bgwLoad_data_DoWork, message: " & ex.Message)
            ' Rethrowing sets e.Error, which is the only way the completion handler learns the
            ' load failed.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Each required name that get_cell_by_name cannot resolve marks the template invalid and
    ''' closes the form. An exception here is only logged and leaves bolTemplate_invalid unchanged.
    ''' </summary>
    Private Sub validate_worksheet()
        Try
            For Each strCell In lstTemplate_required_fields
                If get_cell_by_name(strCell, scSpread_sheet.ActiveWorksheet.Workbook) Is Nothing Then
                    MsgBox("Mallen " & strTemplate_file & " är ogiltlig. Mallen saknar en cell med namnet: " & strCell, MsgBoxStyle.Critical, "Fel i mallen")
                    bolTemplate_invalid = True
                    Me.Close()
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf2_perform - validate_worksheet, message: " & ex.Message)
        End Try
    End Sub

    Private Sub map_checklists()
        Try
            Dim strChecklist_Name As String
            Dim intRecord_no As Integer
            Dim strValue As String
            Dim strChecklist_type As String
            Dim ws As Worksheet
            ws = scSpread_sheet.ActiveWorksheet

            ' Each row is one checklist question. question_note is the defined name of the cell it
            ' maps to.
            For Each row As DataRow In dsChecklists.Tables(0).Rows
                ' A null or empty question_note means the row has no cell, so it is skipped.
                strChecklist_Name = IIf(IsDBNull(row.Item("question_note")), "", row.Item("question_note"))
                If Not String.IsNullOrEmpty(strChecklist_Name) Then
                    strValue = IIf(IsDBNull(row.Item("entered_value")), "", row.Item("entered_value"))
                    intRecord_no = CInt(row.Item("record_no"))

                    ' Only the first row for a given name is used, so later rows with the same
                    ' question_note never replace the cell's record number or value.
                    If dictCell_map.ContainsKey(strChecklist_Name) = False Then
                        Dim c As Cell = get_cell_by_name(strChecklist_Name, ws.Workbook)
                        If Not c Is Nothing Then
                            ' The mapping is stored before the value check, so rows with an empty
                            ' entered_value are still written back on save.
                            dictCell_map.Add(strChecklist_Name, intRecord_no)

                            ' The cell type comes from the name alone. For example "test_date"
                            ' gives datetime, "line" gives text, and any unlisted name such as
                            ' "temp" or "w1_1" gives numeric.
                            Select Case strChecklist_Name
                                Case "line" : strChecklist_type = "text"
                                Case "part_type" : strChecklist_type = "text"
                                Case "timestamp" : strChecklist_type = "datetime"
                                Case "comment" : strChecklist_type = "text"
                                Case "test_date" : strChecklist_type = "datetime"
                                Case "operator" : strChecklist_type = "text"
                                Case Else : strChecklist_type = "numeric"
                            End Select

                            If Not String.IsNullOrEmpty(strValue) Then
                                ' A value is written only when the cell has Read or ReadWrite
                                ' rights. Write-only cells are mapped for saving but not filled.
                                If load_checklist_to_cell(strChecklist_Name) Then
                                    Select Case strChecklist_type
                                        Case "datetime"
                                            Try
                                                ' If the text cannot be converted to a date, the
                                                ' catch stores the raw string, so the entered value
                                                ' is never lost.
                                                c.SetValue(CDate(strValue))
                                            Catch ex As Exception
                                                c.SetValue(strValue)
                                            End Try
                                        Case "numeric"
                                            Try
                                                ' If the numeric conversion throws, the raw text is
                                                ' stored instead.
                                                c.SetValue(StringToDouble(strValue))
                                            Catch ex As Exception
                                                c.SetValue(strValue)
                                            End Try
                                        Case Else
                                            c.SetValue(strValue)
                                    End Select

                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            ' An exception stops the remaining rows, but cells already written and map entries
            ' already added stay in place.
            logg("Exception in frmInternal_activities_sf2_perform - map_checklists, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after map_checklists, so the cells it sets overwrite any value a checklist row placed
    ''' in the same named cell. The username cell is filled even when no checklist data arrived.
    ''' </summary>
    Private Sub map_other()
        Dim c As Cell
        Try
            c = get_cell_by_name("username", scSpread_sheet.ActiveWorksheet.Workbook)
            If Not c Is Nothing Then c.SetValue(strEmployee)

            ' Every other field here reads row 0, so all of it is skipped when ds_is_valid rejects
            ' the data set.
            If ds_is_valid(dsChecklists) Then
                c = get_cell_by_name("machine_id", scSpread_sheet.ActiveWorksheet.Workbook)
                If Not c Is Nothing Then c.SetValue(dsChecklists.Tables(0).Rows(0).Item("machine_id"))
                c = get_cell_by_name("part_type", scSpread_sheet.ActiveWorksheet.Workbook)
                If Not c Is Nothing Then c.SetValue(dsChecklists.Tables(0).Rows(0).Item("part_type_id"))
                c = get_cell_by_name("status", scSpread_sheet.ActiveWorksheet.Workbook)
                If Not c Is Nothing Then c.SetValue(dsChecklists.Tables(0).Rows(0).Item("action_status"))
                c = get_cell_by_name("dimension", scSpread_sheet.ActiveWorksheet.Workbook)
                If Not c Is Nothing Then
                    Dim strDimension As String
                    Try
                        ' Any failure in the lookup, including an empty result table, leaves the
                        ' description empty instead of aborting the mapping.
                        strDimension = objws.fensavo_get_part_type_by_id(StrCompany_id, StrCompany_key, dsChecklists.Tables(0).Rows(0).Item("part_type_id")).Tables(0).Rows(0).Item("part_type_description")
                    Catch ex As Exception
                        strDimension = ""
                    End Try
                    If Not String.IsNullOrEmpty(strDimension) Then
                        ' Combines id and description. For example, id 12 with description "40x2"
                        ' shows "12/40x2". With no description only the id is shown.
                        c.SetValue(dsChecklists.Tables(0).Rows(0).Item("part_type_id") & "/" & strDimension)
                    Else
                        c.SetValue(dsChecklists.Tables(0).Rows(0).Item("part_type_id"))
                    End If
                    ' Recorded under the activity's record number, so save_checklists writes it
                    ' back by the name "dimension", even when the description is empty.
                    lstChecklistMapItem.Add(New ChecklistMapItem(intActivity_record_no, "dimension", strDimension))
                End If
                c = get_cell_by_name("tag", scSpread_sheet.ActiveWorksheet.Workbook)
                If Not c Is Nothing Then
                    Dim strTag As String
                    Try
                        ' The tag text is looked up from the part number. Any failure gives an
                        ' empty tag, which is still written to the cell and recorded for saving.
                        strTag = objws.fensavo_get_part_from_part_no(StrCompany_id, StrCompany_key, dsChecklists.Tables(0).Rows(0).Item("part_no")).Tables(0).Rows(0).Item("part_description")
                    Catch ex As Exception
                        strTag = ""
                    End Try
                    c.SetValue(strTag)
                    lstChecklistMapItem.Add(New ChecklistMapItem(intActivity_record_no, "tag", strTag))
                End If
                c = get_cell_by_name("customer", scSpread_sheet.ActiveWorksheet.Workbook)
                If Not c Is Nothing Then
                    ' A null part_no leaves the customer cell untouched.
                    If Not IsDBNull(dsChecklists.Tables(0).Rows(0).Item("part_no")) Then
                        c.SetValue(get_customer(dsChecklists.Tables(0).Rows(0).Item("part_no")))
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf2_perform - map_other, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Caches found customer names in dictCustomer_parts per part number. Only non-null names are
    ''' cached, so parts without a customer are queried again on every call. Returns "" for an empty
    ''' part number, a missing name or any exception.
    ''' </summary>
    Private Function get_customer(part_no As String) As String
        Try
            If Not String.IsNullOrEmpty(part_no) Then
                If dictCustomer_parts.ContainsKey(part_no) Then
                    Return dictCustomer_parts.Item(part_no)
                Else
                    Dim ds As DataSet = objws.fensavo_get_erp_customer_parts(StrCompany_id, StrCompany_key, part_no)
                    If ds_is_valid(ds) Then
                        If Not IsDBNull(ds.Tables(0).Rows(0).Item("k_namn")) Then
                            dictCustomer_parts.Add(part_no, ds.Tables(0).Rows(0).Item("k_namn"))
                            Return ds.Tables(0).Rows(0).Item("k_namn")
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
    ''' Runs on the UI thread after the worker ends. On a load error it returns before mapping, so
    ''' the sheet stays unfilled and OK stays disabled.
    ''' </summary>
    Private Sub bgwLoad_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                MsgBox("Error occurred while loading data. See logg for more information.", MsgBoxStyle.Exclamation, "Load")
                Return
            End If
            map_checklists()
            map_other()
            scSpread_sheet.Enabled = True

            ' OK is enabled only when the activity is editable. The sheet is enabled in both
            ' cases.
            If bolEditable Then btnOk.Enabled = True
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf2_perform - bgwLoad_data_DoWork, message: " & ex.Message)
            MsgBox("Error occurred while loading data. See logg for more information.", MsgBoxStyle.Exclamation, "Load")
        End Try
    End Sub

    ''' <summary>
    ''' Resolves a workbook defined name to the first cell of its range. Any failure, including an
    ''' unknown name, is swallowed and returns Nothing, and every caller checks for that.
    ''' </summary>
    Private Function get_cell_by_name(strName As String, workbook As DevExpress.Spreadsheet.IWorkbook) As Cell
        Try
            Return workbook.DefinedNames.GetDefinedName(strName).Range(0)
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Each step runs only if the previous one succeeded, and the form closes only when all four
    ''' pass. The status is saved before the checklists, so a checklist failure leaves the new
    ''' status already stored while the form stays open.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            If validate_pressure() Then
                If validate_status() Then
                    If save_test_status() Then
                        If save_checklists() Then
                            Me.Close()
                        End If
                    End If
                Else
                    MsgBox("Ogiltlig status angiven. Var god sätt en giltlig status.", MsgBoxStyle.Exclamation, "Ogiltlig status")
                End If
            Else
                MsgBox("Ogiltlig belastning angiven.", MsgBoxStyle.Exclamation, "Ogiltlig belastning")
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf2_perform - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Compares the cell's display text exactly. Empty or blank text passes, as do "2,16", "5,0",
    ''' "5" and "21,6". Any other text fails, including "2.16" with a point. A template without a
    ''' pressure cell also fails.
    ''' </summary>
    Private Function validate_pressure()
        Dim c As Cell
        Dim strValue As String
        c = get_cell_by_name("pressure", scSpread_sheet.ActiveWorksheet.Workbook)
        If c Is Nothing Then Return False
        strValue = c.DisplayText
        ' if empty - valid
        If Not String.IsNullOrEmpty(strValue.Trim) Then
            Select Case strValue.Trim
                Case "2,16"
                    Return True
                Case "5,0"
                    Return True
                Case "5"
                    Return True
                Case "21,6"
                    Return True
                Case Else
                    Return False
            End Select
        Else
            Return True
        End If
    End Function

    Private Function validate_status() As Boolean
        Dim c As Cell
        Dim intValue As Integer
        c = get_cell_by_name("status", scSpread_sheet.ActiveWorksheet.Workbook)
        If c Is Nothing Then Return False
        Try
            ' Text that CInt cannot convert, such as an empty cell or letters, makes the status
            ' invalid rather than throwing.
            intValue = CInt(c.DisplayText)
        Catch ex As Exception
            Return False
        End Try

        Return status_is_valid(intValue)
    End Function

    ''' <summary>
    ''' Only 0, 1, 3 and 4 are accepted; 2 and any other number are rejected.
    ''' </summary>
    Private Function status_is_valid(intStatus As Integer) As Boolean
        Select Case intStatus
            Case 0 : Return True
            Case 1 : Return True
            Case 3 : Return True
            Case 4 : Return True
            Case Else : Return False
        End Select
    End Function

    ''' <summary>
    ''' Sends the overall activity status. A missing or unreadable status cell sends 0.
    ''' </summary>
    Private Function save_test_status() As Boolean
        Try
            Dim ws As Worksheet
            Dim intStatus As Integer = 0
            ws = scSpread_sheet.ActiveWorksheet
            Dim c As Cell
            c = get_cell_by_name("status", ws.Workbook)

            ' status
            If Not c Is Nothing Then
                Try
                    intStatus = CInt(c.DisplayText)
                Catch ex As Exception
                    intStatus = 0
                End Try

            End If

            ' Statuses 1, 3 and 4 ask the user to confirm first. Answering No returns False before
            ' anything is sent, so btnOk_Click leaves the form open.
            If (intStatus = 1 Or intStatus = 3 Or intStatus = 4) Then
                If MessageBox.Show("Testet är godkänt och kommer att stängas." & vbNewLine & "Är all angiven data korrekt?", "Test avslutas", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If

            ' save to db End test and save status
            Dim obj_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
            Dim obj_return_data As New FensavoReturnData()
            obj_send_data.AddValue("record_no", intActivity_record_no)
            obj_send_data.AddValue("who", strEmployee)
            ' The finish time is local time, formatted as year-month-day hour:minute:second.
            obj_send_data.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            obj_send_data.AddValue("status", intStatus)
            obj_return_data = obj_send_data.Execute()

            ' handle return value if any
            If obj_return_data.call_code <> 0 Then
                logg("frmInternal_activities_sf2_perform.save_test_status : Error returned from fensavo_update_internal_activity_action_list_status, message : " & obj_return_data.call_message)
                Return False
            End If

            Return True
        Catch ex As Exception
            logg("Exception in frminternal_activities_sf2_perform - save_test_status, message: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Goes through every defined name in the workbook and saves only names that were mapped during
    ''' loading and have Write or ReadWrite rights. Then it saves the custom values collected by
    ''' map_other.
    ''' </summary>
    Private Function save_checklists() As Boolean
        Try
            Dim ws As Worksheet
            ws = scSpread_sheet.ActiveWorksheet
            For Each s As DefinedName In ws.Workbook.DefinedNames
                If Me.dictCell_map.ContainsKey(s.Name) Then
                    If synchronize_cell_to_checklist(s.Name) Then
                        Dim intRecord_no As Integer = Me.dictCell_map.Item(s.Name)
                        ' Uses the cell's raw value rather than its display text. An empty cell
                        ' gives "", which is sent with status 0.
                        Dim strValue As String = s.Range(0).Value.ToString
                        Dim intStatus As Integer
                        If Not String.IsNullOrEmpty(strValue) Then
                            intStatus = 1
                        Else
                            intStatus = 0
                        End If

                        Dim obj_send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_checklist)
                        Dim obj_return_data As New FensavoReturnData()
                        obj_send_data.AddValue("record_no", intRecord_no)
                        obj_send_data.AddValue("entered_value", strValue)
                        obj_send_data.AddValue("who", strEmployee)
                        obj_send_data.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                        obj_send_data.AddValue("status", intStatus)
                        obj_return_data = obj_send_data.Execute()

                        'handle return value if any
                        If obj_return_data.call_code <> 0 Then
                            logg("frmInternal_activities_sf2_perform.save_checklists : Error(s) occurred trying to call fensavo_update_internal_activity_action_list_checklist, message : " & obj_return_data.call_message)
                            ' The first failed call stops the loop. Rows already sent stay saved,
                            ' and the custom values are not sent.
                            Return False
                        End If

                    End If
                End If
            Next

            ' Save custom values
            For Each item In lstChecklistMapItem
                ' Each custom item is sent with status 1 and identified by its question note. The
                ' call's result is not checked, so only an exception makes the save fail here.
                objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, item.Record_no, item.Entered_Value, 1, item.Question_note, strEmployee)
            Next
            Return True
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf2_perform - save_checklists, message: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' True for cells with Read or ReadWrite rights. A name without an entry in dictCell_rights
    ''' returns False.
    ''' </summary>
    Private Function load_checklist_to_cell(strChecklist_name As String) As Boolean
        If dictCell_rights.ContainsKey(strChecklist_name) Then
            If dictCell_rights.Item(strChecklist_name) = Read Then
                Return True
            ElseIf dictCell_rights.Item(strChecklist_name) = ReadWrite Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' True for cells with Write or ReadWrite rights. A name without an entry in dictCell_rights
    ''' returns False and is never saved.
    ''' </summary>
    Private Function synchronize_cell_to_checklist(strCell_name As String) As Boolean
        If dictCell_rights.ContainsKey(strCell_name) Then
            If dictCell_rights.Item(strCell_name) = Write Then
                Return True
            ElseIf dictCell_rights.Item(strCell_name) = ReadWrite Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If

    End Function


End Class
