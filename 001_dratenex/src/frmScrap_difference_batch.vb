''' <summary>
''' Shows batches whose printed scrap meters differ from their weighed scrap, lets the user mark
''' rows by clicking them, and sends the marked rows to a web service that either applies or revokes
''' a correction. reload_batch_data fetches a DataSet through objws into the shared field ds and
''' passes it to load_scrap_from_ds, which rebuilds the grid and stores each table row's index in
''' the grid row's Tag. A click toggles a row's back color to MARK_COLOR, and that color is the only
''' record of which rows are marked. Accept and revoke both copy ds, keep only the marked rows via
''' get_marked_rows_batch_scrap, call the service and then reload, which rebuilds the grid and so
''' clears every mark.
''' </summary>
Public Class frmScrap_difference_batch

    ''' <summary>
    ''' The click handler compares colors by value and get_marked_rows_batch_scrap compares them by
    ''' name, so changing this color changes both the toggle and which rows are sent.
    ''' </summary>
    Private MARK_COLOR As Color = Color.Firebrick
    ''' <summary>
    ''' Holds the latest web service result and is replaced on every reload. Requests are built from
    ''' a copy of it, so the rows behind the grid's Tag indices stay intact.
    ''' </summary>
    Private ds As New DataSet

    Private Sub frmScrap_difference_batch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = tlFensavo.Tl(65) & tlFensavo.Tl(1647)

        logg("Innan uppritning", Nothing, "yyyy-MM-dd HH:mm:ss", "")

        reload_batch_data()

        logg("Efter uppritning", Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Sub

    Private Sub load_scrap_from_ds(ByRef ds As DataSet)
        Dim index As Integer = 0

        Try
            If ds IsNot Nothing Then
                dgvScrap_difference.Rows.Clear()

                dgvScrap_difference.Font = lblScrap_batch_diff_header.Font

                'Standardformatet på alla raderna
                dgvScrap_difference.RowsDefaultCellStyle.BackColor = Color.White
                dgvScrap_difference.RowsDefaultCellStyle.ForeColor = Color.Black

                'Formatet när man klickar på raden
                dgvScrap_difference.DefaultCellStyle.SelectionBackColor = Color.White
                dgvScrap_difference.DefaultCellStyle.SelectionForeColor = Color.Black

                ' Columns and rows are rebuilt on every load, so all row colors, and with them all
                ' marks, are lost whenever the grid reloads.
                dgvScrap_difference.Columns.Clear()
                dgvScrap_difference.Rows.Clear()
                dgvScrap_difference.RowTemplate.Height = 25

                dgvScrap_difference.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                dgvScrap_difference.Columns.Add("card_no", "Rapp.nr")
                dgvScrap_difference.Columns("card_no").Width = 185

                dgvScrap_difference.Columns.Add("batch_no", "Batch nr")
                dgvScrap_difference.Columns.Add("batch_unit_id", "Batch id inom batch")

                dgvScrap_difference.Columns.Add("batch_original_qty", "Orginal kvantitet")
                dgvScrap_difference.Columns.Add("batch_original_scrap_qty", "Kasserat antal meter Tryckeriet")
                dgvScrap_difference.Columns.Add("batch_real_scrap_qty", "Kassation meter våg")

                dgvScrap_difference.Columns.Add("batch_create_employee", "Batch skapad av")

                dgvScrap_difference.Columns.Add("corrected_qty", "Korrigerat antal")

                ' Only the first table is read. An empty table leaves just the column headers.
                While index < ds.Tables(0).Rows.Count

                    dgvScrap_difference.Rows.Add()
                    ' Tag keeps the source row index, which get_marked_rows_batch_scrap uses to
                    ' find the table row behind a grid row.
                    dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Tag = index

                    dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("card_no").Value = ds.Tables(0).Rows(index).Item("card_no")
                    dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("batch_no").Value = ds.Tables(0).Rows(index).Item("batch_no")
                    dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("batch_unit_id").Value = ds.Tables(0).Rows(index).Item("batch_unit_id")
                    dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("batch_original_qty").Value = ds.Tables(0).Rows(index).Item("batch_original_qty")
                    dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("batch_original_scrap_qty").Value = ds.Tables(0).Rows(index).Item("batch_original_scrap_qty")
                    dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("batch_real_scrap_qty").Value = ds.Tables(0).Rows(index).Item("batch_real_scrap_qty")
                    dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("batch_create_employee").Value = ds.Tables(0).Rows(index).Item("batch_create_employee")

                    ' The difference is computed only when both scrap cells are numeric.
                    ' Otherwise, for example with DBNull, the correction is 0.
                    If (IsNumeric(dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("batch_original_scrap_qty").Value) And
                       IsNumeric(dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("batch_real_scrap_qty").Value)) Then

                        ' The correction is weighed scrap minus printed scrap. Printed 12 and
                        ' weighed 15 give (12 - 15) * -1 = 3, and printed 20 and weighed 15 give
                        ' -5. A weighed value of 0 or less gives 0.
                        If ds.Tables(0).Rows(index).Item("batch_real_scrap_qty") > 0 Then
                            dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("corrected_qty").Value = (ds.Tables(0).Rows(index).Item("batch_original_scrap_qty") - ds.Tables(0).Rows(index).Item("batch_real_scrap_qty")) * -1
                        Else
                            dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("corrected_qty").Value = 0
                        End If
                    Else
                        dgvScrap_difference.Rows(dgvScrap_difference.Rows.Count - 1).Cells("corrected_qty").Value = 0
                    End If

                    index += 1
                End While

            End If
        Catch ex As Exception
            logg("Errors occurred in load_scrap_from_ds, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub dgvScrap_difference_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvScrap_difference.CellMouseDown
        Try
            ' Header clicks have row index -1 and are ignored. Each click flips the row between
            ' marked and unmarked, and SelectionBackColor is set too so the mark stays visible
            ' while the row is selected.
            If e.RowIndex <> -1 Then
                If dgvScrap_difference.Rows(e.RowIndex).DefaultCellStyle.BackColor = MARK_COLOR Then
                    dgvScrap_difference.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Color.White
                    dgvScrap_difference.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
                    dgvScrap_difference.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
                Else
                    dgvScrap_difference.Rows(e.RowIndex).DefaultCellStyle.BackColor = MARK_COLOR
                    dgvScrap_difference.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = MARK_COLOR
                    dgvScrap_difference.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
                End If

                dgvScrap_difference.Refresh()
            End If
        Catch ex As Exception
            logg("Errors occurred in dgvScrap_difference_CellMouseDown, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnAccept_correction_Click(sender As Object, e As EventArgs) Handles btnAccept_correction.Click
        Dim ws_ds As New DataSet

        Try

            ' When a proxy is in use, objws is rebuilt through webservicelocal_proxy before the
            ' call.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' Working on a copy lets the filter remove rows without touching ds, which still backs
            ' the grid.
            ws_ds = ds.Copy

            get_marked_rows_batch_scrap(ws_ds)

            ' The service is called only if at least one marked row remains. A Not OK reply is
            ' only logged, and the grid reloads either way.
            If ds_is_valid(ws_ds) Then
                If Not objws.fensavo_batch_scrap_correction(StrCompany_id, StrCompany_key, ws_ds) Then
                    logg("Call to ws fensavo_batch_scrap_correction resulted in Not OK, check ws log for further information.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            End If

            reload_batch_data()

        Catch ex As Exception
            logg("Errors occurred in btnAccept_correction_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Changes ws_ds in place, and the returned object is that same DataSet, which callers ignore.
    ''' It adds qty and marked_for_deletion as untyped columns, flags every unmarked row, copies the
    ''' grid's corrected_qty into each marked row, and then deletes the flagged rows.
    ''' </summary>
    Private Function get_marked_rows_batch_scrap(ByRef ws_ds As DataSet) As DataSet
        Dim index As Integer = 0

        If ws_ds.Tables(0).Columns.Contains("qty") = False Then
            ws_ds.Tables(0).Columns.Add("qty")
        End If

        If ws_ds.Tables(0).Columns.Contains("marked_for_deletion") = False Then
            ws_ds.Tables(0).Columns.Add("marked_for_deletion")
        End If

        Try
            ' The counter walks the table rows but also indexes the grid rows, which relies on the
            ' grid holding one row per table row.
            While index < ws_ds.Tables(0).Rows.Count
                ' A row counts as marked only when its back color is MARK_COLOR. Each grid row's
                ' Tag holds the index of its table row, which load_scrap_from_ds sets when it adds
                ' exactly one grid row per table row, so sorting the grid keeps the match.
                Dim table_row As DataRow = ws_ds.Tables(0).Rows(dgvScrap_difference.Rows(index).Tag)
                If dgvScrap_difference.Rows(index).DefaultCellStyle.BackColor.Name <> MARK_COLOR.Name Then
                    table_row("marked_for_deletion") = "1"
                Else
                    table_row("marked_for_deletion") = "0"
                    table_row("qty") = dgvScrap_difference.Rows(index).Cells("corrected_qty").Value
                End If

                index += 1
            End While

            'Rensning
            index = 0
            ' index advances only when a row is kept, because RemoveAt shifts the next row into
            ' the current position.
            While index < ws_ds.Tables(0).Rows.Count
                If ws_ds.Tables(0).Rows(index)("marked_for_deletion") = "1" Then
                    ws_ds.Tables(0).Rows.RemoveAt(index)
                Else
                    index += 1
                End If
            End While

        Catch ex As Exception
            logg("Errors occurred in get_marked_rows_batch_scrap, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' On any error the table is emptied, so on the accept path ds_is_valid fails and
            ' nothing is sent.
            ws_ds.Tables(0).Rows.Clear()
        End Try

        Return ws_ds
    End Function

    ''' <summary>
    ''' A from_date after 1 Jan 1900 selects the date-range query, and the default date selects the
    ''' query without dates. bolDont_close_form decides whether a Nothing answer closes the form
    ''' after the message.
    ''' </summary>
    Private Sub reload_batch_data(Optional from_date As DateTime = #1/1/1900#, Optional to_date As DateTime = #1/1/1900#, Optional bolDont_close_form As Boolean = False)
        Try
            If from_date > #1/1/1900# Then
                ds = objws.fensavo_get_empty_batch_unit_info_between_dates(StrCompany_id, StrCompany_key, from_date, to_date)
            Else
                ds = objws.fensavo_get_empty_batch_unit_info_3_0_S(StrCompany_id, StrCompany_key)
            End If


            ' Only Nothing counts as no result here, and any other DataSet goes to
            ' load_scrap_from_ds.
            If IsNothing(ds) = False Then
                load_scrap_from_ds(ds)
            Else
                MsgBox(tlFensavo.Tl(7054), MsgBoxStyle.Information, "Fensavo") 'Inga resultat

                If bolDont_close_form = False Then
                    Me.Close()
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in reload_batch_data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when ds is not Nothing, has at least one table, and its first table has at
    ''' least one row. Any exception also yields False.
    ''' </summary>
    Function ds_is_valid(ByRef ds As DataSet) As Boolean
        Try
            If IsNothing(ds) = False Then
                If ds.Tables.Count > 0 Then
                    If ds.Tables(0).Rows.Count > 0 Then
                        Return True
                    Else : Return False
                    End If
                Else : Return False
                End If
            Else : Return False
            End If
        Catch ex As Exception
            logg("Errors occurred in ds_is_valid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function

    Private Sub btnRevoke_Click(sender As Object, e As EventArgs) Handles btnRevoke.Click
        Dim ws_ds As New DataSet

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ws_ds = ds.Copy

            get_marked_rows_batch_scrap(ws_ds)

            ' Revoke sends ws_ds without checking that any marked row remains, and it does not
            ' inspect the service's return value.
            objws.fensavo_batch_revoke_correction(StrCompany_id, StrCompany_key, ws_ds)

            reload_batch_data()

        Catch ex As Exception
            logg("Errors occurred in btnRevoke_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub dgvScrap_difference_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvScrap_difference.CellContentClick

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' The start date is cut to midnight by round-tripping it through its short date
            ' string, while the end date keeps its time of day. True keeps the form open when the
            ' search finds nothing.
            reload_batch_data(CDate(dtpStart_date.Value.ToShortDateString), dtpTo_date.Value, True)
        Catch ex As Exception
            logg("Errors occurred in btnSearch_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
