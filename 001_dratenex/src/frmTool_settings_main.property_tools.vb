' Manages the form's tool-to-property links and the editors around them: the unit dropdown,
' group-row captions, checklist and query dropdowns, data-source toggles, per-cell checklist
' editors and default tool settings. Loading follows one pattern: a BackgroundWorker's DoWork
' fetches DataSets from the web-service objects into shared form fields, and its
' RunWorkerCompleted reads those fields and binds them on the UI thread.
' intSearched_property_record_no is the shared key: load_available_and_selected_property_tools
' sets it before starting the tool load, DoWork uses it, and the add and remove handlers require
' it to be something other than -1. Both handlers call the loader again afterwards so the grids
' match the server.
Imports DevExpress.Utils
Imports DevExpress.Utils.Design
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Rebuilds the unit dropdown from dsMachine_property_units while keeping the text the user had
    ''' in the box. That text is saved first and written back in the Finally block, so it survives
    ''' even when filling the list throws; rows whose unit is DBNull are skipped.
    ''' </summary>
    Private Sub bgwLoad_property_units_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property_units.RunWorkerCompleted
        Dim strCurrent_unit As String = Nothing
        Try
            strCurrent_unit = cbeUnit.Text
            Dim mItems As ComboBoxItemCollection = cbeUnit.Properties.Items

            mItems.Clear()
            mItems.BeginUpdate()

            ' EndUpdate runs on both branches, in the inner Finally when rows are added and
            ' directly when the dataset is not valid, so the BeginUpdate lock is always released.
            If ds_is_valid(dsMachine_property_units) Then
                Try
                    For Each objRow As DataRow In dsMachine_property_units.Tables(0).Rows
                        If Not IsDBNull(objRow("unit")) Then
                            mItems.Add(objRow("unit"))
                        End If
                    Next
                Finally
                    mItems.EndUpdate()
                End Try
            Else
                mItems.EndUpdate()
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_property_units_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            cbeUnit.Text = strCurrent_unit
        End Try
    End Sub

    ''' <summary>
    ''' For rows grouped on the "group" column, shows only the text after the first colon. Example:
    ''' "12: Cutting" shows "Cutting", "a:b:c" shows "b", and "12:" or "12: " shows the Tl(5698)
    ''' result in angle brackets. A value with no colon has no index 1, so the inner Catch shows the
    ''' raw value. Rows grouped on other columns keep their default caption.
    ''' </summary>
    Private Sub gvTool_setting_CustomDrawGroupRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectCustomDrawEventArgs) Handles gvTool_setting_tool_type_property.CustomDrawGroupRow
        Try
            Dim obj As Object = gvTool_setting_tool_type_property.GetGroupRowValue(e.RowHandle)
            Dim info As GridGroupRowInfo = e.Info
            If info.Column.FieldName = "group" Then
                Dim strValue As String = gvTool_setting_tool_type_property.GetGroupRowValue(e.RowHandle).ToString
                Try
                    If String.IsNullOrEmpty(strValue.Split(New Char() {":"c}, StringSplitOptions.None)(1).Trim()) Then
                        info.GroupText = "<" + tlFensavo.Tl(5698) + ">"
                    Else
                        info.GroupText = strValue.Split(New Char() {":"c}, StringSplitOptions.None)(1).Trim()
                    End If
                Catch
                    info.GroupText = strValue
                End Try
            End If
        Catch ex As Exception
            logg("Exceptino in frmTool_setting - gvTool_setting_CustomDrawGroupRow, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnShow_properties_tools_Click(sender As Object, e As EventArgs) Handles btnShow_properties_tool.Click
        load_available_and_selected_property_tools()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and fills the two fields that RunWorkerCompleted reads. Both are
    ''' set to Nothing when no property is chosen (record number -1) or when either service call
    ''' throws. The completion handler then unbinds both grids instead of showing rows from an
    ''' earlier property.
    ''' </summary>
    Private Sub bgwLoad_property_tools_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property_tools.DoWork
        Try
            If intSearched_property_record_no <> -1 Then
                dsAvailable_property_tools = objwsAdmin.fensavo_get_available_property_tools(StrCompany_id, StrCompany_key, intSearched_property_record_no)
                dsSelected_property_tools = objwsAdmin.fensavo_get_selected_property_tools(StrCompany_id, StrCompany_key, intSearched_property_record_no)
            Else
                dsAvailable_property_tools = Nothing
                dsSelected_property_tools = Nothing
            End If
        Catch ex As Exception
            dsAvailable_property_tools = Nothing
            dsSelected_property_tools = Nothing
            logg("Exception in frmTool_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Binds each dataset's first table to its grid, then captions tool_id and tool_description and
    ''' places them as the first two visible columns. In the selected grid, record_no is hidden but
    ''' stays in the bound table because the remove handler reads it. A Nothing dataset, or one
    ''' without tables, unbinds that grid.
    ''' </summary>
    Private Sub bgwLoad_property_tools_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property_tools.RunWorkerCompleted
        Try
            If Not dsAvailable_property_tools Is Nothing AndAlso dsAvailable_property_tools.Tables.Count > 0 Then
                gcAvailable_property_tools.DataSource = dsAvailable_property_tools.Tables(0)

                For Each objCol As GridColumn In gvAvailable_property_tools.Columns
                    If objCol.FieldName = "tool_id" Then
                        objCol.Caption = tlFensavo.Tl(496)
                        objCol.VisibleIndex = 0
                    End If
                    If objCol.FieldName = "tool_description" Then
                        objCol.Caption = tlFensavo.Tl(19)
                        objCol.VisibleIndex = 1
                    End If
                Next
            Else
                gcAvailable_property_tools.DataSource = Nothing
            End If

            If Not dsSelected_property_tools Is Nothing AndAlso dsSelected_property_tools.Tables.Count > 0 Then
                gcSelected_property_tools.DataSource = dsSelected_property_tools.Tables(0)

                For Each objCol As GridColumn In gvSelected_property_tools.Columns
                    If objCol.FieldName = "tool_id" Then
                        objCol.Caption = tlFensavo.Tl(496)
                        objCol.VisibleIndex = 0
                    End If
                    If objCol.FieldName = "tool_description" Then
                        objCol.Caption = tlFensavo.Tl(19)
                        objCol.VisibleIndex = 1
                    End If
                    If objCol.FieldName = "record_no" Then
                        objCol.Visible = False
                    End If
                Next
            Else
                gcSelected_property_tools.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmtool_settings_main - bgwLoad_property_tools_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Links each selected available tool to the chosen property with one service call per row.
    ''' Results are combined with VB's non-short-circuit And, so every row is still sent after a
    ''' failure, and one False makes the whole batch report failure. The lists are reloaded before
    ''' the warning so the grids show whatever did succeed. An exception triggers the same reload
    ''' and warning.
    ''' </summary>
    Private Sub btnAdd_selected_tools_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_tool.Click
        Try
            If gvAvailable_property_tools.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5684), MsgBoxStyle.Information, tlFensavo.Tl(401))
                Exit Sub
            End If
            ' This value comes from the last load_available_and_selected_property_tools call. It
            ' therefore names the property whose tools were last loaded, which may differ from the
            ' item now chosen in cbxProperties.
            If intSearched_property_record_no = -1 Then
                MsgBox(tlFensavo.Tl(5681), MsgBoxStyle.Information, tlFensavo.Tl(401))
                Exit Sub
            End If

            Dim blnResult As Boolean = True
            Dim objRowView As DataRowView
            Dim strTool As String

            ' GetSelectedRows returns row handles, so GetRow can return Nothing for handles
            ' without a data row; such rows are skipped.
            For Each r As Integer In gvAvailable_property_tools.GetSelectedRows()
                objRowView = gvAvailable_property_tools.GetRow(r)
                If Not objRowView Is Nothing Then
                    strTool = objRowView("tool_id")
                    blnResult = blnResult And objws.fensavo_create_tool_setting_tool_property(StrCompany_id, StrCompany_key, strTool, intSearched_property_record_no)
                End If
            Next
            load_available_and_selected_property_tools()

            If Not blnResult Then
                MsgBox(tlFensavo.Tl(5696), MsgBoxStyle.Exclamation, tlFensavo.Tl(401))
            End If
        Catch ex As Exception
            logg("Exception in frmtool_settings_main - btnAdd_selected_tools_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            load_available_and_selected_property_tools()
            MsgBox(tlFensavo.Tl(5696), MsgBoxStyle.Exclamation, tlFensavo.Tl(401))
        End Try
    End Sub

    ''' <summary>
    ''' Reads the record number from the TextToValue item selected in cbxProperties and starts the
    ''' background load. If nothing is selected or the cast fails, the value becomes -1 and a
    ''' message is shown instead of loading. While a load is running the call does nothing at all.
    ''' The record number is not updated and no second load is queued.
    ''' </summary>
    Private Sub load_available_and_selected_property_tools()
        Try
            If Not bgwLoad_property_tools.IsBusy Then
                Try
                    intSearched_property_record_no = CInt(CType(Me.cbxProperties.SelectedItem, TextToValue).Value)
                Catch
                    intSearched_property_record_no = -1
                End Try

                If intSearched_property_record_no <> -1 Then
                    bgwLoad_property_tools.RunWorkerAsync()
                Else
                    MsgBox(tlFensavo.Tl(5697), MsgBoxStyle.Information, tlFensavo.Tl(4583))
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - load_available_and_selected_property_tools, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the add handler, but deletes through objwsAdmin by each selected link row's
    ''' record_no instead of creating by tool_id. The same non-short-circuit And lets every selected
    ''' row be attempted and reports failure if any call returns False.
    ''' </summary>
    Private Sub btnRemove_selected_tools_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_tool.Click
        Try
            If gvSelected_property_tools.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5682), MsgBoxStyle.Information, tlFensavo.Tl(1981))
                Exit Sub
            End If

            If intSearched_property_record_no = -1 Then
                MsgBox(tlFensavo.Tl(5681), MsgBoxStyle.Information, tlFensavo.Tl(1981))
                Exit Sub
            End If

            Dim blnResult As Boolean = True
            Dim objRowView As DataRowView
            Dim intTool_setting_tool_property_record_no As Integer

            For Each r As Integer In gvSelected_property_tools.GetSelectedRows()
                objRowView = gvSelected_property_tools.GetRow(r)
                If Not objRowView Is Nothing Then
                    ' record_no is the column hidden in the selected grid by
                    ' bgwLoad_property_tools_RunWorkerCompleted. It is taken from the bound row,
                    ' not from a visible cell.
                    intTool_setting_tool_property_record_no = objRowView("record_no")
                    blnResult = blnResult And objwsAdmin.fensavo_delete_tool_setting_tool_property(StrCompany_id, StrCompany_key, intTool_setting_tool_property_record_no)
                End If
            Next

            load_available_and_selected_property_tools()

            If Not blnResult Then
                MsgBox(tlFensavo.Tl(5693), MsgBoxStyle.Exclamation, tlFensavo.Tl(1981))
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnRemove_selected_machine_property_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            load_available_and_selected_property_tools()
            MsgBox(tlFensavo.Tl(5693), MsgBoxStyle.Exclamation, tlFensavo.Tl(1981))
        End Try
    End Sub

    ''' <summary>
    ''' Calls load_settings on the layout handler when both arguments are set. It then restores the
    ''' main view from the XML file named by Overview_xml_filename if that file exists. Without the
    ''' file it hides every column of the first view and re-shows property_description, unit and
    ''' each name in lstTools, in that order.
    ''' </summary>
    Public Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try

            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Dim gvView As GridView

                gvView = gcTable.ViewCollection(0)
                For Each col As GridColumn In gvView.Columns
                    col.Visible = False
                Next

                ' Setting VisibleIndex to the current VisibleColumns.Count appends the column
                ' after those already shown. Example: after hiding all, property_description gets
                ' 0, unit gets 1 and the first tool gets 2.
                gvView.Columns("property_description").VisibleIndex = gvView.VisibleColumns.Count
                gvView.Columns("unit").VisibleIndex = gvView.VisibleColumns.Count

                For Each strTool As String In lstTools
                    gvView.Columns(strTool).VisibleIndex = gvView.VisibleColumns.Count
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in frmTool_settings_main - load_xml_settings message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnReload_group_Click(sender As Object, e As EventArgs) Handles btnReload_group.Click
        load_property_and_property_group()
    End Sub

    ''' <summary>
    ''' Fetches the query list and checklist headers on the worker thread. An exception is only
    ''' logged, so a field not yet assigned keeps its previous dataset. The completion handler
    ''' checks each one with ds_is_valid before use.
    ''' </summary>
    Private Sub bgwLoad_query_and_checklist_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_query_and_checklist.DoWork
        Try
            dsSql_queries = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            dsChecklist = objwsAdmin.fensavo_get_list_header(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_query_and_checklist_DoWork, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Refills cbeChecklist and cbeQuery. Each list starts with an entry of id -1 whose text is the
    ''' Tl(4996) result, followed by one TextToId per row. Before each list is cleared, the id of
    ''' its selected item is read, or -1 when the selection is missing or not a TextToId. That id is
    ''' then assigned to SelectedItem after refilling.
    ''' </summary>
    Private Sub bgwLoad_query_and_checklist_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_query_and_checklist.RunWorkerCompleted
        Try
            Dim intSelected_id As Integer
            Dim strTmp_description As String
            Dim intTmp_id As Integer

            Try
                intSelected_id = (CType(Me.cbeChecklist.SelectedItem, TextToId).Id)
            Catch ex As Exception
                intSelected_id = -1
            End Try

            Me.cbeChecklist.Properties.Items.Clear()
            Me.cbeChecklist.Properties.Items.Add(New TextToId(tlFensavo.Tl(4996), -1))
            If ds_is_valid(dsChecklist) Then
                ' Checklist rows are added as read; unlike the query rows below, they get no
                ' DBNull or empty check.
                For Each objRow As DataRow In dsChecklist.Tables(0).Rows
                    strTmp_description = objRow("description")
                    intTmp_id = objRow("record_no")

                    Me.cbeChecklist.Properties.Items.Add(New TextToId(strTmp_description, intTmp_id))
                Next
            End If
            Me.cbeChecklist.SelectedItem = intSelected_id

            Try
                intSelected_id = (CType(Me.cbeQuery.SelectedItem, TextToId).Id)
            Catch ex As Exception
                intSelected_id = -1
            End Try

            Me.cbeQuery.Properties.Items.Clear()
            Me.cbeQuery.Properties.Items.Add(New TextToId(tlFensavo.Tl(4996), -1))
            If ds_is_valid(dsSql_queries) Then
                For Each objRow As DataRow In dsSql_queries.Tables(0).Rows
                    strTmp_description = IIf(IsDBNull(objRow("description")), "", objRow("description"))
                    intTmp_id = IIf(IsDBNull(objRow("record_no")), -1, objRow("record_no"))

                    ' A DBNull description becomes "" and a DBNull record_no becomes -1, so both
                    ' are dropped here. This also keeps -1 unique to the leading entry.
                    If Not String.IsNullOrEmpty(strTmp_description) AndAlso intTmp_id <> -1 Then
                        Me.cbeQuery.Properties.Items.Add(New TextToId(strTmp_description, intTmp_id))
                    End If
                Next
            End If
            Me.cbeQuery.SelectedItem = intSelected_id
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_query_and_checklist_RunWorkerCompleted, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Enables only the dropdown matching the chosen data-source id. An id of 1 enables
    ''' cbeChecklist, 2 enables cbeQuery, and 0 or any other id disables both. With no selection,
    ''' reading Id throws and is logged, leaving both enabled states as they were.
    ''' </summary>
    Private Sub cbeData_source_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbeData_source.SelectedIndexChanged
        Try
            Select Case CType(cbeData_source.SelectedItem, TextToId).Id
                Case 0 ' Manual
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = False
                Case 1 ' Checklist
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = True
                Case 2 ' Sql
                    cbeQuery.Enabled = True
                    cbeChecklist.Enabled = False
                Case Else
                    cbeQuery.Enabled = False
                    cbeChecklist.Enabled = False
            End Select
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - cbeData_source_SelectedIndexChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the editor for tool columns (field names in lstTools) on rows whose data_source is 1,
    ''' the id the data-source handler treats as a checklist. The editor is whatever listManager
    ''' returns for the row's checklist_record_no. A DBNull data_source counts as 0 and a DBNull
    ''' checklist number as -1. Example: data_source 1 and checklist_record_no 7 asks for
    ''' GetRepository(7). If it returns Nothing, the default editor stays.
    ''' </summary>
    Private Sub gvTool_setting_tool_type_property_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles gvTool_setting_tool_type_property.CustomRowCellEdit
        Try
            If TypeOf sender Is GridView Then
                Dim gvView As GridView = sender

                If lstTools.Contains(e.Column.FieldName) AndAlso IIf(IsDBNull(gvView.GetRowCellValue(e.RowHandle, "data_source")), 0, gvView.GetRowCellValue(e.RowHandle, "data_source")) = 1 Then
                    Dim intChecklist_record_no As Integer = IIf(IsDBNull(gvView.GetRowCellValue(e.RowHandle, "checklist_record_no")), -1, gvView.GetRowCellValue(e.RowHandle, "checklist_record_no"))

                    Dim mapping As RepositoryItem = listManager.GetRepository(intChecklist_record_no)
                    If Not mapping Is Nothing Then
                        ' The repository is added to the grid only once. Later cells that receive
                        ' the same item reuse the registered entry instead of adding a copy.
                        If Not gvView.GridControl.RepositoryItems.Contains(mapping) Then
                            gvView.GridControl.RepositoryItems.Add(mapping)
                        End If
                        e.RepositoryItem = mapping
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in gvTool_setting_tool_type_property_CustomRowCellEdit, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the focused row handle and top row index of both default-setting grids in form
    ''' fields, then disables the apply, add and remove buttons before starting the worker. When a
    ''' load is already running, nothing is captured or disabled and no second load starts.
    ''' </summary>
    Private Sub load_default_tool_settings()
        If Not bgwLoad_default_setting_tool.IsBusy Then
            selRow_left = gvAvailable_default_tool_settings.FocusedRowHandle
            firstRow_left = gvAvailable_default_tool_settings.TopRowIndex
            selRow_right = gvSelected_default_tool_settings.FocusedRowHandle
            firstRow_right = gvSelected_default_tool_settings.TopRowIndex
            btnApply_all.Enabled = False
            btnAdd_selected_default_tool_settings.Enabled = False
            btnRemove_selected_default_tool_settings.Enabled = False
            bgwLoad_default_setting_tool.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Fetches the available and selected default tool settings on the worker thread. An exception
    ''' is only logged, so a field not yet assigned keeps its previous dataset.
    ''' </summary>
    Private Sub bgwLoad_default_setting_tool_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_default_setting_tool.DoWork
        Try
            dsDefault_tool_settings_available = objwsAdmin.fensavo_get_available_default_tool_settings_16_1_123(StrCompany_id, StrCompany_key)
            dsDefault_tool_settings_selected = objwsAdmin.fensavo_get_selected_default_tool_settings_16_1_123(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwLoad_default_setting_tool_DoWork, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
