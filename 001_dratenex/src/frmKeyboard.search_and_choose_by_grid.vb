' A form with several input modes, each driven by its own buttons: numeric-only entry, a single
' drop-down pick, a text search over a dataset shown in a grid of matches, and choosing one or
' several rows from a grid. Letter and digit buttons build the search text, and a shift button
' swaps letter case and switches the digit row to symbols. When manual_search is False, each text
' change that reaches iSearch_at_number_of_characters filters the first table of search_ds on its
' search_field column and rebinds dgvSearch_results. The save and choose buttons join the selected
' row's return fields with colons into strResult and add that string to arlRes_list, while the
' cancel buttons clear a result and close the form. Most handlers catch exceptions and pass the
' message to logg, so a failure leaves the form open or half updated rather than crashing it.
Partial Public Class frmKeyboard
    Inherits Form

    ''' <summary>
    ''' handles cancel button click by user
    ''' </summary>
    Private Sub btnNumeric_only_cancel_Click(sender As Object, e As EventArgs) Handles btnNumeric_only_cancel.Click
        ' An empty Result marks a cancelled numeric entry, which differs from the "-1" that the
        ' drop-down save stores when no item is chosen.
        Result = ""
        Me.Close()
    End Sub
    Private Sub btnNumeric_only_delete_Click(sender As Object, e As EventArgs) Handles btnNumeric_only_delete.Click
        ' handles delete button click by user
        If Len(txtNumeric_only_text.Text) > 0 Then
            ' Keeps the first Len-1 characters, so "123" becomes "12". The length guard above
            ' stops Substring from getting a negative length when the box is already empty.
            txtNumeric_only_text.Text = txtNumeric_only_text.Text.Substring(0, Len(txtNumeric_only_text.Text) - 1)
        End If
    End Sub
    ''' <summary>
    ''' Each combo item is the value and the description at the same index, joined by a colon;
    ''' values(0)=7 and description(0)="Red" give "7:Red". The loop is bounded by description.Count,
    ''' so values needs at least as many entries, or indexing throws and the catch leaves only the
    ''' items added so far.
    ''' </summary>
    Private Sub load_single_drop_down(description As ArrayList, values As ArrayList)
        'loads data into single drop down combobox
        Dim i As Integer = 0

        Try
            ' Clearing first makes a repeated load replace the list rather than append to it.
            cboInput_single_drop_down_result.Items.Clear()
            'items contains both values and description
            While i < description.Count
                cboInput_single_drop_down_result.Items.Add(values(i) & ":" & description(i))
                i = i + 1
            End While
        Catch ex As Exception
            logg("Errors occurred" + " in frmKeyboard.load_single_drop_down, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub picLogga_Click(sender As Object, e As EventArgs) Handles picLogga.Click

    End Sub
    Private Sub btnInput_single_drop_down_save_Click(sender As Object, e As EventArgs) Handles btnInput_single_drop_down_save.Click
        ' handles save button click by user
        Try
            ' SelectedIndex is -1 when nothing is chosen, and the save then stores the string "-1"
            ' instead of a value.
            If cboInput_single_drop_down_result.SelectedIndex <> -1 Then
                ' The combo position indexes alLocal_Values, so that list must be in the same
                ' order as the items loaded into the combo. Only the stored value is returned, not
                ' the "value:description" text that was displayed.
                Result = alLocal_Values.Item(cboInput_single_drop_down_result.SelectedIndex).ToString
            Else
                Result = "-1"
            End If

            ' Close sits inside the Try, so if reading the value throws, the error is logged and
            ' the form stays open.
            Me.Close()

        Catch ex As Exception
            logg("Errors occurred" + " in frmKeyboard.btnInput_single_drop_down_save_Click, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' With a threshold of 3, typing "ab" does nothing and "abc" runs the search. When
    ''' manual_search is True, typing never searches and the user must press the manual search
    ''' button instead.
    ''' </summary>
    Private Sub txtKeyboard_search_text_TextChanged(sender As Object, e As EventArgs) Handles txtKeyboard_search_text.TextChanged
        'handles change of text during search
        If manual_search = False And Len(Trim(txtKeyboard_search_text.Text)) > iSearch_at_number_of_characters - 1 Then
            lblKeyboard_search_header.Text = "Söker träffar ..."
            ' The label is repainted before the synchronous search blocks the UI thread; without
            ' this the status text would not appear until the search had finished.
            lblKeyboard_search_header.Refresh()
            search_ds_for_matches(search_ds, dgvSearch_results)
            ' No row is preselected after rebinding, so the save button insists on an explicit
            ' pick.
            dgvSearch_results.ClearSelection()
            lblKeyboard_search_header.Text = tab_header
            lblKeyboard_search_header.Refresh()

        End If

    End Sub

    ''' <summary>
    ''' Builds a row filter on a BindingSource over the first table of search_ds, then binds the
    ''' grid to that table and adjusts the visibility of its columns. The typed text passes through
    ''' like_literal and is wrapped in % wildcards, so the expression reads search_field like '%' +
    ''' like_literal(text) + '%' and matches the text anywhere in the field.
    ''' </summary>
    Private Sub search_ds_for_matches(ByRef search_ds As DataSet, dgvGrid As DataGridView)
        'searches dataset with current text in txtKeyboard_search_text, data is then used to populate the datagridview
        Dim bsSearch_datasource As New BindingSource()
        Dim i As Integer = 0
        Try
            bsSearch_datasource.DataSource = search_ds.Tables(0)
            bsSearch_datasource.Filter = "search_field like '%" & like_literal(txtKeyboard_search_text.Text) & "%'"
            dgvSearch_results.DataSource = bsSearch_datasource.DataSource

            'add columns to datagridview, for easy understanding show first valid value for column names
            While i < search_ds.Tables(0).Columns.Count
                If Not IsNothing(arlFields_to_show.Count) Then
                    ' A column is visible only when its name appears in arlFields_to_show;
                    ' show_field decides this by exact name comparison.
                    If show_field(search_ds.Tables(0).Columns(i).ColumnName.ToString, arlFields_to_show) Then
                        dgvGrid.Columns.Item(search_ds.Tables(0).Columns(i).ColumnName.ToString).Visible = True
                    Else
                        dgvGrid.Columns.Item(search_ds.Tables(0).Columns(i).ColumnName.ToString).Visible = False

                        ' MinimumWidth is lowered before Width because a column's width cannot go
                        ' below its minimum, and the default minimum is larger than 2.
                        Dim col As DataGridViewColumn = dgvGrid.Columns.Item(search_ds.Tables(0).Columns(i).ColumnName)
                        col.MinimumWidth = 2
                        col.Width = 2

                    End If
                Else
                    dgvGrid.Columns.Add(search_ds.Tables(0).Columns(i).ColumnName.ToString, search_ds.Tables(0).Columns(i).ColumnName.ToString)
                End If
                ' These three columns are hidden after the arlFields_to_show step, so they stay
                ' hidden even if that list names them. search_field holds the text matched by the
                ' filter but is never displayed.
                If search_ds.Tables(0).Columns(i).ColumnName = "record_no" Then
                    dgvGrid.Columns.Item("record_no").Visible = False
                End If
                If search_ds.Tables(0).Columns(i).ColumnName = "company_id" Then
                    dgvGrid.Columns.Item("company_id").Visible = False
                End If
                If search_ds.Tables(0).Columns(i).ColumnName = "search_field" Then
                    dgvGrid.Columns.Item("search_field").Visible = False
                End If
                i = i + 1
            End While

            i = 0
        Catch ex As Exception
            logg("Errors occurred" + " in search_ds_for_matches, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Appends one new grid row and fills it cell by cell, by column name, from row index of the
    ''' first table in dsSearch. The loop count comes from search_ds, so that table must have at
    ''' least as many columns as dsSearch and in the same order. Rows.Add throws while the grid has
    ''' a DataSource, and the catch then only logs the error.
    ''' </summary>
    Private Sub add_specific_match(ByRef index As Integer)
        'function adds a specific match to dgvSearch_results
        'index indicates matching row in dsSearch
        Dim i As Integer = 0
        Try
            'add row
            dgvSearch_results.Rows.Add()
            While i < search_ds.Tables(0).Columns.Count
                ' Each value is stored as its ToString text, so a DBNull item becomes an empty
                ' string through DBNull's own ToString.
                dgvSearch_results.Rows(dgvSearch_results.Rows.Count - 1).Cells(dsSearch.Tables(0).Columns(i).ToString).Value = IIf(IsDBNull(dsSearch.Tables(0).Rows(index).Item(i).ToString), "", dsSearch.Tables(0).Rows(index).Item(i).ToString)
                i = i + 1
            End While
        Catch ex As Exception
            logg("Errors occurred" + " in add_specific_match, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Unbinds and empties the grid, binds it to the first table of dsSearch, sets column
    ''' visibility the same way search_ds_for_matches does, then scans the rows for a
    ''' case-insensitive match on the search field. With bolShowAll True it stops after the column
    ''' step, so the bound table is shown as it is.
    ''' </summary>
    Private Sub update_search_results(Optional bolShowAll As Boolean = False)
        'first clear the dgvSearch_results, if datasource is set then the columns are grayed out and cannot be deleted
        'function updates dgvSearch_results with search criterias

        Dim i As Integer = 0
        Dim u As Integer = 0
        If Not IsNothing(dgvSearch_results.DataSource) Then
            dgvSearch_results.DataSource = Nothing
        End If
        dgvSearch_results.ColumnCount = 0
        dgvSearch_results.Rows.Clear()
        ' Layout stays suspended until ResumeLayout runs, either after the row loop or in Finally.
        dgvSearch_results.SuspendLayout()
        Try
            'add columns to datagridview, for easy understanding show first valid value for column names
            dgvSearch_results.DataSource = dsSearch.Tables(0)
            'don´t need to show all values if user press search button without having selected a search text
            If Len(Trim(txtKeyboard_search_text.Text)) = 0 And bolShowAll = False Then Exit Sub
            While i < search_ds.Tables(0).Columns.Count
                If Not IsNothing(arlFields_to_show.Count) Then
                    If show_field(search_ds.Tables(0).Columns(i).ColumnName.ToString, arlFields_to_show) Then
                        dgvSearch_results.Columns.Item(search_ds.Tables(0).Columns(i).ColumnName.ToString).Visible = True
                    Else
                        dgvSearch_results.Columns.Item(search_ds.Tables(0).Columns(i).ColumnName.ToString).Visible = False
                    End If
                Else
                    dgvSearch_results.Columns.Add(search_ds.Tables(0).Columns(i).ColumnName.ToString, search_ds.Tables(0).Columns(i).ColumnName.ToString)
                End If
                If search_ds.Tables(0).Columns(i).ColumnName = "record_no" Then
                    dgvSearch_results.Columns.Item("record_no").Visible = False
                End If
                If search_ds.Tables(0).Columns(i).ColumnName = "company_id" Then
                    dgvSearch_results.Columns.Item("company_id").Visible = False
                End If
                If search_ds.Tables(0).Columns(i).ColumnName = "search_field" Then
                    dgvSearch_results.Columns.Item("search_field").Visible = False
                End If
                i = i + 1
            End While

            ' i is reset because the same counter, already used for columns, now walks the rows.
            i = 0
            'add rows to datagridview as well as columns
            If Not bolShowAll Then
                dgvSearch_results.SuspendLayout()
                While i < search_ds.Tables(0).Rows.Count
                    ' The column is found by the value of the search_field member. Rows whose
                    ' value is DBNull are skipped before the comparison.
                    If Not IsDBNull(search_ds.Tables(0).Rows(i).Item(search_field)) Then
                        ' Both sides are upper-cased and InStr returns a 1-based position or 0, so
                        ' text "oak" matches "OAKLAND" at position 1 and a row without "OAK" gives
                        ' 0 and is skipped.
                        If InStr(UCase(search_ds.Tables(0).Rows(i).Item(search_field).ToString), UCase(txtKeyboard_search_text.Text)) > 0 Then
                            dgvSearch_results.Rows.Add()
                            While u < search_ds.Tables(0).Columns.Count
                                dgvSearch_results.Rows(dgvSearch_results.Rows.Count - 1).Cells(dsSearch.Tables(0).Columns(u).ToString).Value = IIf(IsDBNull(dsSearch.Tables(0).Rows(i).Item(u).ToString), "", dsSearch.Tables(0).Rows(i).Item(u).ToString)
                                u = u + 1
                            End While
                            ' u goes back to 0 so the next matched row is copied from the first
                            ' column again.
                            u = 0
                        End If
                    End If
                    i = i + 1
                End While
                dgvSearch_results.ResumeLayout()


            Else

                Exit Sub
            End If


        Catch ex As Exception
            logg("errors occurred in update_search_results, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Finally resumes layout whether the body finishes, exits early or throws.
            dgvSearch_results.ResumeLayout()
        End Try
        dgvSearch_results.ClearSelection()
        'update search tab header into form header after filter is done
        lblKeyboard_search_header.Text = strTab_header
    End Sub
    ''' <summary>
    ''' Scans the list from the start and returns True at the first entry equal to strField_name. An
    ''' empty list or no equal entry gives False.
    ''' </summary>
    Private Function show_field(strField_name As String, ByRef arlShow_fields As ArrayList) As Boolean
        'function checks if strField_name matches the array of fields to show
        'parameters : 
        'strField_name = name of field to check
        'arlShow_fields = array containing fields to show

        Dim i As Integer = 0

        While i < arlShow_fields.Count
            If strField_name = arlShow_fields.Item(i) Then
                show_field = True
                Exit Function
            End If
            i = i + 1
        End While
        show_field = False
    End Function
    ''' <summary>
    ''' Every character key shares this handler and appends the sender's current caption, so the
    ''' typed character follows the shift state. Each append raises TextChanged, which may start a
    ''' search on every key press.
    ''' </summary>
    Private Sub btnKeyboard_search_key_Click(sender As Object, e As EventArgs) Handles btnKeyboard_search_key_5.Click, btnKeyboard_search_key_space.Click, btnKeyboard_search_key_9.Click, btnKeyboard_search_key_8.Click, btnKeyboard_search_key_7.Click, btnKeyboard_search_key_6.Click, btnKeyboard_search_key_4.Click, btnKeyboard_search_key_3.Click, btnKeyboard_search_key_2.Click, btnKeyboard_search_key_1.Click, btnKeyboard_search_key_0.Click, btnKeyboard_search_key_z.Click, btnKeyboard_search_key_y.Click, btnKeyboard_search_key_x.Click, btnKeyboard_search_key_w.Click, btnKeyboard_search_key_aa.Click, btnKeyboard_search_key_ae.Click, btnKeyboard_search_key_oe.Click, btnKeyboard_search_key_v.Click, btnKeyboard_search_key_u.Click, btnKeyboard_search_key_t.Click, btnKeyboard_search_key_s.Click, btnKeyboard_search_key_r.Click, btnKeyboard_search_key_q.Click, btnKeyboard_search_key_p.Click, btnKeyboard_search_key_o.Click, btnKeyboard_search_key_n.Click, btnKeyboard_search_key_m.Click, btnKeyboard_search_key_l.Click, btnKeyboard_search_key_k.Click, btnKeyboard_search_key_j.Click, btnKeyboard_search_key_i.Click, btnKeyboard_search_key_h.Click, btnKeyboard_search_key_g.Click, btnKeyboard_search_key_f.Click, btnKeyboard_search_key_e.Click, btnKeyboard_search_key_d.Click, btnKeyboard_search_key_c.Click, btnKeyboard_search_key_b.Click, btnKeyboard_search_key_a.Click
        txtKeyboard_search_text.Text = txtKeyboard_search_text.Text & sender.text
    End Sub

    ''' <summary>
    ''' The current state is read only from key a's caption. When it shows "A", letters switch to
    ''' lower case and the digit row to symbols; otherwise letters switch to upper case and the
    ''' digits come back. The first press on an upper-case layout therefore makes key 1 type "!".
    ''' </summary>
    Private Sub btnKeyboard_search_key_shift_Click(sender As Object, e As EventArgs) Handles btnKeyboard_search_key_shift.Click
        'convert all keys to upper or lower case
        If btnKeyboard_search_key_a.Text = "A" Then
            btnKeyboard_search_key_a.Text = LCase(btnKeyboard_search_key_a.Text)
            btnKeyboard_search_key_b.Text = LCase(btnKeyboard_search_key_b.Text)
            btnKeyboard_search_key_c.Text = LCase(btnKeyboard_search_key_c.Text)
            btnKeyboard_search_key_d.Text = LCase(btnKeyboard_search_key_d.Text)
            btnKeyboard_search_key_e.Text = LCase(btnKeyboard_search_key_e.Text)
            btnKeyboard_search_key_f.Text = LCase(btnKeyboard_search_key_f.Text)
            btnKeyboard_search_key_g.Text = LCase(btnKeyboard_search_key_g.Text)
            btnKeyboard_search_key_h.Text = LCase(btnKeyboard_search_key_h.Text)
            btnKeyboard_search_key_i.Text = LCase(btnKeyboard_search_key_i.Text)
            btnKeyboard_search_key_j.Text = LCase(btnKeyboard_search_key_j.Text)
            btnKeyboard_search_key_k.Text = LCase(btnKeyboard_search_key_k.Text)
            btnKeyboard_search_key_l.Text = LCase(btnKeyboard_search_key_l.Text)
            btnKeyboard_search_key_m.Text = LCase(btnKeyboard_search_key_m.Text)
            btnKeyboard_search_key_n.Text = LCase(btnKeyboard_search_key_n.Text)
            btnKeyboard_search_key_o.Text = LCase(btnKeyboard_search_key_o.Text)
            btnKeyboard_search_key_p.Text = LCase(btnKeyboard_search_key_p.Text)
            btnKeyboard_search_key_q.Text = LCase(btnKeyboard_search_key_q.Text)
            btnKeyboard_search_key_r.Text = LCase(btnKeyboard_search_key_r.Text)
            btnKeyboard_search_key_s.Text = LCase(btnKeyboard_search_key_s.Text)
            btnKeyboard_search_key_t.Text = LCase(btnKeyboard_search_key_t.Text)
            btnKeyboard_search_key_u.Text = LCase(btnKeyboard_search_key_u.Text)
            btnKeyboard_search_key_v.Text = LCase(btnKeyboard_search_key_v.Text)
            btnKeyboard_search_key_w.Text = LCase(btnKeyboard_search_key_w.Text)
            btnKeyboard_search_key_x.Text = LCase(btnKeyboard_search_key_x.Text)
            btnKeyboard_search_key_y.Text = LCase(btnKeyboard_search_key_y.Text)
            btnKeyboard_search_key_z.Text = LCase(btnKeyboard_search_key_z.Text)
            btnKeyboard_search_key_aa.Text = LCase(btnKeyboard_search_key_aa.Text)
            btnKeyboard_search_key_ae.Text = LCase(btnKeyboard_search_key_ae.Text)
            btnKeyboard_search_key_oe.Text = LCase(btnKeyboard_search_key_oe.Text)
            ' In this handler lower-case letters always come with the symbol row, and upper-case
            ' letters with digits, because both rows change in the same press.
            btnKeyboard_search_key_1.Text = "!"
            btnKeyboard_search_key_2.Text = " "
            btnKeyboard_search_key_3.Text = "#"
            btnKeyboard_search_key_4.Text = "¤"
            btnKeyboard_search_key_5.Text = "%"
            btnKeyboard_search_key_6.Text = "&"
            btnKeyboard_search_key_7.Text = "/"
            btnKeyboard_search_key_8.Text = "("
            btnKeyboard_search_key_9.Text = ")"
            btnKeyboard_search_key_0.Text = "="
        Else
            btnKeyboard_search_key_a.Text = UCase(btnKeyboard_search_key_a.Text)
            btnKeyboard_search_key_b.Text = UCase(btnKeyboard_search_key_b.Text)
            btnKeyboard_search_key_c.Text = UCase(btnKeyboard_search_key_c.Text)
            btnKeyboard_search_key_d.Text = UCase(btnKeyboard_search_key_d.Text)
            btnKeyboard_search_key_e.Text = UCase(btnKeyboard_search_key_e.Text)
            btnKeyboard_search_key_f.Text = UCase(btnKeyboard_search_key_f.Text)
            btnKeyboard_search_key_g.Text = UCase(btnKeyboard_search_key_g.Text)
            btnKeyboard_search_key_h.Text = UCase(btnKeyboard_search_key_h.Text)
            btnKeyboard_search_key_i.Text = UCase(btnKeyboard_search_key_i.Text)
            btnKeyboard_search_key_j.Text = UCase(btnKeyboard_search_key_j.Text)
            btnKeyboard_search_key_k.Text = UCase(btnKeyboard_search_key_k.Text)
            btnKeyboard_search_key_l.Text = UCase(btnKeyboard_search_key_l.Text)
            btnKeyboard_search_key_m.Text = UCase(btnKeyboard_search_key_m.Text)
            btnKeyboard_search_key_n.Text = UCase(btnKeyboard_search_key_n.Text)
            btnKeyboard_search_key_o.Text = UCase(btnKeyboard_search_key_o.Text)
            btnKeyboard_search_key_p.Text = UCase(btnKeyboard_search_key_p.Text)
            btnKeyboard_search_key_q.Text = UCase(btnKeyboard_search_key_q.Text)
            btnKeyboard_search_key_r.Text = UCase(btnKeyboard_search_key_r.Text)
            btnKeyboard_search_key_s.Text = UCase(btnKeyboard_search_key_s.Text)
            btnKeyboard_search_key_t.Text = UCase(btnKeyboard_search_key_t.Text)
            btnKeyboard_search_key_u.Text = UCase(btnKeyboard_search_key_u.Text)
            btnKeyboard_search_key_v.Text = UCase(btnKeyboard_search_key_v.Text)
            btnKeyboard_search_key_w.Text = UCase(btnKeyboard_search_key_w.Text)
            btnKeyboard_search_key_x.Text = UCase(btnKeyboard_search_key_x.Text)
            btnKeyboard_search_key_y.Text = UCase(btnKeyboard_search_key_y.Text)
            btnKeyboard_search_key_z.Text = UCase(btnKeyboard_search_key_z.Text)
            btnKeyboard_search_key_aa.Text = UCase(btnKeyboard_search_key_aa.Text)
            btnKeyboard_search_key_ae.Text = UCase(btnKeyboard_search_key_ae.Text)
            btnKeyboard_search_key_oe.Text = UCase(btnKeyboard_search_key_oe.Text)
            btnKeyboard_search_key_1.Text = "1"
            btnKeyboard_search_key_2.Text = "2"
            btnKeyboard_search_key_3.Text = "3"
            btnKeyboard_search_key_4.Text = "4"
            btnKeyboard_search_key_5.Text = "5"
            btnKeyboard_search_key_6.Text = "6"
            btnKeyboard_search_key_7.Text = "7"
            btnKeyboard_search_key_8.Text = "8"
            btnKeyboard_search_key_9.Text = "9"
            btnKeyboard_search_key_0.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Reads the first selected row. For each field name in arlFields_to_return it appends that
    ''' cell's value and a colon, then drops the trailing colon; fields id and name holding 12 and
    ''' Oak give "12:Oak:" and then "12:Oak". The result stays in strResult and is also added to
    ''' arlRes_list, so repeated calls build up entries there.
    ''' </summary>
    Private Sub get_return_data_from_grid(ByRef dgvDatagrid As DataGridView)
        ' gets return data from grid according to fields_to_return arraylist
        Dim i As Integer = 0
        Try
            strResult = ""
            If Not IsNothing(dgvDatagrid.SelectedRows) Then
                While i < fields_to_return.Count
                    ' The loop is bounded by fields_to_return.Count while the column names come
                    ' from arlFields_to_return, so the second list needs at least as many entries
                    ' as the first.
                    strResult = strResult & dgvDatagrid.SelectedRows(0).Cells(arlFields_to_return.Item(i).ToString).Value & ":"
                    i = i + 1
                End While
                ' With no return fields strResult stays "", the trim is skipped, and an empty
                ' entry is still added to arlRes_list.
                If Len(strResult) > 0 And InStr(strResult, ":") > 0 Then
                    strResult = strResult.Substring(0, Len(strResult) - 1)

                End If
                arlRes_list.Add(strResult)
            End If
        Catch ex As Exception
            logg("errors occurred in get_return_data_from_grid, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub btnKeyboard_search_save_Click(sender As Object, e As EventArgs) Handles btnKeyboard_search_save.Click
        'save data and exit screen
        Try
            ' When the save caption equals translated text 644, no row is read and the form closes
            ' with whatever strResult already held.
            If btnKeyboard_search_save.Text <> tlFensavo.Tl(644) Then
                'if user selected a row in the datagrid, save data to strResult
                If dgvSearch_results.SelectedRows.Count < 1 Then
                    MsgBox(translation.Tl(1230), MsgBoxStyle.Information, "Fensavo - eTouch")
                    Exit Sub
                Else
                    get_return_data_from_grid(dgvSearch_results)
                End If
            End If
        Catch ex As Exception
            logg("errors occurred in btnKeyboard_search_save_Click, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Close and Dispose sit outside the Try, so the form closes even when reading the row
        ' failed and was only logged.
        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Same trimming rule as the numeric delete. The shorter text raises TextChanged, so the search
    ''' may run again on the remaining text.
    ''' </summary>
    Private Sub btnKeyboard_search_key_delete_Click(sender As Object, e As EventArgs) Handles btnKeyboard_search_key_delete.Click
        ' removes last character entered into search textbox
        Try
            If Len(txtKeyboard_search_text.Text) > 0 Then
                txtKeyboard_search_text.Text = txtKeyboard_search_text.Text.Substring(0, Len(txtKeyboard_search_text.Text) - 1)
            End If
        Catch ex As Exception
            logg("errors occurred in btnKeyboard_search_key_delete_Click, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnKeyboard_search_cancel_Click(sender As Object, e As EventArgs) Handles btnKeyboard_search_cancel.Click
        ' handles cancel button
        strResult = ""
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnKeyboard_search_all_Click(sender As Object, e As EventArgs) Handles btnKeyboard_search_all.Click
        'handles search button click 
        Try
            ' all search results are fetched from database
            If Not bgwFrmKeyboard_assign_searchresults.IsBusy Then
                btnKeyboard_search_all.Enabled = False
                bgwFrmKeyboard_assign_searchresults.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Errors occurred" + " in btnKeyboard_search_all_Click, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    ''' <summary>
    ''' Relabels the buttons from the loaded translation tables. The three guards return quietly
    ''' when no translation object is present, no language code is set or no strings are loaded,
    ''' which leaves the designer captions in place.
    ''' </summary>
    Private Sub translate_form()
        Try
            If tlFensavo Is Nothing Then Exit Sub
            If String.IsNullOrEmpty(tlFensavo.Lang_code) Then Exit Sub
            If tlFensavo.strTl.Length = 0 Then Exit Sub

            btnKeyboard_search_save.Text = translation.Tl(172)
            btnCancel_selection.Text = tlFensavo.Tl(484) 'avbryt
            btnSave_selection.Text = tlFensavo.Tl(43) 'Spara
            btnKeyboard_text_save.Text = tlFensavo.Tl(43) 'Spara
            btnKeyboard_cancel.Text = tlFensavo.Tl(484) 'avbryt
            btnKeyboard_text_delete.Text = tlFensavo.Tl(281) 'radera
            btnNumeric_only_delete.Text = tlFensavo.Tl(281) 'radera
            btnNumeric_only_cancel.Text = tlFensavo.Tl(484) 'Avbryt
            btnNumeric_only_save.Text = tlFensavo.Tl(43) 'Spara
            btnInput_single_drop_down_cancel.Text = tlFensavo.Tl(484) 'Avbryt
            btnInput_single_drop_down_save.Text = tlFensavo.Tl(43) 'Spara
            btnKeyboard_search_manually.Text = tlFensavo.Tl(415) 'Manuellt
            btnKeyboard_search_all.Text = tlFensavo.Tl(2476) 'Sök
            btnKeyboard_search_cancel.Text = tlFensavo.Tl(484)
            ' This overrides the label set from translation.Tl(172) above, so tlFensavo gives the
            ' final text.
            btnKeyboard_search_save.Text = tlFensavo.Tl(172)
            btnKeyboard_search_key_delete.Text = tlFensavo.Tl(281)
            btnKeyboard_search_manually.Text = tlFensavo.Tl(415)
            btnKeyboard_choose_by_grid_cancel.Text = tlFensavo.Tl(484)
            btnKeyboard_choose_by_grid_choose.Text = tlFensavo.Tl(172)

            btnChoose_multiple_by_grid_cancel.Text = tlFensavo.Tl(484) 'Avbryt
            btnChoose_multiple_by_grid_ok.Text = tlFensavo.Tl(172) 'Ok

            ' These assignments replace the captions set near the top, so btnSave_selection ends
            ' with text 172, not 43.
            btnCancel_selection.Text = tlFensavo.Tl(484)
            btnSave_selection.Text = tlFensavo.Tl(172)


        Catch ex As Exception
            logg("Errors occurred" + " in frmKeyboard, translate_form message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
    Private Sub btnInput_single_drop_down_cancel_Click(sender As Object, e As EventArgs) Handles btnInput_single_drop_down_cancel.Click
        ' handles cancel button 
        strResult = ""
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnKeyboard_choose_by_grid_choose_Click(sender As Object, e As EventArgs) Handles btnKeyboard_choose_by_grid_choose.Click
        ' handles choose button click 
        Try
            'if user selected a row in the datagrid, save data to strResult
            If dgvChoose_by_grid.SelectedRows.Count < 1 Then
                MsgBox(translation.Tl(1230), MsgBoxStyle.Information, "Fensavo - eTouch")
                Exit Sub
            Else
                get_return_data_from_grid(dgvChoose_by_grid)
            End If
        Catch ex As Exception
            logg("errors occurred in btnKeyboard_choose_by_grid_choose_Click, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnKeyboard_choose_by_grid_cancel_Click(sender As Object, e As EventArgs) Handles btnKeyboard_choose_by_grid_cancel.Click
        'handles cancel button click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub tabpInput_choose_by_grid_Click(sender As Object, e As EventArgs) Handles tabpInput_choose_by_grid.Click

    End Sub

    Private Sub btnKeyboard_search_manually_Click(sender As Object, e As EventArgs) Handles btnKeyboard_search_manually.Click
        ' Runs the same filter with no length threshold and no manual_search check. Unlike the
        ' TextChanged path, it leaves the header label and the grid selection as they are.
        search_ds_for_matches(search_ds, dgvSearch_results)
    End Sub

    Private Sub dgvChoose_by_grid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvChoose_by_grid.CellContentClick

    End Sub

    Private Sub dgvChoose_by_grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgvChoose_by_grid.CellFormatting

    End Sub


    Private Sub btnChoose_multiple_by_grid_ok_Click(sender As Object, e As EventArgs) Handles btnChoose_multiple_by_grid_ok.Click
        Try
            ' The emptiness check below relies on get_multiple_return_data_from_grid leaving its
            ' result in strResult.
            get_multiple_return_data_from_grid(dgvChoose_multiple_by_grid)
            ' When nothing is checked, a message is shown and Exit Sub leaves the Try, which skips
            ' save_settings and the close. An exception is only logged, so that path still saves
            ' settings and closes the form.
            If Len(Trim(strResult)) = 0 Then
                MsgBox(tlFensavo.Tl(5979), vbInformation, "Fensavo - eTouch") ' "Någon ruta måste vara ikryssad."
                Exit Sub
            End If
        Catch ex As Exception
            logg("errors occurred in btnChoose_multiple_by_grid_ok_Click, message : " + ex.Message, , "yyyy-MM-dd HH:mm:ss", "")
        End Try
        save_settings()
        Me.Close()
        Me.Dispose()
    End Sub

End Class
