' Handles the grid, tab-page and button events of a settings form that edits per-machine property
' values for a searched tool and tool type, and maintains the property list, property groups and
' units. Data comes from objwsAdmin calls, mostly inside BackgroundWorker DoWork handlers that
' store results in shared form fields for the matching RunWorkerCompleted handler to bind on the
' UI thread. Each worker is started only when it is not busy, so a request made while one runs is
' dropped, not queued. Before a tab reloads its data, the scroll position of its grids is saved
' per view name in dictScroll_position. The update button copies edited machine cells into
' dictProperty entries, stamps the searched tool onto the dataset, sends it, and on success
' restores the search fields and reloads the grid.
Imports System.ComponentModel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraTab

Partial Public Class frmTool_machine_settings_main
    Inherits XtraForm

#Region "Functions"

    ''' <summary>
    ''' Splits the comma-separated text of teTool_machine_setting_machine_ids and trims each piece,
    ''' so "M1, M2 ,M3" gives {"M1", "M2", "M3"} and text without commas gives a one-element array.
    ''' Empty pieces are kept, so "A,,B" yields an empty middle entry. Empty text, or any exception,
    ''' returns Nothing, which callers must handle.
    ''' </summary>
    Private Function get_selected_tools() As String()
        Try
            Dim tool_ids = teTool_machine_setting_machine_ids.Text
            If String.IsNullOrEmpty(tool_ids) Then Return Nothing
            Dim split_ids = tool_ids.Split(","c)
            For i = 0 To split_ids.Length - 1
                split_ids(i) = split_ids(i).Trim()
            Next
            Return split_ids
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - get_selected_machines, message: " & ex.Message)
        End Try
        Return Nothing
    End Function


#End Region

