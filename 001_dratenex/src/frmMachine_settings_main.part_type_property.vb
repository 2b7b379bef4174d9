' Fills the part type and part number drop-downs once a background worker finishes, lets the user
' build a comma-separated list of machine ids, and shows the property settings for those machines
' as a grid. The Show button drives the main sequence: load_machine_setting_part_type_property
' reads the selections and calls the web service. fill_machine_setting_part_type_property_table
' then turns the flat result rows into one row per property with one column per machine, and
' adjust_grid hides, sorts and groups the columns. The shared fields lstMachines, dictProperty and
' dtMachine_setting_part_type_property carry state between these steps. Cells left DBNull because
' a machine has no row for a property are painted gray and cannot be edited.
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmMachine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds both combo boxes from dsMachine_properties_party_type and
    ''' dsMachine_properties_part_no, which are read here but not loaded here. Each list starts with
    ''' a placeholder item, so setting SelectedIndex to 0 afterwards always has an item to select,
    ''' even when a dataset is invalid.
    ''' </summary>
    Private Sub bgwLoad_part_type_and_part_no_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_part_type_and_part_no.RunWorkerCompleted
        Try
            With cbeMachine_setting_part_type.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' The part type placeholder carries "-1" as its value. Rows where either the
                    ' description or record_no is DBNull are skipped rather than added.
                    .Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", "-1"))

                    If ds_is_valid(dsMachine_properties_party_type) Then
                        For Each r As DataRow In dsMachine_properties_party_type.Tables(0).Rows
                            If Not IsDBNull(r("part_type_description")) And Not IsDBNull(r("record_no")) Then
                                .Add(New TextToValue(r("part_type_description"), r("record_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbeMachine_setting_part_type.SelectedIndex = 0

            With cbeMachine_setting_part_no.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' The part number placeholder carries Nothing as its value, unlike the "-1" of
                    ' the part type placeholder. load_machine_setting_part_type_property reads
                    ' this value directly as the searched part number.
                    .Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", Nothing))

                    If ds_is_valid(dsMachine_properties_part_no) Then
                        For Each r As DataRow In dsMachine_properties_part_no.Tables(0).Rows
                            If Not IsDBNull(r("part_no")) And Not IsDBNull(r("part_description")) Then
                                ' The display text joins number and description, e.g. part_no
                                ' "A100" and description "Bracket" give "A100: Bracket", while the
                                ' value stays "A100".
                                .Add(New TextToValue(r("part_no") & ": " & r("part_description"), r("part_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbeMachine_setting_part_no.SelectedIndex = 0

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_part_type_and_part_no_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' BackgroundWorker.RunWorkerAsync throws when the worker is already running, so a call made
    ''' while a load is in progress is ignored, not queued.
    ''' </summary>
    Private Sub start_load_part_type_and_part_no()
        If bgwLoad_part_type_and_part_no.IsBusy <> True Then
            bgwLoad_part_type_and_part_no.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Appends the selected machine id to the text box, adding ", " only when the trimmed text is
    ''' non-empty and does not already end in a comma. For example, "M1" plus M2 gives "M1, M2".
    ''' Duplicates are not checked; get_selected_machines trims each entry, so spacing does not
    ''' matter.
    ''' </summary>
    Private Sub btnAdd_machine_id_machine_setting_Click(sender As Object, e As EventArgs) Handles btnAdd_machine_id_machine_setting.Click
        Try
            If cbeMachine_setting_machine_id.SelectedItem IsNot Nothing Then
                Dim strSelected_machine As String = CType(cbeMachine_setting_machine_id.SelectedItem, TextToValue).Value

                If Not String.IsNullOrEmpty(teMachine_setting_machine_ids.Text.Trim()) AndAlso Not teMachine_setting_machine_ids.Text.Trim.EndsWith(",") Then
                    teMachine_setting_machine_ids.Text = teMachine_setting_machine_ids.Text.Trim() & ", "
                End If

                teMachine_setting_machine_ids.Text = teMachine_setting_machine_ids.Text & strSelected_machine
            Else
                MsgBox("Var god välj en maskin att lägga till.", MsgBoxStyle.Information, "Lägg till maskin")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnAdd_machine_id_machine_setting, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The layout is restored after loading because loading clears and regenerates the grid
    ''' columns; restoring it afterwards applies it to the new columns.
    ''' </summary>
    Private Sub btnShow_machine_setting_part_type_property_Click(sender As Object, e As EventArgs) Handles btnShow_machine_setting_part_type_property.Click
        Try
            load_machine_setting_part_type_property()

            restore_xml_settings(gcMachine_setting_part_type_property, lhLayout_handler)

        Catch ex As Exception
            logg("Exception in frmMachine_setting_main - btnShow_machine_setting_part_type_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Validates that machines and a part type are chosen, queries the web service, pivots the
    ''' result and binds it to the grid, showing an information message when a selection is missing.
    ''' </summary>
    Private Sub load_machine_setting_part_type_property()
        Try
            ' Returns Nothing only for empty text; text made of spaces passes this check and
            ' yields a single empty machine id.
            strSearched_machines = get_selected_machines()

            If strSearched_machines IsNot Nothing Then
                If cbeMachine_setting_part_type.SelectedItem IsNot Nothing Then
                    ' When SelectedItem is not a TextToValue, or is Nothing so that reading .Value
                    ' throws, the typed combo text is used instead, with "" as a last resort.
                    Try
                        strSearched_part_no = CType(cbeMachine_setting_part_no.SelectedItem, TextToValue).Value
                    Catch ex As Exception
                        Try
                            strSearched_part_no = cbeMachine_setting_part_no.Text
                        Catch ex2 As Exception
                            strSearched_part_no = ""
                        End Try
                    End Try
                    ' The selected part type's value, "-1" for the placeholder, is sent to the web
                    ' service as it is.
                    intSearched_part_type_record_link = CType(cbeMachine_setting_part_type.SelectedItem, TextToValue).Value

                    ' Joins the machine ids with ";" for the web service, e.g. {"M1","M2"} becomes
                    ' "M1;M2".
                    Dim strMachines As String
                    For intI = 0 To strSearched_machines.Length - 1
                        strMachines += strSearched_machines(intI)
                        If intI < strSearched_machines.Length - 1 Then
                            strMachines += ";"
                        End If
                    Next

                    ' The scroll position is saved before the grid is unbound and restored after
                    ' rebinding, so a refresh does not jump back to the top.
                    storeScrollPosition(gvMachine_setting_part_type_property)
                    ' The machine columns differ from query to query, so the old binding and its
                    ' columns are dropped and the grid generates new columns from the new table.
                    gcMachine_setting_part_type_property.DataSource = Nothing
                    gvMachine_setting_part_type_property.Columns.Clear()

                    dsMachine_setting_part_type_property = objws.fensavo_get_machine_setting_part_type_property(StrCompany_id, StrCompany_key, strMachines, strSearched_part_no, intSearched_part_type_record_link)

                    ' When the dataset is invalid, the grid stays empty and the update button
                    ' keeps its current state.
                    If ds_is_valid(dsMachine_setting_part_type_property) Then
                        fill_machine_setting_part_type_property_table(dsMachine_setting_part_type_property)

                        gcMachine_setting_part_type_property.DataSource = dtMachine_setting_part_type_property

                        adjust_grid()

                        loadScrollPosition(gvMachine_setting_part_type_property)

                        ' lstMachines was rebuilt by
                        ' fill_machine_setting_part_type_property_table; each of its entries names
                        ' one machine column.
                        For Each strMachine_id In lstMachines
                            SetMultiLineOnColumn(strMachine_id, gvMachine_setting_part_type_property)
                        Next

                        ' The update button is enabled only after a load has produced a valid
                        ' dataset.
                        btnUpdate_machine_setting_part_type_property.Enabled = True

                    End If
                Else
                    MsgBox("Var god välj en artikeltyp.", MsgBoxStyle.Information, "Artikeltyp")
                End If
            Else
                MsgBox("Var god välj vilka maskiner du vill se.", MsgBoxStyle.Information, "Maskiner")
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_machine_setting_part_type_property, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds dtMachine_setting_part_type_property with one row per distinct property_record_link.
    ''' It has fixed descriptive columns plus one string column per machine, holding that machine's
    ''' property_set_value.
    ''' </summary>
    Private Sub fill_machine_setting_part_type_property_table(dsData As DataSet)
        Try
            ' Resets the shared lstMachines and dictProperty so that nothing from a previous load
            ' remains.
            lstMachines = New List(Of String)
            dictProperty.Clear()

            ' Cleared first, so an early exit or an exception leaves the field Nothing and the
            ' caller binds an empty grid.
            Me.dtMachine_setting_part_type_property = Nothing
            Dim dataTable_source As New DataTable

            dataTable_source.Columns.Add("property_record_link", GetType(Integer))
            dataTable_source.Columns.Add("property_description", GetType(String))
            dataTable_source.Columns.Add("view_order", GetType(Integer))
            dataTable_source.Columns.Add("group", GetType(String))
            dataTable_source.Columns.Add("group_description", GetType(String))
            dataTable_source.Columns.Add("group_order", GetType(Integer))
            dataTable_source.Columns.Add("unit", GetType(String))

            If Not ds_is_valid(dsData) Then
                Exit Sub
            End If

            ' Collects the distinct machine ids in order of first appearance and the largest
            ' group_order, whose digit count sets the width used when building the "group" text
            ' below.
            Dim intGroupOrderLength As Integer = 0
            For Each r As DataRow In dsData.Tables(0).Rows
                If Not IsDBNull(r("machine_id")) Then
                    If Not lstMachines.Contains(r("machine_id")) Then
                        lstMachines.Add(r("machine_id"))
                    End If
                End If

                If Not IsDBNull(r("group_order")) Then
                    If r("group_order") > intGroupOrderLength Then intGroupOrderLength = r("group_order")
                End If

            Next

            ' Each machine column defaults to DBNull, so a property that a machine does not report
            ' stays DBNull. A machine id equal to an existing column name, such as "unit", makes
            ' Columns.Add throw; the exception is then logged.
            For Each strMachine_Id In lstMachines
                Dim dcMachine_id_column = New DataColumn(strMachine_Id, GetType(System.String))
                dcMachine_id_column.AllowDBNull = True
                dcMachine_id_column.DefaultValue = DBNull.Value

                dataTable_source.Columns.Add(dcMachine_id_column)
            Next

            ' Only the first source row for each property_record_link creates a grid row and
            ' supplies its description, order, group and unit.
            Dim dictProperty_rows As New Dictionary(Of Integer, Boolean)

            For Each row_setting As DataRow In dsData.Tables(0).Rows
                If Not IsDBNull(row_setting("property_record_link")) Then
                    Dim int_article_group_link As Integer = row_setting("property_record_link")

                    If Not dictProperty_rows.ContainsKey(int_article_group_link) Then
                        dictProperty_rows.Add(int_article_group_link, True)

                        Dim strLink_Description As String
                        Dim intPropertyViewOrder As Integer
                        Dim strGroup As String
                        Dim strGroupDescription As String
                        Dim intGroup_Order As Integer
                        Dim strUnit As String

                        ' Each Try falls back to "" or 0 when the field is DBNull or cannot be
                        ' converted, because converting DBNull to String or Integer throws.
                        Try
                            strLink_Description = row_setting("property_description")
                        Catch ex As Exception
                            strLink_Description = ""
                        End Try

                        Try
                            intPropertyViewOrder = row_setting("view_order")
                        Catch ex As Exception
                            intPropertyViewOrder = 0
                        End Try

                        Try
                            strGroupDescription = row_setting("group_description")
                        Catch ex As Exception
                            strGroupDescription = ""
                        End Try

                        Try
                            intGroup_Order = row_setting("group_order")
                        Catch ex As Exception
                            intGroup_Order = 0
                        End Try

                        Try
                            strUnit = row_setting("unit")
                        Catch ex As Exception
                            strUnit = ""
                        End Try

                        Dim row_for_source_table As DataRow = dataTable_source.NewRow()

                        row_for_source_table("property_record_link") = int_article_group_link
                        row_for_source_table("property_description") = strLink_Description
                        row_for_source_table("view_order") = intPropertyViewOrder
                        row_for_source_table("group_description") = strGroupDescription
                        row_for_source_table("group_order") = intGroup_Order
                        row_for_source_table("unit") = strUnit

                        ' Combines group_order, formatted by IntegerToString with the width of the
                        ' largest group_order (2 when the maximum is 12), with the group
                        ' description. adjust_grid groups the grid on this text.
                        row_for_source_table("group") = IntegerToString(intGroup_Order, intGroupOrderLength.ToString.Length) & ": " & strGroupDescription

                        dataTable_source.Rows.Add(row_for_source_table)

                    End If

                End If
            Next

            ' For each machine, scans every source row and then every grid row, so the work grows
            ' with machines × source rows × properties.
            For Each strMachine_id In lstMachines

                For Each row_setting As DataRow In dsData.Tables(0).Rows

                    If Not IsDBNull(row_setting("machine_id")) Then

                        If row_setting("machine_id") = strMachine_id Then

                            If Not IsDBNull(row_setting("property_record_link")) Then
                                Dim int_article_property_link As Integer = row_setting("property_record_link")

                                ' The key has the form "link-machine", e.g. "15-M1". Only the
                                ' first source row for a pair is stored, but the cell assignment
                                ' below runs for every matching row, so a later duplicate
                                ' overwrites the displayed value.
                                If Not dictProperty.ContainsKey(int_article_property_link.ToString & "-" & strMachine_id) Then
                                    dictProperty.Add(int_article_property_link.ToString & "-" & strMachine_id, row_setting)
                                End If

                                Dim strArticleProperty_value As String
                                Try
                                    ' A DBNull set value becomes "", not DBNull, so such a cell is
                                    ' shown normally and stays editable, unlike a cell for a
                                    ' property the machine lacks.
                                    strArticleProperty_value = IIf(IsDBNull(row_setting("property_set_value")), "", row_setting("property_set_value"))
                                Catch ex As Exception
                                    strArticleProperty_value = Nothing
                                End Try

                                For Each row_for_source_table As DataRow In dataTable_source.Rows
                                    If row_for_source_table("property_record_link") = int_article_property_link Then
                                        row_for_source_table(strMachine_id) = strArticleProperty_value
                                    End If
                                Next
                            End If
                        End If

                    End If
                Next
            Next

            ' Produces a copy sorted by group, then view order, then description; adjust_grid
            ' applies its own sorting and grouping in the view on top of this.
            Dim dv As DataView = New DataView(dataTable_source)
            dv.Sort = "group_order, group_description, view_order, property_description"
            Me.dtMachine_setting_part_type_property = dv.ToTable

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - fill_machine_setting_part_type_property_table, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the helper columns and locks the descriptive ones, leaving the machine columns
    ''' editable, and shows description and unit first.
    ''' </summary>
    Private Sub adjust_grid()
        Try
            gvMachine_setting_part_type_property.Columns("property_record_link").Visible = False
            gvMachine_setting_part_type_property.Columns("view_order").Visible = False
            gvMachine_setting_part_type_property.Columns("group_description").Visible = False
            gvMachine_setting_part_type_property.Columns("group_order").Visible = False

            gvMachine_setting_part_type_property.Columns("property_record_link").OptionsColumn.AllowEdit = False
            gvMachine_setting_part_type_property.Columns("view_order").OptionsColumn.AllowEdit = False
            gvMachine_setting_part_type_property.Columns("group_description").OptionsColumn.AllowEdit = False
            gvMachine_setting_part_type_property.Columns("group_order").OptionsColumn.AllowEdit = False
            gvMachine_setting_part_type_property.Columns("property_description").OptionsColumn.AllowEdit = False
            gvMachine_setting_part_type_property.Columns("unit").OptionsColumn.AllowEdit = False
            gvMachine_setting_part_type_property.Columns("property_description").Caption = tlFensavo.Tl(4583)
            gvMachine_setting_part_type_property.Columns("unit").Caption = tlFensavo.Tl(906)

            gvMachine_setting_part_type_property.Columns("property_description").VisibleIndex = 0
            gvMachine_setting_part_type_property.Columns("unit").VisibleIndex = 1

            ' BeginSort and EndSort batch the sorting and grouping changes so the view re-sorts
            ' once. Rows are grouped by "group" and sorted by view_order, then description, within
            ' each group.
            gvMachine_setting_part_type_property.BeginSort()
            gvMachine_setting_part_type_property.ClearSorting()
            gvMachine_setting_part_type_property.Columns("view_order").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            gvMachine_setting_part_type_property.Columns("view_order").SortIndex = 0
            gvMachine_setting_part_type_property.Columns("property_description").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            gvMachine_setting_part_type_property.Columns("property_description").SortIndex = 1
            gvMachine_setting_part_type_property.Columns("group").GroupIndex = 0

            gvMachine_setting_part_type_property.EndSort()

            ' Groups would otherwise start collapsed after regrouping, hiding every row.
            gvMachine_setting_part_type_property.ExpandAllGroups()

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_grid, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Splits the text box on commas and trims each entry, e.g. " M1, M2 ,M3" gives
    ''' {"M1","M2","M3"}. An empty segment, as in "M1,,M2" or a trailing comma, yields an empty
    ''' entry. Returns Nothing for empty text or after a logged exception.
    ''' </summary>
    Private Function get_selected_machines() As String()
        Try
            Dim strMachines As String = teMachine_setting_machine_ids.Text
            If String.IsNullOrEmpty(strMachines) Then
                Return Nothing
            Else
                Dim strMachineList() = strMachines.Split(",")
                For intI = 0 To strMachineList.Length - 1
                    strMachineList(intI) = strMachineList(intI).Trim()
                Next

                Return strMachineList
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - get_selected_machines, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Blocks editing of DBNull cells, i.e. machine columns for properties that machine has no row
    ''' for. Cells holding "" can still be edited.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles gvMachine_setting_part_type_property.ShowingEditor
        Try
            Dim gv As GridView = sender
            If gv.GetSelectedRows.Length > 0 Then
                Dim gc As DevExpress.XtraGrid.Columns.GridColumn = gv.FocusedColumn
                Dim intFocused_row = gv.FocusedRowHandle

                If IsDBNull(gv.GetRowCellValue(intFocused_row, gc)) Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_ShowingEditor, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Paints the same DBNull cells gray, matching the cells that the ShowingEditor handler refuses
    ''' to edit.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gvMachine_setting_part_type_property.RowCellStyle
        Try
            Dim gv As GridView = sender

            If IsDBNull(e.CellValue) Then
                e.Appearance.BackColor = System.Drawing.Color.Gray
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gvMachine_setting_part_type_property_RowCellStyle, message: " & ex.Message)
        End Try
    End Sub

End Class
