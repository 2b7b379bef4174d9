' A user control that lists internal activity PDF files from a web service in a grid, opens them
' in a viewer, re-points a file to a new client path and rechecks files against their stored
' hashes. Loading runs on a background worker: reloadFiles saves the grid position, disables the
' grid and starts the worker, DoWork fills the shared dsFiles field, and RunWorkerCompleted
' rebinds the grid and restores the position. Each recheck reads the client file, compares its
' hash, uploads changed content and reports a status string, and a reload follows so the new
' status shows. The unbound status column is painted green, yellow or red from that status and the
' time of its last check.
Option Explicit On

Imports System.IO
Public Class ucInternal_activities_pdf_handler

    ''' <summary>
    ''' Written on the worker thread and read in RunWorkerCompleted. When a fetch throws, it keeps
    ''' the previous result.
    ''' </summary>
    Dim dsFiles As DataSet
    Dim ttTranslate_table As New Translate_Tables
    ''' <summary>
    ''' Rooted at an internal_activities folder under the working directory as it is when the
    ''' control is constructed, with a trailing separator.
    ''' </summary>
    Dim fileManager As New File_Manager(System.IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "internal_activities" & IO.Path.DirectorySeparatorChar)

    ''' <summary>
    ''' Both stay -1 until the first reload. reloadFiles saves the grid's focus and scroll here, and
    ''' RunWorkerCompleted puts them back after rebinding.
    ''' </summary>
    Dim focusedRowHandle As Int32 = -1
    Dim topRowIndex As Int32 = -1

    Private Sub bgwGet_files_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_files.DoWork
        Try
            ' Runs on a background thread. On failure the error is passed on to
            ' RunWorkerCompleted, which tells the user.
            dsFiles = objws.fensavo_get_internal_activity_files_for_admin_16_1_111(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in ucInternal_activities_pdf_handler - bgwGet_files_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Throw
        End Try

    End Sub

    Private Sub bgwGet_files_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_files.RunWorkerCompleted
        Try
            ' On error dsFiles was not replaced, so the grid keeps its old rows. Finally still
            ' re-enables it after Exit Sub.
            If e.Error IsNot Nothing Then
                MsgBox("Kunde inte hämta filerna. Visad data kan vara inaktuell.", MsgBoxStyle.Exclamation, "Fil")
                Exit Sub
            End If

            ' Clearing lets the grid rebuild its columns from the new table. Without it, the
            ' unbound column added below would pile up once per reload.
            gvFiles.Columns.Clear()

            If dsFiles IsNot Nothing Then
                gcFiles.DataSource = dsFiles.Tables(0)
            Else
                gcFiles.DataSource = Nothing
            End If

            'Assign translations to column headers and set of visibiilty
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvFiles.Columns
                column.Caption = ttTranslate_table.translate(column.FieldName)

                ' Hidden columns stay in the data source because other handlers read record_no,
                ' hash, file_status, name and last_file_status_check through GetRowCellValue.
                If column.FieldName = "record_no" Then column.Visible = False
                If column.FieldName = "hash" Then column.Visible = False
                If column.FieldName = "file_status" Then column.Visible = False
                If column.FieldName = "name" Then column.Visible = False
                If column.FieldName = "last_file_status_check" Then column.Visible = False

            Next

            'Set format
            gvFiles.Columns("last_changed").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            gvFiles.Columns("last_changed").DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"

            'Add column for unbound file_status
            Dim col As New DevExpress.XtraGrid.Columns.GridColumn
            ' This column holds no data. gvFiles_CustomDrawCell paints its cells from file_status
            ' and last_file_status_check.
            col.Caption = "Status"
            col.FieldName = "unbound_file_status"
            col.UnboundType = DevExpress.Data.UnboundColumnType.Integer
            col.Visible = True
            gvFiles.Columns.Add(col)

            'Restore focusedrow
            gvFiles.FocusedRowHandle = focusedRowHandle
            ' Row handles are positions, not record numbers, so if rows were added or removed, the
            ' restored focus can land on a different file.
            gvFiles.TopRowIndex = topRowIndex

            gvFiles.BestFitColumns()

        Catch ex As Exception
            logg("Exception in ucInternal_activities_pdf_handler - bgwGet_files_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Re-enables the grid that reloadFiles disabled, on both the success path and the
            ' error path.
            gcFiles.Enabled = True
        End Try
    End Sub

    Private Sub reloadFiles()
        ' A call made while a load is running does nothing, so a second click during a load is
        ' dropped rather than queued.
        If bgwGet_files.IsBusy = False Then
            focusedRowHandle = gvFiles.FocusedRowHandle
            topRowIndex = gvFiles.TopRowIndex

            gcFiles.Enabled = False
            bgwGet_files.RunWorkerAsync()

        End If

    End Sub

    Private Sub ucInternal_activities_pdf_handler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Translations must be loaded before the first reload because RunWorkerCompleted uses them
        ' for column captions.
        ttTranslate_table.load_translation()
        reloadFiles()

    End Sub

    Private Sub btnReload_data_Click(sender As Object, e As EventArgs) Handles btnReload_data.Click
        reloadFiles()

    End Sub

    ''' <summary>
    ''' Lets code outside the control trigger the same reload.
    ''' </summary>
    Public Sub reset()
        reloadFiles()

    End Sub

    Private Sub gvFiles_DoubleClick(sender As Object, e As EventArgs) Handles gvFiles.DoubleClick
        Try
            Dim me_args As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
            ' Any failure here, such as a non-mouse event argument leaving me_args as Nothing,
            ' ends in the logged catch.
            Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(me_args.Location)

            If hitInfo.InRow OrElse hitInfo.InRowCell Then
                ' Group and other special rows have negative handles, so only data rows open a
                ' file.
                If hitInfo.RowHandle >= 0 AndAlso hitInfo.RowHandle <= gvFiles.RowCount Then
                    Dim record_no As Integer = gvFiles.GetRowCellValue(hitInfo.RowHandle, "record_no")
                    LoadAndOpenFile(record_no)
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activities_pdf_handler, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub LoadAndOpenFile(record_no As Integer)
        Try
            'Load pdf-file into Memorystream
            Dim pdfFileContents() As Byte = fileManager.load_file_from_database(record_no)


            ' When no bytes come back, nothing opens and the user gets no message.
            If pdfFileContents IsNot Nothing Then
                Dim pdfMemoryStream As New MemoryStream(pdfFileContents)
                pdfMemoryStream.Position = 0

                Dim docViewer As New frmDocument_viewer
                docViewer.devPDFDocument_viewer.LoadDocument(pdfMemoryStream)
                ' Shown non-modally with this control as owner, so several documents can be open
                ' at once.
                docViewer.Show(Me)
            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activities_pdf_handler, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnOpen_document_Click(sender As Object, e As EventArgs) Handles btnOpen_document.Click
        Try
            If gvFiles.SelectedRowsCount > 0 Then
                ' With several rows selected, only the first selected row is used.
                Dim record_no As Integer = gvFiles.GetRowCellValue(gvFiles.GetSelectedRows()(0), "record_no")
                LoadAndOpenFile(record_no)
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activities_pdf_handler, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnUpdate_document_Click(sender As Object, e As EventArgs) Handles btnUpdate_document.Click
        Try
            If gvFiles.SelectedRowsCount > 0 Then
                ' GetSelectedRows returns row handles, which is what RefreshInternalActivityFile
                ' expects.
                RefreshInternalActivityFile(gvFiles.GetSelectedRows()(0))
                reloadFiles()
            End If

        Catch ex As Exception
            logg("Exception in btnUpdate_document_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub gvFiles_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles gvFiles.CustomDrawCell
        Try
            If e.Column.FieldName = "unbound_file_status" Then
                Dim row_handle As Int32 = e.RowHandle
                Dim b As Brush
                Dim rect As Rectangle = e.Bounds
                ' IIf evaluates both branches. A null status becomes "", and a null check time
                ' becomes one day ago, so it never counts as recent.
                Dim file_status As String = IIf(IsDBNull(gvFiles.GetRowCellValue(row_handle, "file_status")), "", gvFiles.GetRowCellValue(row_handle, "file_status"))
                Dim last_file_Status_check As Date = IIf(IsDBNull(gvFiles.GetRowCellValue(row_handle, "last_file_status_check")), Now.AddDays(-1), gvFiles.GetRowCellValue(row_handle, "last_file_status_check"))
                ' Example: status "ok" checked 30 minutes ago gives green. "OK" checked 3 hours
                ' ago, or never checked, gives yellow. "Error;File does not exist" or an empty
                ' status gives red.
                If file_status.ToUpper = "OK" And last_file_Status_check >= Now.AddHours(-2) Then
                    b = Brushes.Green
                ElseIf file_status.ToUpper <> "OK" Then
                    b = Brushes.Red
                Else
                    b = Brushes.Yellow
                End If

                ' Draws the text, then fills a square as wide as the cell is high at the left
                ' edge. Handled stops the grid's default drawing from painting over it.
                e.Appearance.DrawString(e.Cache, e.DisplayText, rect)
                rect.Width = rect.Height
                e.Graphics.FillRectangle(b, rect)
                e.Handled = True

            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activities_pdf_handler - gvFiles_CustomDrawCell, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnUpdate_all_Click(sender As Object, e As EventArgs) Handles btnUpdate_all.Click
        Try
            ' Visible row indexes are passed as row handles. Each call reaches the service
            ' synchronously on the UI thread, so the UI waits for the whole list, and there is one
            ' reload at the end.
            For i As Integer = 0 To gvFiles.RowCount - 1
                RefreshInternalActivityFile(i)
            Next
            reloadFiles()

        Catch ex As Exception
            logg("Exception in ucInternal_activities_pdf_handler - btnUpdate_all_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnAdjust_file_path_Click(sender As Object, e As EventArgs) Handles btnAdjust_file_path.Click
        Try
            If gvFiles.SelectedRowsCount > 0 Then
                ' The full client path stored in real_name is what the service receives as the old
                ' name.
                Dim old_name As String = gvFiles.GetRowCellValue(gvFiles.GetSelectedRows()(0), "real_name")
                Dim record_no As Integer = gvFiles.GetRowCellValue(gvFiles.GetSelectedRows()(0), "record_no")

                Dim openFileDialog1 As New OpenFileDialog()
                openFileDialog1.Title = "Ange ny sökväg"
                ' Set the initial directory
                openFileDialog1.InitialDirectory = "C:\"

                ' Set the filter for file types
                openFileDialog1.Filter = "PDF (*.pdf)|*.pdf"
                openFileDialog1.FilterIndex = 2
                openFileDialog1.RestoreDirectory = True

                ' Show the dialog and check if the user clicked OK
                If openFileDialog1.ShowDialog() = DialogResult.OK Then
                    ' Get the selected file path and name
                    Dim filePath As String = openFileDialog1.FileName
                    Dim file_name As String = IO.Path.GetFileName(filePath)
                    Dim directory As String = IO.Path.GetDirectoryName(filePath)

                    If filePath IsNot Nothing AndAlso filePath <> "" Then
                        ' The grid cells are updated only after the service accepts the rename.
                        ' For C:\docs\plan.pdf, name becomes plan.pdf, path becomes C:\docs and
                        ' real_name the full path.
                        If objwsAdmin.fensavo_rename_internal_activity_file(StrCompany_id, StrCompany_key, old_name, filePath) Then
                            ' Opdaterer radens värde med den nya filsökvägen
                            gvFiles.SetRowCellValue(gvFiles.GetSelectedRows()(0), "name", file_name)
                            gvFiles.SetRowCellValue(gvFiles.GetSelectedRows()(0), "path", directory)
                            gvFiles.SetRowCellValue(gvFiles.GetSelectedRows()(0), "real_name", filePath)

                            'Update hash & status
                            RefreshInternalActivityFile(gvFiles.GetSelectedRows()(0))
                            reloadFiles()
                        Else
                            MsgBox("Misslyckades med att peka om filen. Filen används kanske redan.", MsgBoxStyle.Exclamation, "Fil")
                        End If

                    End If


                End If
            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activities_pdf_handler - btnAdjust_file_path_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Takes the file path, stored hash, record_no and name from a grid row and works out a status
    ''' string. It is "OK" when the file is unchanged or its new content was saved, and otherwise
    ''' "Error;" followed by a reason. A second Try then reports that status for record_no even when
    ''' the first part failed.
    ''' </summary>
    Private Sub RefreshInternalActivityFile(row_handle As Integer)
        Dim status As String
        Dim record_no As Integer

        Try
            Dim current_real_name As String = IIf(IsDBNull(gvFiles.GetRowCellValue(row_handle, "real_name")), "", gvFiles.GetRowCellValue(row_handle, "real_name"))
            Dim current_hash As String = IIf(IsDBNull(gvFiles.GetRowCellValue(row_handle, "hash")), "", gvFiles.GetRowCellValue(row_handle, "hash"))
            record_no = gvFiles.GetRowCellValue(row_handle, "record_no")
            Dim name As String = IIf(IsDBNull(gvFiles.GetRowCellValue(row_handle, "name")), "", gvFiles.GetRowCellValue(row_handle, "name"))

            If My.Computer.FileSystem.FileExists(current_real_name) Then
                'file exist
                Try

                    Dim fileContents() As Byte
                    fileContents = My.Computer.FileSystem.ReadAllBytes(current_real_name)
                    ' The hash text is compared with the stored hash as an exact string, so both
                    ' must use the same text form to count as unchanged.
                    Dim file_hash As String = ByteArrayToString(CalculateHash(fileContents))

                    ' A changed file is uploaded with its name, new hash, bytes and directory. A
                    ' returned record_no of -1 counts as a failed save. The grid's hash cell is
                    ' not updated here; the following reload brings the stored value.
                    If current_hash = file_hash Then
                        'hash match db, file not changed
                        status = "OK"

                    ElseIf objws.fensavo_save_assembly_pdf_3_0_S(StrCompany_id, StrCompany_key, name, file_hash, fileContents, IO.Path.GetDirectoryName(current_real_name)).Tables(0).Rows(0).Item("record_no") <> -1 Then
                        'hash differs from db but file has been successfully saved on server
                        status = "OK"

                    Else
                        'hash defers but file could kot be saved 
                        status = "Error;Unable to save file"

                    End If
                Catch ex As Exception
                    logg("Exception in ucInternal_activitiyes_pdf_handler - RefreshInternalActivityFile when checking hash, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ' This inner catch separates read and upload failures from failures in reading
                    ' the row, and both are logged with their own message.
                    status = "Error;" & ex.Message
                End Try

            Else
                'file does not exist
                status = "Error;File does not exist"

            End If
        Catch ex As Exception
            'file on client could not be located
            logg("Exception in ucInternal_activitiyes_pdf_handler - RefreshInternalActivityFile when checking if file exist, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            status = "Error;" & ex.Message
        End Try

        Try
            ' Reported on every path, so the service records errors as well as OK results.
            objws.fensavo_update_internal_activity_files_status(StrCompany_id, StrCompany_key, record_no, status)
        Catch ex As Exception
            logg("Exception in ucInternal_activitiyes_pdf_handler - RefreshInternalActivityFile, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

End Class
