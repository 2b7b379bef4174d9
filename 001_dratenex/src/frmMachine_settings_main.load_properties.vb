' Loads properties, property groups and units in the background through the admin web service,
' shows them in the property grid and group combobox, and saves edits to a selected property. On
' Shown, load_property_and_property_group saves the grid scroll position and starts the workers.
' Each DoWork fills a shared dataset field (dsProperty, dsProperty_group), and the matching
' RunWorkerCompleted handler binds that data on the UI thread. Editing state lives in
' Property_record_no, where -1 means nothing selected, and in intSelected_group, which follows the
' group combobox. An update validates and collects the fields, posts them, clears the fields on
' success and reloads the data.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Partial Public Class frmMachine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Created in Load for gcMachine_setting_part_type_property and given the company id, function
    ''' name and menu name there.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Record number of the property being edited, with -1 meaning none. The setter enables
    ''' btnProperty_update for any other value, including 0, so the button is usable only while a
    ''' record is loaded.
    ''' </summary>
    Public Property Property_record_no As Integer
        Set(value As Integer)
            intProperty_record_no = value
            If intProperty_record_no = -1 Then
                btnProperty_update.Enabled = False
            Else
                btnProperty_update.Enabled = True
            End If
        End Set
        Get
            Return intProperty_record_no
        End Get
    End Property

    ''' <summary>
    ''' Only centers, sets up the layout handler and translates here; data loading waits until
    ''' Shown.
    ''' </summary>
    Private Sub frmMachine_settings_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
        lhLayout_handler = New Layout_Handler(gcMachine_setting_part_type_property)
        lhLayout_handler.Owner = strCompany_id
        lhLayout_handler.function_name = "machine_settings_main_grid"
        lhLayout_handler.custom_overview_menu_name = "table"
        translate_form()
    End Sub
    ''' <summary>
    ''' Every caption is looked up in tlFensavo.Tl by numeric key, and several controls share a key.
    ''' </summary>
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(4595)
        lblMachine_setting_part_type.Text = tlFensavo.Tl(3646)
        lblMachine_setting_machine_ids.Text = tlFensavo.Tl(17)
        lblMachine_setting_part_no.Text = tlFensavo.Tl(1594)
        btnShow_machine_view.Text = tlFensavo.Tl(4573)
        btnShow_machine_setting_part_type_property.Text = tlFensavo.Tl(516)
        'xtpMachine_setting_property_machine
        gcpMachine_stting_part_type_property.Text = tlFensavo.Tl(3444)
        gpMachine_setting_property_grid.Text = tlFensavo.Tl(3551)
        btnUpdate_machine_setting_part_type_property.Text = tlFensavo.Tl(169)
        gpProperty.Text = tlFensavo.Tl(4574)
        lblProperty_description.Text = tlFensavo.Tl(19)   'Egenskapbeskrivning
        lblProperty_group_link.Text = tlFensavo.Tl(905)
        lblUnit.Text = tlFensavo.Tl(906)
        lblProperty_note.Text = tlFensavo.Tl(115)
        btnClear.Text = tlFensavo.Tl(836)
        btnProperty_save_as.Text = tlFensavo.Tl(1801)
        btnProperty_update.Text = tlFensavo.Tl(169)
        btnProperty_delete.Text = tlFensavo.Tl(1981)
        btnProperty_edit.Text = tlFensavo.Tl(506)
        lblProperty_order.Text = tlFensavo.Tl(2254)
        lblProperty_field_length.Text = tlFensavo.Tl(4594)
        gcProperty.Text = tlFensavo.Tl(3444)
        btnProperty_delete.Text = tlFensavo.Tl(1981)
        btnProperty_edit.Text = tlFensavo.Tl(506)
        gpProperty_grid.Text = tlFensavo.Tl(3444)
        'xtpMachine_property machines
        lblMachine_property_machine.Text = tlFensavo.Tl(1)
        gcpMachine_property.Text = tlFensavo.Tl(4593)
        lblMachine_property_group.Text = tlFensavo.Tl(905)
        btnSearch_machine_property.Text = tlFensavo.Tl(415)
        gcpAvailable_machine_properties.Text = tlFensavo.Tl(1779)
        gcpSelected_machine_properties.Text = tlFensavo.Tl(1781)
        gcMachine_setting_part_type_property.Text = tlFensavo.Tl(4593)
        xtpMachine_property.Text = tlFensavo.Tl(4593)
        xtpProperty_group.Text = tlFensavo.Tl(4578)
        xtpMain.Text = tlFensavo.Tl(3551)
        btnReload_group.Text = tlFensavo.Tl(5493)
    End Sub
    ''' <summary>
    ''' Wired to btnProperty_update, not a save button. It runs only with a loaded record and valid
    ''' fields, and reloads after any attempted post.
    ''' </summary>
    Private Sub btnProperty_save_Click(sender As Object, e As EventArgs) Handles btnProperty_update.Click
        Try
            ' Guard for clicks made while no record is selected. The setter normally keeps the
            ' button disabled in that state.
            If Property_record_no = -1 Then
                MsgBox("Var god välj en egenskap att redigera.", MsgBoxStyle.Information, "Egenskap")
                Exit Sub
            End If
            If validate_property_fields() = False Then Exit Sub
            Dim strDescription As String = teProperty_description.Text
            Dim intGroup As Integer
            Dim intView_order As Integer
            Dim strUnit As String

            Dim strNote As String
            Dim intField_length As Integer
            Dim oTextToId As TextToId
            ' If the selected item is not a TextToId, the cast or Id read throws and the group is
            ' sent as -1, the same id as the placeholder entry.
            Try
                oTextToId = cbeProperty_group_link.SelectedItem
                intGroup = oTextToId.Id
            Catch ex As Exception
                intGroup = -1
            End Try
            ' The spin edit's Decimal value is converted to Integer with VB rounding to even, so
            ' 2.5 becomes 2 and 3.5 becomes 4. A failed conversion falls back to 0.
            Try
                intView_order = seProperty_order.Value
            Catch ex As Exception
                intView_order = 0
            End Try
            strUnit = cbeUnit.Text
            strNote = teProperty_note.Text
            Try
                intField_length = seProperty_field_length.Value
            Catch ex As Exception
                intField_length = 0
            End Try
            ' The service reports success as a Boolean. On failure the fields are kept so the user
            ' can retry. On success clear_property_fields also sets Property_record_no to -1,
            ' which disables this button.
            If objwsAdmin.fensavo_update_property_16_1_64(strCompany_id, strCompany_key, Property_record_no, strDescription,
                                                           intGroup, intView_order, strUnit, intField_length, strNote) = False Then
                MsgBox("Misslyckades med att uppdatera egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            Else
                clear_property_fields()
            End If
            ' Reloads on both outcomes so the grid matches the server after the attempt.
            load_property_and_property_group()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_save_Click, message: " + ex.Message)
            MsgBox("Misslyckades med att uppdatera egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            load_property_and_property_group()
        End Try
    End Sub

    ''' <summary>
    ''' The scroll position must be stored before rebinding, because
    ''' bgwLoad_property_RunWorkerCompleted restores it after the new DataSource is set.
    ''' </summary>
    Private Sub load_property_and_property_group()
        storeScrollPosition(gvProperty)
        start_load_property()
        start_load_property_group()
        start_load_property_unit()
    End Sub
    Private Sub start_load_property_unit()
        Try
            ' RunWorkerAsync throws if the worker is already running. This check means a reload
            ' requested during a load is dropped, not queued.
            If bgwLoad_property_units.IsBusy = False Then
                bgwLoad_property_units.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - start_load_property_unit, message: " + ex.Message)
        End Try
    End Sub
    Private Sub bgwLoad_property_group_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property_group.DoWork
        Try
            ' Runs on the worker thread. If the call throws, dsProperty_group keeps its previous
            ' contents and the completed handler rebinds those.
            dsProperty_group = objwsAdmin.fensavo_get_setting_property_group(strCompany_id, strCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_group_DoWork, message: " + ex.Message)
        End Try
    End Sub
    Private Sub bgwLoad_property_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property.DoWork
        Try
            dsProperty = objwsAdmin.fensavo_get_properties(strCompany_id, strCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_DoWork, message: " + ex.Message)
        End Try
    End Sub
    Private Sub bgwLoad_property_group_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property_group.RunWorkerCompleted
        Try
            ' Rebuilds the combobox with intSelected_group so the user's group choice survives the
            ' reload.
            load_property_group_link_combobox(intSelected_group)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_group_RunWorkerCompleted, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Called after each rebind. It hides the key and internal columns and orders the visible ones:
    ''' description 0, unit 1, group 2, view order 3.
    ''' </summary>
    Private Sub adjust_property_columns()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvProperty.Columns
                If column.FieldName = "record_no" Then
                    column.Visible = False
                End If
                If column.FieldName = "note" Then
                    column.Visible = False
                End If
                If column.FieldName = "field_length" Then
                    column.Visible = False
                End If
                If column.FieldName = "company_id" Then
                    column.Visible = False
                End If
                If column.FieldName = "description" Then
                    column.Caption = tlFensavo.Tl(19)   'Beskrivning
                    column.VisibleIndex = 0
                End If
                If column.FieldName = "property_group_record_link" Then
                    column.Visible = False
                End If
                If column.FieldName = "view_order" Then
                    column.Caption = tlFensavo.Tl(2254)   'Ordning
                    column.VisibleIndex = 3
                End If
                If column.FieldName = "group_description" Then
                    column.Caption = tlFensavo.Tl(905)   'Grupp
                    column.VisibleIndex = 2
                End If
                If column.FieldName = "group_order" Then
                    column.Visible = False
                End If
                If column.FieldName = "unit" Then
                    column.Caption = tlFensavo.Tl(906)   'Enhet
                    column.VisibleIndex = 1
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_property_columns, message: " + ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' The list always starts with a placeholder of id -1. Group rows with a null description or
    ''' record_no are skipped.
    ''' </summary>
    Private Sub load_property_group_link_combobox(Optional intSelected As Integer = -1)
        Try
            With cbeProperty_group_link.Properties.Items
                .Clear()
                ' Clear runs before BeginUpdate. Finally guarantees EndUpdate even if a row fails
                ' to convert.
                .BeginUpdate()
                Try
                    .Add(New TextToId("<" + tlFensavo.Tl(580) + ">", -1))    '<- VÄLJ GRUPP ->
                    If ds_is_valid(dsProperty_group) = True Then
                        For Each row As DataRow In dsProperty_group.Tables(0).Rows
                            If IsDBNull(row("description")) = False And IsDBNull(row("record_no")) = False Then
                                .Add(New TextToId(row("description"), row("record_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            ' Reapplies the requested selection after the items are replaced.
            cbeProperty_group_link.SelectedItem = intSelected
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_property_group_link, message: " + ex.Message)
        End Try
    End Sub
    Private Sub load_properties()
        Try
            ' ds_is_valid decides the binding. An invalid or missing dataset clears the grid
            ' instead of leaving stale rows.
            If ds_is_valid(dsProperty) = True Then
                gcProperty.DataSource = dsProperty.Tables(0)
            Else
                gcProperty.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("exception in frmMachine_settings_main - load_properties, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters: bind first, then fix the columns the new source produced, then restore
    ''' the scroll saved before the load.
    ''' </summary>
    Private Sub bgwLoad_property_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property.RunWorkerCompleted
        Try
            load_properties()
            adjust_property_columns()
            loadScrollPosition(gvProperty)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_RunWorkerCompleted, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Starts every initial load once the form is visible. Each loader runs independently and logs
    ''' its own failures.
    ''' </summary>
    Private Sub frmMachine_settings_main_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            load_property_and_property_group()
            load_machine_property_machine_and_group()
            start_load_part_type_and_part_no()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main_Shown, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps intSelected_group in step with the combobox. A non-TextToId selection maps to -1, like
    ''' the placeholder.
    ''' </summary>
    Private Sub cbeProperty_group_link_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbeProperty_group_link.SelectedIndexChanged
        Try
            intSelected_group = CType(cbeProperty_group_link.SelectedItem, TextToId).Id
        Catch ex As Exception
            intSelected_group = -1
        End Try
    End Sub
    ''' <summary>
    ''' Setting Property_record_no to -1 goes through the setter and disables the update button. The
    ''' group id and the combobox are both reset, so a later reload does not restore the old group.
    ''' </summary>
    Private Sub clear_property_fields()
        teProperty_description.Text = ""
        intSelected_group = -1
        cbeProperty_group_link.SelectedItem = -1
        seProperty_order.Value = 0
        Property_record_no = -1
        cbeUnit.Text = ""
        teProperty_note.Text = ""
        seProperty_field_length.Value = 0
    End Sub
    Private Sub start_load_property_group()
        If bgwLoad_property_group.IsBusy = False Then
            bgwLoad_property_group.RunWorkerAsync()
        End If
    End Sub
    Private Sub start_load_property()
        If bgwLoad_property.IsBusy = False Then
            bgwLoad_property.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Requires a non-empty description of at most 100 characters, so 100 passes and 101 fails, and
    ''' requires some combobox item to be selected. The placeholder is a real item, so it passes
    ''' this check and its id -1 is sent as the group. Any exception counts as invalid.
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

            If cbeProperty_group_link.SelectedItem Is Nothing Then
                MsgBox("Var god välj en grupp.", MsgBoxStyle.Information, "Grupp")
                Return False
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - validate_property_fields, message: " + ex.Message)
            Return False
        End Try
        Return True
    End Function


End Class
