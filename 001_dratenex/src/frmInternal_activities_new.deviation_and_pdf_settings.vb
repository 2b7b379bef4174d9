' Drives the checklist grid of the internal-activities form. It checks whether every row holds an
' acceptable answer, swaps in the input pad and PDF view that fit the focused row, and records
' deviation notes on the server. It also saves the current PDF zoom and scroll back to the server
' and the grid, adds a read-only status column, and shows or hides the PDF panel. Several members
' share form state. check_if_finished leaves its verdict in bolCompleted and intStatus. The focus
' handler and the show/hide button share bolShow_pdf. The focus handler keeps previous_row_handle
' to tell which way the user is moving through the rows.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports Newtonsoft.Json
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every data row and stops at the first row that fails its check, setting bolCompleted
    ''' to False and intStatus to -1. If all rows pass, bolCompleted ends True. If an exception
    ''' occurs, both fields keep whatever values they held when it was thrown.
    ''' </summary>
    Private Sub check_if_finished()
        Try
            Dim strEntered_value As String
            Dim strException_note As String
            Dim dblUpper_limit As Double
            Dim dblLower_limit As Double
            Dim dblValue As Double
            Dim intChecklist_status As Integer = -1 'find status of row
            Dim intVerify_with As Integer
            Dim bolAllow_outside_limit As Boolean
            For i As Integer = 0 To gvLines.DataRowCount - 1
                ' A null cell turns into a neutral default. Empty text counts as no answer, and a
                ' null limit becomes Double.MaxValue or Double.MinValue, so that side is never
                ' exceeded.
                Dim intRow_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(i, "input_type")), 0, gvLines.GetRowCellValue(i, "input_type"))
                strEntered_value = IIf(IsDBNull(gvLines.GetRowCellValue(i, "entered_value")), "", gvLines.GetRowCellValue(i, "entered_value"))
                strException_note = IIf(IsDBNull(gvLines.GetRowCellValue(i, "exception_note")), "", gvLines.GetRowCellValue(i, "exception_note"))
                dblUpper_limit = IIf(IsDBNull(gvLines.GetRowCellValue(i, "upper_reasonable_limit")), Double.MaxValue, gvLines.GetRowCellValue(i, "upper_reasonable_limit"))
                dblLower_limit = IIf(IsDBNull(gvLines.GetRowCellValue(i, "lower_reasonable_limit")), Double.MinValue, gvLines.GetRowCellValue(i, "lower_reasonable_limit"))
                intChecklist_status = IIf(IsDBNull(gvLines.GetRowCellValue(i, "checklist_status")), -1, gvLines.GetRowCellValue(i, "checklist_status"))
                intVerify_with = IIf(IsDBNull(gvLines.GetRowCellValue(i, "verify_with")), -1, gvLines.GetRowCellValue(i, "verify_with"))
                bolAllow_outside_limit = IIf(IsDBNull(gvLines.GetRowCellValue(i, "allow_outside_reasonable_limit")), False, gvLines.GetRowCellValue(i, "allow_outside_reasonable_limit"))
                If intRow_type = 0 Or intRow_type = 1 Or intRow_type = 2 Then
                    If Not String.IsNullOrEmpty(strEntered_value) Then
                        ' A comma is read as a decimal point, so "3,5" parses as 3.5 whatever the
                        ' machine culture. Text that is not a number skips the limit checks and
                        ' only has to be non-empty.
                        If Double.TryParse(strEntered_value.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, dblValue) Then
                            ' With limits 10 and 20, an entry of 25 fails here unless the row sets
                            ' allow_outside_reasonable_limit, in which case it passes.
                            If dblValue > dblUpper_limit Then
                                If Not bolAllow_outside_limit Then
                                    bolCompleted = False
                                    intStatus = -1
                                    Exit Sub
                                End If
                            End If

                            If dblValue < dblLower_limit Then
                                If Not bolAllow_outside_limit Then
                                    bolCompleted = False
                                    intStatus = -1
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If
                    ' Numeric and yes/no rows need either an entered value or an exception note. A
                    ' note alone is enough.
                    If strEntered_value = "" And strException_note = "" Then
                        bolCompleted = False
                        intStatus = -1
                        Exit Sub
                    End If
                ElseIf intRow_type = 3 Then
                    ' Text rows that verify against a part number or work order must match one
                    ' through contains_part_no or contains_work_order. An exception note does not
                    ' excuse them. Every other text row needs a value or a note.
                    Select Case intVerify_with
                        Case VerifyWith.Enum_part_number
                            If Not contains_part_no(strEntered_value) Then
                                bolCompleted = False
                                intStatus = -1
                                Exit Sub
                            End If
                        Case VerifyWith.Enum_work_order
                            If Not contains_work_order(strEntered_value) Then
                                bolCompleted = False
                                intStatus = -1
                                Exit Sub
                            End If
                        Case Else
                            If strEntered_value = "" And strException_note = "" Then
                                bolCompleted = False
                                intStatus = -1
                                Exit Sub
                            End If
                    End Select
                ElseIf intRow_type = 4 Then
                ElseIf intRow_type = 5 Then
                    Dim timeValue As DateTime
                    ' Timestamp rows pass with an exception note. Without one, the entry must
                    ' parse as a date, and an empty entry fails. bolCompleted is assigned along
                    ' the way but is settled only after the loop.
                    If strException_note = "" Then
                        bolCompleted = DateTime.TryParse(strEntered_value, timeValue)
                        If Not bolCompleted Then
                            intStatus = -1
                            Exit Sub
                        End If
                    End If
                ElseIf intRow_type = 6 Then
                    Dim timeValue As DateTime
                    If strException_note = "" Then
                        bolCompleted = DateTime.TryParse(strEntered_value, timeValue)
                        If Not bolCompleted Then
                            intStatus = -1
                            Exit Sub
                        End If
                    End If
                End If

                ' Once intStatus reaches 4, later rows cannot overwrite it. Otherwise it follows
                ' each row's checklist_status, so statuses 1, 4, 2 end at 4, and statuses 1, 3, 2
                ' end at 2.
                If intStatus <> 4 Then
                    intStatus = intChecklist_status
                End If

            Next
            bolCompleted = True
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - check_if_finished, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every focused-row change, including the ones its own SendKeys calls cause. It sets
    ''' up the PDF panel and the matching input pad, locks or unlocks the controls, and steps past
    ''' rows the user cannot type into.
    ''' </summary>
    Public Sub gvGrid_view_Selection_Changed(sender As Object, e As FocusedRowChangedEventArgs) Handles gvLines.FocusedRowChanged
        Try
            Dim inputDir As String = fileManager.Folder
            Dim intInput_type As Integer = -1
            Dim bolShow_file As Boolean = False
            Dim bolUser_can_write_input As Boolean = False
            Dim intRecord_no As Integer
            Dim strScanDirectory As String
            If (Not IsDBNull(gvLines.GetRowCellValue(e.FocusedRowHandle, "show_pdf"))) Then
                bolShow_file = gvLines.GetRowCellValue(e.FocusedRowHandle, "show_pdf")
            End If
            ' A row flagged show_pdf always opens the panel. Other rows follow bolShow_pdf, the
            ' user's last choice from btnShow_hide_pdf_Click.
            If bolShow_file Then
                scSplitContainer.Panel1Collapsed = False
            Else
                scSplitContainer.Panel1Collapsed = Not bolShow_pdf
            End If

            Dim pdf As PDFSettings = getPdfForCurrentRow()
            set_pdf_new(pdf)


            intInput_type = IIf(IsDBNull(gvLines.GetRowCellValue(e.FocusedRowHandle, "input_type")), -1, gvLines.GetRowCellValue(e.FocusedRowHandle, "input_type"))
            intRecord_no = IIf(IsDBNull(gvLines.GetRowCellValue(e.FocusedRowHandle, "record_no")), -1, gvLines.GetRowCellValue(e.FocusedRowHandle, "record_no"))


            Select Case intInput_type
                Case -1 'nothing selected
                Case 0 'Keypad
                    set_key_pad(keypad)
                Case 1 'Yes_No, NO is a deviation
                    yes_no_pad.Deviation_on_no = True
                    set_key_pad(yes_no_pad)
                Case 2 'Yes_No, YES is a deviation
                    yes_no_pad.Deviation_on_no = False
                    set_key_pad(yes_no_pad)
                Case 3 'Input text - can not be skipped
                    text_input.AllowSkip = False
                    set_key_pad(text_input)
                Case 4 'Input text - can be skipped.
                    text_input.AllowSkip = True
                    set_key_pad(text_input)
                Case 5 'Input_timestamp
                    timestamp.ShowSeconds = True
                    ' The parsed entry goes straight into the pad's CurrentValue. If there is no
                    ' valid stored time, the pad starts at the current time.
                    If Not DateTime.TryParse(IIf(IsDBNull(gvLines.GetRowCellValue(e.FocusedRowHandle, "entered_value")), "", gvLines.GetRowCellValue(e.FocusedRowHandle, "entered_value")), timestamp.CurrentValue) Then
                        timestamp.CurrentValue = Now()
                    End If
                    set_key_pad(timestamp)
                Case 6 'Input_timestamp_without_seconds
                    timestamp.ShowSeconds = False

                    If Not DateTime.TryParse(IIf(IsDBNull(gvLines.GetRowCellValue(e.FocusedRowHandle, "entered_value")), "", gvLines.GetRowCellValue(e.FocusedRowHandle, "entered_value")), timestamp.CurrentValue) Then
                        timestamp.CurrentValue = Now()

                    End If
                    set_key_pad(timestamp)
                Case 7 'Rows that handle file upload
                    Try

                        strScanDirectory = IIf(IsDBNull(gvLines.GetRowCellValue(e.FocusedRowHandle, "input_scan_directory")), "", gvLines.GetRowCellValue(e.FocusedRowHandle, "input_scan_directory"))
                    Catch ex As Exception
                        strScanDirectory = ""
                    End Try
                    file_scanner.ScanFolder = strScanDirectory
                    set_key_pad(file_scanner)
                Case 8 'Display "Complete action"-button
                    set_key_pad(no_input)
                    bolUser_can_write_input = True
                Case 9 'Display text
                    set_key_pad(no_input)
                Case 10
                    ' A null list reference becomes -1. The list values are only loaded when
                    ' listManager exists, but the stored entry is always handed to the pad.
                    Dim listNo as Integer
                    listNo = IIf(IsDBNull(gvLines.GetRowCellValue(e.FocusedRowHandle, "list")), -1, gvLines.GetRowCellValue(e.FocusedRowHandle, "list"))

                    If listManager IsNot Nothing then
                        Dim list = listManager.GetList(listNo)
                        list_input.SetListValues(list, listNo)
                    end if

                    Dim enteredValue = IIf(IsDBNull(gvLines.GetRowCellValue(e.FocusedRowHandle, "entered_value")), "", gvLines.GetRowCellValue(e.FocusedRowHandle, "entered_value"))
                    list_input.entered_value = enteredValue

                    set_key_pad(list_input)
                Case 11
                    set_key_pad(no_input)
                Case 12
                    measurement_input.record_no = intRecord_no
                    measurement_input.Current_checklist = dsChecklist
                    measurement_input.Employee = strEmployee_number
                    set_key_pad(measurement_input)
            End Select
            toggle_deviation_button()

            update_control_editability(Not IsRowLocked(e.FocusedRowHandle))

            gvLines.FocusedColumn = gvLines.Columns("entered_value")
            gvLines.Focus()

            ' A row is skipped when it shows the "Complete action" button, or when allow_user_edit
            ' is False. A null allow_user_edit counts as editable.
            bolUser_can_write_input = (bolUser_can_write_input Or Not IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.FocusedRowHandle, "allow_user_edit")), True, gvLines.GetRowCellValue(gvLines.FocusedRowHandle, "allow_user_edit")))
            If bolUser_can_write_input Then 'navigate on arrow keys if not
                ' Comparing against the previous row gives the direction of travel, and the same
                ' arrow key is sent again. previous_row_handle is set to the row that key should
                ' reach, so the next run keeps the same direction. For example, moving from row 3
                ' onto a skipped row 4 sends DOWN and stores 5.
                If previous_row_handle < gvLines.GetSelectedRows()(0) Then
                    If gvLines.GetSelectedRows().GetValue(0) < gvLines.RowCount() Then
                        gvLines.Focus()
                        SendKeys.Send("{DOWN}")
                        previous_row_handle = gvLines.GetSelectedRows()(0) + 1
                    End If
                ElseIf gvLines.GetSelectedRows().GetValue(0) > 0 Then
                    gvLines.Focus()
                    SendKeys.Send("{UP}")
                    previous_row_handle = gvLines.GetSelectedRows()(0) - 1
                End If
            Else
                previous_row_handle = gvLines.GetSelectedRows()(0)
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - gvLines_Selection_Changed, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The deviation button on the keypad and the yes/no pad is enabled only while the focused row
    ''' has no entered value. With no focused data row, or after an exception, it is enabled.
    ''' </summary>
    Private Sub toggle_deviation_button()
        Try
            If gvLines.GetFocusedDataRow() IsNot Nothing Then
                If IsDBNull(gvLines.GetFocusedDataRow()("entered_value")) OrElse String.IsNullOrEmpty(gvLines.GetFocusedDataRow()("entered_value")) Then
                    keypad.btnDeviation.Enabled = True
                    yes_no_pad.btnDeviation.Enabled = True
                Else
                    keypad.btnDeviation.Enabled = False
                    yes_no_pad.btnDeviation.Enabled = False
                End If
            Else
                yes_no_pad.btnDeviation.Enabled = True
                keypad.btnDeviation.Enabled = True
            End If
        Catch ex As Exception
            If keypad IsNot Nothing Then
                yes_no_pad.btnDeviation.Enabled = True
                keypad.btnDeviation.Enabled = True
            End If
            logg("Exception in frmInternal_activities_new - toggle_deviation_button, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shared by the deviation button of five input pads. It prompts for an exception note on the
    ''' first selected row and stores it on the server before the grid.
    ''' </summary>
    Private Sub btnDeviation_Click() Handles keypad.DeviationPressed, yes_no_pad.DeviationPressed, text_input.DeviationPressed, timestamp.DeviationPressed, file_scanner.DeviationPressed
        Try
            Dim strException_note As String = ""
            Dim frmKeyboard As New frmKeyboard
            Dim intRecord_no As Integer = -1
            Dim i As Integer
            Dim strDeviation_text = ""

            If gvLines.GetSelectedRows.Length > 0 Then
                i = gvLines.GetSelectedRows()(0)
                intRecord_no = IIf(IsDBNull(gvLines.GetRowCellValue(i, "record_no")), -1, gvLines.GetRowCellValue(i, "record_no"))
                ' The row's own deviation_text is the prompt, or the question text if that is
                ' blank. The same text names the row in the failure message.
                strDeviation_text = IIf(IsDBNull(gvLines.GetRowCellValue(i, "deviation_text")), "", gvLines.GetRowCellValue(i, "deviation_text"))
                If strDeviation_text.Trim = "" Then
                    strDeviation_text = IIf(IsDBNull(gvLines.GetRowCellValue(i, "question")), "", gvLines.GetRowCellValue(i, "question"))
                End If
                strException_note = IIf(IsDBNull(gvLines.GetRowCellValue(i, "exception_note")), "", gvLines.GetRowCellValue(i, "exception_note"))

                ' Rows without a record_no cannot be matched on the server, so no prompt is shown
                ' for them.
                If intRecord_no >= 0 Then
                    frmKeyboard.show_input_form(strException_note, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 2000, "Fensavo - eTouch", strDeviation_text, 0, 0, Nothing, "", Nothing, Nothing, strException_note, False, False, Nothing, Nothing, False, False, False, 0, "", False)

                    ' The code sends whatever strException_note holds after the input form
                    ' returns. An empty note sends nothing and leaves the grid unchanged.
                    If Not String.IsNullOrEmpty(strException_note) Then
                        Dim objRA As New FensavoJsonSendData(FensavoJsonFunctions.Functions.internal_activities_set_deviation)
                        Dim objRet As New FensavoReturnData()
                        objRA.AddValue("record_no", intRecord_no)
                        objRA.AddValue("deviation", strException_note)
                        objRet = objRA.Execute
                        ' A note the server did not store is reported as the row's failed save,
                        ' and the grid is left as it was.
                        If objRet.call_code <> 0 Then
                            logg("frmInternal_activities_new.btnDeviation_click : Returnvalue from call to internal_activities_set_deviation was :" & objRet.call_message)
                            MsgBox(tlFensavo.Tl(4378) + " " + strDeviation_text, vbExclamation)
                            Exit Sub
                        End If
                        ' The cell is only written after the server accepted the note. The ENTER
                        ' key then moves the grid on, which triggers the focus handler again.
                        gvLines.SetRowCellValue(i, "exception_note", strException_note)
                        gvLines.Focus()
                        SendKeys.Send("{ENTER}")
                    End If
                End If
            Else
                MsgBox(tlFensavo.Tl(3346) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2570))
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnDeviation_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub gvGrid_view_ShowCustomization(sender As Object, e As EventArgs) Handles gvLines.ShowCustomizationForm
        Try
            ' Lists the hidden columns in the grid's column chooser alphabetically.
            CType(gvLines.CustomizationForm, DevExpress.XtraEditors.Customization.CustomizationFormBase).ActiveListBox.SortOrder = Windows.Forms.SortOrder.Ascending
        Catch ex As Exception
            logg("Exception in ucOverviewTable - gvGrid_view_ShowCustomization, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the viewer's current zoom and scroll positions and stores them on the server and in
    ''' the grid rows that use this PDF. Nothing is saved unless a document is open and
    ''' currentPDFSetting is set.
    ''' </summary>
    Private Sub btnSave_pdf_settings_Click(sender As Object, e As EventArgs) Handles btnSave_pdf_settings.Click
        Try
            If pdfViewer.IsDocumentOpened Then
                Dim newZoom As Single = pdfViewer.ZoomFactor
                Dim newVertical_scroll As Single = pdfViewer.VerticalScrollPosition
                Dim newHorizontal_scroll As Single = pdfViewer.HorizontalScrollPosition
                If currentPDFSetting IsNot Nothing Then
                    ' A record_no updates the action-list view. A row_number as well also updates
                    ' the checklist line, which is identified by record_link and row_number.
                    If currentPDFSetting.record_no <> -1 Then
                        objws.fensavo_update_internal_activity_action_list_checklists_pdf_view(StrCompany_id, StrCompany_key, currentPDFSetting.record_no, newZoom, newVertical_scroll, newHorizontal_scroll)
                        If currentPDFSetting.row_number <> -1 Then
                            logg("frmInternal_activities_new - btnSave_pdf_settings: record_link = " & currentPDFSetting.record_link.ToString & ", row_id = " & currentPDFSetting.row_number.ToString & " newZoom = " & newZoom.ToString & ", newVertical_scroll = " & newVertical_scroll.ToString & ", newHorizontal_scroll = " & newHorizontal_scroll.ToString)
                            objws.fensavo_update_checklist_lines_pdf_view(StrCompany_id, StrCompany_key, currentPDFSetting.record_link, currentPDFSetting.row_number, newZoom, newVertical_scroll, newHorizontal_scroll)
                        End If
                    End If
                    ' A standard PDF is shared by every row whose master_document_link matches and
                    ' which has no document_link of its own, with null read as -1. All those rows
                    ' get the new view, so moving between them keeps it. Otherwise only the row
                    ' the setting came from changes.
                    If currentPDFSetting.bolStandard_pdf Then
                        Dim rowCount As Integer = gvLines.RowCount()
                        For i As Integer = 0 To rowCount
                            If IIf(IsDBNull(gvLines.GetRowCellValue(i, "master_document_link")), -1, gvLines.GetRowCellValue(i, "master_document_link")) = currentPDFSetting.document_record_link AndAlso IIf(IsDBNull(gvLines.GetRowCellValue(i, "document_link")), -1, gvLines.GetRowCellValue(i, "document_link")) = -1 Then
                                gvLines.SetRowCellValue(i, "zoom", newZoom)
                                gvLines.SetRowCellValue(i, "vertical_scroll", newVertical_scroll)
                                gvLines.SetRowCellValue(i, "horizontal_scroll", newHorizontal_scroll)
                            End If
                        Next
                    Else
                        gvLines.SetRowCellValue(currentPDFSetting.row, "zoom", newZoom)
                        gvLines.SetRowCellValue(currentPDFSetting.row, "vertical_scroll", newVertical_scroll)
                        gvLines.SetRowCellValue(currentPDFSetting.row, "horizontal_scroll", newHorizontal_scroll)
                    End If
                End If
            Else
                DebugBox("PDF need to be shown in order to save.")
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities - btnSave_pdf_settings_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a visible, read-only string column named row_status. Its cells are unbound, so the data
    ''' source does not supply their values.
    ''' </summary>
    Private Sub add_unbound_status_column()
        Try
            Dim unboundStatusColumn As DevExpress.XtraGrid.Columns.GridColumn = gvLines.Columns.AddVisible("row_status", "RowStatus")
            unboundStatusColumn.UnboundType = DevExpress.Data.UnboundColumnType.String
            unboundStatusColumn.OptionsColumn.AllowEdit = False
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - add_unbound_status_column, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the PDF panel and remembers the choice in bolShow_pdf for rows without a show_pdf
    ''' flag.
    ''' </summary>
    Private Sub btnShow_hide_pdf_Click(sender As Object, e As EventArgs) Handles btnShow_hide_pdf.Click
        Try
            If scSplitContainer.Panel1Collapsed = True Then
                scSplitContainer.Panel1Collapsed = False
            Else
                scSplitContainer.Panel1Collapsed = True
            End If
            bolShow_pdf = Not scSplitContainer.Panel1Collapsed
            ' Saves the splitter as "percent;visible", for example "40;True" while the panel is
            ' shown.
            save_splitter_settings(dblSplitter_distance_percent.ToString & ";" & (Not scSplitContainer.Panel1Collapsed).ToString)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnShow_hide_pdf_Click, message: " & ex.Message)
        End Try
    End Sub

End Class
