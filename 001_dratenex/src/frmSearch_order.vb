''' <summary>
''' An on-screen keyboard form for searching a copy of the planned-orders data, collecting chosen
''' orders and returning their card numbers. On load, the copy is cut down to five columns, and a
''' computed search_field is added that joins them. Typing through the keyboard buttons or the text
''' box then filters the results grid by that field. Select copies matching rows into
''' dsAdded_orders, which has the same columns and is shown in dgvSelected_orders. Start puts each
''' selected row's card_no into result_list and closes the form, while Cancel sets result_list to
''' Nothing and disposes the form.
''' </summary>
Public Class frmSearch_order
    ''' <summary>
    ''' Column names to keep visible in both grids. The caller must set this through fields_to_show
    ''' before any selection, because update_added_rows reads its Count and logs an error if it is
    ''' Nothing.
    ''' </summary>
    Dim arlFields_to_show As ArrayList
    ''' <summary>
    ''' Filled in frmSearch_order_Load with a copy of the planned-orders dataset, so column removal
    ''' and filtering here leave the source data alone.
    ''' </summary>
    Dim search_ds As New DataSet
    ''' <summary>
    ''' Holds the orders picked so far, in a table with the same columns as search_ds that is shown
    ''' in dgvSelected_orders.
    ''' </summary>
    Dim dsAdded_orders As New DataSet
    Dim tab_header As String = modShared.tlFensavo.Tl(3375)
    ''' <summary>
    ''' Filled with card numbers only by btnSearch_order_start_Click. The cancel button replaces it
    ''' with Nothing.
    ''' </summary>
    Dim arlRes_list As New ArrayList
    ''' <summary>
    ''' When True, a search that leaves exactly one matching row selects that row at once, without a
    ''' press of the select button.
    ''' </summary>
    Dim bolSF255_active As Boolean = False


    Public Property SF255_active() As Boolean
        Get
            Return bolSF255_active
        End Get
        Set(ByVal value As Boolean)
            bolSF255_active = value
        End Set
    End Property

    Public Property fields_to_show() As ArrayList
        Get
            Return arlFields_to_show
        End Get
        Set(ByVal value As ArrayList)
            arlFields_to_show = value
        End Set
    End Property


    ''' <summary>
    ''' The caller reads this after the form closes: a list of card_no values after Start, or
    ''' Nothing after Cancel.
    ''' </summary>
    Public ReadOnly Property result_list() As ArrayList
        Get
            Return arlRes_list
        End Get
    End Property


    ''' <summary>
    ''' One handler serves every keyboard button, so the button's Name decides whether to delete,
    ''' add a space or add the button's caption.
    ''' </summary>
    Private Sub btnKey_click(sender As Object, e As EventArgs) Handles btnKey_delete.Click, btnKey_7.Click, btnKey_k.Click, btnKey_t.Click, btnKey_9.Click, btnKey_space.Click, btnKey_dot.Click, btnKey_h.Click, btnKey_v.Click, btnKey_4.Click, btnKey_m.Click, btnKey_x.Click, btnKey_n.Click, btnKey_a.Click, btnKey_u.Click, btnKey_3.Click, btnKey_l.Click, btnKey_comma.Click, btnKey_g.Click, btnKey_i.Click, btnKey_1.Click, btnKey_2.Click, btnKey_s.Click, btnKey_oe.Click, btnKey_b.Click, btnKey_d.Click, btnKey_aa.Click, btnKey_r.Click, btnKey_5.Click, btnKey_f.Click, btnKey_ae.Click, btnKey_0.Click, btnKey_z.Click, btnKey_w.Click, btnKey_j.Click, btnKey_o.Click, btnKey_c.Click, btnKey_p.Click, btnKey_e.Click, btnKey_8.Click, btnKey_y.Click, btnKey_q.Click, btnKey_6.Click, btnKey_dash.Click

        Try


            Select Case sender.name
                Case "btnKey_delete"
                    ' The length check keeps Substring from being asked for a length of -1 on an
                    ' empty box. For example, "AB12" becomes "AB1".
                    If Len(txtSearch_order_search_text.Text) > 0 Then
                        txtSearch_order_search_text.Text = txtSearch_order_search_text.Text.Substring(0, Len(txtSearch_order_search_text.Text) - 1)
                    End If
                Case "btnKey_space"
                    txtSearch_order_search_text.Text &= " "
                Case Else
                    ' Letter, digit and punctuation keys add their caption text, so the caption of
                    ' each key is the character it types.
                    txtSearch_order_search_text.Text += sender.text
            End Select
        Catch ex As Exception
            logg("Errors occurred in btnKey_click, message : " & ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Each text change, whether typed or from a keyboard button, runs a new search once enough
    ''' text is present.
    ''' </summary>
    Private Sub txtSearch_order_search_text_TextChanged(sender As Object, e As EventArgs) Handles txtSearch_order_search_text.TextChanged
        ' The search needs at least three characters after trimming. "ab " does not search, and
        ' "abc" does. The filter itself uses the text untrimmed.
        If Len(Trim(txtSearch_order_search_text.Text)) > 2 Then
            lblSearch_order_header.Text = tlFensavo.Tl(3376)
            ' Refresh repaints the label at once, because the search runs on the UI thread and the
            ' new text would not show until it ended.
            lblSearch_order_header.Refresh()
            search_ds_for_matches(search_ds, dgvSearch_results)
            dgvSearch_results.ClearSelection()
            lblSearch_order_header.Text = tab_header
            lblSearch_order_header.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Does a linear scan with string equality and returns True on the first match, so duplicate
    ''' names in the list make no difference.
    ''' </summary>
    Private Function show_field(strField_name As String, ByRef arlShow_fields As ArrayList) As Boolean
        For i = 0 To arlShow_fields.Count - 1
            If strField_name = arlShow_fields(i) Then
                Return True
            End If
        Next
        Return False
    End Function


    ''' <summary>
    ''' Only dgvSearch_results gets the new data source and hidden column. The dgvGrid parameter is
    ''' used only to set column display order, and both callers pass dgvSearch_results.
    ''' </summary>
    Private Sub search_ds_for_matches(ByRef search_ds As DataSet, dgvGrid As DataGridView)
        Dim bs As New BindingSource
        Dim dtStart As Date = Now()

        Try
            ' The binding source's list is the table's default view, so the filter set next goes
            ' onto that view. The grid shows that view when it is bound to the table.
            bs.DataSource = search_ds.Tables(0)
            ' Matches the text anywhere in the joined search_field, so one query can hit the work
            ' order, part, description, operation or card number. The text passes through
            ' like_literal before it goes into the pattern.
            bs.Filter = "search_field like '%" & like_literal(txtSearch_order_search_text.Text) & "%'"
            dgvSearch_results.DataSource = bs.DataSource
            dgvSearch_results.Columns("search_field").Visible = False
            dgvSearch_results.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' For this company id, part_no comes before op_number. For every other company the two
            ' swap places. Each column is moved only if the grid has it.
            If StrCompany_id = "5043" Then
                If dgvGrid.Columns.Contains("work_order_no") Then
                    dgvGrid.Columns("work_order_no").DisplayIndex = 0
                End If
                If dgvGrid.Columns.Contains("part_no") Then
                    dgvGrid.Columns("part_no").DisplayIndex = 1
                End If
                If dgvGrid.Columns.Contains("op_number") Then
                    dgvGrid.Columns("op_number").DisplayIndex = 2
                End If
            Else
                If dgvGrid.Columns.Contains("work_order_no") Then
                    dgvGrid.Columns("work_order_no").DisplayIndex = 0
                End If
                If dgvGrid.Columns.Contains("op_number") Then
                    dgvGrid.Columns("op_number").DisplayIndex = 1
                End If
                If dgvGrid.Columns.Contains("part_no") Then
                    dgvGrid.Columns("part_no").DisplayIndex = 2
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in search_ds_for_matches, message : " & ex.Message.ToString)
            ' Exit Sub after an error skips the single-row auto-select below, so a failed filter
            ' never adds an order.
            Exit Sub
        End Try

        ' With exactly one row left, that row is selected and added through the select handler.
        ' Clearing the text then fires TextChanged, but the trimmed length is zero, so no new
        ' search starts.
        If bolSF255_active AndAlso dgvSearch_results.RowCount = 1 Then
            dgvSearch_results.Rows(0).Selected = True
            btnSearch_order_select_Click(Nothing, Nothing)
            txtSearch_order_search_text.Text = ""
        End If

    End Sub

    Private Sub frmSearch_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'This procedure fills the datasource with stuff.

        Try

            dgvSearch_results.Font = lblSearch_order_header.Font
            dgvSelected_orders.Font = dgvSearch_results.Font

            ' Copy gives a separate dataset, so removing columns and adding the computed column
            ' below do not change the data that frmetouch returns.
            search_ds = frmetouch.get_planned_orders_ds.Copy

            Dim arlRemove_columns As New ArrayList


            ' Names to drop are gathered first and removed in a second loop, because a column
            ' collection cannot be changed while a For Each is running over it.
            For Each col As DataColumn In search_ds.Tables(0).Columns
                If Not col.ColumnName = "work_order_no" AndAlso Not col.ColumnName = "part_no" AndAlso Not col.ColumnName = "part_description" AndAlso Not col.ColumnName = "op_number" AndAlso Not col.ColumnName = "card_no" Then
                    arlRemove_columns.Add(col.ColumnName)
                End If
            Next

            For Each strColumn_name As String In arlRemove_columns
                search_ds.Tables(0).Columns.Remove(strColumn_name)
            Next


            ' An expression column built from the five kept columns, each null replaced by an
            ' empty string and each joined by "£". For example, work_order_no "W1", part_no "P2"
            ' and three nulls give "W1£P2£££". It serves as both the search text and the row
            ' identity.
            search_ds.Tables(0).Columns.Add(New DataColumn("search_field", GetType(String), "ISNULL(work_order_no, '') + '" & "£" & "' + ISNULL(part_no, '') + '" & "£" & "' + ISNULL(part_description, '') + '" & "£" & "' + ISNULL(op_number, '') + '" & "£" & "' + ISNULL(card_no, '')"))

            ' Copying the table and then clearing its rows gives the selected-orders table the
            ' same columns, including search_field, with no rows.
            dsAdded_orders.Tables.Add(search_ds.Tables(0).Copy)
            dsAdded_orders.Tables(0).Rows.Clear()

            translate_form()

        Catch ex As Exception
            logg("Errors occured in frmSearch_order_Load, message : " & ex.Message.ToString)
        End Try



    End Sub


    Private Sub translate_form()
        Try
            lblSearch_order_header.Text = tlFensavo.Tl(3378) 'Sök order to keyboard search set
            Me.Text = tlFensavo.Tl(3378) 'Sök order to keyboard search set
            btnSearch_order_select.Text = tlFensavo.Tl(172)
            btnSearch_order_show_all.Text = tlFensavo.Tl(414)
            btnSearch_order_cancel.Text = tlFensavo.Tl(484)
            btnSearch_order_remove_row.Text = tlFensavo.Tl(3379)
            btnSearch_order_start.Text = tlFensavo.Tl(611)
            btnSearch_order_manually.Text = tlFensavo.Tl(415)
            btnKey_delete.Text = tlFensavo.Tl(281)
        Catch ex As Exception
            logg("Errors occurred in frmSearch_order, translate_form, message : " & ex.Message.ToString)
        End Try
    End Sub

    Private Sub btnSearch_order_manually_Click(sender As Object, e As EventArgs) Handles btnSearch_order_manually.Click
        ' This procedure searches in the add_search DS for matches

        Try
            lblSearch_order_header.Text = tlFensavo.Tl(3376)
            lblSearch_order_header.Refresh()
            search_ds_for_matches(search_ds, dgvSearch_results)
            dgvSearch_results.ClearSelection()
            lblSearch_order_header.Text = tab_header
            lblSearch_order_header.Refresh()
        Catch ex As Exception
            logg("Errors occurred in btnSearch_order_manually_Click, messsage : " & ex.Message.ToString)
        End Try
    End Sub

    Private Sub btnSearch_order_select_Click(sender As Object, e As EventArgs) Handles btnSearch_order_select.Click
        Try
            ' Each selected search row is added in turn, and the Finally block refreshes the
            ' selected grid's columns even if adding fails.
            If Not IsNothing(dgvSearch_results.SelectedRows) Then
                For Each row As DataGridViewRow In dgvSearch_results.SelectedRows
                    add_row_to_selected_rows(row)
                Next
            End If

        Catch ex As Exception
            logg("errors occurred in get_return_data_from_grid, message : " & ex.Message)
        Finally
            update_added_rows()
        End Try

        ' Clearing the text gives an empty box for the next order, and the short text does not
        ' start a new search.
        txtSearch_order_search_text.Text = ""
        txtSearch_order_search_text.Focus()
    End Sub

    Private Sub add_row_to_selected_rows(row As DataGridViewRow)
        Try
            ' Rows are matched by search_field, so an order whose five fields all equal an added
            ' one counts as a duplicate and shows a message. Single quotes are doubled for the
            ' filter syntax, so O'Neil becomes O''Neil.
            If dsAdded_orders.Tables(0).Select("search_field = '" & Replace(row.Cells("search_field").Value & "", "'", "''") & "'").Length = 0 Then
                For Each datarow As DataRow In search_ds.Tables(0).Select("search_field = '" & Replace(row.Cells("search_field").Value & "", "'", "''") & "'")
                    ' ImportRow copies each matching row from search_ds into the added table,
                    ' keeping the source rows in the results grid.
                    dsAdded_orders.Tables(0).ImportRow(datarow)
                Next
            Else
                MsgBox(tlFensavo.Tl(3377), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, tlFensavo.Tl(3377)) 'Order är redan tillagd!
            End If
        Catch ex As Exception

        Finally
            ' Rebinding in Finally keeps the selected grid in step with dsAdded_orders, even when
            ' the duplicate message was shown.
            dgvSelected_orders.DataSource = dsAdded_orders.Tables(0)
            dgvSelected_orders.Refresh()
        End Try

    End Sub

    Private Sub dgvSearch_results_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSearch_results.CellClick

    End Sub

    Private Sub btnSearch_order_remove_row_Click(sender As Object, e As EventArgs) Handles btnSearch_order_remove_row.Click
        Try
            Dim row As DataGridViewRow
            ' Only the first selected row is used. With nothing selected, this index raises, and
            ' the empty Catch leaves the list as it is.
            row = dgvSelected_orders.SelectedRows(0)

            ' Every added row with the same search_field is removed. Because
            ' add_row_to_selected_rows blocks duplicates, this is normally one row.
            For Each datarow As DataRow In dsAdded_orders.Tables(0).Select("search_field = '" + Replace(row.Cells("search_field").Value & "", "'", "''") + "'")
                dsAdded_orders.Tables(0).Rows.Remove(datarow)
            Next

            dgvSelected_orders.Refresh()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnSearch_order_show_all_Click(sender As Object, e As EventArgs) Handles btnSearch_order_show_all.Click
        update_search_results(True)
    End Sub

    Private Sub update_search_results(Optional bolShow_all As Boolean = False)
        Dim intColumns As Integer = 0

        ' Clearing the filter on a binding source over the grid's table clears the default view's
        ' filter, so every row shows again.
        If bolShow_all Then
            Dim bs As New BindingSource
            ' If no search has run yet, the grid is bound to the full table first, so show-all
            ' works from the first click.
            If IsNothing(dgvSearch_results.DataSource) Then
                dgvSearch_results.DataSource = search_ds.Tables(0)
            End If
            bs.DataSource = dgvSearch_results.DataSource
            bs.Filter = ""
            dgvSearch_results.Refresh()
        Else
            Dim bs As New BindingSource(dgvSearch_results.DataSource)
            bs.Filter = "search_field like '%" & like_literal(txtSearch_order_search_text.Text) & "%'"
            dgvSearch_results.DataSource = bs.DataSource

            ' Each column of search_ds is shown or hidden by fields_to_show. Hidden columns are
            ' also narrowed to 2 pixels.
            For intColumns = 0 To search_ds.Tables(0).Columns.Count - 1
                If Not IsNothing(arlFields_to_show.Count) Then
                    If show_field(search_ds.Tables(0).Columns(intColumns).ColumnName.ToString, arlFields_to_show) Then
                        dgvSearch_results.Columns(search_ds.Tables(0).Columns(intColumns).ColumnName.ToString).Visible = True
                    Else
                        dgvSearch_results.Columns(search_ds.Tables(0).Columns(intColumns).ColumnName.ToString).Visible = False
                        With dgvSearch_results.Columns(search_ds.Tables(0).Columns(intColumns).ColumnName)
                            .MinimumWidth = 2
                            .Width = 2
                        End With

                    End If
                Else
                    Me.dgvSearch_results.Columns.Add(search_ds.Tables(0).Columns(intColumns).ColumnName.ToString, search_ds.Tables(0).Columns(intColumns).ColumnName.ToString)
                End If
                ' record_no, company_id and search_field are always hidden, whatever
                ' fields_to_show holds.
                If search_ds.Tables(0).Columns(intColumns).ColumnName = "record_no" Then
                    dgvSearch_results.Columns("record_no").Visible = False
                End If
                If search_ds.Tables(0).Columns(intColumns).ColumnName = "company_id" Then
                    dgvSearch_results.Columns("company_id").Visible = False
                End If
                If search_ds.Tables(0).Columns(intColumns).ColumnName = "search_field" Then
                    dgvSearch_results.Columns("search_field").Visible = False
                End If
            Next
        End If

    End Sub

    Private Sub update_added_rows()
        Dim intColumns As Integer = 0

        Try
            ' Uses the same column rules as the results grid. It is run after each select, so
            ' dgvSelected_orders shows the columns from fields_to_show.
            For intColumns = 0 To search_ds.Tables(0).Columns.Count - 1
                If Not IsNothing(arlFields_to_show.Count) Then
                    If show_field(search_ds.Tables(0).Columns(intColumns).ColumnName.ToString, arlFields_to_show) Then
                        dgvSelected_orders.Columns(search_ds.Tables(0).Columns(intColumns).ColumnName.ToString).Visible = True
                    Else
                        dgvSelected_orders.Columns(search_ds.Tables(0).Columns(intColumns).ColumnName.ToString).Visible = False
                        With dgvSelected_orders.Columns(search_ds.Tables(0).Columns(intColumns).ColumnName)
                            .MinimumWidth = 2
                            .Width = 2
                        End With
                    End If
                Else
                    Me.dgvSelected_orders.Columns.Add(search_ds.Tables(0).Columns(intColumns).ColumnName.ToString, search_ds.Tables(0).Columns(intColumns).ColumnName.ToString)
                End If
                If search_ds.Tables(0).Columns(intColumns).ColumnName = "record_no" Then
                    dgvSelected_orders.Columns("record_no").Visible = False
                End If
                If search_ds.Tables(0).Columns(intColumns).ColumnName = "company_id" Then
                    dgvSelected_orders.Columns("company_id").Visible = False
                End If
                If search_ds.Tables(0).Columns(intColumns).ColumnName = "search_field" Then
                    dgvSelected_orders.Columns("search_field").Visible = False
                End If
            Next

            intColumns = 0

        Catch ex As Exception
            logg("Errors occurred in update_added_rows, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnSearch_order_cancel_Click(sender As Object, e As EventArgs) Handles btnSearch_order_cancel.Click
        ' Setting the list to Nothing lets the caller tell a cancel from a start with no selected
        ' orders, which returns an empty list.
        arlRes_list = Nothing
        Me.Dispose()
    End Sub

    Private Sub btnSearch_order_start_Click(sender As Object, e As EventArgs) Handles btnSearch_order_start.Click
        Try
            For Each row As DataGridViewRow In dgvSelected_orders.Rows
                ' Only card_no is returned, in the order the rows appear in the selected grid.
                Me.arlRes_list.Add(row.Cells("card_no").Value)
            Next

            Me.Close()

        Catch ex As Exception
            logg("Errors occurred in btnSearch_order_start_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub frmSearch_order_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Activating the form and handling pending window messages before Focus puts the caret in
        ' the search box, so keyboard and typed input go there from the start.
        Me.Activate()
        Application.DoEvents()
        txtSearch_order_search_text.Focus()
    End Sub
End Class
