' Turns flat tool/property rows into a grid with one row per property and one column per tool ID,
' lets the user edit it, and saves the values back through a web service.
' fill_tool_setting_tool_type_property_table builds the table and fills dictProperty, keyed
' "link-tool", with the source row behind each cell. The update handler later writes the grid
' values into those rows through dictProperty before saving dsTool_setting_tool_type_property.
' adjust_grid and the grid events hide the key columns, group the rows, and block editing of some
' cells. The other handlers start background loads when the tab changes and delete a single
' property.
#Region "Imports"

Imports System.Data.SqlClient
Imports System.ComponentModel

#End Region 'Imports

Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"

#End Region 'Declarations

#Region "Subs & Functions"

    ''' <summary>
    ''' Reads dsData table 0, one row per tool/property pair, and builds the table stored in
    ''' dtTool_setting_tool_type_property. It has fixed property columns, then one text column per
    ''' distinct tool_id, then the table is sorted.
    ''' </summary>
    Private Sub fill_tool_setting_tool_type_property_table(dsData As DataSet)

        Try
'------------------------------BUILD TABLE ------------------------------------
            lstTools = New Generic.List(Of String)
            ' The shared state is reset before anything is checked, so an invalid or failing load
            ' leaves no old tools, mappings or table behind. The update handler treats a Nothing
            ' table as not loaded.
            dictProperty.Clear()
            dtTool_setting_tool_type_property = Nothing
            Dim dtLocal As New DataTable
            dtLocal.Columns.Add("property_record_link", GetType(Integer))
            dtLocal.Columns.Add("property_description", GetType(String))
            dtLocal.Columns.Add("view_order", GetType(Integer))
            dtLocal.Columns.Add("group_description", GetType(String))
            dtLocal.Columns.Add("group_order", GetType(Integer))
            dtLocal.Columns.Add("unit", GetType(String))
            dtLocal.Columns.Add("group", GetType(String))
            dtLocal.Columns.Add("data_source", GetType(Integer))
            dtLocal.Columns.Add("checklist_record_no", GetType(Integer))

            ' An invalid dataset returns here, and dtTool_setting_tool_type_property stays
            ' Nothing.
            If Not ds_is_valid(dsData) Then Return
            For Each drData As DataRow In dsData.Tables(0).Rows
                ' Tool IDs are kept once each, in the order they first appear, because each one
                ' becomes a column name below.
                If Not IsDBNull(drData("tool_id")) AndAlso Not lstTools.Contains(drData("tool_id")) Then
                    lstTools.Add(CStr(drData("tool_id")))
                End If
            Next drData
            'Make a column for each tool_Id
            For Each tool In lstTools
                ' A tool ID that matches one of the fixed column names makes Add throw. The outer
                ' Catch then ends the load with the table still Nothing.
                Dim dC As DataColumn = New DataColumn(tool, GetType(String))
                dC.AllowDBNull = True
                ' A DBNull default marks a tool that has no source row for a property. Such cells
                ' are painted gray and cannot be edited.
                dC.DefaultValue = DBNull.Value
                dtLocal.Columns.Add(dC)
            Next
            'Loop dsData and build properties
            Dim dictLocal_property As New Generic.Dictionary(Of Integer, Boolean)
            For Each drData As DataRow In dsData.Tables(0).Rows
                If IsDBNull(drData("property_record_link")) Then Continue For
                Dim intProperty_record_link = CInt(drData("property_record_link"))
                ' Only the first source row for each property_record_link makes a grid row and
                ' supplies its description, orders and unit. Rows without a link are skipped here
                ' and in the value pass.
                If dictLocal_property.ContainsKey(intProperty_record_link) Then Continue For
                dictLocal_property.Add(intProperty_record_link, True)

                Dim strProperty_description As String
                ' Each field is read in its own Try, so a DBNull or missing column falls back to a
                ' default: "" for text, 0 for numbers, and -1 for checklist_record_no.
                Try
                    strProperty_description = CStr(drData("property_description"))
                Catch ex As Exception
                    strProperty_description = ""
                End Try
                Dim intView_order As Integer
                Try
                    intView_order = CInt(drData("view_order"))
                Catch ex As Exception
                    intView_order = 0
                End Try
                Dim strGroup_description As String
                Try
                    strGroup_description = CStr(drData("group_description"))
                Catch ex As Exception
                    strGroup_description = ""
                End Try
                Dim intGroup_order As Integer
                Try
                    intGroup_order = CInt(drData("group_order"))
                Catch ex As Exception
                    intGroup_order = 0
                End Try
                Dim strUnit As String
                Try
                    strUnit = CStr(drData("unit"))
                Catch ex As Exception
                    strUnit = ""
                End Try
                Dim intData_source As Integer
                Try
                    intData_source = CInt(drData("data_source"))
                Catch ex As Exception
                    intData_source = 0
                End Try
                Dim intChecklist_record_no As Integer
                Try
                    intChecklist_record_no = CInt(drData("checklist_record_no"))
                Catch ex As Exception
                    intChecklist_record_no = -1
                End Try

                Dim drLocal As DataRow = dtLocal.NewRow
                drLocal("property_record_link") = intProperty_record_link
                drLocal("property_description") = strProperty_description
                drLocal("view_order") = intView_order
                drLocal("group_description") = strGroup_description
                drLocal("group_order") = intGroup_order
                drLocal("unit") = strUnit
                ' This is the grid's grouping key, e.g. group_order 3 and "Cutting" give
                ' "0000000003: Cutting"; the order is padded so the groups sort as text in numeric
                ' order.
                drLocal("group") = IntegerToString(intGroup_order, 10) + ": " + strGroup_description
                drLocal("data_source") = intData_source
                drLocal("checklist_record_no") = intChecklist_record_no
                dtLocal.Rows.Add(drLocal)
            Next drData
            'Loop dsData and fill tool columns with corresponding values
            For Each tool In lstTools
                ' Every source row is scanned once per tool, and every grid row once per match, so
                ' the cost grows as tools × source rows × properties.
                For Each drData As DataRow In dsData.Tables(0).Rows
                    If IsDBNull(drData("tool_id")) Then Continue For
                    If drData("tool_id") = tool Then
                        If IsDBNull(drData("property_record_link")) Then Continue For
                        Dim intProperty_record_link = CInt(drData("property_record_link"))
                        'add dictionary containing record_link for tool and property paired and the row containing value_set
                        If Not dictProperty.ContainsKey(intProperty_record_link.ToString + "-" + tool) Then
                            dictProperty.Add(intProperty_record_link.ToString + "-" + tool, drData)
                        End If
                        Dim strProperty_set_value As String
                        Try
                            ' A DBNull value becomes "". A tool that has the property therefore
                            ' shows an empty, editable cell, not a gray, locked DBNull cell.
                            strProperty_set_value = IIf(IsDBNull(drData("property_set_value")), "", drData("property_set_value"))
                        Catch ex As Exception
                            strProperty_set_value = Nothing
                        End Try
                        ' Links are unique in dtLocal, so this sets at most one row. A later
                        ' source row for the same tool and link overwrites the displayed value.
                        For Each fillRow As DataRow In dtLocal.Rows
                            If fillRow("property_record_link") = intProperty_record_link Then fillRow(tool) = strProperty_set_value
                        Next fillRow
                    End If
                Next drData
            Next tool

            'Order by group and property
            Dim dvLocal As New DataView(dtLocal)
            ' Rows with equal group_order are ordered by group_description, then view_order, then
            ' description. ToTable makes a new table in that order.
            dvLocal.Sort = "group_order, group_description, view_order, property_description"
            dtTool_setting_tool_type_property = dvLocal.ToTable
        Catch ex As Exception
            ' The error is only logged. If it happened before ToTable, the table is still Nothing.
            logg("Exception in frmTool_settings_main - fill_Tool_setting_tool_type_property_table, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Needs the grid bound to the table built above. A missing column name makes Columns(...)
    ''' return Nothing, the next access throws, and the remaining settings are skipped.
    ''' </summary>
    Private Sub adjust_grid()
        Try
            gvTool_setting_tool_type_property.Columns("property_record_link").Visible = False
            gvTool_setting_tool_type_property.Columns("view_order").Visible = False
            gvTool_setting_tool_type_property.Columns("group_description").Visible = False
            gvTool_setting_tool_type_property.Columns("group_order").Visible = False

            gvTool_setting_tool_type_property.Columns("property_record_link").OptionsColumn.AllowEdit = False
            gvTool_setting_tool_type_property.Columns("view_order").OptionsColumn.AllowEdit = False
            gvTool_setting_tool_type_property.Columns("group_description").OptionsColumn.AllowEdit = False
            gvTool_setting_tool_type_property.Columns("group_order").OptionsColumn.AllowEdit = False
            ' Only the columns listed here are made read-only. Tool value columns stay editable
            ' unless ShowingEditor cancels.
            gvTool_setting_tool_type_property.Columns("property_description").OptionsColumn.AllowEdit = False
            gvTool_setting_tool_type_property.Columns("unit").OptionsColumn.AllowEdit = False

            gvTool_setting_tool_type_property.Columns("property_description").Caption = tlFensavo.Tl(4583)
            gvTool_setting_tool_type_property.Columns("unit").Caption = "Enhet"

            gvTool_setting_tool_type_property.Columns("property_description").VisibleIndex = 0
            gvTool_setting_tool_type_property.Columns("unit").VisibleIndex = 1

            ' BeginSort/EndSort apply the sorting and grouping in one pass. Grouping uses the
            ' zero-padded "group" text, so the groups follow group_order, and rows inside a group
            ' follow view_order, then description.
            gvTool_setting_tool_type_property.BeginSort()
            gvTool_setting_tool_type_property.ClearSorting()
            gvTool_setting_tool_type_property.Columns("view_order").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            gvTool_setting_tool_type_property.Columns("view_order").SortIndex = 0
            gvTool_setting_tool_type_property.Columns("property_description").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            gvTool_setting_tool_type_property.Columns("property_description").SortIndex = 1

            gvTool_setting_tool_type_property.Columns("group").GroupIndex = 0
            gvTool_setting_tool_type_property.EndSort()

            gvTool_setting_tool_type_property.ExpandAllGroups()
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - adjust_grid, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Splits the comma-separated tool box text and trims each part, so "T1, T2 ,T3" gives
    ''' {"T1","T2","T3"}. Empty text returns Nothing, and "T1,,T2" keeps an empty middle entry.
    ''' After a logged exception the function returns Nothing.
    ''' </summary>
    Private Function get_selected_tools() As String()
        Try
            Dim result() As String
            Dim the_tools As String = teTool_setting_tool_nos.Text
            If String.IsNullOrEmpty(the_tools) Then Return Nothing
            result = the_tools.Split(",")
            For Counter = 0 To result.Length - 1
                result(Counter) = result(Counter).Trim()
            Next
            Return result
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - get_selected_tools, message: " + ex.Message)
        End Try
    End Function

