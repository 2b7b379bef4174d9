' Handles the on-screen input pads and form start-up for a checklist grid (gvLines) whose rows
' each take an "entered_value". Each pad event edits the first selected row inside
' BeginEdit/EndEdit on the focused DataRow and calls CancelEdit if an exception occurs. Navigation
' moves the grid by sending Up, Down or Enter keystrokes once save_current_row has accepted the
' row. Load prepares the grid in a fixed order: it flags rows without limits, focuses the first
' empty row, shows that row's PDF from dictFiles, then wires CellCalculator objects between rows.
' The shared state is bolComma, press_down_after_save_current_row, bolLoaded and
' currentPDFSetting.
Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form


    Private Sub btnTimestamp_input_Click(input As String) Handles timestamp.InputPressed
        Try
            gvLines.Focus()

            If gvLines.SelectedRowsCount > 0 Then
                ' The lock is checked on the focused row while the value goes into the first
                ' selected row, so this relies on both being the same row, which Focus() and
                ' single-cell selection normally give.
                If Not IsRowLocked(gvLines.FocusedRowHandle) Then
                    gvLines.GetFocusedDataRow.BeginEdit()
                    gvLines.SetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value"), input)
                    gvLines.GetFocusedDataRow.EndEdit()
                Else
                    ' Locked rows are left untouched, and the user gets an information box instead
                    ' of a silent ignore.
                    modShared.JalvonorBoxTouch("Raden är låst och går ej att redigera.", frmJalvonorBoxTouch.Type.Information, "Låst")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnTimestamp_input_Click, message: " & ex.Message)

            ' Rolls back any half-applied BeginEdit so the DataRow does not stay in edit mode
            ' after a failure.
            If gvLines.GetFocusedDataRow IsNot Nothing Then
                gvLines.GetFocusedDataRow.CancelEdit()
            End If
        End Try
    End Sub

    Private Sub btnToggle_negative() Handles keypad.ToggleNegative
        Try
            gvLines.Focus()

            ' Unlike timestamp and text input, a locked row is skipped here without a message.
            If gvLines.SelectedRowsCount > 0 AndAlso Not IsRowLocked(gvLines.FocusedRowHandle) Then
                gvLines.GetFocusedDataRow.BeginEdit()

                ' DBNull becomes "" so the string tests below never meet a null; IIf evaluates
                ' both branches, so the cell is read twice.
                Dim strValue As String = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value"))), "", gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value")))

                ' When a decimal comma is pending and nothing but an optional minus has been
                ' typed, a "0" is added first: "" becomes "0" and then "-0", and "-" becomes "-0"
                ' and then "0".
                If (strValue = "" Or strValue = "-") And bolComma = True Then
                    strValue = strValue & "0"
                End If

                ' Toggles the sign on the text itself: "12,5" becomes "-12,5" and "-3" becomes
                ' "3", and no numeric parse takes place.
                If strValue.StartsWith("-") Then
                    strValue = strValue.Substring(1, strValue.Length - 1)
                Else
                    strValue = "-" & strValue
                End If

                gvLines.SetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value"), strValue)
                ' Clears the pending-comma state so the next toggle does not add another leading
                ' zero.
                bolComma = False

                gvLines.GetFocusedDataRow.EndEdit()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnInput_Click, message: " & ex.Message)

            If gvLines.GetFocusedDataRow IsNot Nothing Then
                gvLines.GetFocusedDataRow.CancelEdit()
            End If
        End Try
    End Sub

    Private Sub btnTextInputPressed_Click() Handles text_input.TextInputPressed
        Try
            gvLines.Focus()

            If gvLines.SelectedRowsCount > 0 Then
                If Not IsRowLocked(gvLines.FocusedRowHandle) Then
                    gvLines.GetFocusedDataRow.BeginEdit()

                    Dim strValue As String = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value"))), "", gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value")))
                    Dim strQuestion As String = IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("question"))), "", gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("question")))

                    ' A new keyboard form is created on each press, so no earlier text or state
                    ' carries over into it.
                    frmKeyboard = New frmKeyboard

                    ' The current value and the row's question text go to the long-text keyboard
                    ' tab, and strValue is passed in both the first and the last argument.
                    frmKeyboard.show_input_form(strValue, "tabpInput_long_text", tlFensavo, , , 100, strDescription, strQuestion, , , , , , , strValue)

                    ' Writes strValue back, then marks the row modified so save_current_row treats
                    ' it as changed.
                    gvLines.SetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value"), strValue)
                    gvLines.Focus()
                    gvLines.SetFocusedRowModified()

                    'Save row
                    save_current_row()

                    ' Sending Enter lets the grid's own Enter handling move on after the save,
                    ' just as the Enter pad does.
                    System.Windows.Forms.SendKeys.Send("{ENTER}")

                    gvLines.GetFocusedDataRow.EndEdit()
                Else
                    modShared.JalvonorBoxTouch("Raden är låst och får ej ändras.", frmJalvonorBoxTouch.Type.Information, "Låst")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnTextInputPressed_Click, message: " & ex.Message)

            If gvLines.GetFocusedDataRow IsNot Nothing Then
                gvLines.GetFocusedDataRow.CancelEdit()
            End If
        End Try
    End Sub

    Private Sub btnSkip_Click() Handles text_input.SkipPressed
        Try
            gvLines.Focus()

            gvLines.GetFocusedDataRow.BeginEdit()

            ' Only a row that is still empty (null or "") is changed, so skipping never overwrites
            ' a value the user has already entered.
            If String.IsNullOrEmpty(IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "entered_value")), "", gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "entered_value"))) Then
                ' A single space is not "", so select_top_empty_row no longer treats a skipped row
                ' as empty, while the value stays blank on screen.
                gvLines.SetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value"), " ")
                gvLines.SetFocusedRowModified()

                gvLines.GetFocusedDataRow.EndEdit()

                save_current_row()
            End If

            ' Enter is sent whether or not the row was empty, so Skip always advances.
            System.Windows.Forms.SendKeys.Send("{ENTER}")
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnSkip_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEnter_Click() Handles keypad.EnterPressed, timestamp.EnterPressed
        Try
            gvLines.Focus()

            ' The grid moves only if the save succeeds, which keeps the focus on a row that failed
            ' to save.
            If save_current_row() Then
                ' press_down_after_save_current_row acts as a one-shot suppressor: when it is
                ' False, this press saves without moving and re-arms the flag, so only the next
                ' press advances.
                If press_down_after_save_current_row Then
                    System.Windows.Forms.SendKeys.Send("{ENTER}")
                Else
                    press_down_after_save_current_row = True
                End If

                ' Clears the pending decimal comma so the next row starts fresh.
                bolComma = False
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnEnter_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves the Up event of all eight input pads, so navigation behaves the same
    ''' whichever pad is shown.
    ''' </summary>
    Private Sub btnUp_Click() Handles keypad.UpPressed, yes_no_pad.UpPressed, text_input.UpPressed, timestamp.UpPressed, file_scanner.UpPressed, no_input.UpPressed, list_input.UpPressed, measurement_input.UpPressed
        Try
            gvLines.Focus()

            'Save row when moving
            Dim bolSave As Boolean = False
            If gvLines.GetFocusedDataRow IsNot Nothing Then
                ' Only a row in Modified state triggers a save, so unchanged rows move straight
                ' away with no save call.
                bolSave = gvLines.GetFocusedDataRow.RowState = DataRowState.Modified
            End If

            ' OrElse short-circuits, so save_current_row runs only for modified rows, and a failed
            ' save blocks the move.
            If Not bolSave OrElse save_current_row() Then
                System.Windows.Forms.SendKeys.Send("{UP}")
                bolComma = False
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnUp_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDown_Click() Handles keypad.DownPressed, yes_no_pad.DownPressed, text_input.DownPressed, timestamp.DownPressed, file_scanner.DownPressed, no_input.DownPressed, list_input.DownPressed, measurement_input.DownPressed
        Try
            gvLines.Focus()

            'Save row when moving
            Dim bolSave As Boolean = False
            If gvLines.GetFocusedDataRow IsNot Nothing Then
                bolSave = gvLines.GetFocusedDataRow.RowState = DataRowState.Modified
            End If

            If Not bolSave OrElse save_current_row() Then
                ' Uses the same one-shot suppression as Enter: when the flag is False, the press
                ' saves but does not move down.
                If press_down_after_save_current_row Then
                    System.Windows.Forms.SendKeys.Send("{DOWN}")
                Else
                    press_down_after_save_current_row = True
                End If

                bolComma = False
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnDown_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmInternal_activities_new_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Load checklists
            Me.bgwLoad_verify_data.RunWorkerAsync()

            ' Grid redraws are suspended until the checklist, focus and PDF steps are done, and
            ' EndUpdate below resumes them.
            gcLines.BeginUpdate()

            lhLayout_handler = New Layout_Handler(gcLines)
            lhLayout_handler.custom_overview_menu_name = "own_overview"
            lhLayout_handler.custom_user_view = True
            lhLayout_handler.function_name = strLayout_name
            lhLayout_handler.Owner = strLayout_owner

            load_splitter_settings()
            ' A stored fraction of the width sets the splitter: 0.4 on a 1000-pixel container
            ' gives 400. Zero or a negative value falls back to the default distance.
            If dblSplitter_distance_percent <= 0 Then
                scSplitContainer.SplitterDistance = intSplitter_distance_default
            Else
                scSplitContainer.SplitterDistance = CInt(dblSplitter_distance_percent * scSplitContainer.Width)
            End If

            ttTranslate.load_translation()

            load_internal_activity_action_checklist()

            ' Rows without limits are marked before the empty-row search, so find_invalid_row's
            ' -9999 values stop those rows from being picked as the top empty row.
            find_invalid_row()
            select_top_empty_row()

            lblCurrent_zoom.Text = pdfViewer.ZoomFactor.ToString("F0")

            ' The PDF follows the focus, so it has to be chosen after select_top_empty_row has set
            ' the focused row.
            Dim pdfSetting As PDFSettings = getPdfForCurrentRow()
            set_pdf_new(pdfSetting)

            ' bolLoaded is set only after the first PDF load, so set_pdf_new keeps start-up PDF
            ' failures out of a message box.
            bolLoaded = True

            gcLines.EndUpdate()

            ' Calculators are built after EndUpdate, once the row indexes they capture are final.
            add_cell_calculators()
            ' The IsBusy check guards against RunWorkerAsync throwing if the worker is already
            ' running.
            If Not Me.bgwLoad_standard_entered_value.IsBusy Then
                Me.bgwLoad_standard_entered_value.RunWorkerAsync()
            End If

            If Not String.IsNullOrEmpty(strMachine_id) Then
                Me.Text = Me.Text & " - " & strMachine_id
            End If

            ' Periodic row saving starts only after loading has finished.
            tmrSave_rows.Enabled = True

            list_input.Initialized = True

        Catch ex As Exception
            logg("Exception in frmInternal_activites_new - Mybase.load, message: " & ex.Message)
            ' Any failure during Load informs the user, records the form as not completed and
            ' closes it.
            MsgBox(tlFensavo.Tl(3349) & ".", vbInformation, tlFensavo.Tl(898))
            bolCompleted = False
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Links calculated rows to their source rows: standard_value_type 1 averages and 2 subtracts
    ''' the entered_value of two other rows. Sources are found by their lines_record_no, which turns
    ''' them into row indexes.
    ''' </summary>
    Private Sub add_cell_calculators()
        Try
            For intRow_count As Integer = 0 To gvLines.RowCount - 1
                Dim intStandard_value_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "standard_value_type")), -1, gvLines.GetRowCellValue(intRow_count, "standard_value_type"))
                ' Other types, and a null type (read as -1), get no calculator.
                If intStandard_value_type = 1 Or intStandard_value_type = 2 Then
                    Dim intRow1_record_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "row_1_record_no")), -1, gvLines.GetRowCellValue(intRow_count, "row_1_record_no"))
                    Dim intRow2_record_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "row_2_record_no")), -1, gvLines.GetRowCellValue(intRow_count, "row_2_record_no"))

                    If intRow1_record_no <> -1 AndAlso intRow2_record_no <> -1 Then

                        Dim intRow1_index As Integer = -1
                        Dim intRow2_index As Integer = -1
                        ' Scans every row for both record numbers, which takes O(n²) work over the
                        ' grid; if a record number appears twice, the last matching row wins.
                        For intRow_count_2 As Integer = 0 To gvLines.RowCount - 1
                            If gvLines.GetRowCellValue(intRow_count_2, "lines_record_no") = intRow1_record_no Then
                                intRow1_index = intRow_count_2
                            End If

                            If gvLines.GetRowCellValue(intRow_count_2, "lines_record_no") = intRow2_record_no Then
                                intRow2_index = intRow_count_2
                            End If
                        Next

                        ' Example: row 5 of type 1 with row_1_record_no 101 and row_2_record_no
                        ' 102, where those records sit at indexes 3 and 4, gets a calculator that
                        ' averages the entered_value of rows 3 and 4 into row 5.
                        If intRow1_index <> -1 AndAlso intRow2_index <> -1 Then
                            'Add cell calculator
                            Dim lcCell_calc As CellCalculator

                            Select Case intStandard_value_type
                                Case 1
                                    'average
                                    lcCell_calc = New CellCalculator(gvLines, CellCalculator.Method.Average, "entered_value", intRow_count, "entered_value", intRow1_index, "entered_value", intRow2_index)
                                Case 2
                                    'difference
                                    lcCell_calc = New CellCalculator(gvLines, CellCalculator.Method.Difference, "entered_value", intRow_count, "entered_value", intRow1_index, "entered_value", intRow2_index)
                            End Select

                            ' lcCell_calc stays Nothing unless one of the two cases matched.
                            If lcCell_calc IsNot Nothing Then
                                ' Only calculators whose activate returns True are kept and
                                ' subscribed, so a failed activation leaves no handler behind.
                                If lcCell_calc.activate Then
                                    lstCellCalculators.Add(lcCell_calc)

                                    AddHandler lcCell_calc.CellValueUpdated, AddressOf CellCalculator_CellValueUpdated
                                End If
                            End If
                        End If
                    End If

                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - add_cell_calculators, message: " & ex.Message)
        End Try
    End Sub

    Private Sub find_invalid_row()
        'checks if the row is valid to be compared to limits
        '-9999,-9999,-9999,-9999,-9999
        Try
            ' Declared as Double despite the sng prefix, so each limit is compared as a Double
            ' against -9999.
            Dim sngNominal_value As Double
            Dim sngLower_limit As Double
            Dim sngUpper_limit As Double
            Dim sngLower_reasonable_limit As Double
            Dim sngUpper_reasonable_limit As Double

            For intRow_count As Integer = 0 To gvLines.DataRowCount - 1
                ' A null field becomes -9999, so a stored -9999 counts the same as a missing
                ' value.
                sngNominal_value = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "nominal_value")), -9999, gvLines.GetRowCellValue(intRow_count, "nominal_value"))
                sngLower_limit = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "lower_limit")), -9999, gvLines.GetRowCellValue(intRow_count, "lower_limit"))
                sngUpper_limit = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "upper_limit")), -9999, gvLines.GetRowCellValue(intRow_count, "upper_limit"))
                sngLower_reasonable_limit = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "lower_reasonable_limit")), -9999, gvLines.GetRowCellValue(intRow_count, "lower_reasonable_limit"))
                sngUpper_reasonable_limit = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "upper_reasonable_limit")), -9999, gvLines.GetRowCellValue(intRow_count, "upper_reasonable_limit"))

                ' A row counts as having no limits only when all five fields are null or -9999.
                ' Such a row gets entered_value -9999 and checklist_status 4, which also makes it
                ' non-empty for select_top_empty_row.
                If sngNominal_value = -9999 And sngLower_limit = -9999 And sngUpper_limit = -9999 And sngLower_reasonable_limit = -9999 And sngUpper_reasonable_limit = -9999 Then
                    ' This is only ever set to False here, so the result depends on bolRows_valid
                    ' starting as True.
                    bolRows_valid = False
                    gvLines.SetRowCellValue(intRow_count, "entered_value", -9999)
                    gvLines.SetRowCellValue(intRow_count, "checklist_status", 4)
                End If
            Next

            ' One message after the loop covers every row without limits, rather than one message
            ' per row.
            If bolRows_valid = False Then
                MsgBox(tlFensavo.Tl(3309) & ". " & tlFensavo.Tl(3310) & ".", vbInformation, tlFensavo.Tl(82))
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - find_invalid_row, message: " & ex.Message)
        End Try
    End Sub

    Private Function contains_pdf() As Boolean
        Try
            ' The grid's DataSource is cast to a DataTable, and if it is not one the cast throws
            ' and the function returns False.
            Dim dtTable As DataTable = gcLines.DataSource

            For Each dataRow As DataRow In dtTable.Rows
                ' The null check comes first because AndAlso stops there, so String.IsNullOrEmpty
                ' never receives DBNull.
                If Not IsDBNull(dataRow("pdf_name")) AndAlso Not String.IsNullOrEmpty(dataRow("pdf_name")) Then
                    Return True
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - contains_pdf, message: " & ex.Message)
        End Try

        ' Reached when no row names a PDF, and also after any exception.
        Return False
    End Function

    Private Sub set_pdf_new(pdfSetting As PDFSettings)
        Try
            ' The inner handler logs the error, clears currentPDFSetting and rethrows. The outer
            ' handler shows a message, and logs a second time, only when bolLoaded is True.
            Try
                ' A Nothing setting, a missing dictFiles key or a null byte array all end with the
                ' viewer closed and currentPDFSetting set to Nothing, so the viewer never goes on
                ' showing the previous row's PDF.
                If pdfSetting Is Nothing Then
                    currentPDFSetting = Nothing
                    pdfViewer.CloseDocument()
                ElseIf dictFiles.ContainsKey(pdfSetting.document_record_link) Then
                    'Find binary files and set pdf
                    Dim bytBinary_file As Byte() = dictFiles(pdfSetting.document_record_link)

                    ' A key with a null value is taken to mean the file has not been downloaded
                    ' yet, and this is logged rather than shown.
                    If bytBinary_file IsNot Nothing Then
                        Dim memStream As New IO.MemoryStream(bytBinary_file)
                        memStream.Position = 0

                        ' The previous document is closed before the new stream is loaded.
                        pdfViewer.CloseDocument()
                        pdfViewer.LoadDocument(memStream)

                        ' A negative stored zoom means none was saved, so the viewer resets to
                        ' 100; a negative scroll position leaves the current position as it is.
                        If pdfSetting.sngZoom >= 0 Then
                            pdfViewer.ZoomFactor = pdfSetting.sngZoom
                        Else
                            pdfViewer.ZoomFactor = 100
                        End If
                        lblCurrent_zoom.Text = pdfViewer.ZoomFactor.ToString("F0")

                        If pdfSetting.sngHorizontal_scroll >= 0 Then
                            pdfViewer.HorizontalScrollPosition = pdfSetting.sngHorizontal_scroll
                        End If

                        If pdfSetting.sngVertical_scroll >= 0 Then
                            pdfViewer.VerticalScrollPosition = pdfSetting.sngVertical_scroll
                        End If

                        ' Recorded only after a successful load, so currentPDFSetting always
                        ' describes the document on screen.
                        currentPDFSetting = pdfSetting

                        memStream.Close()
                        memStream.Dispose()

                        bytBinary_file = Nothing
                    Else
                        logg("frmInternal_activities_new - set_pdf_new, Unable to load pdf with record_link: " & pdfSetting.document_record_link & ". This file might not be downloaded yet.")

                        currentPDFSetting = Nothing
                        pdfViewer.CloseDocument()
                    End If
                Else
                    currentPDFSetting = Nothing
                    pdfViewer.CloseDocument()
                End If
            Catch ex As Exception
                logg("Exception in frmInternal_activities_new - set_pdf_new, message: " & ex.Message)
                currentPDFSetting = Nothing
                Throw
            End Try
        Catch ex As Exception
            If bolLoaded Then
                MsgBox(tlFensavo.Tl(2919) & ". " & tlFensavo.Tl(2060) & ".", vbInformation, tlFensavo.Tl(898))

                logg("Exception in frmInternal_activities_new - set_pdf_new, message: " & ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Focuses entered_value on the first row whose value is "" and whose status is 0 (a null
    ''' status counts as 0). If there is no such row, it focuses the last row.
    ''' </summary>
    Private Sub select_top_empty_row()
        Try
            'marks the top empty row as focused
            gvLines.ClearSelection()

            For intRow_count As Integer = 0 To gvLines.DataRowCount - 1
                Dim strValue As String = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "entered_value")), "", gvLines.GetRowCellValue(intRow_count, "entered_value"))
                Dim intStatus As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(intRow_count, "checklist_status")), 0, gvLines.GetRowCellValue(intRow_count, "checklist_status"))

                ' On every row after the first, the list pad's values are cleared, as long as a
                ' list is loaded.
                If intRow_count > 0 Then
                    If list_input.ListLoaded Then
                        list_input.ClearListValues()
                    End If
                End If

                ' A space written by Skip or a -9999 from find_invalid_row is not "", so those
                ' rows are passed over.
                If (strValue = "" And intStatus = 0) Then
                    gvLines.FocusedRowHandle = intRow_count
                    gvLines.FocusedColumn = gvLines.Columns("entered_value")
                    gvLines.SelectCell(gvLines.FocusedRowHandle, gvLines.FocusedColumn)
                    Exit Sub
                End If
            Next

            ' When every row is filled, the last row gets the focus.
            gvLines.FocusedRowHandle = gvLines.DataRowCount - 1
            gvLines.FocusedColumn = gvLines.Columns("entered_value")
            gvLines.SelectCell(gvLines.FocusedRowHandle, gvLines.FocusedColumn)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - select_top_empty_row, message: " & ex.Message)
        End Try
    End Sub

End Class
