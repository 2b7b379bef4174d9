' Sets up the tool settings form and saves edits to a tool property. On load it centers the form,
' attaches a layout handler to the tool type property grid, translates captions, fills the
' data-source combobox and loads lists. The update button sends the selected property's fields to
' the admin web service. It then restarts the background loads of properties, units and groups.
' Property_record_no decides whether updating is possible: -1 means no property is selected. The
' DoWork handlers only assign the dsProperty and dsProperty_group fields, and a load is not
' started while its worker is still running.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmTool_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents so that handlers in this class can subscribe to its events with Handles;
    ''' the instance is created in the Load handler.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler
    '---------------------------------------------------------------------------------------------------------

#Region "Variables"
    'Data sources.
    Public Property Property_record_no As Integer
        Get
            Return intProperty_record_no
        End Get
        Set(value As Integer)
            intProperty_record_no = value

            ' -1 is the "nothing selected" marker and the only value that disables the update
            ' button; any other number, including 0 or other negatives, enables it.
            If intProperty_record_no = -1 Then
                btnProperty_update.Enabled = False
            Else
                btnProperty_update.Enabled = True
            End If
        End Set
    End Property
#End Region
    '---------------------------------------------------------------------------------------------------------

#Region "Form - layout, translation etc."
    'Load form.
    Private Sub frmMachine_settings_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Owner)

        ' The handler is bound to gcTool_setting_tool_type_property, and its owner, function name
        ' and menu name are set right away, before translation and list loading run.
        lhLayout_handler = New Layout_Handler(gcTool_setting_tool_type_property)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "tool_settings_main_grid"
        lhLayout_handler.custom_overview_menu_name = "table"

        'Load translations.
        translate_form()
        'Load static comboboxes.
        load_static_comboboxes()
        'Load lists separately for easier control.
        listManager.LoadLists()
    End Sub
    'Load static comboboxes.
    Private Sub load_static_comboboxes()
        ' Clearing first keeps repeated calls from adding duplicate entries. The ids 0, 1 and 2
        ' are what the save later reads back as the data source id.
        cbeData_source.Properties.Items.Clear()
        cbeData_source.Properties.Items.Add(New TextToId(tlFensavo.Tl(5013), 0))   'None
        cbeData_source.Properties.Items.Add(New TextToId(tlFensavo.Tl(460), 1))    'Check-list
        cbeData_source.Properties.Items.Add(New TextToId("SQL", 2))                 'SQL.
        cbeData_source.SelectedItem = 0
    End Sub
    'Load translations.
    Private Sub translate_form()
        ' A single Try covers every caption, so an exception on one control leaves all later
        ' captions untranslated and is only logged.
        Try
            '16-1-2 and above.
            '------------------
            'Tab
            gpTool_setting_property_grid.Text = tlFensavo.Tl(3551)
            gpProperty_grid.Text = tlFensavo.Tl(3551)
            xtpMain.Text = tlFensavo.Tl(3551)
            'Form
            Me.Text = tlFensavo.Tl(4697)
            'TabPage
            gcpMachine_setting_tool_type_property.Text = tlFensavo.Tl(3444)
            'Labels
            lblMachine_setting_tool_type.Text = tlFensavo.Tl(775)
            lblMachine_setting_tool_id.Text = tlFensavo.Tl(777)
            btnShow_tool_setting_tool_type_property.Text = tlFensavo.Tl(516)
            btnUpdate_tool_setting_tool_type_property.Text = tlFensavo.Tl(169)
            'Property tab.
            btnProperty_update.Text = tlFensavo.Tl(169)
            btnClear.Text = tlFensavo.Tl(836)
            btnProperty_save_as.Text = tlFensavo.Tl(1801)
            btnProperty_delete.Text = tlFensavo.Tl(1981)
            btnProperty_edit.Text = tlFensavo.Tl(506)
            lblProperty_description.Text = tlFensavo.Tl(19)
            lblProperty_group_link.Text = tlFensavo.Tl(905)
            lblProperty_order.Text = tlFensavo.Tl(2254)
            lblUnit.Text = tlFensavo.Tl(906)
            ' gpProperty_grid was already given caption 3551 above; this later assignment is the
            ' one that remains.
            gpProperty_grid.Text = tlFensavo.Tl(3444)
            lblTool_property_machine.Text = tlFensavo.Tl(704)
            lblProperty_group.Text = tlFensavo.Tl(905)
            gcpSelected_machine_properties.Text = tlFensavo.Tl(1781)
            gcpAvailable_machine_properties.Text = tlFensavo.Tl(1779)
            btnSearch_tool_property.Text = tlFensavo.Tl(415)

            gcpTool_property.Text = tlFensavo.Tl(704)
            gcProperty_tool.Text = tlFensavo.Tl(3444)
            lblProperties.Text = tlFensavo.Tl(3444)

            btnShow_properties_tool.Text = tlFensavo.Tl(415)
            GroupControl2.Text = tlFensavo.Tl(1779)
            GroupControl3.Text = tlFensavo.Tl(1781)
            gpProperty.Text = tlFensavo.Tl(4574)
            xtpProperty.Text = tlFensavo.Tl(3444)

            xtpProperty_tool_settings.Text = tlFensavo.Tl(4699)
            xtpTool_property.Text = tlFensavo.Tl(4698)
            lblData_source.Text = tlFensavo.Tl(4869)
            lblChecklist.Text = tlFensavo.Tl(460)
            lblSql_query.Text = tlFensavo.Tl(4132)

            xtpDefault_tool_settings.Text = tlFensavo.Tl(5443)
            btnApply_all.Text = tlFensavo.Tl(5442)
            gcAvailable.Text = tlFensavo.Tl(1779)
            gcSelected.Text = tlFensavo.Tl(1781)
            gpDefault_tool_settings.Text = tlFensavo.Tl(5443)
            btnReload_group.Text = tlFensavo.Tl(5493) 'Reload group.

            '16-2-26.
            xtpTool_locked_property.Text = tlFensavo.Tl(5677)
            xtpLocked_property_tool_settings.Text = tlFensavo.Tl(5678)
            gpcTool.Text = tlFensavo.Tl(496)
            lblTool.Text = tlFensavo.Tl(496)
            btnSearch_locked_properties.Text = tlFensavo.Tl(415)

            gpcAvailable.Text = tlFensavo.Tl(1779)
            gpcSelected.Text = tlFensavo.Tl(1781)

            gpcProperties.Text = tlFensavo.Tl(3444)
            lblProperties2.Text = tlFensavo.Tl(3444)
            btnSearch_locked_tools.Text = tlFensavo.Tl(415)

            gpcAvailable2.Text = tlFensavo.Tl(1779)
            gpcSelected2.Text = tlFensavo.Tl(1781)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - translate_form, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region
    '---------------------------------------------------------------------------------------------------------

#Region "Tab: Property."
    'Save property.
    Private Sub btnProperty_save_Click(sender As Object, e As EventArgs) Handles btnProperty_update.Click
        Try
            'Check if a property have been selected.
            If Property_record_no = -1 Then
                ' Without a selected record there is nothing to update, so the method returns
                ' before validation and without reloading.
                MsgBox(tlFensavo.Tl(5679), MsgBoxStyle.Information, tlFensavo.Tl(4583)) 'Please select property to save.
                Exit Sub
            End If

            'Validate fields.
            If Not validate_property_fields() Then
                ' On failed validation nothing is sent to the service and no reload is started.
                Exit Sub
            End If

            'Read values to update.
            Dim strProperty_description = teProperty_description.Text

            ' Each value falls back instead of aborting the save. A combobox with no TextToId
            ' selected makes the cast or the .Id access throw, and the id becomes -1; for example,
            ' no group chosen sends -1 as the group link id.
            Dim intProperty_group_link_id As Integer
            Dim intProperty_order As Integer

            Dim intData_source_id As Integer
            Dim strProperty_unit As String
            Dim intQuery_id As Integer
            Dim intChecklist_id As Integer

            'Property group link ID.
            Try
                intProperty_group_link_id = CType(CType(cbeProperty_group_link.SelectedItem, TextToId).Id, Integer)
            Catch ex As Exception
                intProperty_group_link_id = -1
            End Try

            'Order.
            Try
                ' SpinEdit.Value is a Decimal, and converting it to Integer rounds to the nearest
                ' even value on ties, so 2.5 is stored as 2 and 3.5 as 4.
                intProperty_order = seProperty_order.Value 'Not text.
            Catch ex As Exception
                intProperty_order = 0
            End Try

            'Data source.
            Try
                intData_source_id = CType(cbeData_source.SelectedItem, TextToId).Id
            Catch ex As Exception
                intData_source_id = -1
            End Try

            ' The text is read rather than the selected item, so a unit typed by hand that is not
            ' in the list is saved as entered.
            strProperty_unit = cbeUnit.Text 'Not combobox.

            'Query.
            Try
                intQuery_id = CType(cbeQuery.SelectedItem, TextToId).Id
            Catch ex As Exception
                intQuery_id = -1
            End Try

            'Checklist.
            Try
                intChecklist_id = CType(cbeChecklist.SelectedItem, TextToId).Id
            Catch ex As Exception
                intChecklist_id = -1
            End Try

            'Save changes.
            If Not objwsAdmin.fensavo_update_tool_property_16_1_105(StrCompany_id, StrCompany_key, Property_record_no, strProperty_description, intProperty_group_link_id, intProperty_order, strProperty_unit, intData_source_id, intChecklist_id, intQuery_id) Then
                ' A false result keeps the entered fields so the user can correct them and retry;
                ' the fields are cleared only on success.
                MsgBox(tlFensavo.Tl(5712), MsgBoxStyle.Exclamation, tlFensavo.Tl(4583)) 'Failed to save tool property.
            Else
                clear_property_fields()
            End If

            'Reload properties and property groups.
            load_property_and_property_group()
        Catch ex As Exception
            ' The exception path logs, shows the same failure message as a false result, and still
            ' reloads, so the grids are refreshed from the service after a partial or failed call.
            logg("Exception in frmMachine_settings_main - btnProperty_save_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(5712), MsgBoxStyle.Exclamation, tlFensavo.Tl(4583)) 'Failed to save tool property.
            load_property_and_property_group()
        End Try
    End Sub
    'Load property and group.
    Private Sub load_property_and_property_group()
        'Reload properties and property groups.
        start_load_property()
        ' These calls only start background workers and return at once; the datasets are filled
        ' later, on the workers' threads.
        start_load_property_unit()
        start_load_property_group()
    End Sub
    'Start load property groups.
    Private Sub start_load_property_group()
        Try
            ' RunWorkerAsync throws if the worker is already running. A reload requested while one
            ' is in progress is therefore dropped, not queued, and the running load supplies the
            ' data.
            If Not bgwLoad_property_group.IsBusy Then bgwLoad_property_group.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception in frmTool_settings_main - start_load_property_group, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    'Start load property units.
    Private Sub start_load_property_unit()
        Try
            If Not bgwLoad_property_units.IsBusy Then bgwLoad_property_units.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - start_load_property_unit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    'Load property groups.
    Private Sub bgwLoad_property_group_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property_group.DoWork
        Try
            ' This runs on the worker thread and only assigns the field; no control is touched
            ' here. If the call throws, dsProperty_group keeps its previous value.
            dsProperty_group = objwsAdmin.fensavo_get_setting_property_group(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_group_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Counterpart for the tool property list; bgwLoad_property is presumably started by
    ''' start_load_property in the same busy-checked way.
    ''' </summary>
    Private Sub bgwLoad_property_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property.DoWork
        Try
            ' On an exception the failure is only logged and dsProperty keeps whatever it held
            ' before, so stale data can remain displayed.
            dsProperty = objwsAdmin.fensavo_get_tool_properties(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region


    'End class.
End Class