#End Region 'Subs

#Region "Form"

    ''' <summary>
    ''' Cancels editing of the focused cell when any one of three rules matches. Nothing here sets
    ''' Cancel back to False, and each rule has its own Try, so one failure does not skip the
    ''' others.
    ''' </summary>
    Private Sub gvTool_setting_tool_type_property_ShowingEditor(sender As Object, e As CancelEventArgs) Handles gvTool_setting_tool_type_property.ShowingEditor
        Try
            Dim tView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim intSelected_rows() As Integer = tView.GetSelectedRows()
            If intSelected_rows.Length > 0 Then
                Dim tBandColumn As DevExpress.XtraGrid.Columns.GridColumn
                Dim tView_value As Object
                Dim intRowHandle As Integer

                tBandColumn = tView.FocusedColumn
                intRowHandle = tView.FocusedRowHandle
                tView_value = tView.GetRowCellValue(intRowHandle, tBandColumn)
                ' A DBNull cell means the tool has no source row for this property, so there is
                ' nothing to save it into.
                If IsDBNull(tView_value) Then
                    e.Cancel = True
                End If

                Try
                    ' Rows whose data_source is 2 are read-only. A DBNull data_source counts as 0.
                    If IIf(IsDBNull(tView.GetRowCellValue(intRowHandle, "data_source")), 0, tView.GetRowCellValue(intRowHandle, "data_source")) = 2 Then e.Cancel = True
                Catch ex As Exception
                    logg("Exception in frmTool_settings_main - gvTool_setting_tool_type_property_ShowingEditor, disable edit for data_source. Message: " + ex.Message)
                End Try

                Try
                    ' dictLocked_settings is looked up by the column's field name, which is the
                    ' tool ID. It holds the locked property links for that tool, and a missing
                    ' link (-1) skips the check.
                    Dim intProperty_record_link As Integer = IIf(IsDBNull(tView.GetRowCellValue(intRowHandle, "property_record_link")), -1, tView.GetRowCellValue(intRowHandle, "property_record_link"))
                    If intProperty_record_link > -1 Then
                        If dictLocked_settings.ContainsKey(tBandColumn.FieldName) Then
                            If dictLocked_settings(tBandColumn.FieldName).Contains(intProperty_record_link) Then
                                e.Cancel = True
                            End If
                        End If
                    End If
                Catch ex As Exception
                    logg("Exception in frmTool_settings_main - gvTool_setting_tool_type_property_ShowingEditor, disable edit for locked tool. Message: " + ex.Message)
                End Try
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - gvTool_setting_tool_type_property_ShowingEditor, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Paints DBNull cells gray, the same cells ShowingEditor refuses to edit.
    ''' </summary>
    Private Sub gvTool_setting_tool_type_property_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles gvTool_setting_tool_type_property.RowCellStyle
        Try
            Dim tView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            Dim tView_value As Object = e.CellValue
            If IsDBNull(tView_value) Then
                e.Appearance.BackColor = Color.Gray
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - gvTool_setting_tool_type_property_RowCellStyle, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the edited grid values into the source rows, stamps them with the searched tool type,
    ''' saves them, then restores the search fields and reloads. Both tables must be loaded first.
    ''' </summary>
    Private Sub btnUpdate_tool_setting_tool_type_property_Click(sender As Object, e As EventArgs) Handles btnUpdate_tool_setting_tool_type_property.Click
        Try
            'check that data table and ds are filled
            If dtTool_setting_tool_type_property Is Nothing OrElse dsTool_setting_tool_type_property Is Nothing Then
                MsgBox(tlFensavo.Tl(5702), vbInformation, tlFensavo.Tl(169))
                Exit Sub
            End If

            'util log
            Dim log_text As String
            For Each dCol As DataColumn In dtTool_setting_tool_type_property.Columns
                log_text = log_text + dCol.ColumnName + "        "
            Next
            For Each dRow As DataRow In dtTool_setting_tool_type_property.Rows
                log_text = ""
                For Each dCol As DataColumn In dtTool_setting_tool_type_property.Columns
                    log_text = log_text + dRow(dCol).ToString + "        "
                Next
            Next

            'save fields from Control_datatable to Property_dictionary
            For Each tool In lstTools
                ' Only cells whose tool/property pair is in dictProperty are written back. DBNull
                ' cells have no pair, so they never create values.
                For Each drData As DataRow In dtTool_setting_tool_type_property.Rows
                    If dtTool_setting_tool_type_property.Columns.Contains(tool) Then
                        If IsDBNull(drData("property_record_link")) Then Continue For
                        Dim intProperty_record_link As Integer = CInt(drData("property_record_link"))
                        If dictProperty.ContainsKey(intProperty_record_link.ToString + "-" + tool) Then
                            dictProperty(intProperty_record_link.ToString + "-" + tool)("property_set_value") = drData(tool)
                        End If
                    End If
                Next
            Next

            'for update linked records
            For Each drData As DataRow In dsTool_setting_tool_type_property.Tables(0).Rows
                ' Every row in the save set gets the currently searched tool type link before the
                ' service call.
                drData("tool_type_record_link") = intSearched_tool_type_record_link
            Next drData

            'save Property_dictionary to DB
            If objwsAdmin.fensavo_update_tool_setting_tool_property_16_1_121(StrCompany_id, StrCompany_key, dsTool_setting_tool_type_property, usFensavo.Username) = False Then
                ' When the service returns False, the handler stops here without reloading, so the
                ' user's edits stay in the grid.
                MsgBox(tlFensavo.Tl(5701) + "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                Return
            End If
            'update form/ show saved selection
            cbeTool_setting_tool_type.SelectedItem = intSearched_tool_type_record_link
            ' Rebuilds the tool box from strSearched_tools joined with ", ", for example
            ' {"T1","T2"} gives "T1, T2", which get_selected_tools splits back. The property table
            ' is then reloaded.
            teTool_setting_tool_nos.Text = ""
            For Count = 0 To strSearched_tools.Length - 1
                teTool_setting_tool_nos.Text += strSearched_tools(Count)
                If Count < strSearched_tools.Length - 1 Then teTool_setting_tool_nos.Text += ", "
            Next

            'Reload property table
            load_tool_setting_tool_type_property()
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - btnUpdate_Tool_setting_tool_type_property_Click, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the loaders for the newly shown page, matched by the page control's Name. The IsBusy
    ''' checks keep RunWorkerAsync from throwing when a worker is still running after a quick tab
    ''' switch.
    ''' </summary>
    Private Sub xtcMain_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles xtp_main.SelectedPageChanged
        Try
            Select Case CType(xtp_main.SelectedTabPage, Control).Name
                Case "xtpMain"
                    If Not bgwLoad_tool_type_and_tool_id.IsBusy Then bgwLoad_tool_type_and_tool_id.RunWorkerAsync()
                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
                Case "xtpProperty_group"
                    ' The property grid's data and columns are cleared before the background load,
                    ' so the reload rebuilds them.
                    clear_property_fields()
                    gcProperty.DataSource = Nothing
                    gvProperty.Columns.Clear()
                    If Not bgwLoad_property.IsBusy Then bgwLoad_property.RunWorkerAsync()

                Case "xtpProperty"
                    If Not bgwLoad_query_and_checklist.IsBusy Then bgwLoad_query_and_checklist.RunWorkerAsync()

                Case "xtpMachine_property"
                    ' Both machine property grids are emptied, and the selected grid's columns are
                    ' cleared, before the reload.
                    gcAvailable_tool_property.DataSource = Nothing
                    gcSelected_tool_property.DataSource = Nothing
                    gvSelected_tool_property.Columns.Clear()
                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
            End Select
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - xtcMain_SelectedPageChanged, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the one selected property after the user confirms. Any other selection count shows a
    ''' message and stops.
    ''' </summary>
    Private Sub btnProperty_delete_Click(sender As Object, e As EventArgs) Handles btnProperty_delete.Click
        Try
            If gvProperty.SelectedRowsCount <> 1 Then
                MsgBox(tlFensavo.Tl(5645), vbInformation, tlFensavo.Tl(4583))
                Exit Sub
            End If
            Dim drv As DataRowView = CType(gvProperty.GetRow(gvProperty.GetSelectedRows()(0)), DataRowView)
            ' record_no is read without a DBNull check, so a null value throws and is logged.
            Dim intRecord_no As Integer = drv("record_no")
            Dim YesNo As MsgBoxResult
            Dim strDescription As String = IIf(IsDBNull(drv("description")), "", drv("description"))
            YesNo = MessageBox.Show(tlFensavo.Tl(2403) + " " + strDescription, tlFensavo.Tl(1981), MessageBoxButtons.YesNo)
            If YesNo = MsgBoxResult.No Then Exit Sub
            If Not objwsAdmin.fensavo_delete_tool_property(StrCompany_id, StrCompany_key, intRecord_no) Then
                MsgBox(tlFensavo.Tl(5700), MsgBoxStyle.Exclamation, tlFensavo.Tl(4583))
            End If
            ' The property lists are reloaded even when the service reports that the delete
            ' failed.
            load_property_and_property_group()
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - btnProperty_group_delete_Click, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the background worker thread and only stores the service result in a field. On an
    ''' exception the field keeps its previous value.
    ''' </summary>
    Private Sub bgwLoad_property_units_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_property_units.DoWork
        Try
            Me.dsMachine_property_units = objwsAdmin.fensavo_get_tool_property_units(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwLoad_property_units_DoWork, message: " + ex.Message)
        End Try
    End Sub

#End Region 'Form

End Class
