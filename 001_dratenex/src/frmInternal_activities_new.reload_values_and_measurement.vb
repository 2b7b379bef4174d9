' Fills the checklist grid gvLines from background workers and queues every applied value in
' queueRow_updates for committing. Each DoWork handler runs off the form's thread and leaves its
' result in a form-level field (dictDefault_sql_Record_no_set_value, dsReloaded_entered_values);
' the matching RunWorkerCompleted handler reads that field and writes it into the grid. A
' completed measurement starts the reload of entered values. The save worker uses progress reports
' to flag a failed row and can close the form when it finishes.
Imports System.ComponentModel
Imports DevExpress.XtraSpreadsheet.Utils
Imports DevExpress.XtraSpreadsheet.Commands
Imports dorvario

Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parameterless signature, so listeners learn only that a reload is needed and must fetch the
    ''' data themselves.
    ''' </summary>
    Public Delegate Sub Activitylist_reload_neededEventHandler()

    ''' <summary>
    ''' Holds a PDF's viewer position (scroll offsets and zoom) together with the row and record
    ''' numbers it belongs to.
    ''' </summary>
    Private Class PDFSettings
        Public row As Integer
        Public record_no As Integer
        Public document_record_link As Integer

        Public strFile As String
        Public sngVertical_scroll As Single
        Public sngHorizontal_scroll As Single
        Public sngZoom As Single

        Public row_number As Integer
        Public record_link As Integer

        Public bolStandard_pdf As Boolean

        ''' <summary>
        ''' Parameter order differs from field order: record_link comes before row_number, so
        ''' positional calls must follow this list.
        ''' </summary>
        Public Sub New(ByVal row As Integer, ByVal record_no As Integer, ByVal document_record_link As Integer, ByVal record_link As Integer, _
                       ByVal row_number As Integer, ByVal strFile As String, ByVal sngVertical_scroll As Single, ByVal sngHorizontal_scroll As Single, _
                       ByVal sngZoom As Single, ByVal bolStandard_pdf As Boolean)

            Me.row = row
            Me.record_no = record_no
            Me.document_record_link = document_record_link
            Me.record_link = record_link
            Me.strFile = strFile
            Me.sngVertical_scroll = sngVertical_scroll
            Me.sngHorizontal_scroll = sngHorizontal_scroll
            Me.sngZoom = sngZoom
            Me.row_number = row_number
            Me.bolStandard_pdf = bolStandard_pdf
        End Sub

        ''' <summary>
        ''' Gives a short label such as "12: a.pdf" for document_record_link 12 and file "a.pdf".
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Me.document_record_link.ToString + ": " + strFile
        End Function

    End Class

    ''' <summary>
    ''' Applies results already stored in dictRecord_no_set_value to rows whose input type is a SQL
    ''' dropdown. Each matched row is marked as a saved default and queued for commit.
    ''' </summary>
    Private Sub bgwLoad_data_from_sql_from_dropdown_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_data_from_sql_from_dropdown.RunWorkerCompleted
        Try
            ' No results loaded yet, so the grid is left untouched.
            If dictRecord_no_set_value Is Nothing Then Exit Sub

            For i As Integer = 0 To gvLines.DataRowCount - 1
                Dim intRecord_number As Integer = CInt(gvLines.GetRowCellValue(i, "record_no"))

                If CInt(gvLines.GetRowCellValue(i, "input_type")) = ApplicationCore.Common.enumInput_type._SqlDropdown Then
                    If dictRecord_no_set_value.ContainsKey(intRecord_number) Then

                        gvLines.SetRowCellValue(i, "entered_value", dictRecord_no_set_value(intRecord_number))
                        gvLines.SetRowCellValue(i, "checklist_status", enumInternal_activity_checklist_status._default_saved_value)

                        ' The queued value is read back from the grid after it is set, so the
                        ' commit sends what the grid actually holds.
                        queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id, StrCompany_key, intRecord_number, CStr(gvLines.GetRowCellValue(i, "entered_value")), strEmployee_number, enumInternal_activity_checklist_status._default_saved_value, Now, False, False))
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_data_from_sql_from_dropdown_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' For each SQL-default row in the copied table, runs the stored query given by its sql_query
    ''' number, passing the current dropdown value as the tag "dropdown_value". It keeps the first
    ''' cell of the first result table, keyed by the row's record_no.
    ''' </summary>
    Private Sub bgwLoad_sql_default_value_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_sql_default_value.DoWork
        Try
            If dtDefault_sql_copy_of_rows Is Nothing Then
                logg("Copy of datatable is empty. Unable to get data from sql from dropdown.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

            ' Recreated on every run, so results from an earlier dropdown choice are never
            ' reapplied.
            dictDefault_sql_Record_no_set_value = New Dictionary(Of Integer, String)

            For Each row As DataRow In dtDefault_sql_copy_of_rows.Rows
                ' A null input_type becomes -1, which never equals the SQL default type, so that
                ' row is skipped.
                If CInt(IIf(IsDBNull(row("input_type")), -1, row("input_type"))) = ApplicationCore.Common.enumInput_type._SqlDefaultValue Then
                    ' sql_query holds the record number of the query to execute. A null value
                    ' gives -1, and the check below then skips the row.
                    Dim intSql_query_record_no As Integer = IIf(IsDBNull(row("sql_query")), -1, row("sql_query"))
                    Dim intRow_record_no As Integer = IIf(IsDBNull(row("record_no")), -1, row("record_no"))

                    If intSql_query_record_no <> -1 Then
                        Dim objTags As Object = Tags

                        Dim rowTag As DataRow = objTags.NewRow()
                        rowTag("key") = "dropdown_value"
                        rowTag("value") = strCurrent_sql_dropdown_value
                        objTags.Rows.Add(rowTag)

                        Dim ds As DataSet = New DataSet
                        ds.Tables.Add(objTags)

                        Dim ds_result As DataSet = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, intSql_query_record_no, ds)

                        Dim strResult As String

                        ' An empty result or a missing table or row is logged and stored as "".
                        ' The row then still receives an empty value when the results are applied.
                        Try
                            strResult = CStr(ds_result.Tables(0).Rows(0).Item(0))
                        Catch ex As Exception
                            logg("Exception in frmInternal_activities_new - bgwLoad_data_from_sql_from_dropdown, Unable to load dropdown sql value. Message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                            strResult = ""
                        End Try

                        ' If two rows share a record_no, only the first result is kept.
                        If Not dictDefault_sql_Record_no_set_value.ContainsKey(intRow_record_no) Then
                            dictDefault_sql_Record_no_set_value.Add(intRow_record_no, strResult)
                        End If
                    End If
                End If
            Next

        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_sql_default_value, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Runs after the DoWork above and mirrors the dropdown handler: matched SQL-default rows get
    ''' their query result, are marked as a saved default and are queued for commit.
    ''' </summary>
    Private Sub bgwLoad_sql_default_value_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_sql_default_value.RunWorkerCompleted
        Try
            If dictDefault_sql_Record_no_set_value Is Nothing Then Exit Sub

            For i As Integer = 0 To gvLines.DataRowCount - 1
                Dim intRecord_number As Integer = CInt(gvLines.GetRowCellValue(i, "record_no"))

                If CInt(gvLines.GetRowCellValue(i, "input_type")) = ApplicationCore.Common.enumInput_type._SqlDefaultValue Then
                    If dictDefault_sql_Record_no_set_value.ContainsKey(intRecord_number) Then

                        gvLines.SetRowCellValue(i, "entered_value", dictDefault_sql_Record_no_set_value(intRecord_number))
                        gvLines.SetRowCellValue(i, "checklist_status", enumInternal_activity_checklist_status._default_saved_value)

                        queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id, StrCompany_key, intRecord_number, CStr(gvLines.GetRowCellValue(i, "entered_value")), strEmployee_number, enumInternal_activity_checklist_status._default_saved_value, Now, False, False))
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_sql_default_value_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Progress is used as an error channel: ProgressPercentage carries the record_no of the row
    ''' that failed to save, not a percentage.
    ''' </summary>
    Private Sub bgwSave_rows_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwSave_rows.ProgressChanged
        Try
            Dim ProgressPercentage As Integer = e.ProgressPercentage
            Dim strQuestion As String

            ' The loop does not stop at a match, so the last row with that record_no supplies the
            ' question text.
            For i As Integer = 0 To gvLines.DataRowCount - 1
                If gvLines.GetRowCellValue(i, "record_no") = ProgressPercentage Then
                    strQuestion = CStr(gvLines.GetRowCellValue(i, "question"))
                End If
            Next

            ' With no question text, the message shows the raw record number instead.
            If String.IsNullOrEmpty(strQuestion) Then
                MsgBox(tlFensavo.Tl(4378) + " " + CStr(e.ProgressPercentage), vbExclamation)
            Else
                MsgBox(tlFensavo.Tl(4378) + " " + strQuestion, vbExclamation)
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwSave_rows_ProgressChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Error when saving the row. It is possible the activity will not be saved.")
        End Try
    End Sub

    ''' <summary>
    ''' Switches all input pads and the PDF-settings button together. An exception is swallowed, so
    ''' controls after the failing one keep their previous state.
    ''' </summary>
    Private Sub update_control_editability(ByVal editable As Boolean)
        Try
            keypad.Editable = editable
            yes_no_pad.Editable = editable
            text_input.Editable = editable
            timestamp.Editable = editable
            file_scanner.Editable = editable
            btnSave_pdf_settings.Enabled = editable
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bgwReload_entered_values_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwReload_entered_values.DoWork
        Try
            ' Cleared first, so a failed call never leaves the previous run's data for the
            ' completion handler.
            dsReloaded_entered_values = Nothing
            Dim json As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_internal_activity_action_list_checklist)
            Dim returned As New FensavoReturnData

            ' Fetches the checklist of the activity given by intRecord_link.
            json.AddValue("record_no", intRecord_link)
            returned = json.Execute

            dsReloaded_entered_values = returned.GetReturnValue

        Catch ex As Exception
            logg("Exception in bgwReload_entered_values_DoWork, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Merges reloaded values into the grid. A non-empty value updates every unlocked row with the
    ''' same record_no, recomputes that row's status and queues it for commit. A value with no
    ''' matching row is added as a new grid row.
    ''' </summary>
    Private Sub bgwReload_entered_values_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwReload_entered_values.RunWorkerCompleted
        Try
            If ds_is_valid(dsReloaded_entered_values) Then
                ' Rows taken out by remove_hidden_rows are neither merged nor added.
                remove_hidden_rows(dsReloaded_entered_values.Tables(0))
                For Each row As DataRow In dsReloaded_entered_values.Tables(0).Rows
                    Dim intRecord_no As Integer = row("record_no")
                    Dim strEntered_value As String = IIf(IsDBNull(row("entered_value")), "", row("entered_value"))

                    ' Empty server values are skipped, so they never overwrite what is already
                    ' shown.
                    If Not String.IsNullOrEmpty(strEntered_value) Then
                        Dim intCurrent_record_no As Integer
                        Dim bolAdd As Boolean = False
                        For i As Integer = 0 To gvLines.DataRowCount - 1
                            intCurrent_record_no = CInt(gvLines.GetRowCellValue(i, "record_no"))
                            If intCurrent_record_no = intRecord_no Then
                                bolAdd = True

                                Dim bolLocked As Boolean
                                Try
                                    ' A null lock flag counts as unlocked. The result is stored on
                                    ' the row and sent with the commit.
                                    bolLocked = CBool(IIf(IsDBNull(gvLines.GetRowCellValue(i, "lock_after_standard_value")), False, gvLines.GetRowCellValue(i, "lock_after_standard_value")))
                                Catch

                                    bolLocked = False
                                End Try

                                If Not IsRowLocked(i) Then
                                    Try
                                        ' Numeric text is reformatted with two decimals, so 1234.5
                                        ' becomes "1,234.50" under an English culture. If
                                        ' conversion throws, the raw text is stored instead.
                                        gvLines.SetRowCellValue(i, "entered_value", StringToDouble(strEntered_value).ToString("N2"))
                                    Catch
                                        gvLines.SetRowCellValue(i, gvLines.Columns("entered_value"), strEntered_value)
                                    End Try

                                    ' The status is computed only after the new value has been
                                    ' written to the row.
                                    Dim intStatus As Integer = calculate_row_status(i)
                                    gvLines.SetRowCellValue(i, "checklist_status", intStatus)

                                    gvLines.SetRowCellValue(i, "checklist_row_locked", bolLocked)

                                    queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id, StrCompany_key, intCurrent_record_no, CStr(gvLines.GetRowCellValue(i, "entered_value")), strEmployee_number, intStatus, Now, bolLocked, False))
                                End If
                            End If
                        Next

                        If Not bolAdd Then
                            logg("bgwReload_entered_values_RunWorkerCompleted, message: New row found", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            ' Rows.Add with ItemArray maps values by column position, so the
                            ' returned table's columns must be in the same order as the grid's
                            ' DataTable.
                            CType(gcLines.DataSource, DataTable).Rows.Add(row.ItemArray)
                        End If
                    End If
                Next
            Else
                logg("No reloaded enetered values found.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

            ' Makes appended rows and changed cells visible.
            gcLines.RefreshDataSource()
        Catch ex As Exception
            logg("Exception in bgwReload_entered_values_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwSave_rows_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSave_rows.RunWorkerCompleted
        Try
            ' The flag is reset before closing, so a later save completion cannot close the form
            ' again.
            If close_after_ws_write Then
                close_after_ws_write = False
                JalvonorBoxTouch("På grund av föregående svar kommer aktivitet nu att avslutas.", frmJalvonorBoxTouch.Type.Information, "Avsluta aktivitet", 6000, Me)

                Me.Close()
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activites_new - bgwSave_rows_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' A finished measurement triggers a reload of entered values so the grid picks up what was
    ''' measured.
    ''' </summary>
    Private Sub measurement_input_MeasurementCompleted() Handles measurement_input.MeasurementCompleted
        Try
            logg("MeasurementCompleted, trying to start Reload entered values.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' If a reload is already running, this request is dropped and only logged, not queued
            ' for later.
            If Not bgwReload_entered_values.IsBusy Then
                bgwReload_entered_values.RunWorkerAsync()
            Else
                logg("MeasurementCompleted, Reload_entered_values is busy.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

        Catch ex As Exception
            logg("Exception in MeasurementCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' An abort only logs. The grid and the queued updates are left unchanged.
    ''' </summary>
    Private Sub measurement_input_MeasurementAborted() Handles measurement_input.MeasurementAborted
        logg("Measurement is aborted.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Sub

End Class
