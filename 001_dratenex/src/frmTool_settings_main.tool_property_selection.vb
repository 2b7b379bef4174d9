' Lets the user manage tool properties and per-tool settings. Tool properties are moved between an
' available grid and a selected grid through web-service create and delete calls. Each list change
' reloads both grids through a BackgroundWorker, whose completion handler rebinds them and hides
' every column except description and group description. A second worker loads the active tools
' into three tool lookups and resets the tool-type combo. The settings grid is rebuilt from the
' chosen tools and tool type after their locked properties are loaded. Shared form fields such as
' strTool_properties_tool_id and strSearched_tools carry state between these steps.
Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' If a load is already running, the request is silently dropped rather than queued, so a click
    ''' during a load may show results from the earlier parameters.
    ''' </summary>
    Private Sub load_available_and_selected_tool_properties()
        Try
            If bgwLoad_available_and_selected_tool_properties.IsBusy Then

            Else
                Try
                    ' Any failure here, such as having no tool selected, leaves an empty tool id.
                    ' The add, remove and OPC handlers read this field rather than the combo, so
                    ' they act on the tool of the last load.
                    strTool_properties_tool_id = cbeTool_property_tool.GetSelectedDataRow()("tool_id")
                Catch ex As Exception
                    strTool_properties_tool_id = ""
                End Try
                Try
                    ' -1 is used when no group is selected or the item is not a TextToId.
                    intTool_properties_group_record_link = CType(cbeProperty_group.SelectedItem, TextToId).Id
                Catch ex As Exception
                    intTool_properties_group_record_link = -1
                End Try

                ' Both fields are set before the worker starts, so they are in place for the whole
                ' run.
                bgwLoad_available_and_selected_tool_properties.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_available_and_selected_machine_properties, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the load, so binding the grids here is allowed. A missing
    ''' dataset or one without tables empties the grid instead of keeping stale rows.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_tool_properties_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_available_and_selected_tool_properties.RunWorkerCompleted
        Try
            If dsTool_property_available IsNot Nothing AndAlso dsTool_property_available.Tables.Count > 0 Then
                gcAvailable_tool_property.DataSource = dsTool_property_available.Tables(0)
            Else
                gcAvailable_tool_property.DataSource = Nothing
            End If
            If dsTool_property_selected IsNot Nothing AndAlso dsTool_property_selected.Tables.Count > 0 Then
                gcSelected_tool_property.DataSource = dsTool_property_selected.Tables(0)
            Else
                gcSelected_tool_property.DataSource = Nothing
            End If

            ' Column adjustment has to follow binding, because the columns come from the newly
            ' bound table.
            adjust_available_tool_property_grid()
            adjust_selected_tool_property_grid()

            ' Clearing both selections means neither list starts with rows already selected, since
            ' add and remove act on every selected row.
            gvAvailable_tool_property.ClearSelection()
            gvSelected_tool_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Columns other than description and group_description are hidden, not removed. Add, remove
    ''' and OPC can then still read record_no from the hidden column of each row.
    ''' </summary>
    Private Sub adjust_available_tool_property_grid()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_tool_property.Columns
                Select Case column.FieldName
                    Case "description"
                        column.Caption = tlFensavo.Tl(19)
                    Case "group_description"
                        column.Caption = tlFensavo.Tl(905)
                    Case Else
                        column.Visible = False
                End Select
            Next
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_available_machine_property_grid, message: " & ex.Message)
        End Try
    End Sub

    Private Sub adjust_selected_tool_property_grid()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_tool_property.Columns
                Select Case column.FieldName
                    Case "description"
                        column.Caption = tlFensavo.Tl(19)
                    Case "group_description"
                        column.Caption = tlFensavo.Tl(905)
                    Case Else
                        column.Visible = False
                End Select
            Next
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_selected_machine_property_grid, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads both grids for the tool and group currently chosen in the combos.
    ''' </summary>
    Private Sub btnSearch_machine_property_Click(sender As Object, e As EventArgs) Handles btnSearch_tool_property.Click
        load_available_and_selected_tool_properties()
    End Sub

    ''' <summary>
    ''' Adds every selected available property to the tool of the last load. It needs at least one
    ''' selected row and a non-empty tool id.
    ''' </summary>
    Private Sub btnAdd_selected_tool_property_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_tool_property.Click
        Try
            If gvAvailable_tool_property.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5689), MsgBoxStyle.Information, tlFensavo.Tl(401))
            Else
                If String.IsNullOrEmpty(strTool_properties_tool_id) Then
                    MsgBox(tlFensavo.Tl(5686), MsgBoxStyle.Information, tlFensavo.Tl(401))
                Else
                    Dim blnResult As Boolean = True
                    Dim drv As DataRowView
                    Dim intProperty_record_no As Integer
                    For Each i As Integer In gvAvailable_tool_property.GetSelectedRows
                        drv = gvAvailable_tool_property.GetRow(i)

                        ' Rows that yield no DataRowView are skipped without affecting the result.
                        If drv IsNot Nothing Then
                            intProperty_record_no = drv.Item("record_no")

                            ' VB's And does not short-circuit, so the create call runs for every
                            ' row even after a failure. For example, with three rows selected and
                            ' the second failing, all three calls still run and blnResult ends
                            ' False.
                            blnResult = blnResult And objws.fensavo_create_tool_setting_tool_property(StrCompany_id, StrCompany_key, strTool_properties_tool_id, intProperty_record_no)
                        End If
                    Next
                    ' The reload happens whether or not any call failed, so the grids show what
                    ' was actually stored before the single warning appears.
                    load_available_and_selected_tool_properties()

                    If Not blnResult Then
                        MsgBox(tlFensavo.Tl(5694), MsgBoxStyle.Exclamation, tlFensavo.Tl(401))
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnAdd_selected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the add handler. The delete call receives only the row's record_no, and the tool-id
    ''' check only decides whether the removal may start.
    ''' </summary>
    Private Sub btnRemove_selected_tool_property_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_tool_property.Click
        Try
            If gvSelected_tool_property.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5687), MsgBoxStyle.Information, tlFensavo.Tl(1981))
            Else
                If String.IsNullOrEmpty(strTool_properties_tool_id) Then
                    MsgBox(tlFensavo.Tl(5686), MsgBoxStyle.Information, tlFensavo.Tl(1981))
                Else
                    Dim blnResult As Boolean = True
                    Dim drv As DataRowView
                    Dim intProperty_record_no As Integer
                    For Each i As Integer In gvSelected_tool_property.GetSelectedRows
                        drv = gvSelected_tool_property.GetRow(i)

                        If drv IsNot Nothing Then
                            intProperty_record_no = drv.Item("record_no")

                            ' The non-short-circuit And again makes every selected row get its
                            ' delete call, with one combined result.
                            blnResult = blnResult And objwsAdmin.fensavo_delete_tool_setting_tool_property(StrCompany_id, StrCompany_key, intProperty_record_no)
                        End If
                    Next
                    load_available_and_selected_tool_properties()

                    If Not blnResult Then
                        MsgBox(tlFensavo.Tl(5695), MsgBoxStyle.Exclamation, tlFensavo.Tl(1981))
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking one grid clears the other's selection, so normally only one list holds a selection,
    ''' which the OPC handler depends on.
    ''' </summary>
    Private Sub gcSelected_machine_property_Click(sender As Object, e As EventArgs) Handles gcSelected_tool_property.Click
        Try
            gvAvailable_tool_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gcSelected_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gcAvailable_machine_property_Click(sender As Object, e As EventArgs) Handles gcAvailable_tool_property.Click
        Try
            gvSelected_tool_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gcAvailable_machine_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Needs exactly one selected property row, in either grid, plus a loaded tool id. If both
    ''' grids hold one row each, the selected grid's row is used, because it is checked first.
    ''' </summary>
    Private Sub btnSet_selected_machine_group_opc_Click(sender As Object, e As EventArgs)
        Try
            If gvSelected_tool_property.SelectedRowsCount > 1 Or gvAvailable_tool_property.SelectedRowsCount > 1 Then
                MsgBox(tlFensavo.Tl(5708), MsgBoxStyle.Information, "OPC")
            Else
                If gvSelected_tool_property.SelectedRowsCount = 0 And gvAvailable_tool_property.SelectedRowsCount = 0 Then
                    MsgBox(tlFensavo.Tl(5707), MsgBoxStyle.Information, "OPC")
                Else
                    If String.IsNullOrEmpty(strTool_properties_tool_id) Then
                        MsgBox(tlFensavo.Tl(5581), MsgBoxStyle.Information, "OPC")
                    Else
                        ' The dialog is shown modally, so everything below runs only after it
                        ' closes.
                        Dim frmOpc_selection As New frmOpc_item_selection(strTool_properties_tool_id)
                        frmOpc_selection.ShowDialog(Me)

                        ' If the dialog closes without a selection, nothing is changed and no
                        ' reload happens.
                        If frmOpc_selection.Selected Then
                            Dim intProperty_record_no As Integer

                            If gvSelected_tool_property.SelectedRowsCount = 1 Then
                                intProperty_record_no = gvSelected_tool_property.GetRow(gvSelected_tool_property.GetSelectedRows()(0))("record_no")
                                ' A property already in the selected list gets its record updated
                                ' with the chosen OPC id.
                                If Not objwsAdmin.fensavo_update_machine_setting_machine_property(StrCompany_id, StrCompany_key, intProperty_record_no, frmOpc_selection.Selected_Id) Then
                                    MsgBox(tlFensavo.Tl(5706), MsgBoxStyle.Exclamation, "OPC")
                                End If
                            ElseIf gvAvailable_tool_property.SelectedRowsCount = 1 Then
                                intProperty_record_no = gvAvailable_tool_property.GetRow(gvAvailable_tool_property.GetSelectedRows()(0))("record_no")

                                ' A property from the available list is created for the tool
                                ' together with the chosen OPC id.
                                If Not objwsAdmin.fensavo_create_machine_setting_machine_property(StrCompany_id, StrCompany_key, strTool_properties_tool_id, intProperty_record_no, frmOpc_selection.Selected_Id) Then
                                    MsgBox(tlFensavo.Tl(5705), MsgBoxStyle.Exclamation, "OPC")
                                End If
                            End If
                            load_available_and_selected_tool_properties()
                        End If
                        frmOpc_selection.Dispose()
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnSet_selected_machine_group_opc_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and only fills the shared dataset. On any exception the dataset is
    ''' set to Nothing, and the completion handler fills the lookups from that.
    ''' </summary>
    Private Sub bgwLoad_tool_type_and_tool_id_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_tool_type_and_tool_id.DoWork
        Try
            dsMachine_properties_tool_id = objwsAdmin.fensavo_get_active_tools(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_tool_type_and_tool_id_DoWork, message: " & ex.Message)
            dsMachine_properties_tool_id = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' The tool-type combo is reset to one placeholder item whose value is "-1". Selecting index 0
    ''' makes sure the settings load always has a SelectedItem to read.
    ''' </summary>
    Private Sub bgwLoad_tool_type_and_tool_id_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_tool_type_and_tool_id.RunWorkerCompleted
        Try
            With cbeTool_setting_tool_type.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    .Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", "-1"))
                Finally
                    .EndUpdate()
                End Try
            End With

            cbeTool_setting_tool_type.SelectedIndex = 0

            ' All three lookups are filled from the same dataset, so they offer the same tool
            ' list.
            add_tools_to_grid_look_up(cbeTool_property_tool, dsMachine_properties_tool_id)
            add_tools_to_grid_look_up(cbeTool_setting_tool_id, dsMachine_properties_tool_id)
            add_tools_to_grid_look_up(cmbLocked_properties_tool_id, dsMachine_properties_tool_id)
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_tool_type_and_tool_id_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A second call while the worker is running is ignored, because RunWorkerAsync on a busy
    ''' worker would throw.
    ''' </summary>
    Private Sub start_load_tool_type_and_tool_id()
        If Not bgwLoad_tool_type_and_tool_id.IsBusy Then
            bgwLoad_tool_type_and_tool_id.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Appends the chosen tool id to the comma-separated tool list in the text box. "T1" becomes
    ''' "T1, T2", and "T1," becomes "T1,T2". With no tool chosen, "T1" becomes "T1, " with nothing
    ''' appended.
    ''' </summary>
    Private Sub btnAdd_tool_id_tool_setting_Click(sender As Object, e As EventArgs) Handles btnAdd_tool_id_tool_setting.Click
        Try
            Dim strTool_id As String
            Try
                strTool_id = cbeTool_setting_tool_id.GetSelectedDataRow()("tool_id")
            Catch
                strTool_id = ""
            End Try

            ' A separator is added only when the text is non-empty and does not already end in a
            ' comma, which avoids a leading or doubled comma.
            If Not String.IsNullOrEmpty(teTool_setting_tool_nos.Text.Trim) AndAlso Not teTool_setting_tool_nos.Text.Trim.EndsWith(",") Then
                teTool_setting_tool_nos.Text = teTool_setting_tool_nos.Text.Trim & ", "
            End If
            teTool_setting_tool_nos.Text = teTool_setting_tool_nos.Text & strTool_id
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnAdd_machine_id_machine_setting, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnShow_machine_setting_tool_type_property_Click(sender As Object, e As EventArgs) Handles btnShow_tool_setting_tool_type_property.Click
        Try
            ' Locked settings are loaded first, so dictLocked_settings is current before the
            ' settings grid is rebuilt.
            load_locked_tool_settings()
            load_tool_setting_tool_type_property()

            ' The saved layout is restored last, because the load clears and regenerates the
            ' grid's columns and would discard an earlier restore.
            restore_xml_settings(gcTool_setting_tool_type_property, lhLayout_handler)
        Catch ex As Exception
            logg("Exception in frmTool_setting_main - btnShow_Tool_setting_tool_type_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds dictLocked_settings, which maps each tool id to the property record numbers locked
    ''' for it. The dictionary is cleared first, so a failure part-way leaves only the entries read
    ''' so far.
    ''' </summary>
    Private Sub load_locked_tool_settings()
        Try
            dictLocked_settings.Clear()

            ' The string starts as Nothing, which the & operator treats as empty.
            Dim strTool_ids As String
            strSearched_tools = get_selected_tools()
            ' Joins the tool ids with ";" and no trailing separator. For example, {"A","B","C"}
            ' becomes "A;B;C".
            For i As Integer = 0 To strSearched_tools.Length - 1
                strTool_ids &= strSearched_tools(i)
                If i < strSearched_tools.Length - 1 Then
                    strTool_ids &= ";"
                End If
            Next
            Dim dsLocked_properties As DataSet = objwsAdmin.fensavo_get_locked_tool_properties_for_tool(StrCompany_id, StrCompany_key, strTool_ids)
            If ds_is_valid(dsLocked_properties) Then
                Dim strTool_id As String
                Dim intProperty_record_no As Integer
                For Each dr As DataRow In dsLocked_properties.Tables(0).Rows
                    ' A DBNull tool id becomes "" and a DBNull link becomes -1. The check below
                    ' then skips such rows.
                    strTool_id = IIf(IsDBNull(dr.Item("tool_id")), "", dr.Item("tool_id"))
                    intProperty_record_no = IIf(IsDBNull(dr.Item("property_record_link")), -1, dr.Item("property_record_link"))

                    If Not String.IsNullOrEmpty(strTool_id) AndAlso intProperty_record_no >= 0 Then
                        ' A list is created the first time a tool id is seen. Repeated rows append
                        ' their record number again, so duplicates are kept.
                        If Not dictLocked_settings.ContainsKey(strTool_id) Then
                            dictLocked_settings.Add(strTool_id, New List(Of Integer))
                        End If
                        dictLocked_settings.Item(strTool_id).Add(intProperty_record_no)
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - load_locked_tool_settings, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the tool-setting grid for the selected tools and tool type. If no tools are
    ''' selected or no tool type is chosen, the user gets a message and the grid is left as it is.
    ''' </summary>
    Private Sub load_tool_setting_tool_type_property()
        Try
            strSearched_tools = get_selected_tools()
            If strSearched_tools IsNot Nothing Then
                If cbeTool_setting_tool_type.SelectedItem IsNot Nothing Then
                    ' The chosen item's value is stored in a shared field. With only the
                    ' placeholder loaded, that value is "-1".
                    intSearched_tool_type_record_link = CType(cbeTool_setting_tool_type.SelectedItem, TextToValue).Value

                    Dim strTool_ids As String
                    For i As Integer = 0 To strSearched_tools.Length - 1
                        strTool_ids &= strSearched_tools(i)
                        If i < strSearched_tools.Length - 1 Then
                            strTool_ids &= ";"
                        End If
                    Next

                    ' Unbinding and clearing the columns before the fetch keeps columns from an
                    ' earlier tool set from lingering when the new data has different ones.
                    gcTool_setting_tool_type_property.DataSource = Nothing
                    gvTool_setting_tool_type_property.Columns.Clear()
                    dsTool_setting_tool_type_property = objws.fensavo_get_tool_setting_tool_property(StrCompany_id, StrCompany_key, strTool_ids, intSearched_tool_type_record_link)
                    If dsTool_setting_tool_type_property IsNot Nothing AndAlso dsTool_setting_tool_type_property.Tables.Count > 0 Then
                        ' The grid is bound to dtTool_setting_tool_type_property, which the fill
                        ' step builds from the raw dataset, not to the dataset itself.
                        fill_tool_setting_tool_type_property_table(dsTool_setting_tool_type_property)
                        gcTool_setting_tool_type_property.DataSource = dtTool_setting_tool_type_property
                        adjust_grid()

                        For Each strTool As String In lstTools
                            SetMultiLineOnColumn(strTool, gvTool_setting_tool_type_property)
                        Next

                        ' The update button is enabled only after a load that returned tables. A
                        ' failed or empty fetch leaves the grid unbound and the button unchanged.
                        btnUpdate_tool_setting_tool_type_property.Enabled = True
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5704), MsgBoxStyle.Information, tlFensavo.Tl(775))
                End If
            Else
                MsgBox(tlFensavo.Tl(5703), MsgBoxStyle.Information, tlFensavo.Tl(496))
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - load_Tool_setting_tool_type_property, message: " & ex.Message)
        End Try
    End Sub
End Class
