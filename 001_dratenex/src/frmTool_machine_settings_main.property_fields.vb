' Manages tool-machine properties on this form: a property grid with an editor panel for creating
' properties, group and machine combo boxes, and grids of available and selected properties per
' machine. Network loads run in BackgroundWorker DoWork handlers that write form-level DataSet
' fields, and the matching RunWorkerCompleted handlers read those fields on the UI thread to bind
' grids and refill combo boxes. Each start routine checks IsBusy, so a request made while its
' worker is running is dropped rather than queued. Every combo box is cleared and refilled inside
' BeginUpdate/EndUpdate. Failures are logged instead of shown, except when saving.
Imports DevExpress.XtraEditors.Controls

Imports System.ComponentModel

Partial Public Class frmTool_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Must run after gcProperty has been bound, because the columns come from the bound table.
    ''' Matched columns are either hidden or given a translated caption and position, which gives
    ''' the order description (0), unit (1), group_description (2), view_order (3). Columns whose
    ''' names match none of these keep the grid's default caption and visibility.
    ''' </summary>
    Private Sub adjust_property_columns()
        Try
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvProperty.Columns
                If c.FieldName = "record_no" Then
                    c.Visible = False
                End If
                If c.FieldName = "note" Then
                    c.Visible = False
                End If
                If c.FieldName = "field_length" Then
                    c.Visible = False
                End If
                If c.FieldName = "company_id" Then
                    c.Visible = False
                End If
                If c.FieldName = "description" Then
                    c.Caption = tlFensavo.Tl(19)
                    c.VisibleIndex = 0
                End If
                If c.FieldName = "property_group_record_link" Then
                    c.Visible = False
                End If
                If c.FieldName = "view_order" Then
                    c.Caption = tlFensavo.Tl(2254)
                    c.VisibleIndex = 3
                End If
                If c.FieldName = "group_description" Then
                    c.Caption = tlFensavo.Tl(905)
                    c.VisibleIndex = 2
                End If
                If c.FieldName = "group_order" Then
                    c.Visible = False
                End If
                If c.FieldName = "unit" Then
                    c.Caption = tlFensavo.Tl(906)
                    c.VisibleIndex = 1
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - adjust_property_columns, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills two combo boxes from dsProperty_group with the same entries: a placeholder with id -1
    ''' first, then one TextToId per group. The optional argument picks the initial group in the
    ''' editor combo only.
    ''' </summary>
    Private Sub load_property_group_link_combobox(Optional ByVal intSelected As Integer = -1)
        Try
            With cbeProperty_group_link.Properties.Items
                .Clear()
                ' Clear runs before BeginUpdate, and EndUpdate sits in the Finally block, so the
                ' update count stays balanced even if a row conversion throws.
                .BeginUpdate()
            End With
            With cbeTool_machine_property_group.Properties.Items
                .Clear()
                .BeginUpdate()
            End With
            Try
                cbeProperty_group_link.Properties.Items.Add(New TextToId("<" & tlFensavo.Tl(580) & ">", -1))
                cbeTool_machine_property_group.Properties.Items.Add(New TextToId("<" & tlFensavo.Tl(580) & ">", -1))
                If ds_is_valid(dsProperty_group) Then
                    For Each r As DataRow In dsProperty_group.Tables(0).Rows
                        ' Rows with a null description or record_no are skipped, so such a group
                        ' cannot be chosen here.
                        If Not IsDBNull(r("description")) And Not IsDBNull(r("record_no")) Then
                            cbeProperty_group_link.Properties.Items.Add(New TextToId(CStr(r("description")), CInt(r("record_no"))))
                            cbeTool_machine_property_group.Properties.Items.Add(New TextToId(CStr(r("description")), CInt(r("record_no"))))
                        End If
                    Next
                End If
            Finally
                cbeProperty_group_link.Properties.Items.EndUpdate()
                cbeTool_machine_property_group.Properties.Items.EndUpdate()
            End Try
            ' The selection is set by assigning the id value, not an item. The default -1 targets
            ' the placeholder. The tool-machine group combo is always reset to -1, whatever
            ' intSelected is.
            cbeProperty_group_link.SelectedItem = CInt(intSelected)
            cbeTool_machine_property_group.SelectedItem = CInt(-1)
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - load_property_group_link, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the first table of dsProperty to the property grid, or unbinds it when ds_is_valid
    ''' rejects the dataset, so an empty or failed load leaves an empty grid rather than stale rows.
    ''' </summary>
    Private Sub load_properties()
        Try
            If ds_is_valid(dsProperty) Then
                gcProperty.DataSource = dsProperty.Tables(0)
            Else
                gcProperty.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - load_properties, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the property worker finishes. Binding must come before the
    ''' column adjustment, because that step works on the bound columns. The scroll position is
    ''' restored last, once the rows exist.
    ''' </summary>
    Private Sub bgwLoad_property_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property.RunWorkerCompleted
        Try
            Call load_properties()
            Call adjust_property_columns()
            Call loadScrollPosition(gvProperty)

            ' cbxProperties is rebuilt only for a valid dataset; otherwise it keeps the items from
            ' the previous load.
            If ds_is_valid(dsProperty) Then
                With cbxProperties.Properties.Items
                    .Clear()
                    .BeginUpdate()
                End With
                Try
                    For Each r As DataRow In dsProperty.Tables(0).Rows
                        If Not IsDBNull(r("description")) Then
                            ' The display text is the description and the value is record_no
                            ' converted to a string, so a consumer of this combo reads ids as
                            ' strings.
                            cbxProperties.Properties.Items.Add(New TextToValue(CStr(r("description")), CStr(r("record_no"))))
                        End If
                    Next
                Finally
                    cbxProperties.Properties.Items.EndUpdate()
                End Try
                ' Selects the first property that was added.
                cbxProperties.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_property_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the initial loads when the form is first shown.
    ''' load_machine_property_machine_and_group only starts a background worker, so this handler
    ''' returns before the machine and group data arrive.
    ''' </summary>
    Private Sub frmMachine_settings_main_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            Call load_property_and_property_group()
            Call load_machine_property_machine_and_group()
            Call start_load_part_type_and_part_no()
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main_Shown, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbeProperty_group_link_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbeProperty_group_link.SelectedIndexChanged
        Try
            ' If SelectedItem is Nothing, reading Id throws; if it is not a TextToId, the cast
            ' throws. Both cases land in the Catch and set the group to -1.
            intSelected_group = CType(cbeProperty_group_link.SelectedItem, TextToId).Id
        Catch ex As Exception
            intSelected_group = -1
        End Try
    End Sub

    ''' <summary>
    ''' Resets the editor to its empty state. Property_record_no = -1 marks that no grid row is
    ''' loaded into the editor.
    ''' </summary>
    Private Sub clear_property_fields()
        teProperty_description.Text = ""
        intSelected_group = -1
        cbeProperty_group_link.SelectedItem = CInt(-1)
        seProperty_order.Value = 0
        Property_record_no = -1
        cbeUnit.Text = ""
        teProperty_note.Text = ""
        seProperty_field_length.Value = 0
    End Sub

    ''' <summary>
    ''' A call while the worker is already running does nothing, so a reload requested during a load
    ''' is lost, not queued.
    ''' </summary>
    Private Sub start_load_property()
        If Not bgwLoad_property.IsBusy Then
            bgwLoad_property.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and returns False.
    ''' A description of 101 characters is rejected, 100 passes. A whitespace-only description
    ''' passes, since only null or empty is tested. An unexpected exception is logged and also
    ''' counts as invalid.
    ''' </summary>
    Private Function validate_property_fields() As Boolean
        Try
            If String.IsNullOrEmpty(teProperty_description.Text) Then
                MsgBox("Var god ange en gruppbeskrivning.", MsgBoxStyle.Information, "Grupp")
                Return False
            End If
            If teProperty_description.Text.Length > 100 Then
                MsgBox("Var god ange en gruppbeskrivning med max 100 tecken.", MsgBoxStyle.Information, "Grupp")
                Return False
            End If
            ' Only a missing selection is rejected; the placeholder entry with id -1 passes this
            ' check.
            If cbeProperty_group_link.SelectedItem Is Nothing Then
                MsgBox("Var god välj en grupp.", MsgBoxStyle.Information, "Grupp")
                Return False
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - validate_property_fields, message: " & ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Always creates a new property from the editor fields; Property_record_no is not sent, so a
    ''' row loaded with Edit is copied, not updated.
    ''' </summary>
    Private Sub btnProperty_save_as_Click(sender As Object, e As EventArgs) Handles btnProperty_save_as.Click
        Try
            If Not validate_property_fields() Then Exit Sub

            Dim strProperty_description As String = teProperty_description.Text
            Dim intProperty_group_record_link As Integer
            Try
                ' A failed cast, for example with nothing selected, falls back to group -1 instead
                ' of aborting the save.
                intProperty_group_record_link = CType(cbeProperty_group_link.SelectedItem, TextToId).Id
            Catch ex As Exception
                intProperty_group_record_link = -1
            End Try
            Dim intProperty_order As Integer
            Try
                ' The spin editor holds a Decimal, and Convert.ToInt32 rounds half to even, so 2.5
                ' becomes 2 and 3.5 becomes 4. A value outside the Int32 range throws and falls
                ' back to 0.
                intProperty_order = Convert.ToInt32(seProperty_order.Value)
            Catch ex As Exception
                intProperty_order = 0
            End Try
            Dim strProperty_unit As String = CStr(cbeUnit.Text)
            Dim strProperty_note As String = teProperty_note.Text
            Dim intProperty_field_length As Integer
            Try
                intProperty_field_length = Convert.ToInt32(seProperty_field_length.Value)
            Catch ex As Exception
                intProperty_field_length = 0
            End Try

            ' The fields are cleared only when the service reports success, so after a failure the
            ' user can correct the input and retry.
            If Not objwsAdmin.fensavo_create_tool_machine_property(StrCompany_id, StrCompany_key, strProperty_description, intProperty_group_record_link,
                                                             intProperty_order, strProperty_unit, intProperty_field_length, strProperty_note) Then
                MsgBox("Misslyckades med att skapa egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            Else
                Call clear_property_fields()
            End If
            ' The reload runs whether or not the create succeeded, so the grid reflects the server
            ' state either way.
            Call load_property_and_property_group()
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - btnProperty_save_as_Click, message: " & ex.Message)
            MsgBox("Misslyckades med att skapa egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Call clear_property_fields()
    End Sub

    ''' <summary>
    ''' Copies exactly one selected grid row into the editor fields; zero or several selected rows
    ''' only show a message.
    ''' </summary>
    Private Sub btnProperty_edit_Click(sender As Object, e As EventArgs) Handles btnProperty_edit.Click
        Try
            If gvProperty.SelectedRowsCount = 1 Then
                ' GetSelectedRows returns row handles; GetRow turns the first one into the
                ' DataRowView bound behind it.
                Dim drv As DataRowView = CType(gvProperty.GetRow(gvProperty.GetSelectedRows()(0)), DataRowView)
                ' Remembers which record is loaded; clear_property_fields resets it to -1.
                Property_record_no = CInt(drv("record_no"))
                teProperty_description.Text = CStr(IIf(IsDBNull(drv("description")), "", drv("description")))
                ' Each field has its own Try because CDec or CStr on a DBNull throws. A null in
                ' one column resets only that field to its default and the rest still load.
                Try
                    seProperty_order.Value = CDec(drv("view_order"))
                Catch ex As Exception
                    seProperty_order.Value = 0
                End Try
                Try
                    ' As in load_property_group_link_combobox, the selection is set by assigning
                    ' the stored id, with -1 as the placeholder fallback.
                    cbeProperty_group_link.SelectedItem = CInt(drv("property_group_record_link"))
                Catch ex As Exception
                    cbeProperty_group_link.SelectedItem = CInt(-1)
                End Try
                Try
                    cbeUnit.Text = CStr(drv("unit"))
                Catch ex As Exception
                    cbeUnit.Text = ""
                End Try
                Try
                    seProperty_field_length.Value = CDec(drv("field_length"))
                Catch ex As Exception
                    seProperty_field_length.Value = 0
                End Try
                Try
                    teProperty_note.Text = CStr(drv("note"))
                Catch ex As Exception
                    teProperty_note.Text = ""
                End Try
            Else
                MsgBox("Var god välj en rad att editera.", MsgBoxStyle.Information, "Grupp")
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - btnProperty_edit_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on a worker thread. It writes only form-level datasets and does not touch controls;
    ''' RunWorkerCompleted reads the results.
    ''' </summary>
    Private Sub bgwLoad_machine_property_machine_and_group_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_machine_property_machine_and_group.DoWork
        Try
            dsTool_machine_property_machines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            ' If the first call succeeds and this one throws, the machine list is already replaced
            ' while the group dataset keeps its previous value.
            dsTool_machine_property_group = objwsAdmin.fensavo_get_setting_property_group(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_machine_property_machine_and_group_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refills three combo boxes on the UI thread. Both machine combos come from the same machine
    ''' list, and the group combo gets the same placeholder scheme as in
    ''' load_property_group_link_combobox.
    ''' </summary>
    Private Sub bgwLoad_machine_property_machine_and_group_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machine_property_machine_and_group.RunWorkerCompleted
        Try
            With cbeTool_machine_property_machine_id.Properties.Items
                .Clear()
                .BeginUpdate()
            End With
            Try
                If ds_is_valid(dsTool_machine_property_machines) Then
                    For Each r As DataRow In dsTool_machine_property_machines.Tables(0).Rows
                        If Not IsDBNull(r("object_no")) And Not IsDBNull(r("object_description")) Then
                            ' Display text joins the object number and description while the value
                            ' keeps just the number, for example object_no 12 and description Saw
                            ' give "12: Saw" with value "12".
                            cbeTool_machine_property_machine_id.Properties.Items.Add(New TextToValue(r("object_no") & ": " & r("object_description"), CStr(r("object_no"))))
                        End If
                    Next
                End If
            Finally
                cbeTool_machine_property_machine_id.Properties.Items.EndUpdate()
            End Try
            ' The machine lists have no placeholder, so index 0 selects the first machine.
            cbeTool_machine_property_machine_id.SelectedIndex = 0

            With cbeTool_machine_property_group.Properties.Items
                .Clear()
                .BeginUpdate()
            End With
            Try
                ' This combo is also filled from dsProperty_group in
                ' load_property_group_link_combobox; whichever of the two runs last determines its
                ' items.
                cbeTool_machine_property_group.Properties.Items.Add(New TextToId("<" & tlFensavo.Tl(580) & ">", -1))
                If ds_is_valid(dsTool_machine_property_group) Then
                    For Each r As DataRow In dsTool_machine_property_group.Tables(0).Rows
                        If Not IsDBNull(r("description")) And Not IsDBNull(r("record_no")) Then
                            cbeTool_machine_property_group.Properties.Items.Add(New TextToId(CStr(r("description")), CInt(r("record_no"))))
                        End If
                    Next
                End If
            Finally
                cbeTool_machine_property_group.Properties.Items.EndUpdate()
            End Try
            cbeTool_machine_property_group.SelectedItem = CInt(-1)


            With cbeTool_machine_setting_machine_id.Properties.Items
                .Clear()
                .BeginUpdate()
            End With
            Try
                If ds_is_valid(dsTool_machine_property_machines) Then
                    For Each r As DataRow In dsTool_machine_property_machines.Tables(0).Rows
                        If Not IsDBNull(r("object_no")) And Not IsDBNull(r("object_description")) Then
                            cbeTool_machine_setting_machine_id.Properties.Items.Add(New TextToValue(r("object_no") & ": " & r("object_description"), CStr(r("object_no"))))
                        End If
                    Next
                End If
            Finally
                cbeTool_machine_setting_machine_id.Properties.Items.EndUpdate()
            End Try
            cbeTool_machine_setting_machine_id.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_machine_property_machine_and_group_RunWorkerCompelted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same IsBusy guard as start_load_property: a second request during a running load is ignored.
    ''' </summary>
    Private Sub load_machine_property_machine_and_group()
        If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
            bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Loads the properties available to the chosen machine, filtered by the chosen group, and the
    ''' properties already selected for it. The inputs are copied into fields beforehand on the UI
    ''' thread.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_machine_properties_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_available_and_selected_tool_machine_properties.DoWork
        Try
            ' With no machine chosen, both datasets become Nothing and the completed handler
            ' unbinds both grids.
            If Not String.IsNullOrEmpty(strTool_machine_properties_machine_id) Then
                dsTool_machine_property_available = objwsAdmin.fensavo_get_available_tool_machine_properties(StrCompany_id, StrCompany_key, strTool_machine_properties_machine_id, intTool_machine_properties_group_record_link)
                dsTool_machine_property_selected = objwsAdmin.fensavo_get_selected_tool_machine_properties(StrCompany_id, StrCompany_key, strTool_machine_properties_machine_id)
            Else
                dsTool_machine_property_available = Nothing
                dsTool_machine_property_selected = Nothing
            End If
        Catch ex As Exception
            ' A failure clears both datasets, so the grids never show a mix of old and new
            ' results.
            dsTool_machine_property_available = Nothing
            dsTool_machine_property_selected = Nothing
            logg("Exception in frmTool_machine_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current machine and group selections into fields on the UI thread before starting
    ''' the worker, because DoWork reads those fields rather than the controls.
    ''' </summary>
    Private Sub load_available_and_selected_tool_machine_properties()
        Try
            If Not bgwLoad_available_and_selected_tool_machine_properties.IsBusy Then
                Try
                    ' A missing or unexpected selection becomes an empty machine id, which DoWork
                    ' treats as no machine.
                    strTool_machine_properties_machine_id = CType(cbeTool_machine_property_machine_id.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    strTool_machine_properties_machine_id = ""
                End Try
                Try
                    intTool_machine_properties_group_record_link = CType(cbeTool_machine_property_group.SelectedItem, TextToId).Id
                Catch ex As Exception
                    intTool_machine_properties_group_record_link = -1
                End Try
                ' Scroll positions are saved before the rebind and restored in RunWorkerCompleted.
                ' When the worker is busy, nothing is saved and no load starts.
                storeScrollPosition(gvSelected_tool_machine_property)
                storeScrollPosition(gvAvailable_tool_machine_property)
                bgwLoad_available_and_selected_tool_machine_properties.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - load_available_and_selected_machine_properties, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds both grids or unbinds those whose dataset is invalid. Columns are adjusted after
    ''' binding, and scroll positions are restored last so the rows exist.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_tool_machine_properties_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_available_and_selected_tool_machine_properties.RunWorkerCompleted
        Try
            If ds_is_valid(dsTool_machine_property_available) Then
                gcAvailable_tool_machine_property.DataSource = dsTool_machine_property_available.Tables(0)
            Else
                gcAvailable_tool_machine_property.DataSource = Nothing
            End If
            If ds_is_valid(dsTool_machine_property_selected) Then
                gcSelected_tool_machine_property.DataSource = dsTool_machine_property_selected.Tables(0)
            Else
                gcSelected_tool_machine_property.DataSource = Nothing
            End If
            Call adjust_available_tool_machine_property_grid()
            Call adjust_selected_tool_machine_property_grid()

            ' Selection is cleared after the rebind, so no row is selected after a refresh.
            Call gvAvailable_tool_machine_property.ClearSelection()
            Call gvSelected_tool_machine_property.ClearSelection()

            Call loadScrollPosition(gvSelected_tool_machine_property)
            Call loadScrollPosition(gvAvailable_tool_machine_property)
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_available_and_selected_machine_properties_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows only the description and group_description columns with translated captions and hides
    ''' every other column, including any the service adds later.
    ''' </summary>
    Private Sub adjust_available_tool_machine_property_grid()
        Try
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_tool_machine_property.Columns
                If c.FieldName = "description" Then
                    c.Caption = tlFensavo.Tl(19)
                ElseIf c.FieldName = "group_description" Then
                    c.Caption = tlFensavo.Tl(905)
                Else
                    c.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - adjust_available_machine_property_grid, message: " & ex.Message)
        End Try
    End Sub

End Class
