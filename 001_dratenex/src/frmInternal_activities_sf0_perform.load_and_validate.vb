' Fills a spreadsheet template with one test's activities and checklist rows from the web service,
' and on OK validates the status cells and saves the statuses back. load_data starts bgwLoad_data,
' whose DoWork fetches the activity and checklist datasets off the UI thread. RunWorkerCompleted
' then calls map_activities, map_checklists and map_other in that order: map_activities gives each
' activity row a column index from 1 and fills dictColumn_map and dictOther_record_link_map, and
' map_checklists reads both. Every cell is found by a workbook defined name such as "status_3"
' through get_cell_by_name. btnOk_Click chains validate_status, save_test_status, save_checklists
' and save_test_date, and each step runs only if the one before it returned True.
Imports DevExpress.Spreadsheet
Imports System.ComponentModel

Partial Public Class frmInternal_activities_sf0_perform
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents scSpread_sheet As DevExpress.XtraSpreadsheet.SpreadsheetControl
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker

    'maps excel cellnames to record_no in checklists dataset
    'key is record_no value is index in excel

    Private dsChecklists As DataSet
    ''' <summary>
    ''' Set to True only by validate_worksheet, just before it closes the form because a required
    ''' named cell is missing.
    ''' </summary>
    Private bolTemplate_invalid As Boolean = False
    ''' <summary>
    ''' Holds one row per activity. A row's position gives its spreadsheet column, so the first row
    ''' writes to the "_1" cells.
    ''' </summary>
    Private dsActivities As DataSet

    ''' <summary>
    ''' Replaces the list with 92 workbook names: fifteen field groups with suffixes 1 to 6, plus
    ''' "test_date" and "operator". The suffixes match the column index that map_activities assigns,
    ''' so the template holds six activity columns. This is also why RunWorkerCompleted enables
    ''' btnAdd_test only below six rows.
    ''' </summary>
    Private Sub add_required_template_fields()
        lstTemplate_required_fields = New List(Of String)

        'add required fields
        lstTemplate_required_fields.Add("status_1")
        lstTemplate_required_fields.Add("status_2")
        lstTemplate_required_fields.Add("status_3")
        lstTemplate_required_fields.Add("status_4")
        lstTemplate_required_fields.Add("status_5")
        lstTemplate_required_fields.Add("status_6")

        lstTemplate_required_fields.Add("line_1")
        lstTemplate_required_fields.Add("line_2")
        lstTemplate_required_fields.Add("line_3")
        lstTemplate_required_fields.Add("line_4")
        lstTemplate_required_fields.Add("line_5")
        lstTemplate_required_fields.Add("line_6")

        lstTemplate_required_fields.Add("customer_1")
        lstTemplate_required_fields.Add("customer_2")
        lstTemplate_required_fields.Add("customer_3")
        lstTemplate_required_fields.Add("customer_4")
        lstTemplate_required_fields.Add("customer_5")
        lstTemplate_required_fields.Add("customer_6")

        lstTemplate_required_fields.Add("part_type_1")
        lstTemplate_required_fields.Add("part_type_2")
        lstTemplate_required_fields.Add("part_type_3")
        lstTemplate_required_fields.Add("part_type_4")
        lstTemplate_required_fields.Add("part_type_5")
        lstTemplate_required_fields.Add("part_type_6")

        lstTemplate_required_fields.Add("comment_1")
        lstTemplate_required_fields.Add("comment_2")
        lstTemplate_required_fields.Add("comment_3")
        lstTemplate_required_fields.Add("comment_4")
        lstTemplate_required_fields.Add("comment_5")
        lstTemplate_required_fields.Add("comment_6")

        lstTemplate_required_fields.Add("timestamp_1")
        lstTemplate_required_fields.Add("timestamp_2")
        lstTemplate_required_fields.Add("timestamp_3")
        lstTemplate_required_fields.Add("timestamp_4")
        lstTemplate_required_fields.Add("timestamp_5")
        lstTemplate_required_fields.Add("timestamp_6")

        lstTemplate_required_fields.Add("w11_1")
        lstTemplate_required_fields.Add("w11_2")
        lstTemplate_required_fields.Add("w11_3")
        lstTemplate_required_fields.Add("w11_4")
        lstTemplate_required_fields.Add("w11_5")
        lstTemplate_required_fields.Add("w11_6")

        lstTemplate_required_fields.Add("w12_1")
        lstTemplate_required_fields.Add("w12_2")
        lstTemplate_required_fields.Add("w12_3")
        lstTemplate_required_fields.Add("w12_4")
        lstTemplate_required_fields.Add("w12_5")
        lstTemplate_required_fields.Add("w12_6")

        lstTemplate_required_fields.Add("w21_1")
        lstTemplate_required_fields.Add("w21_2")
        lstTemplate_required_fields.Add("w21_3")
        lstTemplate_required_fields.Add("w21_4")
        lstTemplate_required_fields.Add("w21_5")
        lstTemplate_required_fields.Add("w21_6")

        lstTemplate_required_fields.Add("w22_1")
        lstTemplate_required_fields.Add("w22_2")
        lstTemplate_required_fields.Add("w22_3")
        lstTemplate_required_fields.Add("w22_4")
        lstTemplate_required_fields.Add("w22_5")
        lstTemplate_required_fields.Add("w22_6")

        lstTemplate_required_fields.Add("w31_1")
        lstTemplate_required_fields.Add("w31_2")
        lstTemplate_required_fields.Add("w31_3")
        lstTemplate_required_fields.Add("w31_4")
        lstTemplate_required_fields.Add("w31_5")
        lstTemplate_required_fields.Add("w31_6")

        lstTemplate_required_fields.Add("w32_1")
        lstTemplate_required_fields.Add("w32_2")
        lstTemplate_required_fields.Add("w32_3")
        lstTemplate_required_fields.Add("w32_4")
        lstTemplate_required_fields.Add("w32_5")
        lstTemplate_required_fields.Add("w32_6")

        lstTemplate_required_fields.Add("fgrad1_1")
        lstTemplate_required_fields.Add("fgrad1_2")
        lstTemplate_required_fields.Add("fgrad1_3")
        lstTemplate_required_fields.Add("fgrad1_4")
        lstTemplate_required_fields.Add("fgrad1_5")
        lstTemplate_required_fields.Add("fgrad1_6")

        lstTemplate_required_fields.Add("fgrad2_1")
        lstTemplate_required_fields.Add("fgrad2_2")
        lstTemplate_required_fields.Add("fgrad2_3")
        lstTemplate_required_fields.Add("fgrad2_4")
        lstTemplate_required_fields.Add("fgrad2_5")
        lstTemplate_required_fields.Add("fgrad2_6")

        lstTemplate_required_fields.Add("fgradavg_1")
        lstTemplate_required_fields.Add("fgradavg_2")
        lstTemplate_required_fields.Add("fgradavg_3")
        lstTemplate_required_fields.Add("fgradavg_4")
        lstTemplate_required_fields.Add("fgradavg_5")
        lstTemplate_required_fields.Add("fgradavg_6")

        lstTemplate_required_fields.Add("test_date")
        lstTemplate_required_fields.Add("operator")
    End Sub
    ''' <summary>
    ''' The IsBusy guard ignores a call made while a load is running, because RunWorkerAsync throws
    ''' InvalidOperationException on a busy worker.
    ''' </summary>
    Private Sub load_data()
        If bgwLoad_data.IsBusy = False Then
            bgwLoad_data.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it only assigns the two datasets and touches no controls.
    ''' RunWorkerCompleted reads them later on the UI thread.
    ''' </summary>
    Private Sub bgwLoad_data_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_data.DoWork
        Try
            ' A failed call is logged and passed on to RunWorkerCompleted in e.Error, and the
            ' datasets keep their earlier values (Nothing on the first load). map_activities checks
            ' its dataset with ds_is_valid first.
            ' map_checklists does not check its dataset, and its own catch logs the failure.
            dsActivities = modShared.objws.fensavo_get_internal_activities_in_batch(modShared.StrCompany_id, modShared.StrCompany_key, intMother_record_no)
            ' Runs only if the activities call succeeded. When the first call throws, the
            ' checklist dataset is not fetched again.
            dsChecklists = modShared.objws.fensavo_get_internal_activity_checklists_in_batch(modShared.StrCompany_id, modShared.StrCompany_key, intMother_record_no)
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activities_sf0_perform - bgwLoad_data_DoWork, message: " & ex.Message)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Looks up every name in lstTemplate_required_fields among the workbook's defined names. A
    ''' missing name reports the template file and the name, flags the template invalid and closes
    ''' the form.
    ''' </summary>
    Private Sub validate_worksheet()
        Try
            For Each strRequired As String In lstTemplate_required_fields
                Dim objCell As DevExpress.Spreadsheet.Cell = get_cell_by_name(strRequired, scSpread_sheet.ActiveWorksheet.Workbook)

                If objCell Is Nothing Then
                    MsgBox("Mallen " & strTemplate_file & " är ogiltlig. Mallen saknar en cell med namnet: " & strRequired, MsgBoxStyle.Critical, "Fel i mallen")
                    bolTemplate_invalid = True
                    Me.Close()
                End If
            Next

        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activities_sf0_perform - validate_worksheet, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For each checklist row with a question_note, finds the activity column from record_link and
    ''' builds a cell name as the note's base name, "_" and that column. Example: a row whose
    ''' record_link maps to column 2 with note "fgrad1" targets the fgrad1 base name followed by
    ''' "_2". The cell name is stored in dictCell_map against the checklist record_no so the sheet
    ''' can be saved back, and the entered value is written into the cell when
    ''' load_checklist_to_cell allows it. The method depends on dictColumn_map and
    ''' dictOther_record_link_map from map_activities.
    ''' </summary>
    Private Sub map_checklists()
        Try
            Dim strQuestion_note As String
            Dim intColumn_index As Integer
            Dim intRecord_no As Integer

            Dim objWorksheet As Worksheet = scSpread_sheet.ActiveWorksheet
            For Each objRow As DataRow In dsChecklists.Tables(0).Rows

                ' A DBNull note becomes an empty string, and the next check then skips the row.
                strQuestion_note = IIf(IsDBNull(objRow("question_note")) = True, "", objRow("question_note"))

                If Not String.IsNullOrEmpty(strQuestion_note) Then
                    ' A checklist whose record_link is not a loaded activity record_no is skipped.
                    ' It gets no entry in dictCell_map and so no cell.
                    If dictColumn_map.ContainsKey(objRow("record_link")) Then
                        intColumn_index = dictColumn_map.Item(objRow("record_link"))

                        Dim strEntered_value As String = IIf(IsDBNull(objRow("entered_value")) = True, "", objRow("entered_value"))
                        intRecord_no = objRow("record_no")


                        'Below is hardcoded which is not that preferable, but for the sake of keeping down complexity the checklist properties will allways be identical (their users can change the texts but not the properties as such)
                        'Therefore the constructed scheme below will probably work for many years to come
                        'I have chosen to hardcode the valid properties, mostly for the ability to easily change names later should that be of need. Renaming of properties will make this queer anyway, so careful considerations have to be made anyway
                        Dim strCell_name As String = Nothing
                        Dim strCell_property_type As String
                        ' Any note not listed here leaves strCell_name as Nothing, so the row is
                        ' ignored at the dictCell_map check.
                        Select Case strQuestion_note
                            Case "timestamp"
                                strCell_name = strTimestamp_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "datetime"
                            Case "comment"
                                strCell_name = strComment_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "text"
                                If String.IsNullOrEmpty(strEntered_value) Then
                                    'try to get comment from action checklist
                                    Try
                                        ' Uses the activity's other_record_link. An activity
                                        ' without one has no key in dictOther_record_link_map, so
                                        ' the lookup throws and the catch leaves the comment
                                        ' empty.
                                        strEntered_value = get_comment_data(dictOther_record_link_map.Item(objRow("record_link")))
                                    Catch
                                        strEntered_value = ""
                                    End Try
                                End If
                            Case "w1_1"
                                strCell_name = strW1_1_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "w1_2"
                                strCell_name = strW1_2_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "w2_1"
                                strCell_name = strW2_1_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "w2_2"
                                strCell_name = strW2_2_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "w3_1"
                                strCell_name = strW3_1_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "w3_2"
                                strCell_name = strW3_2_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "fgrad1"
                                strCell_name = strFgrad1_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "fgrad2"
                                strCell_name = strFgrad2_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "fgradavg"
                                strCell_name = strFgradavg_cell_name & "_" & intColumn_index.ToString
                                strCell_property_type = "numeric"
                            Case "test_date"
                                ' test_date has no column suffix, so every activity's test_date
                                ' checklist points at the same single cell.
                                strCell_name = strTest_date_cell_name
                                strCell_property_type = "datetime"
                            Case Else
                                'not valid property - ignore
                        End Select
                        ' The ContainsKey guard stops Add from throwing on a repeated name. It
                        ' also means the first checklist row that reaches a cell name owns that
                        ' cell, and later rows with the same name are neither mapped nor written.
                        If strCell_name IsNot Nothing AndAlso dictCell_map.ContainsKey(strCell_name) = False Then
                            Dim objCell As DevExpress.Spreadsheet.Cell = get_cell_by_name(strCell_name, objWorksheet.Workbook)
                            ' If the template has no cell with this name, the row stays unmapped
                            ' and its value is dropped.
                            If objCell Is Nothing = False Then
                                'found the cell asociated with the checklist
                                'add the checklist to the map cross reference so that the sheet can be saved into the checklist
                                dictCell_map.Add(strCell_name, intRecord_no)
                                If Not String.IsNullOrEmpty(strEntered_value) Then
                                    ' The cell is already mapped at this point, so a value that
                                    ' load_checklist_to_cell chooses not to show can still be
                                    ' saved from the sheet.
                                    If load_checklist_to_cell(strQuestion_note) = True Then
                                        Select Case strCell_property_type
                                            Case "datetime"
                                                'this will display as iso-datestamp 1970-01-01 01:00:00
                                                Try
                                                    ' CDate parses with the current culture. If parsing
                                                    ' fails, the raw text is written so the stored value
                                                    ' is still shown.
                                                    objCell.SetValue(CDate(strEntered_value))
                                                Catch exx As Exception
                                                    objCell.SetValue(strEntered_value)
                                                End Try
                                            Case "numeric"
                                                Try
                                                    ' If StringToDouble throws, the raw text is written
                                                    ' instead of a number.
                                                    objCell.SetValue(StringToDouble(strEntered_value))
                                                Catch exx As Exception
                                                    objCell.SetValue(strEntered_value)
                                                End Try
                                            Case Else
                                                objCell.SetValue(strEntered_value)
                                        End Select
                                    End If
                                End If
                            End If
                        End If

                    End If
                End If
            Next

        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activities_sf0_perform - map_checklists, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Walks the activity rows in order and gives each one a column index equal to its position
    ''' plus one. Example: the third row, with record_no 77, gets column 3 and fills line_3,
    ''' part_type_3, status_3 and customer_3. The method also records record_no to column and
    ''' record_no to other_record_link for map_checklists and the save steps. When the dataset fails
    ''' ds_is_valid, nothing is mapped, and the later mapping, validation and save loops find no
    ''' activities.
    ''' </summary>
    Private Sub map_activities()

        Try
            ' Only the checklist item list is cleared here, and it is rebuilt from the part type
            ' lookups below.
            lstChecklistMapItem.Clear()

            If modShared.ds_is_valid(ds:=dsActivities) = True Then
                Dim intColumn_index As Integer

                ' A seventh or later row gets column 7 or more. Its named cells are found only if
                ' the template defines those names, and otherwise get_cell_by_name returns Nothing
                ' and each write is skipped.
                For intLoopIndex As Integer = 0 To dsActivities.Tables(0).Rows.Count - 1
                    Dim objRow As DataRow = dsActivities.Tables(0).Rows(intLoopIndex)
                    intColumn_index = intLoopIndex + 1
                    'map kolumn amckedu record_no mot index i excel
                    dictColumn_map.Add(objRow("record_no"), intColumn_index)


                    ' A null link is read as -1, so only links that are non-null and not -1 enter
                    ' dictOther_record_link_map. The comment fallback in map_checklists relies on
                    ' this.
                    If IIf(IsDBNull(objRow("other_record_link")) = True, -1, objRow("other_record_link")) <> -1 Then
                        dictOther_record_link_map.Add(objRow("record_no"), objRow("other_record_link"))
                    End If

                    Dim strMachine As String = IIf(IsDBNull(objRow("machine_id")) = True, "", objRow("machine_id"))
                    Dim strPart_type As String = IIf(IsDBNull(objRow("part_type_id")) = True, "", objRow("part_type_id"))
                    ' A null status becomes 0, and 0 is written into the status cell.
                    Dim intStatus As Integer = IIf(IsDBNull(objRow("status")) = True, 0, objRow("status"))

                    If Not String.IsNullOrEmpty(strMachine) Then
                        'hit machine_id to excel
                        Dim objCell As DevExpress.Spreadsheet.Cell = get_cell_by_name("line_" & intColumn_index.ToString, scSpread_sheet.ActiveWorksheet.Workbook)
                        If objCell Is Nothing = False Then
                            objCell.SetValue(strMachine)
                        End If
                    End If

                    If Not String.IsNullOrEmpty(strPart_type) Then
                        'hit part_type_id to excel
                        Dim objCell As DevExpress.Spreadsheet.Cell = get_cell_by_name("part_type_" & intColumn_index.ToString, scSpread_sheet.ActiveWorksheet.Workbook)
                        If objCell Is Nothing = False Then

                            Dim strDimension As String
                            Try
                                ' Any failure, such as an empty result table or a service error,
                                ' leaves the description empty and the cell shows only the part
                                ' type id. Example: part type "A" with description "B" shows
                                ' "A/B".
                                strDimension = objws.fensavo_get_part_type_by_id(StrCompany_id, StrCompany_key, strPart_type).Tables(0).Rows(0).Item("part_type_description")
                            Catch ex As Exception
                                strDimension = ""
                            End Try

                            If Not String.IsNullOrEmpty(strDimension) Then
                                objCell.SetValue(strPart_type & "/" & strDimension)
                            Else
                                objCell.SetValue(strPart_type)
                            End If

                            Dim strTag As String
                            Try
                                ' A DBNull part_no cannot be converted to String and throws, so
                                ' the catch leaves the tag empty.
                                Dim strPart_no As String = objRow("part_no")
                                strTag = objws.fensavo_get_part_from_part_no(StrCompany_id, StrCompany_key, strPart_no).Tables(0).Rows(0).Item("part_description")
                            Catch ex As Exception
                                strTag = ""
                            End Try

                            'add checklistingo their respective maps
                            'tag and dimension will update without constaly requerying the database becouse they are fetched into the map
                            lstChecklistMapItem.Add(New ChecklistMapItem(objRow("record_no"), "tag", strTag))
                            lstChecklistMapItem.Add(New ChecklistMapItem(objRow("record_no"), "dimension", strDimension))
                        End If
                    End If

                    'add status
                    Dim objCellS As DevExpress.Spreadsheet.Cell = get_cell_by_name("status_" & intColumn_index.ToString, scSpread_sheet.ActiveWorksheet.Workbook)
                    If objCellS Is Nothing = False Then
                        objCellS.SetValue(intStatus)
                    End If


                    'add customer
                    'customer is meant as customer on this specific task/objCell
                    'it is saved as a static user entered prop in the mother activity record though, can therefore not rendered to checklists
                    'thus the only way to "see" which customer a checklist record is atributed to is to go through the machine_id prop of the shift activity record.
                    Dim objCellC As DevExpress.Spreadsheet.Cell = get_cell_by_name("customer_" & intColumn_index.ToString, scSpread_sheet.ActiveWorksheet.Workbook)
                    If Not objCellC Is Nothing Then
                        ' get_customer is passed the row's part_no, so the customer cell stays
                        ' untouched when part_no is null.
                        If Not IsDBNull(objRow("part_no")) Then
                            'add customer from part table
                            'part_no now also holds comp id to idenitfy wht company it belongs to
                            objCellC.SetValue(get_customer(objRow("part_no")))
                        End If
                    End If

                Next
            End If

        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activities_sf0_perform - map_activities, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Writes strEmployee into the "operator" cell. A template without that name is skipped
    ''' silently.
    ''' </summary>
    Private Sub map_other()
        'specialfields
        Try
            Dim objCell = get_cell_by_name("operator", scSpread_sheet.ActiveWorksheet.Workbook)
            If Not objCell Is Nothing Then
                objCell.SetValue(strEmployee)
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activities_sf0_perform - map_other, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after DoWork. map_activities must come first because map_checklists
    ''' needs the column and other-link maps it fills. After a load error, the method returns before
    ''' mapping and before enabling the sheet or the OK button.
    ''' </summary>
    Private Sub bgwLoad_data_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                MsgBox("Error occurred while loading data. See logg for more information.", MsgBoxStyle.Exclamation, "Load")
                Return
            End If
            map_activities()
            map_checklists()
            map_other()

            ' The sheet is enabled only after every programmatic write, so the user cannot edit
            ' cells while they are being filled.
            scSpread_sheet.Enabled = True
            If bolEditable = True Then
                btnOk.Enabled = True
            End If

            If modShared.ds_is_valid(dsActivities) Then
                ' Fewer than six activities leaves a free template column, so another test can be
                ' added. If the dataset is invalid, btnAdd_test is left as it was.
                If dsActivities.Tables(0).Rows.Count < 6 Then
                    btnAdd_test.Enabled = True
                Else
                    btnAdd_test.Enabled = False
                End If
            End If

            'reset modified property to false (the changes from updating the spreadsheet, before it is allowed to be modified by the user)
            scSpread_sheet.Modified = False
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activities_sf0_perform - bgwLoad_data_DoWork, message: " & ex.Message)
            MsgBox("Error occurred while loading data. See logg for more information.", MsgBoxStyle.Exclamation, "Load")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the first cell of the range behind a workbook-level defined name. Any failure, such
    ''' as an unknown name, is caught and gives Nothing, and every caller checks for Nothing before
    ''' writing.
    ''' </summary>
    Private Function get_cell_by_name(strName As String, workbook As IWorkbook) As DevExpress.Spreadsheet.Cell

        Dim objCell As DevExpress.Spreadsheet.Cell
        Try
            objCell = workbook.DefinedNames.GetDefinedName(strName).Range(0)
        Catch ex As Exception
            objCell = Nothing
        End Try

        Return objCell
    End Function
    ''' <summary>
    ''' CloseCellEditor commits a value still being typed, so the status checks read it from
    ''' DisplayText. The form closes only after statuses and checklists are both saved. The result
    ''' of save_test_date does not affect closing.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            scSpread_sheet.CloseCellEditor(DevExpress.XtraSpreadsheet.CellEditorEnterValueMode.Default)
            If validate_status() = True Then
                If save_test_status() = True Then
                    If save_checklists() = True Then
                        'activities (including test status) and checklists are saved
                        save_test_date()
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in frmInternal_activities_sf0_perform - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' For each mapped activity, reads its status cell as text. Text that is not an integer, such
    ''' as "abc" or "1.0", is rejected. An integer outside the allowed set, such as 2, is also
    ''' rejected. Either case shows a message and stops the save chain before anything is sent.
    ''' </summary>
    Private Function validate_status() As Boolean

        'check so that all status are givan
        For Each kvp As KeyValuePair(Of Integer, Integer) In dictColumn_map

            Dim objStatus_cell As DevExpress.Spreadsheet.Cell = get_cell_by_name("status_" & kvp.Value, scSpread_sheet.ActiveWorksheet.Workbook)
            If objStatus_cell Is Nothing = False Then
                ' An empty status cell is accepted here. It is later saved with status 0.
                If String.IsNullOrEmpty(objStatus_cell.DisplayText) = False Then
                    Dim intStatus As Integer
                    If Integer.TryParse(objStatus_cell.DisplayText, intStatus) = True Then
                        'valid status
                        If status_is_valid(intStatus) = False Then
                            MsgBox("Status " & intStatus.ToString & " är ogiltlig. Var god ange en giltlig status.", MsgBoxStyle.Exclamation, "Status")
                            Return False
                        End If
                    Else
                        'invalid status
                        MsgBox("Status " & objStatus_cell.DisplayText & " är ogiltlig. Var god ange en giltlig status.", MsgBoxStyle.Exclamation, "Status")
                        Return False
                    End If
                End If
            End If
        Next

        Return True
    End Function
    ''' <summary>
    ''' Accepts exactly 0, 1, 3 and 4. Status 2 and every other value are rejected.
    ''' </summary>
    Private Function status_is_valid(intStatus As Integer) As Boolean
        'status to cancel for both activities and subsequent is allowed
        'other than that, theese are te only valid stati (status values)
        Select Case intStatus
            Case 0
                'create
                Return True
            Case 1
                'finished
                Return True
            Case 3
                'cancelled
                Return True
            Case 4
                'postponed
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Reads each activity's status from its cell, derives one status for the mother activity, asks
    ''' for confirmation when that status closes the test, and then sends every activity status and
    ''' finally the mother status. Each send goes through FensavoJsonSendData, and a non-zero
    ''' call_code counts as a failure.
    ''' </summary>
    Private Function save_test_status() As Boolean
        Dim bolSaved As Boolean = True
        Try
            Dim objWorksheet As Worksheet = scSpread_sheet.ActiveWorksheet

            Dim objStatus_cell As DevExpress.Spreadsheet.Cell
            ' intStatus is reset for each activity. An activity whose status cell is missing
            ' or empty is sent with status 0.
            Dim intStatus As Integer = 0
            Dim bolCreated As Boolean = False
            Dim bolCompleted As Boolean = False
            ' Starts True and is cleared by any status other than 3, so it stays True only when
            ' every activity is cancelled. With no mapped activities it also stays True, and the
            ' mother status becomes 3 after the prompt.
            Dim bolCancelled As Boolean = True
            Dim dictActivity_status As New Dictionary(Of Integer, Integer)
            For Each kvp As KeyValuePair(Of Integer, Integer) In dictColumn_map
                intStatus = 0
                '1. save status to activities
                objStatus_cell = get_cell_by_name("status_" & kvp.Value, objWorksheet.Workbook)
                If objStatus_cell Is Nothing = False Then
                    If String.IsNullOrEmpty(objStatus_cell.DisplayText) = False Then
                        If Integer.TryParse(objStatus_cell.DisplayText, intStatus) = False Then
                            'something wrong here - should never happen though
                            intStatus = 0
                        End If
                    End If
                End If

                If intStatus = 0 Then
                    bolCreated = True
                End If
                If intStatus <> 3 Then
                    'not cancelled
                    'below also means not completed
                    bolCancelled = False
                End If
                If intStatus = 4 Or intStatus = 3 Then
                    bolCompleted = True
                End If

                ' Keys come from dictColumn_map, so each activity record_no occurs once and Add
                ' cannot hit a duplicate.
                dictActivity_status.Add(kvp.Key, intStatus)
            Next kvp


            ' The first matching rule wins: any 0 gives 0, all 3 gives 3, any 3 or 4 gives 4, and
            ' otherwise every activity is 1, which gives 1. Example: 1, 4, 1 gives 4; 3, 3 gives
            ' 3; 1, 0 gives 0.
            If bolCreated = True Then
                intStatus = 0
            ElseIf bolCancelled = True Then
                intStatus = 3
            ElseIf bolCompleted = True Then
                intStatus = 4
            Else
                intStatus = 1
            End If

            'save status to mother activity, implicit message if inplicit status does not equal status provided via excel
            'if this is implicit any children not marked as cancelled or completed will be nulled. If last implicit action is marked with postphone then test is postponed etc.
            If intStatus = 1 Or intStatus = 3 Or intStatus = 4 Then
                ' No activity status is sent before this point. Answering No sends nothing and
                ' keeps the form open.
                Dim result As DialogResult = MessageBox.Show("Alla aktiviteter i testet är avslutad och testet kommer att stängas." & vbCrLf & "Är all angiven data korrekt?", "Test avslutas", MessageBoxButtons.YesNo)
                If result = DialogResult.No Then
                    Return False
                End If
            End If
            ' Each activity is sent separately. A failed call is logged and the loop continues, so
            ' some activities can be saved while others are not.
            For Each kvp As KeyValuePair(Of Integer, Integer) In dictActivity_status
                Dim objData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
                Dim objResult As New FensavoReturnData
                objData.AddValue("record_no", kvp.Key)
                objData.AddValue("who", strEmployee)
                ' The finished date is local time formatted as yyyy-MM-dd HH:mm:ss, and every
                ' activity and the mother get a fresh Now.
                objData.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                objData.AddValue("status", kvp.Value)
                objResult = objData.Execute

                If objResult.call_code <> 0 Then
                    modShared.logg("frmInternal_activities_sf0_perform.save_test_status : Error returned from fensavo_update_internal_activity_action_list_status, message : " & objResult.call_message)
                    bolSaved = False
                End If
            Next kvp
            ' The mother record is updated with the derived status after the activity loop, even
            ' when an activity call failed.
            Dim objData2 As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
            Dim objResult2 As New FensavoReturnData
            objData2.AddValue("record_no", intMother_record_no)
            objData2.AddValue("who", strEmployee)
            objData2.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            objData2.AddValue("status", intStatus)
            objResult2 = objData2.Execute

            If objResult2.call_code <> 0 Then
                modShared.logg("frmInternal_activities_sf0_perform.save_test_status : Error returned from fensavo_update_internal_activity_action_list_status, message : " & objResult2.call_message)
                bolSaved = False
            End If

        Catch ex As Exception
            modShared.logg("Exception in frminternal_activities_sf0_perform - save_test_status, message: " & ex.Message)
            bolSaved = False
        End Try

        ' This is False after the No answer, a failed call code or an exception, so btnOk_Click
        ' saves the checklists only when every status was saved.
        If bolSaved = False Then
            ' Shown after a failed call code or an exception during saving.
            MsgBox("Error occurred while saving status. See logg for more information.", MsgBoxStyle.Exclamation, "Status")
        End If
        Return bolSaved
    End Function


End Class
