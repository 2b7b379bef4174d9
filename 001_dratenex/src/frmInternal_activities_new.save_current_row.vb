' Handles value entry on the checklist grid gvLines. The input pads' clear and comma keys act on
' the first selected row, and Enter steps down the grid. save_current_row checks the selected row,
' computes its status with calculate_row_status and writes checklist_status back into the grid. It
' then adds an Internal_activity_commit_checklist_row to queueRow_updates, with lock flags taken
' from output_data_from_row or should_current_row_be_locked. For input type 10 it also starts a
' background load from a copy of the grid's DataTable.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Editors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors

Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties entered_value on the first selected row. If that row's status was 1 it goes back to
    ''' 0, so a cleared row no longer counts as completed. It also resets bolComma, which
    ''' btnComma_Click sets.
    ''' </summary>
    Private Sub btnClear_Click() Handles keypad.ClearPressed, yes_no_pad.ClearPressed, text_input.ClearPressed, timestamp.ClearPressed, file_scanner.ClearPressed, list_input.ClearPressed, measurement_input.ClearPressed
        Try
            gvLines.Focus()
            If gvLines.SelectedRowsCount > 0 Then
                gvLines.SetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("entered_value"), "")

                Dim rowhandle As Integer = gvLines.GetSelectedRows()(0)
                ' A DBNull status is read as 0, so only a stored 1 is reset.
                If IIf(IsDBNull(gvLines.GetRowCellValue(rowhandle, "checklist_status")), 0, gvLines.GetRowCellValue(rowhandle, "checklist_status")) = 1 Then
                    gvLines.SetRowCellValue(gvLines.GetSelectedRows()(0), gvLines.Columns("checklist_status"), 0)
                End If

            End If

            bolComma = False

        Catch ex As Exception
            logg("Exception frmInternal_activities_new - btnClear_click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The flag is raised only when a row is selected, so pressing comma with no selection changes
    ''' nothing.
    ''' </summary>
    Private Sub btnComma_Click() Handles keypad.CommaPressed
        Try
            gvLines.Focus()
            If gvLines.SelectedRowsCount > 0 Then
                bolComma = True
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnInput_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter moves to the next grid row, so keyboard entry steps down the checklist line by line.
    ''' </summary>
    Private Sub gcLines_ProcessGridKey(sender As Object, e As KeyEventArgs) Handles gcLines.ProcessGridKey
        If e.KeyCode = Keys.Enter Then
            gvLines.MoveNext()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the form is not editable, when entered_value is DBNull, or once a row with
    ''' a record_no has been handled. Returns False when validation fails, no row is selected,
    ''' record_no is missing, or an exception is logged.
    ''' </summary>
    Private Function save_current_row() As Boolean
        Try

            ' Counts every call, including calls that return early.
            intSave_current_row_calls += 1

            If Not bolEditable Then Return True

            Dim intStatus = 1

            If validate_current_row() AndAlso gvLines.GetSelectedRows.Length > 0 Then

                Dim handle As Integer = gvLines.GetSelectedRows()(0)
                ' A DBNull value has nothing to save, so it counts as success and the row's status
                ' is left untouched.
                If IsDBNull(gvLines.GetRowCellValue(handle, "entered_value")) Then Return True

                ' A missing record_no becomes -1. The check at 77 then skips queuing, although the
                ' status has already been written to the grid.
                Dim intRecord_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "record_no")), -1, gvLines.GetRowCellValue(handle, "record_no"))
                Dim strEntered_value As String = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "entered_value")), "", gvLines.GetRowCellValue(handle, "entered_value"))
                Dim intInput_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "input_type")), 0, gvLines.GetRowCellValue(handle, "input_type"))
                Dim bolOutput_data_from_row As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "use_output_data_from_row")), False, gvLines.GetRowCellValue(handle, "use_output_data_from_row"))

                Dim sender = strEmployee_number

                intStatus = calculate_row_status(handle)
                ' A result of -1 from calculate_row_status is stored as status 0.
                If intStatus = -1 Then intStatus = 0

                gvLines.SetRowCellValue(handle, "checklist_status", intStatus)

                If intRecord_no > -1 Then

                    ' Rows marked use_output_data_from_row with input types 1, 2 or 7 go through
                    ' output_data_from_row. All other rows go through the lock check below.
                    If bolOutput_data_from_row And (intInput_type = 1 Or intInput_type = 2 Or intInput_type = 7) Then

                        Dim bolOutput_row As Boolean = False

                        ' An empty value of these types is only logged and nothing is queued. The
                        ' function still returns True, and the grid status stays as set above.
                        If String.IsNullOrEmpty(strEntered_value) AndAlso (intInput_type = 1 Or intInput_type = 2 Or intInput_type = 7) Then
                            logg("frmInternal_activities_new - No value entered and input_type = " & intInput_type & ", no change will be committed.")
                        ElseIf output_data_from_row(bolOutput_row) Then

                            ' output_data_from_row sets bolOutput_row by reference. When it comes
                            ' back True, the move down after saving is turned off.
                            press_down_after_save_current_row = Not bolOutput_row

                            ' Queued with lock True and bolOutput_row as the last argument. The
                            ' grid row is marked locked to match.
                            queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id, StrCompany_key, intRecord_no, strEntered_value, sender, intStatus, Now, True, bolOutput_row))
                            gvLines.SetRowCellValue(handle, "checklist_row_locked", True)

                        Else
                            ' When output_data_from_row returns False, the value is still queued,
                            ' but unlocked.
                            queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id, StrCompany_key, intRecord_no, strEntered_value, sender, intStatus, Now, False, False))
                        End If
                    Else

                        ' These rows are locked only when should_current_row_be_locked reports a
                        ' limit breach.
                        If should_current_row_be_locked() Then
                            queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id, StrCompany_key, intRecord_no, strEntered_value, sender, intStatus, Now, True, False))
                            gvLines.SetRowCellValue(handle, "checklist_row_locked", True)
                        Else
                            queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id, StrCompany_key, intRecord_no, strEntered_value, sender, intStatus, Now, False, False))
                        End If

                    End If

                    ' For type 10 the entered value also drives the dropdown data load, after the
                    ' row has been queued.
                    If intInput_type = 10 Then SetSQLDropdownValue(strEntered_value)

                    Return True
                End If

            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - save_current_row, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True only for a type 0 row whose non-empty value parses as a number outside a
    ''' reasonable limit while both allow_outside_reasonable_limit and
    ''' lock_if_outside_reasonable_value are set. A missing limit defaults to Double.MaxValue or
    ''' Double.MinValue, so that side can never be exceeded.
    ''' </summary>
    Public Function should_current_row_be_locked() As Boolean
        Try
            If gvLines.GetSelectedRows.Length > 0 Then

                Dim handle As Integer = gvLines.GetSelectedRows()(0)

                Dim strEntered_value As String = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "entered_value")), "", gvLines.GetRowCellValue(handle, "entered_value"))
                Dim strException_note As String = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "exception_note")), "", gvLines.GetRowCellValue(handle, "exception_note"))
                Dim dblUpper_reasonable_limit As Double = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "upper_reasonable_limit")), Double.MaxValue, gvLines.GetRowCellValue(handle, "upper_reasonable_limit"))
                Dim dblLower_reasonable_limit As Double = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "lower_reasonable_limit")), Double.MinValue, gvLines.GetRowCellValue(handle, "lower_reasonable_limit"))
                Dim intInput_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "input_type")), Double.MinValue, gvLines.GetRowCellValue(handle, "input_type"))

                Dim bolAllow_outside_reasonable_limit As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "allow_outside_reasonable_limit")), False, gvLines.GetRowCellValue(handle, "allow_outside_reasonable_limit"))
                Dim bolLock_if_outside_reasonable_value As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(handle, "lock_if_outside_reasonable_value")), False, gvLines.GetRowCellValue(handle, "lock_if_outside_reasonable_value"))

                If intInput_type = 0 AndAlso Not String.IsNullOrEmpty(strEntered_value) Then
                    ' Commas become dots before parsing with the invariant culture, so "12,5"
                    ' gives 12.5. With an upper limit of 10 and both flags True, the row is
                    ' locked. Text that does not parse returns False.
                    Dim dblEntered As Double

                    'Als het geen double is geloof ik nog niet dat er grenzen onderschreden kunnen worden?
                    If Double.TryParse(strEntered_value.Replace(",", "."), System.Globalization.NumberStyles.Float Or System.Globalization.NumberStyles.AllowThousands, System.Globalization.CultureInfo.InvariantCulture, dblEntered) Then

                        ' The upper limit is tested first. A value can't be above the upper limit
                        ' and below the lower one at once, so the order does not change the
                        ' result.
                        If dblEntered > dblUpper_reasonable_limit AndAlso bolAllow_outside_reasonable_limit And bolLock_if_outside_reasonable_value Then
                            Return True
                        ElseIf dblEntered < dblLower_reasonable_limit AndAlso bolAllow_outside_reasonable_limit And bolLock_if_outside_reasonable_value Then
                            Return True
                        End If

                    End If
                End If

            End If

        Catch ex As Exception
            logg("Exception frminternal_activities_new - contains_limit_breaches, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Runs only while the worker is idle, so a value entered during a running load is ignored. The
    ''' value and a snapshot of the grid table are stored in form fields before RunWorkerAsync, so
    ''' the worker reads a copy rather than the live bound table.
    ''' </summary>
    Private Sub SetSQLDropdownValue(strDropdown_value As String)
        Try
            If Not bgwLoad_data_from_sql_from_dropdown.IsBusy Then
                strCurrent_sql_dropdown_value = strDropdown_value
                ' If DataSource is not a DataTable, the cast throws, and the exception is logged
                ' below.
                dtCopy_of_rows = CType(gcLines.DataSource, DataTable).Copy()
                bgwLoad_data_from_sql_from_dropdown.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - SetSQLDropdownValue, message: " & ex.Message)
        End Try
    End Sub

End Class
