''' <summary>
''' Manages two-level lists: header records in one grid and the rows of the selected header in a
''' second grid, each with edit fields and buttons to create, edit, update and delete. Loading runs
''' on three BackgroundWorkers, whose DoWork handlers fetch DataSets into fields and whose
''' RunWorkerCompleted handlers bind them to the grids or fill the SQL query combo on the UI thread.
''' The selected header's record_no and multi-select flag are shared state. The header grid's focus
''' handler sets them before starting the row load, and the row load's completed handler uses the
''' flag to enable the value field. Edit buttons copy a grid row into the fields and store its
''' record_no, and update buttons only act while that number is not -1, so an Edit click must come
''' before Update.
''' </summary>
Public Class ucAdmin_list
    ''' <summary>
    ''' These DataSets are written by the DoWork handlers on a worker thread and read by the
    ''' matching RunWorkerCompleted handlers, which run only after DoWork ends.
    ''' </summary>
    Private dsList_header As DataSet
    Private dsList_rows As DataSet
    Private dsSql_queries As DataSet
    ''' <summary>
    ''' -1 means no header is selected, and it is still passed as the header key when rows are
    ''' loaded.
    ''' </summary>
    Private intSelected_list_header_record_no As Integer = -1
    Private bolSelected_list_is_multi_select As Boolean = False
    ''' <summary>
    ''' Stays -1 until an Edit click copies a header row into the fields; ClearHeaderFields puts it
    ''' back to -1.
    ''' </summary>
    Private intEdited_list_header_record_no As Integer = -1
    ''' <summary>
    ''' Same role as the header number, for the list rows and the line update button.
    ''' </summary>
    Private intEdited_list_lines_record_no As Integer = -1
    Dim ttTranslate_table As Translate_Tables

    Public Sub New()
        InitializeComponent()
        ' The translation table is loaded once here and is used later for grid column captions
        ' after each bind.
        ttTranslate_table = New Translate_Tables
        ttTranslate_table.load_translation()
        translate_form()
    End Sub
    Private Sub translate_form()
        gcpList_row.Text = tlFensavo.Tl(4887)
        gpcList_header.Text = tlFensavo.Tl(460)
        btnDelete_list_header.Text = tlFensavo.Tl(281)
        btnList_lines_delete.Text = tlFensavo.Tl(281)
        btnEdit_list_header.Text = tlFensavo.Tl(506)
        btnList_lines_edit.Text = tlFensavo.Tl(506)
        btnSave_new_list_header.Text = tlFensavo.Tl(515)
        btnList_lines_save_new.Text = tlFensavo.Tl(515)
        btnUpdate_list_header.Text = tlFensavo.Tl(43)
        btnList_lines_update.Text = tlFensavo.Tl(43)
        ceMulti_select.Text = tlFensavo.Tl(3374)

        lblList_header_description.Text = tlFensavo.Tl(19)
        lblDescription_list_lines.Text = tlFensavo.Tl(19)
        lblList_lines_value.Text = tlFensavo.Tl(921)
        lblStatus.Text = tlFensavo.Tl(32)
        ceUse_sql_query.Text = tlFensavo.Tl(7440)

    End Sub

    ''' <summary>
    ''' The two workers run concurrently, so either may finish first, while the status combo is
    ''' filled at once on the calling thread.
    ''' </summary>
    Public Sub LoadData()
        'Load lists
        LoadLists()
        LoadSQLQueries()
        LoadStatus()
    End Sub

    Private Sub LoadLists()
        Try
            ' RunWorkerAsync throws if the worker is already running, so a request made during a
            ' load is dropped rather than queued.
            If bgwLoad_lists.IsBusy = False Then bgwLoad_lists.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception in ucAdmin_list - LoadLists, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The status combo holds two entries with IDs 0 and 1, and save and update read the ID from
    ''' the selected entry.
    ''' </summary>
    Private Sub LoadStatus()
        cbeStatus.Properties.Items.Clear()
        cbeStatus.Properties.Items.Add(New TextToID(0, tlFensavo.Tl(644)))
        cbeStatus.Properties.Items.Add(New TextToID(1, tlFensavo.Tl(4168)))
        cbeStatus.SelectedItem = 0
    End Sub
    Private Sub LoadSQLQueries()
        Try
            If bgwLoad_sql.IsBusy = False Then bgwLoad_sql.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception in ucAdmin_list - LoadSQLQueries, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The header grid is disabled only when a load actually starts, and the Finally block of the
    ''' completed handler enables it again.
    ''' </summary>
    Public Sub LoadListLines()
        Try
            If bgwLoad_list_lines.IsBusy = False Then
                gcList_header.Enabled = False
                bgwLoad_list_lines.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_list - LoadListLines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_lists_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_lists.DoWork
        Try
            ' On failure the error is only logged, and dsList_header keeps its previous value, so
            ' the completed handler binds the old data again.
            dsList_header = objwsAdmin.fensavo_get_list_header(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in ucAdmin_list - bgwLoad_lists_DoWork, message: " & ex.Message)
        End Try
    End Sub
    Private Sub bgwLoad_list_lines_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_list_lines.DoWork
        Try
            ' This reads the header number at the moment the worker runs, so callers must set it
            ' before starting the worker.
            dsList_rows = objwsAdmin.fensavo_get_list_rows(StrCompany_id, StrCompany_key, intSelected_list_header_record_no)
        Catch ex As Exception
            logg("Exception in ucAdmin_list - bgwLoad_list_lines_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_lists_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_lists.RunWorkerCompleted
        Try
            ' With no DataSet or no table, the grid is unbound instead of left showing stale rows.
            If dsList_header IsNot Nothing AndAlso dsList_header.Tables.Count > 0 Then
                gcList_header.DataSource = dsList_header.Tables(0)
                ' These hidden columns stay in the data source, so the delete, edit and focus
                ' handlers can still read record_no from them.
                gvList_header.Columns("record_no").Visible = False
                gvList_header.Columns("company_id").Visible = False
                ' With an empty header table, the selection is reset and the rows are reloaded for
                ' header -1, so the lines grid does not keep showing rows of a header that is
                ' gone.
                If dsList_header.Tables(0).Rows.Count = 0 Then
                    intSelected_list_header_record_no = -1
                    bolSelected_list_is_multi_select = False
                    LoadListLines()
                End If
                'Translate
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvList_header.Columns
                    ' Captions come from each column's FieldName through the translation table and
                    ' are rebuilt on every bind.
                    column.Caption = ttTranslate_table.translate(column.FieldName)
                Next
            Else
                gcList_header.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_list - bgwLoad_lists_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_new_list_header_Click(sender As Object, e As EventArgs) Handles btnSave_new_list_header.Click
        Try
            ' An empty description sends nothing and shows no message.
            If String.IsNullOrEmpty(teList_header_description.Text) = False Then
                ' The service call runs on the UI thread, and the grid reload starts only after it
                ' returns.
                objwsAdmin.fensavo_create_list_header(StrCompany_id, StrCompany_key, teList_header_description.Text, ceMulti_select.Checked)
                ClearHeaderFields()
                LoadLists()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_list - btnSave_new_list_header_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub ClearHeaderFields()
        teList_header_description.Text = ""
        intEdited_list_header_record_no = -1
        ceMulti_select.Checked = False
    End Sub
    Private Sub btnDelete_list_header_Click(sender As Object, e As EventArgs) Handles btnDelete_list_header.Click
        Try
            If gvList_header.GetSelectedRows.Length > 0 Then
                Dim intRowHandle = gvList_header.GetSelectedRows()(0)
                ' IIf evaluates both branches, so the cell is read twice, and a DBNull description
                ' becomes an empty string.
                Dim strHeader_description As String = IIf(IsDBNull(gvList_header.GetRowCellValue(intRowHandle, "description")) = True, "", gvList_header.GetRowCellValue(intRowHandle, "description"))
                Dim intList_header_record_no As Integer = CInt(gvList_header.GetRowCellValue(intRowHandle, "record_no"))
                ' The confirmation text is a translated prefix followed by the description and a
                ' question mark, and the record is deleted only on Yes.
                If MsgBox(tlFensavo.Tl(2380) & strHeader_description & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(5206)) = MsgBoxResult.Yes Then
                    objwsAdmin.fensavo_delete_list_header(StrCompany_id, StrCompany_key, intList_header_record_no)
                    LoadLists()
                End If
            Else
                MsgBox(tlFensavo.Tl(5511), MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            logg("ucAdmin_list - btnDelete_list_header_Click, message: " & ex.Message)
        End Try
    End Sub
    Private Sub btnEdit_list_header_Click(sender As Object, e As EventArgs) Handles btnEdit_list_header.Click
        Try
            ' With no selected row nothing happens and no message is shown, unlike the delete
            ' button.
            If gvList_header.GetSelectedRows.Length > 0 Then
                Dim intRowHandle = gvList_header.GetSelectedRows()(0)
                Dim strHeader_description As String = IIf(IsDBNull(gvList_header.GetRowCellValue(intRowHandle, "description")) = True, "", gvList_header.GetRowCellValue(intRowHandle, "description"))
                Dim intList_header_record_no As Integer = CInt(gvList_header.GetRowCellValue(intRowHandle, "record_no"))
                ' A DBNull multi_select value is treated as False.
                Dim bolMulti_select As Boolean = IIf(IsDBNull(gvList_header.GetRowCellValue(intRowHandle, "multi_select")) = True, False, gvList_header.GetRowCellValue(intRowHandle, "multi_select"))
                teList_header_description.Text = strHeader_description
                ' Storing the record number is what lets the update button act on this header.
                intEdited_list_header_record_no = intList_header_record_no
                ceMulti_select.Checked = bolMulti_select
            End If
        Catch ex As Exception
            logg("ucAdmin_list - btnDelete_list_header_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_list_header_Click(sender As Object, e As EventArgs) Handles btnUpdate_list_header.Click
        Try
            ' After a successful update ClearHeaderFields resets the number to -1, so a second
            ' click does nothing until Edit is used again.
            If String.IsNullOrEmpty(teList_header_description.Text) = False AndAlso intEdited_list_header_record_no <> -1 Then
                objwsAdmin.fensavo_update_list_header(StrCompany_id, StrCompany_key, intEdited_list_header_record_no, teList_header_description.Text, ceMulti_select.Checked)
                ClearHeaderFields()
                LoadLists()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_list - btnSave_new_list_header_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The new row is attached to intSelected_list_header_record_no, which is whichever header the
    ''' focus handler last loaded.
    ''' </summary>
    Private Sub btnList_lines_save_new_Click(sender As Object, e As EventArgs) Handles btnList_lines_save_new.Click
        Try
            If String.IsNullOrEmpty(teList_lines_description.Text) = False Then
                Dim intSql_query_record_no As Integer
                Try
                    ' When nothing valid is selected, CType yields Nothing, reading ID raises, and
                    ' -1 is used, which is also the ID of the placeholder entry.
                    intSql_query_record_no = CType(cmbSql_query.SelectedItem, TextToID).ID
                Catch ex As Exception
                    intSql_query_record_no = -1
                End Try
                Dim intStatus As Integer = 0
                Try
                    ' The same fallback applies to status, which defaults to 0.
                    intStatus = CType(cbeStatus.SelectedItem, TextToID).ID
                Catch ex As Exception
                    intStatus = 0
                End Try
                ' The SQL query ID is sent even when the use-query box is unchecked.
                objwsAdmin.fensavo_create_list_row_21_11_0(StrCompany_id, StrCompany_key, intSelected_list_header_record_no, teList_lines_description.Text, teList_lines_value.Text, ceUse_sql_query.Checked, intSql_query_record_no, intStatus)
                ClearLinesFields()
                LoadListLines()
            Else
                ' A missing description shows a timed message on the parent form instead of
                ' saving.
                show_three_second_message(tlFensavo.Tl(4824), Me.ParentForm)
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_list - btnList_lines_save_new_Click, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resetting the edited record number means the line update button is ignored until the next
    ''' Edit click.
    ''' </summary>
    Private Sub ClearLinesFields()
        teList_lines_description.Text = ""
        teList_lines_value.Text = ""
        intEdited_list_lines_record_no = -1
        ceUse_sql_query.Checked = False
        cmbSql_query.SelectedItem = -1
        cbeStatus.SelectedItem = 0
    End Sub

    Private Sub btnList_lines_delete_Click(sender As Object, e As EventArgs) Handles btnList_lines_delete.Click
        Try
            If gvList_lines.GetSelectedRows.Length > 0 Then
                ' When several rows are selected, only the first selected handle is used.
                Dim intRowHandle = gvList_lines.GetSelectedRows()(0)
                Dim strList_lines_description As String = IIf(IsDBNull(gvList_lines.GetRowCellValue(intRowHandle, "description")) = True, "", gvList_lines.GetRowCellValue(intRowHandle, "description"))
                Dim intList_lines_record_no As Integer = CInt(gvList_lines.GetRowCellValue(intRowHandle, "record_no"))
                If MsgBox(tlFensavo.Tl(2380) & strList_lines_description & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(1981)) = MsgBoxResult.Yes Then
                    objwsAdmin.fensavo_delete_list_row(StrCompany_id, StrCompany_key, intList_lines_record_no)
                    LoadListLines()
                End If
            Else
                MsgBox(tlFensavo.Tl(5511), MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            logg("ucAdmin_list - btnList_lines_delete_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnList_lines_edit_Click(sender As Object, e As EventArgs) Handles btnList_lines_edit.Click
        Try
            If gvList_lines.GetSelectedRows.Length > 0 Then
                Dim intRowHandle = gvList_lines.GetSelectedRows()(0)
                ' DBNull cells fall back to defaults: empty text, SQL query -1, use-query False
                ' and status 0.
                Dim strList_lines_description As String = IIf(IsDBNull(gvList_lines.GetRowCellValue(intRowHandle, "text")) = True, "", gvList_lines.GetRowCellValue(intRowHandle, "text"))
                Dim strList_lines_value As String = IIf(IsDBNull(gvList_lines.GetRowCellValue(intRowHandle, "value")) = True, "", gvList_lines.GetRowCellValue(intRowHandle, "value"))
                Dim intList_lines_record_no As Integer = CInt(gvList_lines.GetRowCellValue(intRowHandle, "record_no"))
                Dim intSql_query_record_no As Integer = IIf(IsDBNull(gvList_lines.GetRowCellValue(intRowHandle, "sql_query_record_no")) = True, -1, gvList_lines.GetRowCellValue(intRowHandle, "sql_query_record_no"))
                Dim bolUse_sql_query As Boolean = IIf(IsDBNull(gvList_lines.GetRowCellValue(intRowHandle, "use_sql_query")) = True, False, gvList_lines.GetRowCellValue(intRowHandle, "use_sql_query"))
                Dim intStatus As Integer = IIf(IsDBNull(gvList_lines.GetRowCellValue(intRowHandle, "status")) = True, 0, gvList_lines.GetRowCellValue(intRowHandle, "status"))
                teList_lines_description.Text = strList_lines_description
                teList_lines_value.Text = strList_lines_value
                intEdited_list_lines_record_no = intList_lines_record_no
                ceUse_sql_query.Checked = bolUse_sql_query
                ' FindItemByID returns Nothing when no entry has that ID, for example before the
                ' SQL combo has loaded, and a later save then falls back to -1.
                cmbSql_query.SelectedItem = FindItemByID(cmbSql_query.Properties.Items, intSql_query_record_no)
                cbeStatus.SelectedItem = FindItemByID(cbeStatus.Properties.Items, intStatus)
            End If
        Catch ex As Exception
            logg("ucAdmin_list - btnList_lines_edit_Click, message: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' The scan is linear over the combo items, skips anything that is not a TextToID, and returns
    ''' the first entry whose ID matches.
    ''' </summary>
    Private Function FindItemByID(items As System.Collections.IEnumerable, intID As Integer) As Object
        For Each item As Object In items
            If TypeOf item Is TextToID AndAlso CType(item, TextToID).ID = intID Then Return item
        Next
        Return Nothing
    End Function

    Private Sub btnList_lines_update_Click(sender As Object, e As EventArgs) Handles btnList_lines_update.Click
        Try
            ' Both a description and an edit in progress are required, otherwise the same timed
            ' message as for save is shown.
            If String.IsNullOrEmpty(teList_lines_description.Text) = False AndAlso intEdited_list_lines_record_no <> -1 Then
                Dim intSql_query_record_no As Integer
                Try
                    intSql_query_record_no = CType(cmbSql_query.SelectedItem, TextToID).ID
                Catch ex As Exception
                    intSql_query_record_no = -1
                End Try
                Dim intStatus As Integer = 0
                Try
                    intStatus = CType(cbeStatus.SelectedItem, TextToID).ID
                Catch ex As Exception
                    intStatus = 0
                End Try
                ' The row is keyed by the edited line's record number, not by the selected header.
                objwsAdmin.fensavo_update_list_row_21_11_0(StrCompany_id, StrCompany_key, intEdited_list_lines_record_no, teList_lines_description.Text, teList_lines_value.Text, ceUse_sql_query.Checked, intSql_query_record_no, intStatus)
                ClearLinesFields()
                LoadListLines()
            Else
                show_three_second_message(tlFensavo.Tl(4824), Me.ParentForm)
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_list - btnList_lines_update_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_list_lines_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_list_lines.RunWorkerCompleted
        Try
            If dsList_rows IsNot Nothing AndAlso dsList_rows.Tables.Count > 0 Then
                gcList_lines.DataSource = dsList_rows.Tables(0)
                gvList_lines.Columns("record_no").Visible = False
                gvList_lines.Columns("company_id").Visible = False
                gvList_lines.Columns("list_record_link").Visible = False
                ' The link and key columns are hidden but remain readable from the bound table.
                gvList_lines.Columns("sql_query_record_no").Visible = False

                'Translate
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvList_lines.Columns
                    column.Caption = ttTranslate_table.translate(column.FieldName)
                Next
            Else
                gcList_lines.DataSource = Nothing
            End If
            ' A multi-select header disables the value field, and the flag was set by the focus
            ' handler before this load started.
            If bolSelected_list_is_multi_select = True Then
                teList_lines_value.Enabled = False
            Else
                teList_lines_value.Enabled = True
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_list - bgwLoad_list_lines_RunWorkerCompleted, message: " & ex.Message)
        Finally
            ' This runs even after an exception, so the header grid disabled while the lines
            ' load runs never stays locked.
            gcList_header.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Rows are reloaded only when the focused header's record_no or multi_select differs from the
    ''' stored pair, so rebinding the same header after a save does not reload its rows.
    ''' </summary>
    Private Sub gvList_header_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvList_header.FocusedRowChanged
        Try
            If gvList_header.GetSelectedRows.Length > 0 Then
                Dim intRowHandle = gvList_header.GetSelectedRows()(0)
                Dim intList_header_record_no As Integer = CInt(gvList_header.GetRowCellValue(intRowHandle, "record_no"))
                Dim bolMulti_select As Boolean = IIf(IsDBNull(gvList_header.GetRowCellValue(intRowHandle, "multi_select")) = True, False, gvList_header.GetRowCellValue(intRowHandle, "multi_select"))
                ' The multi_select comparison also triggers a reload when the header's flag has
                ' changed.
                If intList_header_record_no <> intSelected_list_header_record_no Or bolMulti_select <> bolSelected_list_is_multi_select Then
                    ' If a row load is already running, the stored selection is left unchanged and
                    ' this focus change loads nothing.
                    If bgwLoad_list_lines.IsBusy = False Then
                        intSelected_list_header_record_no = intList_header_record_no
                        bolSelected_list_is_multi_select = bolMulti_select
                        gcList_header.Enabled = False
                        bgwLoad_list_lines.RunWorkerAsync()
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_list - gvList_header_FocusedRowChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub ceUse_sql_query_CheckedChanged(sender As Object, e As EventArgs) Handles ceUse_sql_query.CheckedChanged
        ' The combo is usable only while the box is checked, but unchecking does not clear its
        ' selection.
        cmbSql_query.Enabled = ceUse_sql_query.Checked
    End Sub

    Private Sub bgwLoad_sql_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_sql.DoWork
        Try
            ' This load uses objws rather than objwsAdmin, and a failure leaves dsSql_queries as
            ' it was.
            dsSql_queries = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in ucAdmin_list - bgwLoad_sql_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_sql_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_sql.RunWorkerCompleted
        Try
            cmbSql_query.Properties.Items.Clear()
            ' The placeholder entry with ID -1 always comes first, so selecting it matches the -1
            ' fallback used on save.
            cmbSql_query.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(4475) & ">"))
            If ds_is_valid(dsSql_queries) = True Then
                For Each r As DataRow In dsSql_queries.Tables(0).Rows
                    Dim strTrimmed_text As String = IIf(IsDBNull(r.Item("description")) = True, "", r.Item("description"))
                    Dim intID As Integer = IIf(IsDBNull(r.Item("record_no")) = True, -1, r.Item("record_no"))
                    ' Rows with an empty description or with record_no below 0 are skipped; a
                    ' DBNull record_no becomes -1 and is dropped, while record_no 5 with
                    ' description X becomes the entry (5, X).
                    If String.IsNullOrEmpty(strTrimmed_text) = False AndAlso intID > -1 Then
                        cmbSql_query.Properties.Items.Add(New TextToID(intID, strTrimmed_text))
                    End If
                Next
            End If
            cmbSql_query.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in ucAdmin_list - bgwLoad_sql_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

End Class
