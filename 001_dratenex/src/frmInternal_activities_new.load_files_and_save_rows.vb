' Runs the background and grid work of a checklist form. One worker loads PDF bytes from the
' database into the shared dictFiles cache, another sends queued row commits to a web service, and
' a third asks the web service to run each dropdown row's query. Grid events decide whether a row
' may be edited, swap in list editors for list-input rows, and attach scanned files to the
' selected row. When a cell value changes, the row's status and lock state are recalculated and a
' commit is queued, which tmrSave_rows later hands to bgwSave_rows. Every access to dictFiles here
' goes through dictFilesLock.
Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    ' Guards dictFiles, which is used from both the file loader thread and the UI thread.
    Private ReadOnly dictFilesLock As New Object

    ''' <summary>
    ''' Fills dictFiles with file bytes keyed by document record number, loading the standard PDF
    ''' first and then each row's document. After each load it reports the record number as the
    ''' progress value so the UI thread can refresh the viewer.
    ''' </summary>
    Private Sub bgwLoad_files_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_files.DoWork

        Try


            ' A negative record number or an empty name means there is no standard PDF. Both
            ' conditions are evaluated because `And` does not short-circuit.
            If intStandard_pdf >= 0 And Not String.IsNullOrEmpty(strStandard_pdf) Then
                If Not bgwLoad_files.CancellationPending Then
                    SyncLock dictFilesLock
                    If Not dictFiles.ContainsKey(intStandard_pdf) Then
                        ' This inner Try means a failed standard file is only logged and the row
                        ' documents still load.
                        Try

                            ' The load runs while the lock is held, so the UI thread waits at its
                            ' own SyncLock until the read finishes. The ContainsKey check prevents
                            ' a duplicate-key exception if the same document was already cached.
                            dictFiles.Add(intStandard_pdf, fileManager.load_file_from_database(intStandard_pdf))
                            ' ReportProgress carries the document record number in the
                            ' progress-percentage slot, not a percentage.
                            bgwLoad_files.ReportProgress(intStandard_pdf)
                        Catch ex As Exception
                            logg("Exception in frmInternal_activities_new - bgwLoad_files_DoWork when loading standard file, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End Try
                    End If
                    End SyncLock
                End If
            End If

            If dtPdf_table IsNot Nothing Then

                For Each row As DataRow In dtPdf_table.Rows
                    ' Once cancellation is requested, each remaining row is skipped.
                    If Not bgwLoad_files.CancellationPending Then
                        If Not IsDBNull(row("document_link")) And Not IsDBNull(row("pdf_name")) Then
                            ' The value -1 in document_link means no document is attached. A row
                            ' with a link but no pdf_name is also skipped.
                            If row("document_link") <> -1 And Not String.IsNullOrEmpty(row("pdf_name")) Then
                                SyncLock dictFilesLock
                                If Not dictFiles.ContainsKey(row("document_link")) Then
                                    ' A load failure here has no inner Try. It reaches the outer
                                    ' Catch and ends the loop, so later rows are not loaded in
                                    ' this run.
                                    dictFiles.Add(row("document_link"), fileManager.load_file_from_database(row("document_link")))
                                    bgwLoad_files.ReportProgress(row("document_link"))
                                End If
                                End SyncLock
                            End If
                        End If
                    End If
                Next
            End If


        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_files_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    ''' <summary>
    ''' Receives the record number reported by bgwLoad_files_DoWork.
    ''' </summary>
    Private Sub bgwLoad_files_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles bgwLoad_files.ProgressChanged

        Try
            Dim pdf As PDFSettings = getPdfForCurrentRow()
            If pdf IsNot Nothing Then
                ' Refreshes the viewer only when the file that just finished loading belongs to
                ' the row now shown. Files for other rows simply wait in dictFiles.
                If pdf.document_record_link = e.ProgressPercentage Then
                    set_pdf_new(pdf)
                End If

            End If


        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_files_ProgressChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the form is read-only, or when the row is marked locked, or when it does
    ''' not allow user edits.
    ''' </summary>
    Private Function IsRowLocked(rowHandle As Integer) As Boolean
        Try
            ' A non-editable form locks every row, whatever the row flags say.
            If Not bolEditable Then Return True
            ' A DBNull lock flag counts as unlocked, and a DBNull allow_user_edit counts as
            ' allowed. For example, locked = False and allow_user_edit = False gives True.
            Return IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.FocusedRowHandle, "checklist_row_locked")), False, gvLines.GetRowCellValue(gvLines.FocusedRowHandle, "checklist_row_locked")) _
                    Or IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.FocusedRowHandle, "locked")), False, gvLines.GetRowCellValue(gvLines.FocusedRowHandle, "locked")) _
                    Or Not IIf(IsDBNull(gvLines.GetRowCellValue(gvLines.FocusedRowHandle, "allow_user_edit")), True, gvLines.GetRowCellValue(gvLines.FocusedRowHandle, "allow_user_edit"))

        Catch ex As Exception
            ' If reading the cells fails, the row is treated as editable.
            Return False
        End Try
    End Function

    Private Sub gvLines_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gvLines.ShowingEditor
        Try
            ' Keeps a cancel that another handler has already set, so this check can only add a
            ' lock.
            If e.Cancel Then Exit Sub
            e.Cancel = IsRowLocked(gvLines.FocusedRowHandle)

        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - gvLines_ShowingEditor, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' After a cell edit, recalculates the row's status and lock state, queues a commit for
    ''' bgwSave_rows, and writes the lock back to the grid.
    ''' </summary>
    Private Sub CellCalculator_CellValueUpdated(rowHandle As Integer)
        Try
            Dim rowStatus As Integer = calculate_row_status(rowHandle)
            ' A status of -1 from calculate_row_status leaves the current checklist_status
            ' untouched.
            If rowStatus <> -1 Then gvLines.SetRowCellValue(rowHandle, "checklist_status", rowStatus)
            Dim lock_row As Boolean = should_row_be_locked(rowHandle)
            ' A DBNull record_no becomes -1, and that value is still queued.
            Dim record_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "record_no")), -1, gvLines.GetRowCellValue(rowHandle, "record_no"))
            Dim value As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "entered_value")), "", gvLines.GetRowCellValue(rowHandle, "entered_value"))
            Dim input_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandle, "input_type")), 0, gvLines.GetRowCellValue(rowHandle, "input_type"))
            Dim strEmployee_number As String = Me.strEmployee_number
            logg("frmInternal_activities_new - CellCalculator_CellValueUpdated, record_no: " & record_no & ", value: " & value & ", lock_row: " & lock_row, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The commit is queued rather than sent at once. tmrSave_rows later starts
            ' bgwSave_rows, which sends it and retries it.
            queueRow_updates.addValue(New Internal_activity_commit_checklist_row(StrCompany_id, StrCompany_key, record_no, value, strEmployee_number, Status, Now, lock_row, False))
            ' Writing checklist_row_locked makes IsRowLocked cancel later editor openings on this
            ' row.
            gvLines.SetRowCellValue(rowHandle, "checklist_row_locked", lock_row)
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - CellCalculator_CellValueUpdated, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Decides whether a numeric entry outside its reasonable limits should lock the row. Any
    ''' exception is logged and the result is False.
    ''' </summary>
    Public Function should_row_be_locked(i As Integer) As Boolean
        Try
            Dim value As String = IIf(IsDBNull(gvLines.GetRowCellValue(i, "entered_value")), "", gvLines.GetRowCellValue(i, "entered_value"))
            Dim exception_note As String = IIf(IsDBNull(gvLines.GetRowCellValue(i, "exception_note")), "", gvLines.GetRowCellValue(i, "exception_note"))

            ' A missing upper limit becomes Double.MaxValue and a missing lower limit becomes
            ' Double.MinValue, so that side can never be exceeded.
            Dim dblUpperMax As Double = IIf(IsDBNull(gvLines.GetRowCellValue(i, "upper_reasonable_limit")), Double.MaxValue, gvLines.GetRowCellValue(i, "upper_reasonable_limit"))
            Dim dblLowerMin As Double = IIf(IsDBNull(gvLines.GetRowCellValue(i, "lower_reasonable_limit")), Double.MinValue, gvLines.GetRowCellValue(i, "lower_reasonable_limit"))
            Dim input_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(i, "input_type")), Double.MinValue, gvLines.GetRowCellValue(i, "input_type"))

            Dim dblValue As Double
            Dim allow_outside_reasonable_limit As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(i, "allow_outside_reasonable_limit")), False, gvLines.GetRowCellValue(i, "allow_outside_reasonable_limit"))
            Dim lock_row As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(i, "lock_if_outside_reasonable_value")), False, gvLines.GetRowCellValue(i, "lock_if_outside_reasonable_value"))
            ' Only input_type 0 with a parseable value is checked. Commas become dots and parsing
            ' uses the invariant culture, so "12,5" and "12.5" both give 12.5.
            If (input_type = 0 AndAlso Not String.IsNullOrEmpty(value) AndAlso Double.TryParse(value.Replace(",", "."), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, dblValue)) Then
                'number
                If dblValue > dblUpperMax And allow_outside_reasonable_limit And lock_row Then
                    ' Locks only when the value is out of range and both
                    ' allow_outside_reasonable_limit and lock_if_outside_reasonable_value are set.
                    ' For example, a value of 12.5 with an upper limit of 10 and both flags True
                    ' returns True, but with either flag False it returns False.
                    Return True
                ElseIf dblValue < dblLowerMin And allow_outside_reasonable_limit And lock_row Then
                    Return True
                End If
            End If


        Catch ex As Exception
            logg("Exception frminternal_activities_new - should_row_be_locked, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Attaches a file delivered by file_scanner to the selected row. It saves the bytes to the
    ''' database, links the new document to the checklist row through the web service, then updates
    ''' the grid and the cache and shows the file.
    ''' </summary>
    Private Sub btnFileLoaded_Click(file As Byte(), fileName As String) Handles file_scanner.FileLoaded
        Try

            gvLines.Focus()
            ' With no selected row the file is dropped silently.
            If gvLines.SelectedRowsCount > 0 Then
                If Not IsRowLocked(gvLines.FocusedRowHandle) Then
                    gvLines.GetFocusedDataRow.BeginEdit()
                    Dim fileManager As New File_Manager(IO.Directory.GetCurrentDirectory() & IO.Path.DirectorySeparatorChar & "internal_activities" & IO.Path.DirectorySeparatorChar)
                    ' The row is read from the first selected row, while the lock check above uses
                    ' the focused row.
                    Dim record_no As Integer = gvLines.GetRowCellValue(gvLines.GetSelectedRows()(0), "record_no")
                    Dim document_record_no As Integer = fileManager.save_file_to_database(IO.Path.GetFileName(fileName), file, fileName, -1, False, -1, False)
                    ' A result of -1 from save_file_to_database means the save failed. The user
                    ' gets a retry warning and nothing is linked.
                    If document_record_no <> -1 Then
                        If objws.fensavo_update_checklist_document_link(StrCompany_id, StrCompany_key, record_no, document_record_no) Then
                            gvLines.SetRowCellValue(gvLines.GetSelectedRows()(0), "document_link", document_record_no)
                            gvLines.SetRowCellValue(gvLines.GetSelectedRows()(0), "pdf_name", IO.Path.GetFileName(fileName))
                            SyncLock dictFilesLock
                            If Not dictFiles.ContainsKey(document_record_no) Then
                                ' Caches the bytes already in memory so the viewer does not reload
                                ' them from the database.
                                dictFiles.Add(document_record_no, file)
                            End If
                            End SyncLock
                            set_pdf_new(getPdfForCurrentRow())
                        Else
                            JalvonorBoxTouch("Misslyckades med att binda PDF-filen. Vänligen försök igen!", frmJalvonorBoxTouch.Type.Warning, "Skanna", -1, Me)
                        End If

                    Else
                        JalvonorBoxTouch("Misslyckades med att spara PDF-filen. Vänligen försök igen!", frmJalvonorBoxTouch.Type.Warning, "Skanna", -1, Me)
                    End If


                Else
                    JalvonorBoxTouch("Raden är låst och går ej att redigera.", frmJalvonorBoxTouch.Type.Information, "Låst", -1, Me)

                End If
            End If


        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnInput_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Cancels the row edit started by BeginEdit so a partial change is not kept.
            If gvLines.GetFocusedDataRow IsNot Nothing Then gvLines.GetFocusedDataRow.CancelEdit()
        End Try
    End Sub


    ''' <summary>
    ''' Sends queued row commits until Pop returns Nothing. A failed write loses one TTL and is
    ''' requeued while TTL stays at 1 or more. The loop only stops when the queue is empty, so a
    ''' requeued write comes back within the same run.
    ''' </summary>
    Private Sub bgwSave_rows_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSave_rows.DoWork
        Try
            If queueRow_updates.Count > 0 Then


                Dim Ws As Webservice_Write = queueRow_updates.Pop
                While Ws IsNot Nothing

                    Ws.Execute()
                    If Not Ws.Success Then
                        Ws.TTL -= 1
                        ' With TTL 3, a write that keeps failing runs three times (TTL goes 2, 1,
                        ' 0). On the third failure its Record_no is reported instead of being
                        ' requeued.
                        If Ws.TTL >= 1 Then queueRow_updates.addValue(Ws) Else bgwSave_rows.ReportProgress(DirectCast(Ws, Internal_activity_commit_checklist_row).Record_no)
                    End If
                    ' Pauses 20 ms between writes, including between retries of the same write.
                    Threading.Thread.Sleep(20)
                    ' Any write that returns Boolean True sets close_after_ws_write. The flag is
                    ' never reset here.
                    If TypeOf Ws.ReturnValue Is Boolean Then
                        If CBool(Ws.ReturnValue) = True Then
                            If Not close_after_ws_write Then
                                close_after_ws_write = True
                            End If
                        End If
                    End If


                    Ws = queueRow_updates.Pop()


                End While

            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwSave_rows_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tmrSave_rows_Tick(sender As Object, e As EventArgs) Handles tmrSave_rows.Tick


        ' Skipping a busy worker avoids RunWorkerAsync throwing while a previous run is still
        ' draining the queue.
        If Not bgwSave_rows.IsBusy Then bgwSave_rows.RunWorkerAsync()

    End Sub

    Private Sub bgwLoad_lists_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs)

    End Sub

    ''' <summary>
    ''' For list-input rows (input_type 10), swaps the entered_value editor of the focused row for
    ''' the list's repository item and primes list_input with that list's values.
    ''' </summary>
    Private Sub gvLines_CustomRowCellEditForEditing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles gvLines.CustomRowCellEditForEditing
        Try
            If TypeOf (sender) Is DevExpress.XtraGrid.Views.Grid.GridView Then
                Dim gc As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
                If e.Column.FieldName = "entered_value" Then
                    If e.RowHandle = gc.FocusedRowHandle Then

                        If IIf(IsDBNull(gc.GetRowCellValue(e.RowHandle, "input_type")), 0, gc.GetRowCellValue(e.RowHandle, "input_type")) = 10 Then
                            Dim iList As Integer = IIf(IsDBNull(gc.GetRowCellValue(e.RowHandle, "list")), -1, gc.GetRowCellValue(e.RowHandle, "list"))
                            Dim intEntered_value As String = IIf(IsDBNull(gc.GetRowCellValue(e.RowHandle, "entered_value")), "", gc.GetRowCellValue(e.RowHandle, "entered_value"))
                            ' listManager is still Nothing until the lists have loaded, so the
                            ' user is told to wait and the default editor is kept.
                            If listManager Is Nothing Then
                                MsgBox("Listan har inte laddats än. Var god vänta.", MsgBoxStyle.Exclamation, "Vänta")
                                Exit Sub
                            End If

                            ' A list value of -1, including DBNull, means no list is assigned to
                            ' the row.
                            If iList = -1 Then
                                MsgBox("Ingen lista är vald som inmatning för denna raden.", MsgBoxStyle.Exclamation, "Ingen lista")
                                Exit Sub
                            End If

                            Dim repository As DevExpress.XtraEditors.Repository.RepositoryItem = listManager.GetRepository(iList)

                            Dim lstListValues As List(Of ListValue) = listManager.GetList(iList)
                            list_input.SetListValues(lstListValues, iList)
                            list_input.entered_value = intEntered_value


                            If repository IsNot Nothing Then
                                e.RepositoryItem = repository
                                ' Gives the editor the same font as the grid rows.
                                e.RepositoryItem.Appearance.Font = gc.Appearance.Row.Font

                                If TypeOf (e.RepositoryItem) Is DevExpress.XtraEditors.Repository.RepositoryItemComboBox Then
                                    Dim cb As DevExpress.XtraEditors.Repository.RepositoryItemComboBox = DirectCast(e.RepositoryItem, DevExpress.XtraEditors.Repository.RepositoryItemComboBox)
                                    ' Sets the drop-down height to the item count so every item
                                    ' shows without scrolling.
                                    cb.DropDownRows = cb.Items.Count
                                ElseIf TypeOf (e.RepositoryItem) Is DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit Then
                                    Dim cb As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit = DirectCast(e.RepositoryItem, DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit)
                                    cb.DropDownRows = cb.Items.Count
                                End If

                            End If

                        End If

                    End If


                End If
            End If

        Catch ex As Exception
            logg("Exception in gvLines_CustomRowCellEdit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Runs the query of each dropdown-input row (input_type 9) with the current dropdown value as
    ''' a tag, and keeps the first cell of the result per record_no in dictRecord_no_set_value.
    ''' </summary>
    Private Sub bgwLoad_data_from_sql_from_dropdown_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bgwLoad_data_from_sql_from_dropdown.DoWork
        Try
            If dtCopy_of_rows Is Nothing Then
                logg("Copy of datatable is empty. Unable to get data from sql from dropdown.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

            ' The dictionary is rebuilt on each run, so results from an earlier dropdown value are
            ' dropped.
            dictRecord_no_set_value = New Dictionary(Of Integer, String)

            For Each row As DataRow In dtCopy_of_rows.Rows

                If IIf(IsDBNull(row("input_type")), -1, row("input_type")) = 9 Then
                    ' A DBNull sql_query becomes -1, and such rows are skipped below.
                    Dim strSql As Integer = IIf(IsDBNull(row("sql_query")), -1, row("sql_query"))
                    Dim record_no As Integer = IIf(IsDBNull(row("record_no")), -1, row("record_no"))
                    If strSql <> -1 Then
                        Dim dtTags As Object = Me.Tags
                        Dim tagRow As DataRow = dtTags.NewRow
                        ' The query receives the dropdown value as a tag row with the key
                        ' "dropdown_value".
                        tagRow("key") = "dropdown_value"
                        tagRow("value") = strCurrent_sql_dropdown_value
                        dtTags.Rows.Add(tagRow)
                        Dim ds As New DataSet
                        ds.Tables.Add(dtTags)

                        Dim dsres As DataSet = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, strSql, ds)
                        Dim strRes As String
                        Try
                            ' Only the first cell of the first returned table is used. An empty or
                            ' missing result lands in the Catch and becomes "".
                            strRes = dsres.Tables(0).Rows(0)(0)
                        Catch ex As Exception
                            logg("Exception in frmInternal_activities_new - bgwLoad_data_from_sql_from_dropdown, Unable to load dropdown sql value. Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            strRes = ""
                        End Try

                        ' If two rows share a record_no, only the first result is kept.
                        If Not dictRecord_no_set_value.ContainsKey(record_no) Then
                            dictRecord_no_set_value.Add(record_no, strRes)
                        End If

                    End If
                End If

            Next

        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - bgwLoad_data_from_sql_from_dropdown_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


End Class
