' Fills a spreadsheet template with the activities and checklist answers of one internal-activity
' test, and saves the statuses the user enters back through the web service. load_data starts a
' background worker that fetches the activities and checklists for intMother_record_no. On
' completion the mapping methods run on the UI thread: map_activities first, because it fills
' dictColumn_map (activity record_no to template column 1–6) and dictOther_record_link_map, which
' map_checklists then reads. On OK, the entered statuses are validated and sent per activity and
' for the whole test, and then the checklists and test date are saved before the form closes.
Imports System.Net.Mail
Imports System.ComponentModel

Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet.Services
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils

Partial Public Class frmInternal_activities_sf4_perform
    Inherits System.Windows.Forms.Form

    Friend WithEvents scSpread_sheet As DevExpress.XtraSpreadsheet.SpreadsheetControl

    Dim dsChecklists As DataSet
    Private bolTemplate_invalid As Boolean = False
    Dim dsActivities As DataSet

    '-----------------------------------------------------------------------------------------------------------------------
    ' Template cell names
    '

    'The required fields in the template
    Private Sub add_required_template_fields()
        ' Builds a new list on each call, so repeated calls never add a name twice. The template
        ' has six columns, so each per-activity field has names suffixed _1 to _6.
        lstTemplate_required_fields = New List(Of String)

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

        ' These two names have no column suffix because the template holds them only once.
        lstTemplate_required_fields.Add("test_date")
        lstTemplate_required_fields.Add("operator")

    End Sub

    Private Sub load_data()
        ' RunWorkerAsync throws if the worker is still running, so a second request made while
        ' loading is ignored.
        If Not bgwLoad_data.IsBusy Then
            bgwLoad_data.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Runs on a background thread and must not touch controls. A failure is logged and rethrown,
    ''' so the completion handler receives it in e.Error and does not map the datasets.
    ''' </summary>
    Private Sub bgwLoad_data_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles bgwLoad_data.DoWork
        Try
            ' Both datasets are assigned on the worker thread and read only by the completion
            ' handler, which runs after DoWork has finished.
            dsActivities = objws.fensavo_get_internal_activities_in_batch(StrCompany_id, StrCompany_key, intMother_record_no)
            dsChecklists = objws.fensavo_get_internal_activity_checklists_in_batch(StrCompany_id, StrCompany_key, intMother_record_no)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - bgwLoad_data_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Throw
        End Try
    End Sub

    Private Sub validate_worksheet()
        Try
            ' Each required name must resolve to a cell through get_cell_by_name; a missing name
            ' shows the template file name and the missing cell name, then marks the template
            ' invalid and closes the form. An exception is only logged, and the template is not
            ' marked invalid.
            For Each strField As String In lstTemplate_required_fields
                If get_cell_by_name(strField, scSpread_sheet.ActiveWorksheet.Workbook) Is Nothing Then
                    MsgBox("Mallen " & strTemplate_file & " är ogiltlig. Mallen saknar en cell med namnet: " & strField, MsgBoxStyle.Critical, "Fel i mallen")
                    bolTemplate_invalid = True
                    Close()
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - validate_worksheet, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub map_checklists()
        Try
            Dim strQuestion_note As String
            Dim intColumn As Integer
            Dim intRecord_no As Integer
            Dim strEntered_value As String
            Dim strCell_name As String
            Dim strType As String
            Dim wsSheet As Worksheet = scSpread_sheet.ActiveWorksheet

            For Each row As DataRow In dsChecklists.Tables(0).Rows
                ' A DBNull question_note becomes empty, and the row is then skipped by the check
                ' below.
                strQuestion_note = CStr(IIf(IsDBNull(row("question_note")), "", row("question_note")))

                ' Only checklist rows whose record_link is an activity placed by map_activities
                ' are mapped, because the column number comes from dictColumn_map.
                If Not String.IsNullOrEmpty(strQuestion_note) AndAlso dictColumn_map.ContainsKey(CInt(row("record_link"))) Then
                    intColumn = dictColumn_map(CInt(row("record_link")))
                    strEntered_value = CStr(IIf(IsDBNull(row("entered_value")), "", row("entered_value")))
                    intRecord_no = CInt(row("record_no"))

                    Select Case strQuestion_note
                        Case "timestamp"
                            ' The cell name is the field's base name plus the activity's column.
                            ' For example, a "timestamp" row linked to the activity in column 2
                            ' targets strTimestamp_cell_name & "_2".
                            strCell_name = strTimestamp_cell_name & "_" & intColumn.ToString
                            strType = "datetime"
                        Case "comment"
                            strCell_name = strComment_cell_name & "_" & intColumn.ToString
                            strType = "text"
                            If String.IsNullOrEmpty(strEntered_value) Then
                                Try
                                    ' An empty comment is filled from get_comment_data, using the
                                    ' activity's other_record_link. If the activity has no link,
                                    ' the dictionary lookup throws and the comment stays empty. A
                                    ' failed call also leaves it empty.
                                    strEntered_value = get_comment_data(dictOther_record_link_map(CInt(row("record_link"))))
                                Catch ex As Exception
                                    strEntered_value = ""
                                End Try
                            End If
                        Case "w1_1"
                            strCell_name = strW1_1_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "w1_2"
                            strCell_name = strW1_2_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "w2_1"
                            strCell_name = strW2_1_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "w2_2"
                            strCell_name = strW2_2_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "w3_1"
                            strCell_name = strW3_1_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "w3_2"
                            strCell_name = strW3_2_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "fgrad1"
                            strCell_name = strFgrad1_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "fgrad2"
                            strCell_name = strFgrad2_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "fgradavg"
                            strCell_name = strFgradavg_cell_name & "_" & intColumn.ToString
                            strType = "numeric"
                        Case "test_date"
                            ' test_date has no column suffix, so every activity's test_date row
                            ' targets the same cell. Only the first such row claims it through
                            ' dictCell_map.
                            strCell_name = strTest_date_cell_name
                            strType = "datetime"
                        Case Else
                            ' Other question notes have no cell in the template.
                            Continue For
                    End Select

                    ' The first checklist row for a given cell name wins, and later rows for that
                    ' name are ignored. No entry is made when the template lacks the cell.
                    If Not dictCell_map.ContainsKey(strCell_name) Then
                        Dim objCell As Cell = get_cell_by_name(strCell_name, wsSheet.Workbook)
                        If objCell IsNot Nothing Then
                            ' The cell is tied to its checklist record_no even when no value is
                            ' written into it below.
                            dictCell_map.Add(strCell_name, intRecord_no)

                            ' A value is written only when one was entered and
                            ' load_checklist_to_cell accepts this question note.
                            If Not String.IsNullOrEmpty(strEntered_value) AndAlso load_checklist_to_cell(strQuestion_note) Then
                                If strType = "datetime" Then
                                    Try
                                        ' If the text cannot be parsed as a date, CDate throws and
                                        ' the raw text goes into the cell instead.
                                        objCell.SetValue(CDate(strEntered_value))
                                    Catch ex As Exception
                                        objCell.SetValue(strEntered_value)
                                    End Try
                                ElseIf strType = "numeric" Then
                                    Try
                                        ' If StringToDouble throws, the unparsed text is stored,
                                        ' so the entered value is still shown.
                                        objCell.SetValue(StringToDouble(strEntered_value))
                                    Catch ex As Exception
                                        objCell.SetValue(strEntered_value)
                                    End Try
                                Else
                                    objCell.SetValue(strEntered_value)
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - map_checklists, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub map_activities()
        Try
            ' Only the checklist map items are reset here. dictColumn_map and
            ' dictOther_record_link_map are added to and never cleared in this method.
            lstChecklistMapItem.Clear()

            If ds_is_valid(dsActivities) Then
                Dim strMachine_id As String
                Dim strPart_type_id As String
                Dim intStatus As Integer
                Dim intColumn As Integer
                Dim row As DataRow
                Dim objCell As Cell

                For i As Integer = 0 To dsActivities.Tables(0).Rows.Count - 1
                    row = dsActivities.Tables(0).Rows(i)
                    ' Activities fill the template columns in row order, starting at 1. For
                    ' example, the third row (i = 2) goes to column 3 and its cells status_3,
                    ' line_3 and so on.
                    intColumn = i + 1

                    ' A duplicate record_no makes Add throw. The outer catch then logs it, and the
                    ' remaining rows are not mapped.
                    dictColumn_map.Add(CInt(row("record_no")), intColumn)

                    ' A DBNull link is replaced by -1, so only activities that have a link get an
                    ' entry.
                    If IIf(IsDBNull(row("other_record_link")), -1, row("other_record_link")) <> -1 Then
                        dictOther_record_link_map.Add(CInt(row("record_no")), CInt(row("other_record_link")))
                    End If

                    strMachine_id = CStr(IIf(IsDBNull(row("machine_id")), "", row("machine_id")))
                    strPart_type_id = CStr(IIf(IsDBNull(row("part_type_id")), "", row("part_type_id")))
                    ' A DBNull status is written to the cell as 0.
                    intStatus = CInt(IIf(IsDBNull(row("status")), 0, row("status")))

                    If Not String.IsNullOrEmpty(strMachine_id) Then
                        objCell = get_cell_by_name("line_" & intColumn.ToString, scSpread_sheet.ActiveWorksheet.Workbook)
                        If objCell IsNot Nothing Then
                            objCell.SetValue(strMachine_id)
                        End If
                    End If

                    If Not String.IsNullOrEmpty(strPart_type_id) Then
                        objCell = get_cell_by_name("part_type_" & intColumn.ToString, scSpread_sheet.ActiveWorksheet.Workbook)
                        If objCell IsNot Nothing Then
                            Dim strPart_type_description As String
                            Dim strPart_description As String

                            Try
                                ' Reads the description from the first row of the service result.
                                ' Any failure, such as an empty table, leaves the description
                                ' empty.
                                strPart_type_description = CStr(objws.fensavo_get_part_type_by_id(StrCompany_id, StrCompany_key, strPart_type_id).Tables(0).Rows(0)("part_type_description"))
                            Catch ex As Exception
                                strPart_type_description = ""
                            End Try

                            If Not String.IsNullOrEmpty(strPart_type_description) Then
                                ' With a part type "PT1" described as "Ring", the cell shows
                                ' "PT1/Ring". Without a description, it shows only "PT1".
                                objCell.SetValue(strPart_type_id & "/" & strPart_type_description)
                            Else
                                objCell.SetValue(strPart_type_id)
                            End If

                            Try
                                ' A DBNull part_no makes CStr throw, which is caught here and
                                ' gives an empty part description.
                                strPart_description = CStr(objws.fensavo_get_part_from_part_no(StrCompany_id, StrCompany_key, CStr(row("part_no"))).Tables(0).Rows(0)("part_description"))
                            Catch ex As Exception
                                strPart_description = ""
                            End Try

                            ' The two items are added only for activities whose part type cell
                            ' exists. They pair the activity record_no with the part description
                            ' ("tag") and the part type description ("dimension").
                            lstChecklistMapItem.Add(New ChecklistMapItem(CInt(row("record_no")), "tag", strPart_description))
                            lstChecklistMapItem.Add(New ChecklistMapItem(CInt(row("record_no")), "dimension", strPart_type_description))
                        End If
                    End If

                    ' The status cell is always written when it exists, so an activity with no
                    ' status shows 0.
                    objCell = get_cell_by_name("status_" & intColumn.ToString, scSpread_sheet.ActiveWorksheet.Workbook)
                    If objCell IsNot Nothing Then
                        objCell.SetValue(intStatus)
                    End If

                    objCell = get_cell_by_name("customer_" & intColumn.ToString, scSpread_sheet.ActiveWorksheet.Workbook)
                    ' The customer is looked up from part_no only when part_no is not DBNull.
                    If objCell IsNot Nothing AndAlso Not IsDBNull(row("part_no")) Then
                        objCell.SetValue(get_customer(CStr(row("part_no"))))
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - map_activities, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub map_other()
        Try
            ' The single operator cell gets the current employee. The cell is left untouched when
            ' the template lacks it.
            Dim objCell As Cell = get_cell_by_name("operator", scSpread_sheet.ActiveWorksheet.Workbook)
            If objCell IsNot Nothing Then
                objCell.SetValue(strEmployee)
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - map_other, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoad_data_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            ' On a load error the handler returns before the lines below enable the spreadsheet
            ' and the OK button.
            If e.Error IsNot Nothing Then
                MsgBox("Error occurred while loading data. See logg for more information.", MsgBoxStyle.Exclamation, "Load")
                Return
            End If
            ' map_activities has to run first, because map_checklists finds each activity's column
            ' and comment link in the dictionaries it fills.
            map_activities()
            map_checklists()
            map_other()

            scSpread_sheet.Enabled = True
            ' The OK button is enabled only when bolEditable is set, so a read-only form can show
            ' the data but not save it.
            If bolEditable Then
                btnOk.Enabled = True
            End If

            If ds_is_valid(dsActivities) Then
                ' The template has six activity columns, so adding a test is allowed only while
                ' fewer than six activities exist. When dsActivities is not valid, the button is
                ' left as it was.
                If dsActivities.Tables(0).Rows.Count < 6 Then
                    btnAdd_test.Enabled = True
                Else
                    btnAdd_test.Enabled = False
                End If
            End If

            ' The mapping methods write into cells, so the modified flag is cleared here. This
            ' keeps the loaded data from counting as an unsaved user edit.
            scSpread_sheet.Modified = False
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - bgwLoad_data_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Error occurred while loading data. See logg for more information.", MsgBoxStyle.Exclamation, "Load")
        End Try
    End Sub

    Private Function get_cell_by_name(ByVal strName As String, ByVal workbook As IWorkbook) As Cell
        Try
            ' Returns the first cell of the defined name's range. Any exception, such as for a
            ' name the workbook does not define, ends in the catch and gives Nothing.
            Return workbook.DefinedNames.GetDefinedName(strName).Range(0)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOk.Click
        Try
            ' Commits a value the user is still typing into a cell, so the validation and saves
            ' below read it.
            scSpread_sheet.CloseCellEditor(DevExpress.XtraSpreadsheet.CellEditorEnterValueMode.Default)

            ' AndAlso stops at the first False. An invalid status saves nothing. A refused
            ' confirmation or a failed status save skips the checklists. The result of
            ' save_test_date is not checked before the form closes.
            If validate_status() AndAlso save_test_status() AndAlso save_checklists() Then
                save_test_date()
                Close()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf4_perform - btnOk_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Function validate_status() As Boolean
        For Each kvp As KeyValuePair(Of Integer, Integer) In dictColumn_map
            Dim intStatus As Integer
            Dim objCell As Cell

            objCell = get_cell_by_name("status_" & CStr(kvp.Value), scSpread_sheet.ActiveWorksheet.Workbook)
            ' Empty status cells are not checked and pass. save_test_status sends them as 0.
            If objCell IsNot Nothing AndAlso Not String.IsNullOrEmpty(objCell.DisplayText) Then
                ' The displayed text must be a whole number, so text such as "x" or "3.5" is
                ' rejected with the typed text in the message.
                If Integer.TryParse(objCell.DisplayText, intStatus) Then
                    If Not status_is_valid(intStatus) Then
                        MsgBox("Status " & intStatus.ToString & " är ogiltlig. Var god ange en giltlig status.", MsgBoxStyle.Exclamation, "Status")
                        Return False
                    End If
                Else
                    MsgBox("Status " & objCell.DisplayText & " är ogiltlig. Var god ange en giltlig status.", MsgBoxStyle.Exclamation, "Status")
                    Return False
                End If
            End If
        Next

        Return True
    End Function

    Private Function status_is_valid(ByVal intStatus As Integer) As Boolean
        ' Only 0, 1, 3 and 4 are accepted, so a status of 2 or any other value stops the save.
        Select Case intStatus
            Case 0
                Return True
            Case 1
                Return True
            Case 3
                Return True
            Case 4
                Return True
            Case Else
                Return False
        End Select
    End Function

    Private Function save_test_status() As Boolean
        Dim bolSaved As Boolean = True
        Try
            Dim wsSheet As Worksheet = scSpread_sheet.ActiveWorksheet
            Dim objCell As Cell
            Dim intStatus As Integer = 0
            Dim bolHas_status_0 As Boolean = False
            Dim bolHas_status_3_or_4 As Boolean = False
            ' Starts as True and is cleared by any status other than 3. With no activities at all,
            ' the overall status therefore ends up as 3.
            Dim bolAll_status_3 As Boolean = True
            Dim objTest_return As FensavoReturnData
            Dim dictActivity_status As New Dictionary(Of Integer, Integer)

            For Each kvp As KeyValuePair(Of Integer, Integer) In dictColumn_map
                ' An empty status cell is sent as status 0.
                intStatus = 0
                objCell = get_cell_by_name("status_" & CStr(kvp.Value), wsSheet.Workbook)
                ' A status that is not a whole number also becomes 0, because TryParse sets the
                ' value to 0 when it fails.
                If objCell IsNot Nothing AndAlso Not String.IsNullOrEmpty(objCell.DisplayText) AndAlso Not Integer.TryParse(objCell.DisplayText, intStatus) Then
                    intStatus = 0
                End If

                If intStatus = 0 Then
                    bolHas_status_0 = True
                End If

                If intStatus <> 3 Then
                    bolAll_status_3 = False
                End If

                If intStatus = 4 Or intStatus = 3 Then
                    bolHas_status_3_or_4 = True
                End If

                dictActivity_status.Add(kvp.Key, intStatus)
            Next

            ' Any open activity keeps the test open. For example, {1, 0} gives 0, {3, 3} gives 3,
            ' {1, 3, 4} gives 4 and {1, 1} gives 1.
            If bolHas_status_0 Then
                intStatus = 0
            ElseIf bolAll_status_3 Then
                intStatus = 3
            ElseIf bolHas_status_3_or_4 Then
                intStatus = 4
            Else
                intStatus = 1
            End If

            ' The confirmation is asked only when the test will be closed, which means a non-zero
            ' overall status. Answering No returns False, so the checklists are not saved and the
            ' form stays open. The per-activity statuses are sent only after this point.
            If (intStatus = 1 Or intStatus = 3 Or intStatus = 4) AndAlso MessageBox.Show("Alla aktiviteter i testet är avslutad och testet kommer att stängas." & vbCrLf & "Är all angiven data korrekt?", "Test avslutas", MessageBoxButtons.YesNo) = DialogResult.No Then
                Return False
            End If

            ' Each activity's status is sent on its own, after the overall status is known.
            For Each kvpActivity As KeyValuePair(Of Integer, Integer) In dictActivity_status
                ' The activities and the whole test are updated through the same service function,
                ' each with its own record_no.
                Dim objSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
                Dim objReturn As New FensavoReturnData

                objSend.AddValue("record_no", kvpActivity.Key)
                objSend.AddValue("who", strEmployee)
                ' The finished date is the local time at the moment of sending, formatted as text.
                objSend.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                objSend.AddValue("status", kvpActivity.Value)

                objReturn = objSend.Execute()
                If objReturn.call_code <> 0 Then
                    logg("frmInternal_activities_sf4_perform.save_test_status : Error returned from fensavo_update_internal_activity_action_list_status, message : " & objReturn.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ' A failed update is logged and the loop carries on, so the remaining
                    ' activities are still sent.
                    bolSaved = False
                End If
            Next

            Dim objTest_send As New FensavoJsonSendData(FensavoJsonFunctions.Functions.fensavo_update_internal_activity_action_list_status)
            objTest_return = New FensavoReturnData

            ' The overall status goes to the test's own record, intMother_record_no, after every
            ' activity has been sent.
            objTest_send.AddValue("record_no", intMother_record_no)
            objTest_send.AddValue("who", strEmployee)
            objTest_send.AddValue("finished_date", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            objTest_send.AddValue("status", intStatus)

            objTest_return = objTest_send.Execute()
            If objTest_return.call_code <> 0 Then
                logg("frmInternal_activities_sf4_perform.save_test_status : Error returned from fensavo_update_internal_activity_action_list_status, message : " & objTest_return.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                bolSaved = False
            End If
        Catch ex As Exception
            logg("Exception in frminternal_activities_sf4_perform - save_test_status, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End Try

        ' Service errors and exceptions are logged and make the function return False, so
        ' btnOk_Click does not continue with save_checklists after a failed update.
        Return bolSaved
    End Function

End Class
