' Sets up a form for editing machine properties and saves those edits through the admin web
' service. On load it centers the form, attaches a per-user layout handler to the property grid,
' translates the captions and fills the fixed data-source choices. Property_record_no is the
' selection state: -1 means no property is chosen and keeps the update button disabled. The update
' handler reads each editing field, falling back to a default when a field cannot be read, and
' sends them to the service. After the save it starts background workers that reload the
' properties, groups and units into the form's shared datasets.
Partial Public Class frmMachine_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents so this form can handle the handler's events with Handles clauses. It
    ''' stays Nothing until the Load handler creates it.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' The value -1 means that no property is selected. The setter keeps the update button in step
    ''' with this: any other value, including 0, enables the button.
    ''' </summary>
    Public Property Property_record_no() As Integer
        Get
            Return intProperty_record_no
        End Get
        Set(ByVal value As Integer)
            intProperty_record_no = value

            ' Example: setting 5 enables btnProperty_update, and setting -1 disables it again.
            If intProperty_record_no = -1 Then
                Me.btnProperty_update.Enabled = False
            Else
                Me.btnProperty_update.Enabled = True
            End If


        End Set
    End Property

    Private Sub frmMachine_settings_main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        CenterForm(Me, Me.Owner)
        ' The handler is bound to the grid first. Owner and function_name then tell it which
        ' user's stored layout, and which grid's layout, to use.
        lhLayout_handler = New Layout_Handler(gcMachine_machine_setting_machine_type_property) 'Use default value as we are loading user layout here.
        lhLayout_handler.Owner = usFensavo.Username

        lhLayout_handler.function_name = "part_settings_main_grid"
        lhLayout_handler.custom_overview_menu_name = "table"

        ' Captions are translated before the combo items are filled. The Manual and Checklist
        ' items use the same Tl lookups.
        translate_form()

        load_static_comboboxes()
        listManager.LoadLists()

    End Sub
    ''' <summary>
    ''' The ids 0, 1 and 2 on these items (Manual, Checklist, SQL) are the values the update handler
    ''' sends to the service as the data-source id.
    ''' </summary>
    Private Sub load_static_comboboxes()

        ' Clearing first means that a repeated call does not add duplicate entries.
        cbeData_source.Properties.Items.Clear()
        Me.cbeData_source.Properties.Items.Add(New TextToId(tlFensavo.Tl(5013), 0)) 'Manual
        Me.cbeData_source.Properties.Items.Add(New TextToId(tlFensavo.Tl(460), 1)) 'Checklist
        Me.cbeData_source.Properties.Items.Add(New TextToId("SQL", 2)) 'SQL

        Me.cbeData_source.SelectedItem = 0

    End Sub

    Private Sub translate_form()
        ' If any lookup or assignment throws, the captions after it keep their designer text. The
        ' error is only logged.
        Try

            Me.gpMachine_setting_property_grid.Text = tlFensavo.Tl(3551) 'Egenskap
            Me.gpProperty_grid.Text = tlFensavo.Tl(3551) 'Egenskap
            Me.xtpMain.Text = tlFensavo.Tl(3551) 'Egenskap
            Me.Text = tlFensavo.Tl(4711)
            Me.gcpMachine_stting_part_type_property.Text = tlFensavo.Tl(3444) 'Emne egenskap
            Me.lblMachine_setting_machine_type.Text = tlFensavo.Tl(3646) 'Maskin type
            Me.lblMachine_setting_machine_id.Text = tlFensavo.Tl(1) 'Maskin
            Me.btnShow_machine_machine_setting_machine_type_property.Text = tlFensavo.Tl(516) 'Visa
            Me.btnUpdate_machine_setting_part_type_property.Text = tlFensavo.Tl(169) 'Spara
            Me.btnProperty_update.Text = tlFensavo.Tl(169) 'Spara
            Me.btnClear.Text = tlFensavo.Tl(836) 'Rensa
            Me.btnProperty_save_as.Text = tlFensavo.Tl(1801) 'Spara som 
            Me.btnProperty_delete.Text = tlFensavo.Tl(1981) 'Radera
            Me.btnProperty_edit.Text = tlFensavo.Tl(506) 'Redigera
            Me.lblProperty_description.Text = tlFensavo.Tl(19) 'Beskrivning
            Me.lblProperty_group_link.Text = tlFensavo.Tl(905) 'Grupp link
            Me.lblProperty_order.Text = tlFensavo.Tl(2254) 'Visningsordning
            Me.lblUnit.Text = tlFensavo.Tl(906) 'Enhet
            ' This assignment replaces the caption set on gpProperty_grid earlier in this method,
            ' so that group ends up with Tl(3444).
            Me.gpProperty_grid.Text = tlFensavo.Tl(3444) 'Emne egenskap
            Me.lblMachine_property_machine.Text = tlFensavo.Tl(1) 'Maskin
            Me.lblMachine_property_group.Text = tlFensavo.Tl(905) 'Grupp link
            Me.gcpSelected_machine_properties.Text = tlFensavo.Tl(1781) 'Valda egenskaper
            Me.gcpAvailable_machine_properties.Text = tlFensavo.Tl(1779) 'Tillgängliga egenskaper
            Me.btnSearch_machine_property.Text = tlFensavo.Tl(415) 'Sök
            Me.gcpPart_property.Text = tlFensavo.Tl(1)  'Maskin
            Me.gcProperty_parts.Text = tlFensavo.Tl(3444) 'part egenskap
            Me.lblProperties.Text = tlFensavo.Tl(3444) 'Egenskaper
            Me.btnShow_properties_parts.Text = tlFensavo.Tl(415) 'Sök
            Me.GroupControl2.Text = tlFensavo.Tl(1779) 'Tillgänliga maskiner
            Me.GroupControl3.Text = tlFensavo.Tl(1781) 'Valda maskiner
            Me.gpProperty.Text = tlFensavo.Tl(4574) 'Inmatning av egenskap
            Me.xtpProperty_group.Text = tlFensavo.Tl(3444) 'Emne egenskap
            Me.tabpProperty_parts_settings.Text = tlFensavo.Tl(3444) & " - " & tlFensavo.Tl(1) 'Emne egenskap - maskin
            Me.xtpPart_property.Text = tlFensavo.Tl(1) & " - " & tlFensavo.Tl(3444) 'Maskin - Emne egenskap
            Me.lblData_source.Text = tlFensavo.Tl(4869) 'Hämtningsmetod
            Me.lblChecklist.Text = tlFensavo.Tl(460) 'Kontrolllista
            Me.lblSql_query.Text = tlFensavo.Tl(4132) 'SQL fråga
            Me.btnReload_group.Text = tlFensavo.Tl(5493) 'Fortsätt förflla vald checklista efter urval
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - translate_form, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler is wired to btnProperty_update, even though its name says save.
    ''' </summary>
    Private Sub btnProperty_save_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnProperty_update.Click
        Try
            ' Even though the button is disabled for -1, this check also stops the handler
            ' whenever it runs without a selection.
            If Property_record_no = -1 Then
                MsgBox("Var god välj en egenskap att redigera.", MsgBoxStyle.Information, "Egenskap")
                Exit Sub
            End If

            ' When validation fails, this handler exits without showing a message of its own.
            If validate_property_fields() = False Then
                Exit Sub
            End If

            Dim strDescription As String = teProperty_description.Text
            Dim intProperty_group_id As Integer
            ' If no item is selected, the cast yields Nothing and reading .Id throws. The handler
            ' catches that and uses a fallback: group -1 here, order 0, data source 0 (Manual),
            ' query -1 and checklist -1.
            Try
                intProperty_group_id = CType(cbeProperty_group_link.SelectedItem, TextToId).Id 'grupp id
            Catch
                intProperty_group_id = -1
            End Try

            Dim intProperty_order As Integer
            Try
                ' Convert.ToInt32 on a Decimal rounds to the nearest integer, and halves go to the
                ' even neighbour: 3.5 becomes 4 and 2.5 becomes 2.
                intProperty_order = Convert.ToInt32(Me.seProperty_order.Value)
            Catch
                intProperty_order = 0
            End Try
            Dim strUnit As String = cbeUnit.Text
            Dim intData_source_id As Integer
            Try
                intData_source_id = CType(cbeData_source.SelectedItem, TextToId).Id
            Catch
                intData_source_id = 0
            End Try

            Dim intQuery_profile_id As Integer
            Try
                intQuery_profile_id = CType(cbeQuery.SelectedItem, TextToId).Id
            Catch
                intQuery_profile_id = -1
            End Try

            Dim intChecklist_id As Integer
            Try
                intChecklist_id = CType(cbeChecklist.SelectedItem, TextToId).Id
            Catch
                intChecklist_id = -1
            End Try

            ' The service reports the outcome as a Boolean, and a False result is shown to the
            ' user below.
            Dim bolSuccess As Boolean = objwsAdmin.fensavo_update_machine_machine_property_16_1_107(StrCompany_id, StrCompany_key, Property_record_no, strDescription, intProperty_group_id, intProperty_order, strUnit, intData_source_id, intChecklist_id, intQuery_profile_id)

            If bolSuccess = False Then
                MsgBox("Misslyckades med att uppdatera egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            Else
                ' The fields are cleared only on success, so a failed update leaves the input in
                ' place for another try.
                clear_property_fields()
            End If

            ' The lists are reloaded after either outcome, and the catch block below reloads them
            ' as well.
            load_property_and_property_group()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_save_Click, message: " & ex.Message)
            MsgBox("Misslyckades med att uppdatera egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            load_property_and_property_group()
        End Try
    End Sub

    ''' <summary>
    ''' This starts the three reloads one after another. Each runs on its own background worker.
    ''' </summary>
    Private Sub load_property_and_property_group()
        start_load_property()
        start_load_property_group()
        start_load_property_unit()
    End Sub
    Private Sub start_load_property_unit()
        Try
            ' Calling RunWorkerAsync on a busy worker throws, so a reload asked for while one is
            ' running is skipped rather than queued.
            If bgwLoad_property_units.IsBusy = False Then
                bgwLoad_property_units.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - start_load_property_unit, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This runs on a worker thread. If the service call fails, the error is logged and
    ''' dsProperty_group keeps whatever it held before.
    ''' </summary>
    Private Sub bgwLoad_property_group_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property_group.DoWork
        Try
            dsProperty_group = objwsAdmin.fensavo_get_setting_property_group(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_group_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This runs on a worker thread and fills dsProperty. If the call fails, the error is logged
    ''' and the previous dataset stays in place.
    ''' </summary>
    Private Sub bgwLoad_property_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property.DoWork
        Try
            dsProperty = objwsAdmin.fensavo_get_machine_machine_properties(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_DoWork, message: " & ex.Message)
        End Try
    End Sub
End Class
