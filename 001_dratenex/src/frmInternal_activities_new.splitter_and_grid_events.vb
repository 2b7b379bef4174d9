' Handles the splitter, grid and closing events of the internal-activities form, and stores the
' splitter layout in a small per-user text file. The splitter buttons nudge the divider, turn its
' position into a fraction of the container width and pass it with the panel-visibility flag to
' save_splitter_settings. load_splitter_settings reads that same "fraction;flag" line back into
' dblSplitter_distance_percent and bolShow_pdf. Both build the file name once and cache it in
' strSplitter_file_name. On closing, the form is blocked by contains_limit_breaches or
' missing_comments_at_unreasonable_value; otherwise it saves and then waits for queueRow_updates
' to drain.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes strSettings as one line to the settings file and overwrites any earlier content.
    ''' Every failure, including I/O errors, is only logged, so the caller never sees an exception.
    ''' </summary>
    Private Sub save_splitter_settings(ByVal strSettings As String)
        Try
            ' The name is built only on the first call and then cached, so this method and
            ' load_splitter_settings always use the same file. Example: company "C1" and username
            ' "u1" give "C1_u1_splitter_settings.txt". With no usable username or employee number,
            ' the machine id is used, or nothing if that is empty too.
            If String.IsNullOrEmpty(strSplitter_file_name) Then
                strSplitter_file_name = StrCompany_id & "_"
                ' A value of "-1" counts the same as no value, so the next identifier in line is
                ' tried.
                If Not String.IsNullOrEmpty(usFensavo.Username) And usFensavo.Username <> "-1" Then
                    strSplitter_file_name &= usFensavo.Username & "_"
                ElseIf Not String.IsNullOrEmpty(strEmployee_number) And strEmployee_number <> "-1" Then
                    strSplitter_file_name &= strEmployee_number & "_"
                Else
                    strSplitter_file_name &= IIf(String.IsNullOrEmpty(strMachine_id), "", strMachine_id & "_")
                End If
                strSplitter_file_name &= "splitter_settings.txt"
            End If
            logg("save_splitter_settings, file: " & strSplitter_file_name)

            ' The path is relative to the current working directory, not the executable folder, so
            ' a different start folder reads and writes a different file.
            Dim strDirectory As String = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "Internal_activities"
            ' CreateDirectory does nothing if the folder already exists, so it is safe to call on
            ' every save.
            Directory.CreateDirectory(strDirectory)
            logg("save_splitter_settings, creating directory: " & strDirectory)
            ' FileMode.Create truncates an existing file, so only the newest settings line is
            ' kept.
            Using objFile_writer As New System.IO.StreamWriter(System.IO.File.Open(strDirectory & Path.DirectorySeparatorChar & strSplitter_file_name, FileMode.Create))
                objFile_writer.WriteLine(strSettings)
            End Using
            logg("save_splitter_settings, settings: " & strSettings & " stored in " & strDirectory & Path.DirectorySeparatorChar & strSplitter_file_name)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - save_splitter_settings, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the splitter fraction and the panel-visibility flag saved by
    ''' save_splitter_settings. If the file is missing or unreadable, the catch block resets both to
    ''' their defaults, 0 and True.
    ''' </summary>
    Private Sub load_splitter_settings()
        Try
            ' Same naming rule as in save_splitter_settings, sharing the cached name.
            If String.IsNullOrEmpty(strSplitter_file_name) Then
                strSplitter_file_name = StrCompany_id & "_"
                If Not String.IsNullOrEmpty(usFensavo.Username) And usFensavo.Username <> "-1" Then
                    strSplitter_file_name &= usFensavo.Username & "_"
                ElseIf Not String.IsNullOrEmpty(strEmployee_number) And strEmployee_number <> "-1" Then
                    strSplitter_file_name &= strEmployee_number & "_"
                Else
                    strSplitter_file_name &= IIf(String.IsNullOrEmpty(strMachine_id), "", strMachine_id & "_")
                End If
                strSplitter_file_name &= "splitter_settings.txt"
            End If

            Dim strDirectory As String = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & "Internal_activities"
            ' The "fraction;flag" line is split on ';'. The second field still ends with the line
            ' break that WriteLine added, which the Trim below removes.
            Dim strSettings() As String = My.Computer.FileSystem.ReadAllText(strDirectory & Path.DirectorySeparatorChar & strSplitter_file_name).Split(";"c)
            logg("load_splitter_settings, loading settings from: " & strDirectory & Path.DirectorySeparatorChar & strSplitter_file_name)
            If strSettings.Length >= 1 Then
                ' ToString may have written a culture-specific decimal comma. Replacing it with a
                ' dot lets Val parse it, so "0,25" becomes 0.25. Val returns 0 for text that does
                ' not start with a number.
                dblSplitter_distance_percent = Val(strSettings(0).Replace(",", "."))
            End If

            If strSettings.Length >= 2 Then
                ' Only a literal "false", in any letter case, hides the panel. Any other text,
                ' including an empty field, gives True.
                If strSettings(1).Trim.ToLower = "false" Then
                    bolShow_pdf = False
                Else
                    bolShow_pdf = True
                End If
            End If
        Catch ex As Exception
            dblSplitter_distance_percent = 0
            bolShow_pdf = True
        End Try
    End Sub

#Region "splitter stuff"
    ''' <summary>
    ''' Moves the divider 5 pixels left and saves the new position as a fraction of the container
    ''' width. For example, a distance of 300 in a 1200-pixel-wide container is stored as 0.25.
    ''' </summary>
    Private Sub btnPane_splitter_left_Click(sender As Object, e As EventArgs) Handles btnPane_splitter_left.Click
        Try
            scSplitContainer.SplitterDistance -= 5
            ' A distance of 0 is stored as 100 rather than 0. This keeps it apart from the 0 that
            ' load_splitter_settings uses as its default when loading fails.
            dblSplitter_distance_percent = IIf(scSplitContainer.SplitterDistance = 0, 100, scSplitContainer.SplitterDistance / (scSplitContainer.Width))

            ' The second field is True while Panel1 is visible. It is the value
            ' load_splitter_settings reads back into bolShow_pdf.
            save_splitter_settings(dblSplitter_distance_percent.ToString & ";" & (Not scSplitContainer.Panel1Collapsed).ToString)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnPane_splitter_left_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the divider 5 pixels right. This is the only nudge that also reopens a collapsed
    ''' Panel1.
    ''' </summary>
    Private Sub btnPane_splitter_right_Click(sender As Object, e As EventArgs) Handles btnPane_splitter_right.Click
        Try
            ' The panel is expanded before the distance changes, so the move takes effect and the
            ' saved flag is True.
            If scSplitContainer.Panel1Collapsed Then
                scSplitContainer.Panel1Collapsed = False
            End If
            scSplitContainer.SplitterDistance += 5
            dblSplitter_distance_percent = IIf(scSplitContainer.SplitterDistance = 0, 100, scSplitContainer.SplitterDistance / (scSplitContainer.Width))

            save_splitter_settings(dblSplitter_distance_percent.ToString & ";" & (Not scSplitContainer.Panel1Collapsed).ToString)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnPane_splitter_right_Click, message: " & ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Paints every cell of a selected or focused data row light green. Rows for which GetDataRow
    ''' returns Nothing are left with their default look.
    ''' </summary>
    Private Sub gvLines_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles gvLines.RowCellStyle
        Try
            If gvLines.GetDataRow(e.RowHandle) IsNot Nothing AndAlso (gvLines.IsRowSelected(e.RowHandle) Or gvLines.FocusedRowHandle = e.RowHandle) Then
                e.Appearance.BackColor = Color.LightGreen
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - gvLines_RowCellStyle, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing is cancelled if a numeric entry breaks a hard limit, or if an allowed out-of-limit
    ''' value lacks its required comment. Otherwise the current row is saved and check_if_finished
    ''' runs before the form waits for pending row updates.
    ''' </summary>
    Private Sub frmInternal_activities_new_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The reload flag is set before any check, so it is already True when closing is
            ' cancelled.
            bolActivity_list_reload_needed = True
            If contains_limit_breaches() Then
                e.Cancel = True
                MsgBox(tlFensavo.Tl(3355), MsgBoxStyle.Exclamation, tlFensavo.Tl(898))
            ElseIf missing_comments_at_unreasonable_value() Then
                e.Cancel = True
                MsgBox(tlFensavo.Tl(5869), MsgBoxStyle.Exclamation, tlFensavo.Tl(5870))
            Else
                save_current_row()
                check_if_finished()
            End If
            If Not e.Cancel Then
                Dim intSteps As Integer = 0
                ' Polls at most 41 times, 50 ms apart, for about 2 seconds, while pumping
                ' messages. This lets queued updates finish without freezing the UI.
                Do Until queueRow_updates.Count = 0 Or intSteps > 40
                    Threading.Thread.Sleep(50)
                    intSteps += 1
                    Application.DoEvents()
                Loop
                If queueRow_updates.Count > 0 Then
                    ' If updates are still pending after the short wait, a modal wait dialog takes
                    ' over. It receives the queue itself and the number 60.
                    Dim frm_wait As New frmWait_for_queue(queueRow_updates, "Synchronizerar mot server", 60)
                    frm_wait.ShowDialog(Me)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new_FormClosing, message: " & ex.Message)
        End Try
        ' The flag is set again outside the Try block, so it is True when the handler exits. This
        ' holds even if an exception occurred or code that ran during DoEvents or the dialog
        ' changed it.
        bolActivity_list_reload_needed = True
    End Sub

    ''' <summary>
    ''' Returns True as soon as any numeric row, with input_type 0, has a parsed value outside its
    ''' reasonable limits while allow_outside_reasonable_limit is off. For example, "12,5" with an
    ''' upper limit of 12 is a breach. An exception also returns True, so closing is blocked rather
    ''' than allowed.
    ''' </summary>
    Private Function contains_limit_breaches() As Boolean
        Try
            Dim strEntry_value As String
            Dim dblHigh As Double
            Dim dblLow As Double
            Dim dblDummy As Double
            Dim bolAllow_outside_lim As Boolean
            For r As Integer = 0 To gvLines.DataRowCount - 1
                strEntry_value = IIf(IsDBNull(gvLines.GetRowCellValue(r, "entered_value")), "", gvLines.GetRowCellValue(r, "entered_value"))
                Dim strException_note As String = IIf(IsDBNull(gvLines.GetRowCellValue(r, "exception_note")), "", gvLines.GetRowCellValue(r, "exception_note"))
                ' A missing limit becomes Double.MaxValue or Double.MinValue, so that side has no
                ' bound.
                dblHigh = IIf(IsDBNull(gvLines.GetRowCellValue(r, "upper_reasonable_limit")), Double.MaxValue, gvLines.GetRowCellValue(r, "upper_reasonable_limit"))
                dblLow = IIf(IsDBNull(gvLines.GetRowCellValue(r, "lower_reasonable_limit")), Double.MinValue, gvLines.GetRowCellValue(r, "lower_reasonable_limit"))
                ' A missing input_type becomes Integer.MinValue, so such rows are never treated as
                ' numeric here.
                Dim intInput_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(r, "input_type")), Integer.MinValue, gvLines.GetRowCellValue(r, "input_type"))
                bolAllow_outside_lim = IIf(IsDBNull(gvLines.GetRowCellValue(r, "allow_outside_reasonable_limit")), False, gvLines.GetRowCellValue(r, "allow_outside_reasonable_limit"))

                ' A decimal comma is replaced before parsing with the invariant culture, so "3,5"
                ' and "3.5" both parse as 3.5. Empty and non-numeric entries are skipped.
                If intInput_type = 0 AndAlso Not String.IsNullOrEmpty(strEntry_value) AndAlso Double.TryParse(strEntry_value.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, dblDummy) Then
                    If dblDummy > dblHigh AndAlso Not bolAllow_outside_lim Then
                        Return True
                    ElseIf dblDummy < dblLow AndAlso Not bolAllow_outside_lim Then
                        Return True
                    End If
                End If
            Next
            Return False
        Catch ex As Exception
            logg("Exception frminternal_activities_new - contains_limit_breaches, message: " & ex.Message)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Returns True when any numeric row lies outside its limits, allows that, requires a comment,
    ''' and has an empty exception_note. For example, value 15, upper limit 12, with both flags set
    ''' and no note, returns True. Unlike contains_limit_breaches, an exception here returns False
    ''' and does not block closing.
    ''' </summary>
    Private Function missing_comments_at_unreasonable_value() As Boolean
        Try
            Dim strEntry_value As String
            Dim dblHigh As Double
            Dim dblLow As Double
            Dim dblDummy As Double
            Dim bolAllow_outside_lim As Boolean
            Dim bolValues_outside_limits As Boolean = False
            Dim bolMissing_exception_comment As Boolean = False
            For r As Integer = 0 To gvLines.DataRowCount - 1
                strEntry_value = IIf(IsDBNull(gvLines.GetRowCellValue(r, "entered_value")), "", gvLines.GetRowCellValue(r, "entered_value"))
                Dim strException_note As String = IIf(IsDBNull(gvLines.GetRowCellValue(r, "exception_note")), "", gvLines.GetRowCellValue(r, "exception_note"))
                dblHigh = IIf(IsDBNull(gvLines.GetRowCellValue(r, "upper_reasonable_limit")), Double.MaxValue, gvLines.GetRowCellValue(r, "upper_reasonable_limit"))
                dblLow = IIf(IsDBNull(gvLines.GetRowCellValue(r, "lower_reasonable_limit")), Double.MinValue, gvLines.GetRowCellValue(r, "lower_reasonable_limit"))
                Dim intInput_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(r, "input_type")), Integer.MinValue, gvLines.GetRowCellValue(r, "input_type"))
                bolAllow_outside_lim = IIf(IsDBNull(gvLines.GetRowCellValue(r, "allow_outside_reasonable_limit")), False, gvLines.GetRowCellValue(r, "allow_outside_reasonable_limit"))

                ' The flag is reset for every row, so a missing comment on one row cannot combine
                ' with an out-of-limit value on another.
                bolMissing_exception_comment = False
                If IIf(IsDBNull(gvLines.GetRowCellValue(r, "force_comment_at_unreasonable_value")), False, gvLines.GetRowCellValue(r, "force_comment_at_unreasonable_value")) AndAlso String.IsNullOrEmpty(strException_note) Then
                    bolMissing_exception_comment = True
                End If

                If intInput_type = 0 AndAlso Not String.IsNullOrEmpty(strEntry_value) AndAlso Double.TryParse(strEntry_value.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, dblDummy) Then
                    If dblDummy > dblHigh Then
                        If bolAllow_outside_lim AndAlso bolMissing_exception_comment Then
                            bolValues_outside_limits = True
                        End If
                    End If
                    If dblDummy < dblLow Then
                        If bolAllow_outside_lim AndAlso bolMissing_exception_comment Then
                            bolValues_outside_limits = True
                        End If
                    End If
                End If
            Next
            ' Both conditions are checked per row, so they always come from the same row.
            Return bolValues_outside_limits
        Catch ex As Exception
            logg("Exception frminternal_activities_new - missing_comments_at_unreasonable_value, message: " & ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Keeps the toggle button text and the two nudge buttons in step with Panel1's collapsed
    ''' state. It handles ClientSizeChanged of the whole container, so it runs whenever the
    ''' container is resized as well.
    ''' </summary>
    Private Sub scSplitContainer_Panel1_ClientSizeChanged(sender As Object, e As EventArgs) Handles scSplitContainer.ClientSizeChanged
        Try
            If scSplitContainer.Panel1Collapsed Then
                btnShow_hide_pdf.Text = ">>"
                btnPane_splitter_left.Enabled = False
                btnPane_splitter_right.Enabled = False
            Else
                btnShow_hide_pdf.Text = "<<"
                btnPane_splitter_left.Enabled = True
                btnPane_splitter_right.Enabled = True
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - scSplitContainer_Panel1_ClientSizeChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the row being left if at least one row is selected and validate_current_row passes.
    ''' e.Allow is never changed, so the user can still leave a row that fails validation; that row
    ''' is just not saved.
    ''' </summary>
    Private Sub gvLines_BeforeLeaveRow(sender As Object, e As RowAllowEventArgs) Handles gvLines.BeforeLeaveRow
        Try
            If gvLines.SelectedRowsCount > 0 AndAlso validate_current_row() Then
                save_current_row()
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - gvLines_BeforeLeaveRow, message: " & ex.Message)
        End Try
    End Sub


#Region "deviation stuff"
    ''' <summary>
    ''' Each cell edit re-checks the deviation button state through toggle_deviation_button.
    ''' </summary>
    Private Sub gvLines_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvLines.CellValueChanged
        toggle_deviation_button()
    End Sub

    ''' <summary>
    ''' Supplies values for the unbound columns deviation_percent, deviation_value and row_status.
    ''' Here a missing input_type counts as 0, or numeric, unlike in the closing checks.
    ''' </summary>
    Private Sub gvLines_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvLines.CustomUnboundColumnData
        Dim dblNominal As Double
        Dim dblValue As Double
        Dim strNominal As String
        Dim strValue As String
        Dim intInput_type As Integer = IIf(IsDBNull(e.Row("input_type")), 0, e.Row("input_type"))
        If e.Column.FieldName = "deviation_percent" AndAlso e.IsGetData Then
            If intInput_type = 0 Then
                strNominal = IIf(IsDBNull(e.Row("nominal_value")), "", e.Row("nominal_value"))
                strValue = IIf(IsDBNull(e.Row("entered_value")), "", e.Row("entered_value"))
                ' This TryParse uses the current culture and does not replace commas, unlike the
                ' closing checks. Any text that fails to parse shows 0.
                If Not Double.TryParse(strNominal, dblNominal) Then
                    e.Value = 0
                    Exit Sub
                End If

                If Not Double.TryParse(strValue, dblValue) Then
                    e.Value = 0
                    Exit Sub
                End If

                ' A nominal of 0 would make the ratio undefined, so 0 is shown instead.
                If dblNominal = 0 Then
                    e.Value = 0
                    Exit Sub
                End If

                ' The result is a fraction, not a percentage. A nominal of 10 and a value of 11
                ' give 0.1.
                e.Value = (dblValue - dblNominal) / dblNominal
            Else
                e.Value = "-"
            End If
        ElseIf e.Column.FieldName = "deviation_value" AndAlso e.IsGetData Then
            If intInput_type = 0 Then
                strValue = IIf(IsDBNull(e.Row("entered_value")), "", e.Row("entered_value"))
                strNominal = IIf(IsDBNull(e.Row("nominal_value")), "", e.Row("nominal_value"))
                If Not Double.TryParse(strNominal, dblNominal) Then
                    e.Value = 0
                    Exit Sub
                End If

                If Not Double.TryParse(strValue, dblValue) Then
                    e.Value = 0
                    Exit Sub
                End If

                ' No zero check is needed for a difference. A nominal of 10 and a value of 11 give
                ' 1.
                e.Value = dblValue - dblNominal
            Else
                e.Value = "-"
            End If
        ElseIf e.Column.FieldName = "row_status" AndAlso e.IsGetData Then
            ' A missing checklist_status counts as 0. A missing verify_with counts as -1, which
            ' matches neither verification case below.
            Dim intCheck_list_status As Integer = IIf(IsDBNull(e.Row("checklist_status")), 0, e.Row("checklist_status"))
            Dim strReturn As String = IIf(IsDBNull(e.Row("entered_value")), "", e.Row("entered_value"))
            Dim intVerify_with As Integer = IIf(IsDBNull(e.Row("verify_with")), -1, e.Row("verify_with"))
            Dim strRow_status_txt As String = Nothing
            ' Gives a base text for statuses 0, 1, 3 and 4. Any other status leaves the text as
            ' Nothing unless the input type below sets it.
            Select Case intCheck_list_status
                Case 0
                    strRow_status_txt = tlFensavo.Tl(4165)
                Case 1
                    strRow_status_txt = tlFensavo.Tl(4166)
                Case 3
                    strRow_status_txt = tlFensavo.Tl(4167)
                Case 4
                    strRow_status_txt = tlFensavo.Tl(4168)
            End Select
            ' Types 1, 2 and 8 replace the base text only when the value is exactly "1" or "0".
            ' Type 3 checks a non-empty value against part numbers or work orders, depending on
            ' verify_with. Type 0 and all other types keep the base text.
            Select Case intInput_type
                Case 1
                    If strReturn = "1" Then
                        strRow_status_txt = tlFensavo.Tl(4169)
                    ElseIf strReturn = "0" Then
                        strRow_status_txt = tlFensavo.Tl(4170)
                    End If
                Case 2
                    If strReturn = "1" Then
                        strRow_status_txt = tlFensavo.Tl(4169)
                    ElseIf strReturn = "0" Then
                        strRow_status_txt = tlFensavo.Tl(4170)
                    End If
                Case 3
                    If Not String.IsNullOrEmpty(strReturn) Then
                        Select Case intVerify_with
                            Case 0
                                If contains_part_no(strReturn) Then
                                    strRow_status_txt = tlFensavo.Tl(4166)

                                Else
                                    strRow_status_txt = tlFensavo.Tl(4171)
                                End If
                            Case 1
                                If contains_work_order(strReturn) Then
                                    strRow_status_txt = tlFensavo.Tl(4166)
                                Else
                                    strRow_status_txt = tlFensavo.Tl(4172)
                                End If
                        End Select
                    End If
                Case 8
                    If strReturn = "1" Then
                        strRow_status_txt = tlFensavo.Tl(4169)
                    ElseIf strReturn = "0" Then
                        strRow_status_txt = tlFensavo.Tl(4170)
                    End If
                Case 0

            End Select

            e.Value = strRow_status_txt

        End If
    End Sub
#End Region
End Class
