' Manages two parts of the tool machine settings form. The first moves properties between an
' available grid and a selected grid for one machine: it calls the admin web service, then reloads
' both lists. The second loads tools into a combo on a background worker, then queries property
' values for the chosen machines. It pivots the result into a table with one row per property and
' one column per machine, and formats that table in a grouped grid. The pivot step fills the
' shared lstMachines, dictProperty and dtTool_machine_setting_tool_type_property fields, which the
' grid steps rely on in that order.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data

Partial Public Class frmTool_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Tool machine property"
    ''' <summary>
    ''' Captions only the description, group_description and parameter_name columns and hides every
    ''' other column, so it must run after the grid's data source is bound and its columns exist.
    ''' </summary>
    Private Sub adjust_selected_tool_machine_property_grid()
        Try
            ' Hidden columns such as record_no stay in the bound rows, which is why the remove
            ' handler can still read record_no through GetRow.
            For Each col As GridColumn In gvSelected_tool_machine_property.Columns
                If col.FieldName = "description" Then
                    col.Caption = tlFensavo.Tl(19)
                ElseIf col.FieldName = "group_description" Then
                    col.Caption = tlFensavo.Tl(905)
                ElseIf col.FieldName = "parameter_name" Then
                    col.Caption = tlFensavo.Tl(4596)
                Else
                    col.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - adjust_selected_machine_property_grid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Searching simply reloads both property lists for the current machine.
    ''' </summary>
    Private Sub btnSearch_tool_machine_property_Click(sender As Object, e As EventArgs) Handles btnSearch_tool_machine_property.Click
        load_available_and_selected_tool_machine_properties()
    End Sub

    ''' <summary>
    ''' Links each selected available property to the machine whose id is held in
    ''' strTool_machine_properties_machine_id, passing -1 as the last service argument.
    ''' </summary>
    Private Sub btnAdd_selected_machine_property_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_machine_property.Click
        Try
            If gvAvailable_tool_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka egenskaper du vill lägga till maskinen.", MsgBoxStyle.Information, "Lägg till")
                Exit Sub
            End If

            ' The machine id is a form field set outside this handler; without it the add is
            ' refused before any service call.
            If String.IsNullOrEmpty(strTool_machine_properties_machine_id) Then
                MsgBox("Var god välj vilken maskin du vill använda.", MsgBoxStyle.Information, "Lägg till")
                Exit Sub
            End If
            Dim blResult As Boolean = True
            Dim dr_current As DataRowView
            Dim intProperty_id As Integer

            ' GetSelectedRows yields row handles, and GetRow can return Nothing for a handle that
            ' has no data row, hence the check below.
            For Each int As Integer In gvAvailable_tool_machine_property.GetSelectedRows()
                dr_current = gvAvailable_tool_machine_property.GetRow(int)
                If dr_current IsNot Nothing Then
                    ' In the available grid, record_no is the property's id, and it is sent as the
                    ' property to attach.
                    intProperty_id = dr_current("record_no")
                    ' VB's And does not short-circuit, so the service is called for every selected
                    ' row even after a failure. For results True, False, True, all three calls run
                    ' and blResult ends False.
                    blResult = blResult And objwsAdmin.fensavo_create_tool_machine_setting_machine_property(
                        StrCompany_id, StrCompany_key, strTool_machine_properties_machine_id, intProperty_id, -1)
                End If
            Next

            ' Reloading before the warning lets the grids show which properties did get added when
            ' only some calls succeeded.
            load_available_and_selected_tool_machine_properties()
            If Not blResult Then
                MsgBox("Lyckades in lägga till alla valda egenskaper till maskinen.", MsgBoxStyle.Exclamation, "Lägga till")
            End If

        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - btnAdd_selected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlinks selected properties from the machine; only the selected row's record_no is sent, and
    ''' the machine id check serves only as a guard.
    ''' </summary>
    Private Sub btnRemove_selected_machine_property_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_machine_property.Click
        Try
            If gvSelected_tool_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka egenskaper du vill ta bort från maskin.", MsgBoxStyle.Information, "Ta bort")
                Exit Sub
            End If

            If String.IsNullOrEmpty(strTool_machine_properties_machine_id) Then
                MsgBox("Var god välj vilken maskin du vill använda.", MsgBoxStyle.Information, "Ta bort")
                Exit Sub
            End If
            Dim blResult As Boolean = True
            Dim dr_current As DataRowView
            Dim intRecord_no As Integer

            For Each int As Integer In gvSelected_tool_machine_property.GetSelectedRows()
                dr_current = gvSelected_tool_machine_property.GetRow(int)
                If dr_current IsNot Nothing Then
                    ' In the selected grid, record_no identifies the machine-property link row
                    ' being deleted, not the property itself.
                    intRecord_no = dr_current("record_no")
                    ' Same non-short-circuit And: every selected link is attempted, and blResult
                    ' is False if any delete returned False.
                    blResult = blResult And objwsAdmin.fensavo_delete_tool_machine_setting_machine_property(
                    StrCompany_id, StrCompany_key, intRecord_no)
                End If
            Next

            ' The lists are reloaded whether or not every delete succeeded, so links that could
            ' not be removed stay visible in the selected grid.
            load_available_and_selected_tool_machine_properties()

            If Not blResult Then
                MsgBox("Lyckades in ta bort alla valda egenskaper. Vissa kanske används.", MsgBoxStyle.Exclamation, "Ta bort")
            End If

        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking one grid clears the selection in the other, so only one of the two lists holds a
    ''' selection at a time.
    ''' </summary>
    Private Sub gcSelected_machine_property_Click(sender As Object, e As EventArgs) Handles gcSelected_tool_machine_property.Click
        Try
            gvAvailable_tool_machine_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - gcSelected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gcAvailable_machine_property_Click(sender As Object, e As EventArgs) Handles gcAvailable_tool_machine_property.Click
        Try
            gvSelected_tool_machine_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - gcAvailable_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Tool_machine_setting_tool_type_property"
    ''' <summary>
    ''' Runs on a worker thread and only stores the tool dataset in a form field; the combo boxes
    ''' are filled later in RunWorkerCompleted, on the UI thread. Exceptions are logged here, so the
    ''' completed handler sees no error and works with whatever the field holds.
    ''' </summary>
    Private Sub bgwLoad_machine_id_tool_type_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_machine_id_tool_type.DoWork
        Try
            dsTool_machine_properties_tool_id = objws.fensavo_get_tools(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_part_type_and_part_no_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_part_type_and_part_no_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_machine_id_tool_type.RunWorkerCompleted
        Try
            ' The tool type combo is rebuilt with a single placeholder whose value is "-1", and
            ' index 0 selects it. The load routine therefore always finds a tool type selected.
            Dim cbiItmes As ComboBoxItemCollection = cbeTool_setting_tool_type.Properties.Items
            cbiItmes.Clear()
            cbiItmes.BeginUpdate()
            Try

                cbiItmes.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", "-1"))

            Finally
                cbiItmes.EndUpdate()
            End Try
            cbeTool_setting_tool_type.SelectedIndex = 0

            ' The current tool selection is captured before the list is cleared so that it can be
            ' reselected after the rebuild.
            Dim current_item As Object = cbeTool_machine_setting_tool_id.SelectedItem
            cbiItmes = cbeTool_machine_setting_tool_id.Properties.Items
            cbiItmes.Clear()

            cbiItmes.BeginUpdate()
            Try
                ' The placeholder's value is Nothing, so choosing it leaves no tool id to search
                ' by.
                cbiItmes.Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", Nothing))

                If ds_is_valid(dsTool_machine_properties_tool_id) Then
                    Dim dr As DataRow
                    For Each dr In dsTool_machine_properties_tool_id.Tables(0).Rows
                        ' Rows lacking either tool_id or tool_description are skipped; both
                        ' IsDBNull checks run because And evaluates both sides.
                        If Not IsDBNull(dr("tool_id")) And Not IsDBNull(dr("tool_description")) Then
                            ' The item is shown as "id: description" and carries the raw tool_id
                            ' as its value.
                            cbiItmes.Add(New TextToValue(dr("tool_id") & ": " & dr("tool_description"), dr("tool_id")))
                        End If
                    Next
                End If
            Finally
                cbiItmes.EndUpdate()
            End Try

            ' With no earlier selection the placeholder is chosen; otherwise the remembered item
            ' is assigned back.
            If current_item Is Nothing Then
                cbeTool_machine_setting_tool_id.SelectedIndex = 0
            Else
                cbeTool_machine_setting_tool_id.SelectedItem = current_item
            End If

        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_part_type_and_part_no_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws if the worker is already running, so a request made while a load is in
    ''' progress is dropped instead.
    ''' </summary>
    Private Sub start_load_part_type_and_part_no()
        If bgwLoad_machine_id_tool_type.IsBusy = False Then
            bgwLoad_machine_id_tool_type.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Appends the selected machine's value to the comma-separated text box. If the text is "M1",
    ''' it becomes "M1, M2". If the text is "M1,", no separator is added, giving "M1,M2".
    ''' </summary>
    Private Sub btnAdd_machine_id_machine_setting_Click(sender As Object, e As EventArgs) Handles btnAdd_tool_id_tool_machine_setting.Click
        Try
            If cbeTool_machine_setting_machine_id.SelectedItem IsNot Nothing Then
                Dim strTochengeText As String = CType(cbeTool_machine_setting_machine_id.SelectedItem, TextToValue).Value
                If Not String.IsNullOrEmpty(teTool_machine_setting_machine_ids.Text.Trim()) AndAlso Not teTool_machine_setting_machine_ids.Text.Trim().EndsWith(",") Then
                    teTool_machine_setting_machine_ids.Text = teTool_machine_setting_machine_ids.Text.Trim() & ", "
                End If
                teTool_machine_setting_machine_ids.Text = teTool_machine_setting_machine_ids.Text & strTochengeText
            Else
                MsgBox("Var god välj en maskin att lägga till.", MsgBoxStyle.Information, "Lägg till maskin")
            End If
        Catch ex As Exception

            logg("Exception in frmTool_machine_settings_main - btnAdd_machine_id_machine_setting, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnShow_tool_machine_setting_tool_type_property_Click(sender As Object, e As EventArgs) Handles btnShow_tool_machine_setting_tool_type_property.Click
        Try
            load_tool_machine_setting_tool_type_property()
            ' Layout restore comes after the load because loading clears and recreates the grid's
            ' columns.
            restore_xml_settings(gcTool_machine_setting_tool_type_property, lhLayout_handler)
        Catch ex As Exception
            logg("Exception in frmMachine_setting_main - btnShow_machine_setting_part_type_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the selection, joins the machines into one string, queries the service, pivots the
    ''' result and binds it to the grid. Each early exit leaves the grid as it was.
    ''' </summary>
    Private Sub load_tool_machine_setting_tool_type_property()
        Try

            ' A Nothing result from get_selected_tools means no machine was chosen.
            strSearched_tools = get_selected_tools()
            If strSearched_tools Is Nothing Then
                MsgBox("Var god välj vilka maskiner du vill se.", MsgBoxStyle.Information, "Maskiner")
                Exit Sub
            End If
            If cbeTool_setting_tool_type.SelectedItem Is Nothing Then
                MsgBox("Var god välj en artikeltyp.", MsgBoxStyle.Information, "Artikeltyp")
                Exit Sub
            End If
            ' If the selected item is missing or not a TextToValue, the cast or .Value throws, and
            ' the typed combo text is used instead. An empty string is the last fallback.
            Try
                strSearched_tool_id = CType(cbeTool_machine_setting_tool_id.SelectedItem, TextToValue).Value
            Catch ex As Exception
                Try
                    strSearched_tool_id = cbeTool_machine_setting_tool_id.Text
                Catch ex2 As Exception
                    strSearched_tool_id = ""
                End Try
            End Try

            Dim strMachine_list As String
            ' The value comes from the tool type combo, which the load handler fills with only the
            ' "-1" placeholder.
            intSearched_tool_type_record_link = CType(cbeTool_setting_tool_type.SelectedItem, TextToValue).Value
            ' Joins the machines with ";" and no trailing separator: {"A","B","C"} gives "A;B;C".
            For intI As Integer = 0 To strSearched_tools.Length - 1
                strMachine_list &= strSearched_tools(intI)
                If intI < strSearched_tools.Length - 1 Then
                    strMachine_list &= ";"
                End If
            Next

            ' The scroll position is saved before unbinding, and all columns are cleared. Each
            ' query can return a different set of machine columns, and old columns would otherwise
            ' remain.
            storeScrollPosition(gvTool_machine_setting_tool_type_property)
            gcTool_machine_setting_tool_type_property.DataSource = Nothing
            gvTool_machine_setting_tool_type_property.Columns.Clear()

            dsTool_machine_setting_tool_type_property = objws.fensavo_get_tool_machine_setting_tool_type_property(StrCompany_id, StrCompany_key, strMachine_list, strSearched_tool_id, intSearched_tool_type_record_link)
            ' On an invalid dataset the grid stays unbound and empty, and the update button keeps
            ' its previous state.
            If ds_is_valid(dsTool_machine_setting_tool_type_property) Then
                fill_tool_machine_setting_tool_type_property_table(dsTool_machine_setting_tool_type_property)
                gcTool_machine_setting_tool_type_property.DataSource = dtTool_machine_setting_tool_type_property
                ' lstMachines was filled by the pivot step, so each machine column gets the
                ' multi-line setting.
                For Each strMachines As String In lstMachines
                    SetMultiLineOnColumn(strMachines, gvTool_machine_setting_tool_type_property)
                Next
                adjust_grid()
                loadScrollPosition(gvTool_machine_setting_tool_type_property)
                ' Updating is enabled only after a successful load and bind.
                btnUpdate_tool_machine_setting_tool_type_property.Enabled = True
            End If

        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - load_machine_setting_part_type_property, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pivots service rows into one row per property with one string column per machine. One pass
    ''' collects the machines and the largest group order. A second pass creates the property rows,
    ''' a third fills the machine cells, and a final sort produces the bound table.
    ''' </summary>
    Private Sub fill_tool_machine_setting_tool_type_property_table(dsData As DataSet)
        Try
            lstMachines = New List(Of String)
            dictProperty.Clear()
            ' The result field is reset first, so an early exit or an exception leaves it Nothing
            ' instead of holding the previous query.
            dtTool_machine_setting_tool_type_property = Nothing

            Dim dt As New DataTable
            dt.Columns.Add("property_record_link", GetType(Integer))
            dt.Columns.Add("property_description", GetType(String))
            dt.Columns.Add("view_order", GetType(Integer))
            dt.Columns.Add("group", GetType(String))
            dt.Columns.Add("group_description", GetType(String))
            dt.Columns.Add("group_order", GetType(Integer))
            dt.Columns.Add("unit", GetType(String))

            If Not ds_is_valid(dsData) Then
                Exit Sub
            End If
            Dim intMax_group As Integer = 0
            For Each dr As DataRow In dsData.Tables(0).Rows
                ' Machines are added in order of first appearance, which sets the left-to-right
                ' order of the machine columns.
                If Not IsDBNull(dr("machine_id")) AndAlso Not lstMachines.Contains(dr("machine_id")) Then
                    lstMachines.Add(dr("machine_id"))
                End If

                ' Only the largest group order is kept; its digit count becomes the width passed
                ' when building the group label.
                If Not IsDBNull(dr("group_order")) AndAlso dr("group_order") > intMax_group Then
                    intMax_group = dr("group_order")
                End If
            Next
            Dim column As DataColumn
            For Each strMachine_id As String In lstMachines
                ' Each machine column is named by its machine id and defaults to DBNull, so a
                ' machine with no row for a property shows an empty cell.
                column = New DataColumn(strMachine_id, GetType(String))
                column.AllowDBNull = True
                column.DefaultValue = DBNull.Value
                dt.Columns.Add(column)
            Next
            Dim dictProperty_added As New Dictionary(Of Integer, Boolean)
            Dim intProperty_record_link As Integer
            Dim strProperty_description As String
            Dim intView_order As Integer
            Dim strGroup_description As String
            Dim intGroup_order As Integer
            Dim strUnit As String
            Dim dr_new As DataRow

            For Each dr As DataRow In dsData.Tables(0).Rows
                If Not IsDBNull(dr("property_record_link")) Then
                    intProperty_record_link = dr("property_record_link")
                    ' Only the first source row for each property supplies its description, order,
                    ' group and unit; rows for other machines are skipped here.
                    If Not dictProperty_added.ContainsKey(intProperty_record_link) Then
                        dictProperty_added.Add(intProperty_record_link, True)
                        ' Each field read is wrapped because casting a DBNull value throws, and
                        ' the catch supplies an empty or zero default instead.
                        Try
                            strProperty_description = dr("property_description")
                        Catch ex As Exception
                            strProperty_description = ""
                        End Try
                        Try
                            intView_order = dr("view_order")
                        Catch ex As Exception
                            intView_order = 0
                        End Try
                        Try
                            strGroup_description = dr("group_description")
                        Catch ex As Exception
                            strGroup_description = ""
                        End Try

                        Try
                            intGroup_order = dr("group_order")
                        Catch ex As Exception
                            intGroup_order = 0
                        End Try
                        Try
                            strUnit = dr("unit")
                        Catch ex As Exception
                            strUnit = ""
                        End Try

                        dr_new = dt.NewRow
                        dr_new("property_record_link") = intProperty_record_link
                        dr_new("property_description") = strProperty_description
                        dr_new("view_order") = intView_order
                        dr_new("group_description") = strGroup_description
                        dr_new("group_order") = intGroup_order
                        dr_new("unit") = strUnit
                        ' The width passed is the digit count of the largest group order: with a
                        ' maximum of 12, it is 2 for every row.
                        dr_new("group") = IntegerToString(intGroup_order, intMax_group.ToString.Length) & ": " & strGroup_description
                        dt.Rows.Add(dr_new)
                    End If
                End If
            Next

            ' Despite its prefix, this holds an integer property record link.
            Dim strMachine_column_pdp_setting_record_link As Integer
            For Each strMachine_id As String In lstMachines
                For Each dr As DataRow In dsData.Tables(0).Rows
                    If Not IsDBNull(dr("machine_id")) AndAlso dr("machine_id") = strMachine_id AndAlso Not IsDBNull(dr("property_record_link")) Then
                        strMachine_column_pdp_setting_record_link = dr("property_record_link")
                        ' dictProperty maps keys such as "42-M1" (record link, dash, machine id)
                        ' to the source row. If a pair occurs twice, the first row is kept.
                        If Not dictProperty.ContainsKey(strMachine_column_pdp_setting_record_link.ToString & "-" & strMachine_id) Then
                            dictProperty.Add(strMachine_column_pdp_setting_record_link.ToString & "-" & strMachine_id, dr)
                        End If
                        Dim strValue As String
                        Try
                            ' A DBNull set value becomes "", which keeps an existing but empty
                            ' setting apart from the DBNull left in cells where the machine has no
                            ' row.
                            strValue = IIf(IsDBNull(dr("property_set_value")), "", dr("property_set_value"))
                        Catch ex As Exception
                            strValue = Nothing
                        End Try
                        ' Every pivot row is scanned for each matching source row, so the work
                        ' grows with machines times source rows times properties.
                        For Each dr_to_update As DataRow In dt.Rows
                            If dr_to_update("property_record_link") = strMachine_column_pdp_setting_record_link Then
                                dr_to_update(strMachine_id) = strValue
                            End If
                        Next
                    End If
                Next
            Next

            ' The DataView sort is copied into a new table, so the bound table's rows are stored
            ' in group and view order.
            Dim dv As New DataView(dt)
            dv.Sort = "group_order, group_description, view_order, property_description"
            dtTool_machine_setting_tool_type_property = dv.ToTable
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - fill_machine_setting_part_type_property_table, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Requires the pivot table to be bound, because every named column is looked up directly. If a
    ''' column is absent, the exception is logged and the remaining formatting steps are skipped.
    ''' </summary>
    Private Sub adjust_grid()
        Try
            ' The technical columns are hidden but kept, so values such as property_record_link
            ' stay available from each grid row.
            gvTool_machine_setting_tool_type_property.Columns("property_record_link").Visible = False
            gvTool_machine_setting_tool_type_property.Columns("view_order").Visible = False
            gvTool_machine_setting_tool_type_property.Columns("group_description").Visible = False
            gvTool_machine_setting_tool_type_property.Columns("group_order").Visible = False

            ' Only these fixed columns are locked; the per-machine value columns stay editable.
            gvTool_machine_setting_tool_type_property.Columns("property_record_link").OptionsColumn.AllowEdit = False
            gvTool_machine_setting_tool_type_property.Columns("view_order").OptionsColumn.AllowEdit = False
            gvTool_machine_setting_tool_type_property.Columns("group_description").OptionsColumn.AllowEdit = False
            gvTool_machine_setting_tool_type_property.Columns("group_order").OptionsColumn.AllowEdit = False
            gvTool_machine_setting_tool_type_property.Columns("property_description").OptionsColumn.AllowEdit = False
            gvTool_machine_setting_tool_type_property.Columns("unit").OptionsColumn.AllowEdit = False


            ' Translated captions replace the raw field names of the two columns left visible
            ' besides the machine columns.
            gvTool_machine_setting_tool_type_property.Columns("property_description").Caption = tlFensavo.Tl(4583)
            gvTool_machine_setting_tool_type_property.Columns("unit").Caption = tlFensavo.Tl(906)

            ' The property description and unit are placed first, ahead of the machine columns.
            gvTool_machine_setting_tool_type_property.Columns("property_description").VisibleIndex = 0
            gvTool_machine_setting_tool_type_property.Columns("unit").VisibleIndex = 1

            ' BeginSort and EndSort batch the sort and grouping changes, so the grid regroups once
            ' instead of after each change.
            gvTool_machine_setting_tool_type_property.BeginSort()
            gvTool_machine_setting_tool_type_property.ClearSorting()

            ' Within each group, rows are sorted by view order and then by description.
            gvTool_machine_setting_tool_type_property.Columns("view_order").SortOrder = ColumnSortOrder.Ascending
            gvTool_machine_setting_tool_type_property.Columns("view_order").SortIndex = 0

            gvTool_machine_setting_tool_type_property.Columns("property_description").SortOrder = ColumnSortOrder.Ascending
            gvTool_machine_setting_tool_type_property.Columns("property_description").SortIndex = 1

            ' Grouping by the "group" label column places rows under headers whose text combines
            ' group order and description.
            gvTool_machine_setting_tool_type_property.Columns("group").GroupIndex = 0

            gvTool_machine_setting_tool_type_property.EndSort()
            ' Expanding all groups after EndSort shows every property row immediately instead of
            ' collapsed group headers.
            gvTool_machine_setting_tool_type_property.ExpandAllGroups()
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - adjust_grid, message: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
