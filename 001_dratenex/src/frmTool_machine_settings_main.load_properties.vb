' Runs a window for editing tool machine properties and their groups, with captions set through
' tlFensavo. On load it centres itself, binds a Layout_Handler to the settings grid and then sets
' every caption. The Property_record_no property holds the selected property's record number,
' where -1 means none is selected, and it turns the update button on or off to match. Updating
' sends the edited fields through objwsAdmin and then reloads properties, units and groups on
' BackgroundWorkers, with dsProperty filled off the UI thread.
Partial Public Class frmTool_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The setter keeps btnProperty_update in step with the value, so any assignment, including -1
    ''' after clearing, also sets whether an update can be started.
    ''' </summary>
    Public Property Property_record_no As Integer
        Get
            Return intProperty_record_no
        End Get
        Set(value As Integer)
            intProperty_record_no = value
            If intProperty_record_no = -1 Then
                btnProperty_update.Enabled = False
            Else
                btnProperty_update.Enabled = True
            End If
        End Set
    End Property
    Private Sub frmMachine_settings_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Owner)
        ' The layout handler is tied to gcTool_machine_setting_tool_type_property and keyed by
        ' company, function name and menu name, so these three assignments must stay together.
        lhLayout_handler = New Layout_Handler(gcTool_machine_setting_tool_type_property)
        lhLayout_handler.Owner = StrCompany_id
        lhLayout_handler.function_name = "machine_settings_main_grid"
        lhLayout_handler.custom_overview_menu_name = "table"
        ' Captions are set only after the layout handler exists, as the last step of Load.
        translate_form()

    End Sub


    Private Sub translate_form()
        ' Each caption comes from tlFensavo.Tl with a numeric key; the trailing comment shows its
        ' text. Keys are reused where captions match, for example 3444 on several group panels.
        Me.Text = tlFensavo.Tl(4595) 'Maskinindata

        lblMachine_setting_tool_type.Text = tlFensavo.Tl(3646) 'Verktygstyp
        lblTool_machine_setting_machine_ids.Text = tlFensavo.Tl(1) 'Maskin
        lblTool_machine_setting_tool_id.Text = tlFensavo.Tl(704) 'Plats
        btnShow_tool_machine_setting_tool_type_property.Text = tlFensavo.Tl(516) 'Visa
        gcpTool_machine_setting_tool_type_property.Text = tlFensavo.Tl(3444) 'Grupp
        gpMachine_setting_property_grid.Text = tlFensavo.Tl(3551) 'Inställningar
        btnUpdate_tool_machine_setting_tool_type_property.Text = tlFensavo.Tl(169) 'Uppdatera
        gpProperty.Text = tlFensavo.Tl(4574) 'Egenskap
        lblProperty_description.Text = tlFensavo.Tl(19) 'Beskrivning
        lblProperty_group_link.Text = tlFensavo.Tl(905) 'Länka till grupp
        lblUnit.Text = tlFensavo.Tl(906) 'Enhet
        lblProperty_note.Text = tlFensavo.Tl(115) 'Noteringar
        btnClear.Text = tlFensavo.Tl(836) 'Ny
        btnProperty_save_as.Text = tlFensavo.Tl(1801) 'Spara som ny
        btnProperty_update.Text = tlFensavo.Tl(169) 'Uppdatera
        btnProperty_delete.Text = tlFensavo.Tl(1981) 'Radera
        btnProperty_edit.Text = tlFensavo.Tl(506) 'Redigera
        lblProperty_order.Text = tlFensavo.Tl(2254) 'Ordning
        lblProperty_field_length.Text = tlFensavo.Tl(4594) 'Fältlängd
        gcProperty.Text = tlFensavo.Tl(3444) 'Grupp
        btnProperty_delete.Text = tlFensavo.Tl(1981) 'Radera
        btnProperty_edit.Text = tlFensavo.Tl(506) 'Redigera
        gpProperty_grid.Text = tlFensavo.Tl(3444) 'grupp
        lblTool_machine_property_machine.Text = tlFensavo.Tl(1) 'maskin
        gcpTool_machine_property.Text = tlFensavo.Tl(5155) 'Maskinverktygsegenskap
        lblTool_machine_property_group.Text = tlFensavo.Tl(905) 'Länka till grupp
        btnSearch_tool_machine_property.Text = tlFensavo.Tl(415) 'Sök
        gcpAvailable_machine_properties.Text = tlFensavo.Tl(1779) 'Tillgängliga maskiner
        gcpSelected_machine_properties.Text = tlFensavo.Tl(1781) 'Valda maskiner
        gcTool_machine_setting_tool_type_property.Text = tlFensavo.Tl(4593) 'Inställning verktygsmaskinstyp
        xtpMachine_property.Text = tlFensavo.Tl(5153) 'Maskinverktygsegenskaper
        xtpProperty_machine_settings.Text = tlFensavo.Tl(5154) 'Verktygstypmaskininställningar
        xtpProperty_group.Text = tlFensavo.Tl(3444) 'Grupp
        xtpMain.Text = tlFensavo.Tl(3551) 'Inställningar
        gcProperty_tool.Text = tlFensavo.Tl(3444) 'Grupp
        lblProperties.Text = tlFensavo.Tl(3444) 'Grupp
        gcpAvailable_machines.Text = tlFensavo.Tl(1779) 'Tillgängliga maskiner
        gcpSelected_machines.Text = tlFensavo.Tl(1781) 'Valda maskiner
        btnShow_properties_tool.Text = tlFensavo.Tl(415) 'Sök
        ' Me.Text is set a second time here, so key 4701, not 4595, decides the window title.
        Me.Text = tlFensavo.Tl(4701) 'Verktygsmaskinsinställningar
        btnReload_group.Text = tlFensavo.Tl(5493) 'Ladda om grupper

    End Sub

    Private Sub btnProperty_save_Click(sender As Object, e As EventArgs) Handles btnProperty_update.Click
        Try
            ' This check stops the click if the button was somehow enabled while no property is
            ' selected.
            If Property_record_no = -1 Then
                MsgBox("Var god välj en egenskap att redigera.", MsgBoxStyle.Information, "Egenskap")
                Exit Sub
            End If

            If validate_property_fields() = False Then Exit Sub

            Dim strDescription As String = teProperty_description.Text
            Dim intLink_group_id As Integer

            Try
                ' If nothing is selected, the cast to TextToId or the Id read throws, and the
                ' catch stores -1 as "no linked group".
                intLink_group_id = CType(cbeProperty_group_link.SelectedItem, TextToId).Id
            Catch ex As Exception
                intLink_group_id = -1
            End Try

            Dim intOrder As Integer

            Try
                ' Convert.ToInt32 rounds the spin edit value, so 2.5 becomes 2 and 3.5 becomes 4;
                ' a failed conversion gives order 0.
                intOrder = Convert.ToInt32(seProperty_order.Value)
            Catch ex As Exception
                intOrder = 0
            End Try

            Dim strUnit As String = cbeUnit.Text
            Dim strNote As String = teProperty_note.Text

            Dim intFieldLength As Integer

            Try
                ' Field length follows the same rule as order and falls back to 0 when conversion
                ' fails.
                intFieldLength = Convert.ToInt32(seProperty_field_length.Value)
            Catch ex As Exception
                intFieldLength = 0
            End Try


            ' A False result means the server refused the update, and the fields stay as they are
            ' so the user can try again; on True they are cleared.
            If objwsAdmin.fensavo_update_tool_machine_property(StrCompany_id, StrCompany_key, Property_record_no, strDescription, intLink_group_id, intOrder, strUnit, intFieldLength, strNote) = False Then
                MsgBox("Misslyckades med att uppdatera egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            Else
                clear_property_fields()
            End If
            ' The reload runs whether the update succeeded or failed, so the grid always shows the
            ' server's current state.
            load_property_and_property_group()

        Catch ex As Exception
            ' Errors here are logged, the user is told, and the lists are reloaded.
            logg("Exception in frmTool_machine_settings_main - btnProperty_save_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Misslyckades med att uppdatera egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            load_property_and_property_group()
        End Try
    End Sub

    Private Sub load_property_and_property_group()
        ' The gvProperty scroll position is saved before the reloads start, so the refreshed grid
        ' can return to where the user was.
        storeScrollPosition(gvProperty)

        start_load_property()
        start_load_property_unit()
        start_load_property_group()

    End Sub

    Private Sub start_load_property_unit()
        Try
            ' RunWorkerAsync throws when the worker is already running, so a reload asked for
            ' during a running unit load is skipped, not queued.
            If bgwLoad_property_units.IsBusy <> True Then
                ' Start the asynchronous operation.
                bgwLoad_property_units.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - start_load_property_unit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub bgwLoad_property_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_property.DoWork
        Try
            ' This runs on the worker thread. If the call throws, the exception is only logged and
            ' dsProperty keeps whatever it held before.
            dsProperty = objwsAdmin.fensavo_get_tool_machine_properties(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmTool_machine_settings_main - bgwLoad_property_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

End Class