#Region "Events"

    ''' <summary>
    ''' Blocks editing of any cell whose value is DBNull, so cells with no value for a machine stay
    ''' read-only; these are the same cells the RowCellStyle handler paints gray. The check runs
    ''' only when the view has at least one selected row.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_ShowingEditor(sender As Object, e As CancelEventArgs) Handles gvTool_machine_setting_tool_type_property.ShowingEditor
        Try
            Dim gvDataSender As GridView = sender
            If gvDataSender.GetSelectedRows().Length > 0 Then
                Dim gcColumn = gvDataSender.FocusedColumn
                Dim iRow As Integer = gvDataSender.FocusedRowHandle
                If IsDBNull(gvDataSender.GetRowCellValue(iRow, gcColumn)) Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - gvMachine_setting_part_type_property_ShowingEditor, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Paints DBNull cells gray so the user can see which cells ShowingEditor will refuse to open;
    ''' cells with values keep their default appearance.
    ''' </summary>
    Private Sub gvMachine_setting_part_type_property_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles gvTool_machine_setting_tool_type_property.RowCellStyle
        Try
            Dim gvDataSender As GridView = sender
            If IsDBNull(e.CellValue) Then
                e.Appearance.BackColor = Color.Gray
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - gvMachine_setting_part_type_property_RowCellStyle, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Needs both the grid table and the dataset to be loaded; otherwise it asks the user to load
    ''' data first and sends nothing.
    ''' </summary>
    Private Sub btnUpdate_machine_setting_part_type_property_Click(sender As Object, e As EventArgs) Handles btnUpdate_tool_machine_setting_tool_type_property.Click
        Try
            If dtTool_machine_setting_tool_type_property Is Nothing OrElse
                    dsTool_machine_setting_tool_type_property Is Nothing Then
                MsgBox("Var god ladda data innan du uppdaterar.", MsgBoxStyle.Information, "Uppdatera")
                Return
            End If

            Dim text_string As String
            For Each column_data As DataColumn In dtTool_machine_setting_tool_type_property.Columns
                text_string &= column_data.ColumnName & "        "
            Next

            For Each row_data As DataRow In dtTool_machine_setting_tool_type_property.Rows
                text_string = ""
                For Each column_data As DataColumn In dtTool_machine_setting_tool_type_property.Columns
                    text_string &= row_data(column_data).ToString() & "        "
                Next
            Next

            ' Copies each machine column back into dictProperty, keyed by property_record_link and
            ' machine id joined with a dash: a row with link 12 and machine "M3" writes its "M3"
            ' cell into the "12-M3" entry's property_set_value. Rows with a null link, machines
            ' with no column in the table, and keys absent from the dictionary are skipped without
            ' notice.
            For Each machine_id As String In lstMachines
                For Each row_data As DataRow In dtTool_machine_setting_tool_type_property.Rows
                    If dtTool_machine_setting_tool_type_property.Columns.Contains(machine_id) AndAlso
                        Not IsDBNull(row_data("property_record_link")) Then
                        Dim property_record_link As Integer = CInt(row_data("property_record_link"))
                        If dictProperty.ContainsKey(property_record_link.ToString() & "-" & machine_id) Then
                            dictProperty(property_record_link.ToString() & "-" & machine_id)("property_set_value") = row_data(machine_id)
                        End If
                    End If
                Next
            Next

            ' Every row of the first table is stamped with the searched tool id and tool type
            ' link, so the update is saved against the tool that was searched rather than whatever
            ' the combo boxes show now.
            For Each tool_type_property_row As DataRow In dsTool_machine_setting_tool_type_property.Tables(0).Rows
                tool_type_property_row("tool_id") = strSearched_tool_id
                tool_type_property_row("tool_type_record_link") = intSearched_tool_type_record_link
            Next

            ' A False return shows a failure message and leaves the form as it is; only success
            ' restores the search fields and reloads.
            If Not objwsAdmin.fensavo_update_tool_machine_setting_tool_type_property_16_1_121(StrCompany_id,
                                                                                 StrCompany_key,
                                                                                 dsTool_machine_setting_tool_type_property,
                                                                                 usFensavo.Username) Then
                MsgBox("Misslyckades med att uppdatera datan!", MsgBoxStyle.Exclamation, "Uppdatera")
            Else
                ' Puts the searched tool and tool type back into the combo boxes and rebuilds the
                ' machine-id text from strSearched_tools joined with ", ", so {"M1", "M2"} becomes
                ' "M1, M2", the format get_selected_tools splits back. The grid is then reloaded
                ' and its saved layout reapplied.
                If strSearched_tool_id Is Nothing Then
                    cbeTool_machine_setting_tool_id.SelectedIndex = 0
                Else
                    cbeTool_machine_setting_tool_id.SelectedItem = strSearched_tool_id
                End If
                cbeTool_setting_tool_type.SelectedItem = intSearched_tool_type_record_link
                teTool_machine_setting_machine_ids.Text = ""
                For i = 0 To strSearched_tools.Length - 1
                    teTool_machine_setting_machine_ids.Text &= strSearched_tools(i)
                    If i < strSearched_tools.Length - 1 Then
                        teTool_machine_setting_machine_ids.Text &= ", "
                    End If
                Next
                load_tool_machine_setting_tool_type_property()
                Me.restore_xml_settings(gcTool_machine_setting_tool_type_property, lhLayout_handler)
            End If

        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - btnUpdate_machine_setting_part_type_property_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the data behind the newly selected tab. The scroll position of each affected grid is
    ''' saved first, and grids whose data source is cleared also lose their columns so they are
    ''' rebuilt from the new data. A worker that is already running is not restarted, so that tab
    ''' shows whatever that run produces.
    ''' </summary>
    Private Sub xtcMain_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles xtcMain.SelectedPageChanged
        Try
            Select Case xtcMain.SelectedTabPage.Name
                Case "xtpMain"
                    storeScrollPosition(gvTool_machine_setting_tool_type_property)
                    If Not bgwLoad_machine_id_tool_type.IsBusy Then
                        bgwLoad_machine_id_tool_type.RunWorkerAsync()
                    End If
                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
                        bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
                    End If
                Case "xtpProperty_group"
                    clear_property_fields()
                    storeScrollPosition(gvProperty)
                    gcProperty.DataSource = Nothing
                    gvProperty.Columns.Clear()
                    If Not bgwLoad_property.IsBusy Then
                        bgwLoad_property.RunWorkerAsync()
                    End If
                    start_load_property_group()
                Case "xtpMachine_property"
                    storeScrollPosition(gvSelected_tool_machine_property)
                    storeScrollPosition(gvAvailable_tool_machine_property)
                    gcAvailable_tool_machine_property.DataSource = Nothing
                    gcSelected_tool_machine_property.DataSource = Nothing
                    gvSelected_tool_machine_property.Columns.Clear()
                    If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
                        bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
                    End If
            End Select
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - xtcMain_SelectedPageChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When the company id equals 5011, a horizontal settings form opens modally and is disposed
    ''' once closed. For other companies a non-modal frmMachine_setting is shown with this form as
    ''' Owner, so it stays above this form and closes with it.
    ''' </summary>
    Private Sub btnShow_machine_view_Click(sender As Object, e As EventArgs)
        Try
            If StrCompany_id = "5011" Then
                Dim frmMachine_settings As frmMachine_setting_horizontal = New frmMachine_setting_horizontal()
                frmMachine_settings.ShowDialog(Me)
                frmMachine_settings.Dispose()
            Else
                Dim frmMachine_setting As frmMachine_setting = New frmMachine_setting(Nothing, Nothing, Nothing, False)
                frmMachine_setting.Owner = Me
                frmMachine_setting.Show()
            End If
        Catch ex As Exception
            logg("Exceptino in frmMachine_settings_main - btnShow_machine_view_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works only with exactly one selected row and asks for confirmation using the row's
    ''' description, which is empty when that column is DBNull. A False return from the delete call
    ''' shows a message saying the property may already be in use. The property and group lists are
    ''' reloaded whether or not the delete succeeded.
    ''' </summary>
    Private Sub btnProperty_delete_Click(sender As Object, e As EventArgs) Handles btnProperty_delete.Click
        Try
            If gvProperty.SelectedRowsCount = 1 Then
                Dim propertyRow As DataRowView = gvProperty.GetRow(gvProperty.GetSelectedRows()(0))
                Dim record_no As Integer = propertyRow("record_no")
                Dim description As String = IIf(IsDBNull(propertyRow("description")), "", propertyRow("description"))
                Dim answer As DialogResult = MessageBox.Show("Är du säker på att du vill ta bort " & description, "Ta bort", MessageBoxButtons.YesNo)
                If answer = DialogResult.No Then Return
                If Not objwsAdmin.fensavo_delete_tool_machine_property(StrCompany_id, StrCompany_key, record_no) Then
                    MsgBox("Misslyckades med att ta bort egenskapen. Den kanske redan används.", MsgBoxStyle.Exclamation, "Egenskap")
                End If
                load_property_and_property_group()
            Else
                MsgBox("Var god välj en rad att ta bort.", MsgBoxStyle.Information, "Egenskap")
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - btnProperty_group_delete_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only stores the result in dsMachine_property_units. On failure
    ''' the error is logged and the field keeps its previous value, which the completed handler then
    ''' binds.
    ''' </summary>
    Private Sub bgwLoad_property_units_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_property_units.DoWork
        Try
            dsMachine_property_units = objwsAdmin.fensavo_get_property_units(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in bgwLoad_property_units_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the cbeUnit item list from the non-null "unit" values of the first table. The
    ''' current text is saved first and written back in Finally, so a unit the user typed or
    ''' selected survives the rebuild even when it is missing from the new list. EndUpdate runs on
    ''' both branches so the list is never left in update mode; with an invalid dataset the list
    ''' ends up empty.
    ''' </summary>
    Private Sub bgwLoad_property_units_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property_units.RunWorkerCompleted
        Dim cbeText As String
        Try
            cbeText = cbeUnit.Text
            Dim unitItems = cbeUnit.Properties.Items
            unitItems.Clear()
            unitItems.BeginUpdate()
            If ds_is_valid(dsMachine_property_units) Then
                Try
                    For Each unit_row As DataRow In dsMachine_property_units.Tables(0).Rows
                        If Not IsDBNull(unit_row("unit")) Then
                            unitItems.Add(unit_row("unit"))
                        End If
                    Next
                Finally
                    unitItems.EndUpdate()
                End Try
            Else
                unitItems.EndUpdate()
            End If

        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_property_units_RunWorkerCompleted, message: " & ex.Message)
        Finally
            cbeUnit.Text = cbeText
        End Try
    End Sub

    ''' <summary>
    ''' Group rows of the "group" column show only the text after the first colon, trimmed: "3:
    ''' Pressure" shows "Pressure". "3:" or "3: " shows the no-group placeholder. A value without a
    ''' colon makes index 1 of the split fail, and the inner Catch shows the raw value. Only the
    ''' second piece is used, so "3: a:b" shows "a".
    ''' </summary>
    Private Sub gvMachine_setting_CustomDrawGroupRow(sender As Object, e As RowObjectCustomDrawEventArgs) Handles gvTool_machine_setting_tool_type_property.CustomDrawGroupRow
        Try
            Dim sGroup = gvTool_machine_setting_tool_type_property.GetGroupRowValue(e.RowHandle)
            Dim groupInfo As GridGroupRowInfo = e.Info

            If groupInfo.Column.FieldName = "group" Then
                Dim sGroupText As String = gvTool_machine_setting_tool_type_property.GetGroupRowValue(e.RowHandle).ToString()
                Try
                    If String.IsNullOrEmpty(sGroupText.Split(":"c)(1).Trim()) Then
                        groupInfo.GroupText = "<Ingen grupp>"
                    Else
                        groupInfo.GroupText = sGroupText.Split(":"c)(1).Trim()
                    End If
                Catch ex As Exception
                    groupInfo.GroupText = sGroupText
                End Try
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_setting - gvMachine_setting_CustomDrawGroupRow, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The layout handler loads its settings first. If the overview XML file exists, it sets the
    ''' whole main-view layout. Otherwise the first view shows only property_description, unit and
    ''' then each machine column in lstMachines order, with every other column hidden.
    ''' </summary>
    Public Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then lhLayout_handler.load_settings()

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Dim gv As GridView = gcTable.ViewCollection.Item(0)
                For Each col As GridColumn In gv.Columns
                    col.Visible = False
                Next
                gv.Columns("property_description").VisibleIndex = 0
                gv.Columns("unit").VisibleIndex = 1
                For Each sMachine_id As String In lstMachines
                    Try
                        ' Columns.Count is larger than any current visible index, so each machine
                        ' column is added after those already shown. A machine with no matching
                        ' column throws, and the empty Catch skips it so the remaining machines
                        ' are still placed.
                        gv.Columns(sMachine_id).VisibleIndex = gv.Columns.Count
                    Catch ex As Exception
                    End Try
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in frmPart_setting - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the top visible row and the focused row handle, keyed by the view's Name, replacing
    ''' any earlier entry for that view. A Nothing view is ignored.
    ''' </summary>
    Private Sub storeScrollPosition(gvGrid As GridView)
        Try
            If Not gvGrid Is Nothing Then
                Dim gsPosition As GridScrollPosition = New GridScrollPosition(gvGrid.TopRowIndex, gvGrid.FocusedRowHandle)
                If dictScroll_position.ContainsKey(gvGrid.Name) Then
                    dictScroll_position.Item(gvGrid.Name) = gsPosition
                Else
                    dictScroll_position.Add(gvGrid.Name, gsPosition)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - storeScrollPosition, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reapplies the top row and the focused row saved by storeScrollPosition for this view name.
    ''' Nothing changes if no entry exists or the stored position is Nothing.
    ''' </summary>
    Private Sub loadScrollPosition(gvGrid As GridView)
        Try
            If Not gvGrid Is Nothing AndAlso dictScroll_position.ContainsKey(gvGrid.Name) Then
                Dim gsPosition As GridScrollPosition = dictScroll_position.Item(gvGrid.Name)
                If Not gsPosition Is Nothing Then
                    gvGrid.TopRowIndex = gsPosition.topRowIndex
                    gvGrid.FocusedRowHandle = gsPosition.focusedRowHandle
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - loadScrollPosition, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the property groups in dsProperty_group for the completed handler. A failed call is
    ''' logged and leaves the previous dataset in place.
    ''' </summary>
    Private Sub bgwLoad_property_group_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_property_group.DoWork
        Try
            dsProperty_group = objwsAdmin.fensavo_get_setting_property_group(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_property_group_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the property group link combo box from the loaded dataset on the UI thread, passing
    ''' intSelected_group.
    ''' </summary>
    Private Sub bgwLoad_property_group_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property_group.RunWorkerCompleted
        Try
            load_property_group_link_combobox(intSelected_group)
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_property_group_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the group load only when the worker is idle. A call made during a running load is
    ''' ignored, and that load's result is what gets shown.
    ''' </summary>
    Private Sub start_load_property_group()
        If Not bgwLoad_property_group.IsBusy Then bgwLoad_property_group.RunWorkerAsync()
    End Sub

    Private Sub btnReload_group_Click(sender As Object, e As EventArgs) Handles btnReload_group.Click
        load_property_and_property_group()
    End Sub

#End Region

#Region "Machine settings"

    Private Sub btnShow_properties_tool_Click(sender As Object, e As EventArgs) Handles btnShow_properties_tool.Click
        load_available_and_selected_property_machines()
    End Sub

    ''' <summary>
    ''' Reads the chosen property's record number from the TextToValue selected in cbxProperties. No
    ''' selection, or an item of another type, makes the cast or the Value read throw, and -1 is
    ''' used to mean "no property". In that case the user is asked to choose one instead of starting
    ''' the load. Nothing happens at all while the worker is busy.
    ''' </summary>
    Private Sub load_available_and_selected_property_machines()
        Try
            If Not bgwLoad_property_machines.IsBusy Then

                Try
                    intSearched_property_record_no = CType(cbxProperties.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    intSearched_property_record_no = -1
                End Try
                If intSearched_property_record_no <> -1 Then bgwLoad_property_machines.RunWorkerAsync() Else MsgBox("Var god välj en egenskap.", MsgBoxStyle.Information, "Egenskap")
            End If
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - load_available_and_selected_property_tools, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_property_machines_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_property_machines.DoWork
        Try
            ' Re-checks -1 because the worker reads the shared field. With no property, both lists
            ' are cleared. A failed call is logged and clears both lists too.
            If intSearched_property_record_no <> -1 Then
                dsAvailable_property_machines = objwsAdmin.fensavo_get_available_property_tool_machines(StrCompany_id, StrCompany_key, intSearched_property_record_no)
                dsSelected_property_machines = objwsAdmin.fensavo_get_selected_property_tool_machines(StrCompany_id, StrCompany_key, intSearched_property_record_no)
            Else
                dsAvailable_property_machines = Nothing
                dsSelected_property_machines = Nothing
            End If
        Catch ex As Exception
            dsAvailable_property_machines = Nothing
            dsSelected_property_machines = Nothing
            logg("Exception in frmTool_machine_settings_main - bgwLoad_property_machines_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds each grid to the first table of its dataset, or clears it when the dataset is not
    ''' valid, so a failed load empties both lists. Both grids get translated captions, with
    ''' machine_id shown first and machine_description second. record_no is hidden only in the
    ''' selected grid.
    ''' </summary>
    Private Sub bgwLoad_property_machines_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property_machines.RunWorkerCompleted
        Try
            If ds_is_valid(dsAvailable_property_machines) Then
                gcAvailable_property_machines.DataSource = dsAvailable_property_machines.Tables(0)
                For Each c As GridColumn In gvAvailable_property_machines.Columns
                    If c.FieldName = "machine_id" Then
                        c.Caption = tlFensavo.Tl(1738)
                        c.VisibleIndex = 0
                    End If
                    If c.FieldName = "machine_description" Then
                        c.Caption = tlFensavo.Tl(19)
                        c.VisibleIndex = 1
                    End If
                Next
            Else
                gcAvailable_property_machines.DataSource = Nothing
            End If
            If ds_is_valid(dsSelected_property_machines) Then
                gcSelected_property_machines.DataSource = dsSelected_property_machines.Tables(0)
                For Each c As GridColumn In gvSelected_property_machines.Columns
                    If c.FieldName = "machine_id" Then
                        c.Caption = tlFensavo.Tl(1738)
                        c.VisibleIndex = 0
                    End If
                    If c.FieldName = "machine_description" Then
                        c.Caption = tlFensavo.Tl(19)
                        c.VisibleIndex = 1
                    End If
                    If c.FieldName = "record_no" Then c.Visible = False
                Next
            Else
                gcSelected_property_machines.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_property_tools_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
