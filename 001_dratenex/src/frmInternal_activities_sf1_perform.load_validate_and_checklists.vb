' Loads a spreadsheet template into the form, fills its named cells from an activity's checklist
' rows fetched in the background, and writes the status and edited cells back through
' FensavoJsonSendData requests. On Shown the template is loaded, cell rights are set, and each
' required defined name is checked; a missing name closes the form before any data is fetched. The
' BackgroundWorker stores the checklist dataset in dsChecklists, and its completion handler maps
' rows to cells, then overlays operator, line, part type, status and customer from the first row
' and web service lookups. dictCell_map, filled while mapping, ties each cell name to its
' checklist record number, and btnOk walks it to save values only after the status has been
' stored.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet

Partial Public Class frmInternal_activities_sf1_perform
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents scSpread_sheet As DevExpress.XtraSpreadsheet.SpreadsheetControl
    ''' <summary>
    ''' Kept disabled until the fetched data has been mapped into the sheet.
    ''' </summary>
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Fetches the checklist rows off the UI thread and is started only through load_data.
    ''' </summary>
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Written by the worker thread in DoWork and read only after RunWorkerCompleted. Table 0 holds
    ''' one row per checklist question, and map_other also treats its first row as the activity's
    ''' main information.
    ''' </summary>
    Private dsChecklists As DataSet
    ''' <summary>
    ''' Set by validate_worksheet when a required name is missing, so Shown stops before fetching
    ''' data for a form that is already closing.
    ''' </summary>
    Private bolTemplate_invalid As Boolean = False

    Private Sub frmInternal_activities_sf1_perform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CenterForm(Me, Me.Owner)
        translate_form()

        ' The template must load first, because rights setup, validation and every
        ' get_cell_by_name lookup read this workbook; if loading fails the form closes without
        ' fetching anything.
        Try
            scSpread_sheet.LoadDocument(strTemplate_file)
        Catch ex As Exception
            MsgBox("Unable to load the template " & strTemplate_file & ".", MsgBoxStyle.Critical, "Load")
            logg("Exception in frmInternal_activities_sf1_perform - Shown, message: " & ex.Message)
            Me.Close()
            Exit Sub
        End Try

        set_read_write_rights_on_cells()
        ' Must run before validate_worksheet, which checks exactly the names this list holds.
        add_required_template_fields()
        validate_worksheet()
        If bolTemplate_invalid Then
            Exit Sub
        End If
        ' Ok stays disabled while the worker runs; RunWorkerCompleted enables it again only after
        ' mapping succeeds and only when bolEditable is set.
        btnOk.Enabled = False
        Call load_data()

        ' Runs right after the fetch starts, not after it finishes, because load_data returns
        ' without waiting for the worker.
        scSpread_sheet.ActiveWorksheet.ScrollTo(0, 0)

        If Not (bolEditable) Then
            btnOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every name here must exist as a defined name in the template. That is 8 header fields, the
    ''' s2 to s5 and stot values for six rows with suffixes _1 to _6, and their avg, min and max, 53
    ''' names in all.
    ''' </summary>
    Private Sub add_required_template_fields()
        lstTemplate_required_fields = New List(Of String)()

        lstTemplate_required_fields.Add("line")
        lstTemplate_required_fields.Add("part_type")
        lstTemplate_required_fields.Add("timestamp")
        lstTemplate_required_fields.Add("comment")
        lstTemplate_required_fields.Add("test_date")
        lstTemplate_required_fields.Add("operator")
        lstTemplate_required_fields.Add("status")
        lstTemplate_required_fields.Add("customer")
        lstTemplate_required_fields.Add("s2_1")
        lstTemplate_required_fields.Add("s3_1")
        lstTemplate_required_fields.Add("s4_1")
        lstTemplate_required_fields.Add("s5_1")
        lstTemplate_required_fields.Add("stot_1")
        lstTemplate_required_fields.Add("s2_2")
        lstTemplate_required_fields.Add("s3_2")
        lstTemplate_required_fields.Add("s4_2")
        lstTemplate_required_fields.Add("s5_2")
        lstTemplate_required_fields.Add("stot_2")
        lstTemplate_required_fields.Add("s2_3")
        lstTemplate_required_fields.Add("s3_3")
        lstTemplate_required_fields.Add("s4_3")
        lstTemplate_required_fields.Add("s5_3")
        lstTemplate_required_fields.Add("stot_3")
        lstTemplate_required_fields.Add("s2_4")
        lstTemplate_required_fields.Add("s3_4")
        lstTemplate_required_fields.Add("s4_4")
        lstTemplate_required_fields.Add("s5_4")
        lstTemplate_required_fields.Add("stot_4")
        lstTemplate_required_fields.Add("s2_5")
        lstTemplate_required_fields.Add("s3_5")
        lstTemplate_required_fields.Add("s4_5")
        lstTemplate_required_fields.Add("s5_5")
        lstTemplate_required_fields.Add("stot_5")
        lstTemplate_required_fields.Add("s2_6")
        lstTemplate_required_fields.Add("s3_6")
        lstTemplate_required_fields.Add("s4_6")
        lstTemplate_required_fields.Add("s5_6")
        lstTemplate_required_fields.Add("stot_6")
        lstTemplate_required_fields.Add("s2avg")
        lstTemplate_required_fields.Add("s3avg")
        lstTemplate_required_fields.Add("s4avg")
        lstTemplate_required_fields.Add("s5avg")
        lstTemplate_required_fields.Add("stotavg")
        lstTemplate_required_fields.Add("s2min")
        lstTemplate_required_fields.Add("s3min")
        lstTemplate_required_fields.Add("s4min")
        lstTemplate_required_fields.Add("s5min")
        lstTemplate_required_fields.Add("stotmin")
        lstTemplate_required_fields.Add("s2max")
        lstTemplate_required_fields.Add("s3max")
        lstTemplate_required_fields.Add("s4max")
        lstTemplate_required_fields.Add("s5max")
        lstTemplate_required_fields.Add("stotmax")
    End Sub

    ''' <summary>
    ''' The IsBusy check keeps a second start from throwing while a fetch is still running; a repeat
    ''' call is ignored, not queued.
    ''' </summary>
    Private Sub load_data()
        If Not (bgwLoad_data.IsBusy) Then
            bgwLoad_data.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs off the UI thread, so it only assigns dsChecklists and touches no controls. If it
    ''' fails, the error is logged and passed on to RunWorkerCompleted in e.Error.
    ''' </summary>
    Private Sub bgwLoad_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_data.DoWork
        Try
            Dim bsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_internal_activity_action_list_checklist)
            Dim brd As New FensavoReturnData

            ' The activity record number selects which checklist rows come back, and the result
            ' replaces dsChecklists as a whole.
            bsd.AddValue("record_no", intActivity_record_no)

            brd = bsd.Execute()

            dsChecklists = brd.GetReturnValue()

        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf1_perform - bgwLoad_data_DoWork, message: " & ex.Message)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Each missing name shows its own message and closes the form, and the loop goes on, so a
    ''' template lacking several names reports each of them. Any exception is only logged and leaves
    ''' bolTemplate_invalid unchanged.
    ''' </summary>
    Private Sub validate_worksheet()
        Try
            For Each strCell_name As String In lstTemplate_required_fields
                If get_cell_by_name(strCell_name, scSpread_sheet.ActiveWorksheet.Workbook) Is Nothing Then
                    MsgBox("Mallen " & strTemplate_file & " är ogiltlig. Mallen saknar en cell med namnet: " & strCell_name, MsgBoxStyle.Critical, "Fel i mallen")
                    bolTemplate_invalid = True
                    Me.Close()
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf1_perform - validate_worksheet, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the checklist rows in order and ties each question_note that names a template cell to
    ''' its record_no in dictCell_map, which save_checklists later uses as the list of cells to
    ''' write back. Only the first row for a given note is mapped; later duplicates and notes with
    ''' no matching cell are skipped and never saved.
    ''' </summary>
    Private Sub map_checklists()
        Try
            Dim strQuestion_note As String
            Dim intRecord_no As Integer
            Dim strEntered_value As String
            Dim strDatatype As String
            Dim wks As Worksheet = scSpread_sheet.ActiveWorksheet

            For Each dr As DataRow In dsChecklists.Tables(0).Rows
                ' Rows with a null or empty question_note cannot be matched to a cell and are
                ' skipped.
                strQuestion_note = IIf(IsDBNull(dr("question_note")), "", dr("question_note"))
                If Not String.IsNullOrEmpty(strQuestion_note) Then
                    strEntered_value = IIf(IsDBNull(dr("entered_value")), "", dr("entered_value"))
                    intRecord_no = CInt(dr("record_no"))
                    If Not (dictCell_map.ContainsKey(strQuestion_note)) Then
                        Dim cll As Cell = get_cell_by_name(strQuestion_note, wks.Workbook)

                        If cll IsNot Nothing Then
                            dictCell_map.Add(strQuestion_note, intRecord_no)

                            'Special case handling. These fields uses the name as question to facilitate only fill in the checklist once per line.
                            Select Case strQuestion_note
                                Case "line"
                                    strDatatype = "text"
                                Case "part_type"
                                    strDatatype = "text"
                                Case "timestamp"
                                    strDatatype = "datetime"
                                Case "comment"
                                    strDatatype = "text"
                                    'This is only if comment is empty i.e. comment hasn't been entered, get the comment.
                                    If String.IsNullOrEmpty(strEntered_value) Then
                                        Try
                                            ' A failure here leaves the comment empty instead of
                                            ' ending the whole mapping.
                                            strEntered_value = get_comment_data(intActivity_record_no)
                                        Catch ex As Exception
                                            strEntered_value = ""
                                        End Try

                                    End If
                                Case "test_date"
                                    strDatatype = "datetime"
                                Case "operator"
                                    strDatatype = "text"
                                ' Every other note falls through to numeric, including status,
                                ' customer and the s, avg, min and max cells.
                                Case Else
                                    strDatatype = "numeric"
                            End Select

                            If Not (String.IsNullOrEmpty(strEntered_value)) Then
                                'Only load cell if checklist value has been entered previously.
                                If load_checklist_to_cell(strQuestion_note) Then
                                    Select Case strDatatype
                                        Case "datetime"
                                            Try
                                                ' A value that CDate cannot parse, such as free
                                                ' text, is written as the raw string, so a bad
                                                ' stored date never stops the mapping.
                                                cll.SetValue(CDate(strEntered_value))
                                            Catch ex As Exception
                                                cll.SetValue(strEntered_value)
                                            End Try
                                        Case "numeric"
                                            Try
                                                ' Numbers use the same fallback: a value
                                                ' StringToDouble rejects goes into the cell as text.
                                                cll.SetValue(StringToDouble(strEntered_value))
                                            Catch ex As Exception
                                                cll.SetValue(strEntered_value)
                                            End Try
                                        Case Else
                                            cll.SetValue(strEntered_value)
                                    End Select
                                End If
                            End If
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            ' An exception ends mapping for all remaining rows; rows already handled stay in
            ' dictCell_map, and cells set so far keep their values.
            logg("Exception in frmInternal_activities_sf1_perform - map_checklists, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after map_checklists, so where the cells exist, the values written here replace what
    ''' the stored checklist put into the operator, line, part_type, status and customer cells.
    ''' </summary>
    Private Sub map_other()
        Try
            Dim cll As Cell = get_cell_by_name("operator", scSpread_sheet.ActiveWorksheet.Workbook)

            'Map the current logged on user to the operator cell
            If cll IsNot Nothing Then
                ' The operator cell gets the logged-on employee even when the checklist data fails
                ' ds_is_valid.
                cll.SetValue(strEmployee)
            End If

            'Checklist must be possible to map neatly
            If ds_is_valid(dsChecklists) Then
                'Map the following cells - line, part_type, status and customer - from the main information.
                cll = get_cell_by_name("line", scSpread_sheet.ActiveWorksheet.Workbook)
                If cll IsNot Nothing Then
                    ' The first row's machine_id is what the line cell shows.
                    cll.SetValue(dsChecklists.Tables(0).Rows(0).Item("machine_id"))
                End If

                cll = get_cell_by_name("part_type", scSpread_sheet.ActiveWorksheet.Workbook)
                If cll IsNot Nothing Then
                    Dim strPart_type_description As String
                    Dim strTag As String

                    Try
                        ' Any failure in this lookup, including an empty result table, yields an
                        ' empty description, which only drops the suffix below.
                        strPart_type_description = objws.fensavo_get_part_type_by_id(StrCompany_id, StrCompany_key, dsChecklists.Tables(0).Rows(0).Item("part_type_id")).Tables(0).Rows(0).Item("part_type_description")
                    Catch ex As Exception
                        strPart_type_description = ""
                    End Try

                    If Not (String.IsNullOrEmpty(strPart_type_description)) Then
                        ' For example, part_type_id 12 with description D40 gives 12/D40; with no
                        ' description the cell holds just the id.
                        cll.SetValue(dsChecklists.Tables(0).Rows(0).Item("part_type_id") & "/" & strPart_type_description)
                    Else
                        cll.SetValue(dsChecklists.Tables(0).Rows(0).Item("part_type_id"))
                    End If

                    'Get description of part and map it to tag in the checklist
                    Try
                        strTag = objws.fensavo_get_part_from_part_no(StrCompany_id, StrCompany_key, dsChecklists.Tables(0).Rows(0).Item("part_no")).Tables(0).Rows(0).Item("part_description")
                    Catch ex As Exception
                        strTag = ""
                    End Try

                    ' save_checklists sends these two items by question name against the activity
                    ' record, not through dictCell_map. They are queued even when the lookups
                    ' failed and hold empty strings.
                    lstChecklistMapItem.Add(New ChecklistMapItem(intActivity_record_no, "tag", strTag))
                    lstChecklistMapItem.Add(New ChecklistMapItem(intActivity_record_no, "dimension", strPart_type_description))
                End If

                cll = get_cell_by_name("status", scSpread_sheet.ActiveWorksheet.Workbook)
                If cll IsNot Nothing Then
                    cll.SetValue(dsChecklists.Tables(0).Rows(0).Item("action_status"))
                End If

                cll = get_cell_by_name("customer", scSpread_sheet.ActiveWorksheet.Workbook)
                If cll IsNot Nothing Then
                    ' A null part_no leaves the customer cell as it was; otherwise get_customer
                    ' supplies an empty string when nothing is found.
                    If Not (IsDBNull(dsChecklists.Tables(0).Rows(0).Item("part_no"))) Then
                        cll.SetValue(get_customer(dsChecklists.Tables(0).Rows(0).Item("part_no")))
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf1_perform - map_other, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the customer name for a part number and caches it in dictCustomer_parts, so a
    ''' second call for the same part, say A1, skips the web service. Only non-null names are
    ''' cached, so a part with no match is queried again on every call and returns an empty string,
    ''' as do an empty part_no and any exception.
    ''' </summary>
    Private Function get_customer(ByVal part_no As String) As String
        Try
            If Not (String.IsNullOrEmpty(part_no)) Then
                If dictCustomer_parts.ContainsKey(part_no) Then
                    Return dictCustomer_parts(part_no)
                Else
                    Dim ds As DataSet = objws.fensavo_get_erp_customer_parts(StrCompany_id, StrCompany_key, part_no)
                    If ds_is_valid(ds) Then
                        If Not (IsDBNull(ds.Tables(0).Rows(0).Item("k_namn"))) Then
                            dictCustomer_parts.Add(part_no, CStr(ds.Tables(0).Rows(0).Item("k_namn")))
                            Return CStr(ds.Tables(0).Rows(0).Item("k_namn"))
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
    ''' BackgroundWorker raises this on the thread that started it, here the UI thread from Shown,
    ''' so controls may be touched. After a failed fetch it returns without mapping and leaves Ok
    ''' disabled, so nothing can be saved from this form.
    ''' </summary>
    Private Sub bgwLoad_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                MsgBox("Error occurred while loading data. See logg for more information.", MsgBoxStyle.Exclamation, "Load")
                Return
            End If
            ' map_checklists must come first so that map_other's values win for the cells both of
            ' them write.
            map_checklists()
            map_other()
            scSpread_sheet.Enabled = True
            If bolEditable Then
                btnOk.Enabled = True
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf1_perform - bgwLoad_data_DoWork, message: " & ex.Message)
            MsgBox("Error occurred while loading data. See logg for more information.", MsgBoxStyle.Exclamation, "Load")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first cell of the range the defined name refers to. Any exception, such as the
    ''' name not being defined, yields Nothing, which callers take to mean that the template lacks
    ''' the cell.
    ''' </summary>
    Private Function get_cell_by_name(ByVal strName As String, ByVal workbook As DevExpress.Spreadsheet.IWorkbook) As DevExpress.Spreadsheet.Cell
        Try
            Return workbook.DefinedNames.GetDefinedName(strName).Range(0)
        Catch ex As Exception
            'Ignore
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The steps are chained: checklists are saved only after the status update succeeds, and the
    ''' form closes only when both return True; otherwise it stays open with the entered values.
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
                MsgBox("Ogiltlig status angiven. Var god sätt en giltlig status.", MsgBoxStyle.Exclamation, "Ogiltlig status")
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf1_perform - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The status cell's displayed text must convert to an integer that status_is_valid accepts.
    ''' For example 3 passes, while 2 fails, as does non-numeric text or a template without a status
    ''' cell.
    ''' </summary>
    Private Function validate_status() As Boolean
        Dim cll As Cell = get_cell_by_name("status", scSpread_sheet.ActiveWorksheet.Workbook)

        If cll Is Nothing Then
            Return False
        End If

        Dim intStatus As Integer
        Try
            intStatus = CInt(cll.DisplayText)
        Catch ex As Exception
            Return False
        End Try

        Return status_is_valid(intStatus)
    End Function

    ''' <summary>
    ''' The values of the template's status cell, the same activity statuses the other perform
    ''' forms check as numbers: 0 saves the test and keeps it open, 1, 3 and 4 close it.
    ''' </summary>
    Private Enum FensavoResultStatus
        Fail = 0
        Success = 1
        Scrap = 3
        Warning = 4
    End Enum

    ''' <summary>
    ''' Accepts exactly the four enum values 0, 1, 3 and 4.
    ''' </summary>
    Private Function status_is_valid(ByVal intStatus As Integer) As Boolean
        Select Case intStatus
            Case FensavoResultStatus.Fail, FensavoResultStatus.Success, FensavoResultStatus.Scrap, FensavoResultStatus.Warning
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Reads the status the same way as validate_status but falls back to 0 when it cannot.
    ''' Statuses 1, 3 and 4 ask for confirmation first, and answering No returns False before
    ''' anything is sent.
    ''' </summary>
    Private Function save_test_status() As Boolean
        Try
            Dim wks As Worksheet = scSpread_sheet.ActiveWorksheet
            Dim intStatus As Integer = 0
            Dim cll As Cell = get_cell_by_name("status", wks.Workbook)

            If cll IsNot Nothing Then
                Try
                    intStatus = CInt(cll.DisplayText)
                Catch ex As Exception
                    intStatus = 0
                End Try
            End If

            If (intStatus = FensavoResultStatus.Success Or intStatus = FensavoResultStatus.Scrap Or intStatus = FensavoResultStatus.Warning) Then
                If MessageBox.Show("Testet är godkänt och kommer att stängas." + vbNewLine + "Är all angiven data korrekt?", "Test avslutas", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Return False
                End If
            End If

            Dim bsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
            Dim brd As New FensavoReturnData

            bsd.AddValue("record_no", intActivity_record_no)
            bsd.AddValue("who", strEmployee)
            ' The finish time is the local clock as year-month-day with 24-hour time, the same
            ' format save_checklists sends.
            bsd.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            bsd.AddValue("status", intStatus)

            brd = bsd.execute

            ' A nonzero call_code is logged and returns False, so the checklists are not saved.
            If brd.call_code <> 0 Then
                logg("frmInternal_activities_sf1_perform.save_test_status : Error returned from fensavo_update_internal_activity_action_list_status, message : " & brd.call_message)
                Return False
            End If

            Return True

        Catch ex As Exception
            logg("Exception in frminternal_activities_sf1_perform - save_test_status, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Walks the workbook's defined names and saves only those that map_checklists put in
    ''' dictCell_map and whose rights allow writing, each against its own checklist record number. A
    ''' failed call returns False at once, keeping earlier updates and skipping the rest, including
    ''' the queued map items.
    ''' </summary>
    Private Function save_checklists() As Boolean
        Try
            Dim wks As Worksheet = scSpread_sheet.ActiveWorksheet

            For Each definedName As DefinedName In wks.Workbook.DefinedNames
                If dictCell_map.ContainsKey(definedName.Name) Then
                    If synchronize_cell_to_checklist(definedName.Name) Then
                        Dim intRecord_no As Integer = dictCell_map(definedName.Name)
                        ' The cell's value as text decides the line status: any non-empty value is
                        ' sent as Kaikki_ok, an empty one as ei_suoritettu.
                        Dim strEntered_value As String = definedName.Range(0).Value.ToString()
                        Dim intStatus As Integer

                        If Not (String.IsNullOrEmpty(strEntered_value)) Then
                            intStatus = Activities.en_LineStataus.Kaikki_ok
                        Else
                            intStatus = Activities.en_LineStataus.ei_suoritettu
                        End If

                        Dim bsd As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_checklist)
                        Dim brd As New FensavoReturnData

                        bsd.AddValue("record_no", intRecord_no)
                        bsd.AddValue("entered_value", strEntered_value)
                        bsd.AddValue("who", strEmployee)
                        bsd.AddValue("finished_date", Now().ToString("yyyy-MM-dd HH:mm:ss"))
                        bsd.AddValue("status", intStatus)

                        brd = bsd.execute()

                        If brd.call_code <> 0 Then
                            logg("frmInternal_activities_sf1_perform.save_checklists : Error(s) occurred trying to call fensavo_update_internal_activity_action_list_checklist, message : " & brd.call_message)
                            Return False
                        End If
                    End If
                End If
            Next definedName

            ' The tag and dimension items from map_other go out last with status Kaikki_ok. Their
            ' results are not checked, so only an exception makes this step return False.
            For Each checklistMapItem As ChecklistMapItem In lstChecklistMapItem
                Call objws.fensavo_update_internal_activity_checklist_value_by_name_16_1_15(StrCompany_id, StrCompany_key, checklistMapItem.Record_no, checklistMapItem.Entered_Value, Activities.en_LineStataus.Kaikki_ok, checklistMapItem.Question_note, strEmployee)
            Next
            Return True
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf1_perform - save_checklists, message: " & ex.Message)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' True when the cell's rights are Read or ReadWrite, which allows stored values to be shown; a
    ''' name without rights is never pre-filled.
    ''' </summary>
    Private Function load_checklist_to_cell(ByVal strChecklist_name As String) As Boolean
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
    ''' True for Write or ReadWrite, the rights that let a cell's value be saved; Read-only cells
    ''' are shown but never written back.
    ''' </summary>
    Private Function synchronize_cell_to_checklist(ByVal strCell_name As String) As Boolean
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
