' Event handlers on the admin form for production settings. They move stop reasons and machines
' between paired list boxes, open admin sub-screens from menu clicks, owner-draw color pickers
' with a swatch beside each name, and fill combo boxes for reset events, reset codes and machine
' actions. Most menu handlers follow one pattern: the form-level user-control field is created and
' docked into its tab page on the first click, then reused, and each click selects that tab and
' calls the control's reset or load method. Handlers with a Try block log failures, leave a
' breadcrumb and notify Bugsnag instead of rethrowing.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraScheduler
Imports Newtonsoft.Json.Linq
Imports Okuma.ToolDataSystem.ToolInventorySystem


Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each control stays Nothing until its menu item is first clicked. After that the same
    ''' instance lives for the form's lifetime, so anything held inside a control survives switching
    ''' tabs unless its handler resets or reloads it.
    ''' </summary>
    Dim ucInternal_activity_machine As ucInternal_activity_machine
    Dim ucInternal_activity_user As ucInternal_activity_user
    Dim ucProcess_group_values As ucAdmin_process_group_values
    Dim ucOPC_actions As ucOPC_actions
    Dim ucOPC_action_item As ucOPC_action_item
    Dim ucTranslation As ucFensavo_Translations
    Dim ucTool_structures As ucTool_structures
    Dim ucRecipes As ucRecipes

    ''' <summary>
    ''' Moves every entry from the standard stop-reason list into the selected list, skipping any
    ''' that the selected list already holds.
    ''' </summary>
    Private Sub btnMachine_stop_reasons_select_all_Click(sender As Object, e As EventArgs) Handles btnMachine_stop_reasons_select_all.Click
        Try
            Dim selected As List(Of Object) = New List(Of Object)
            Dim item As Object
            Dim addp As Boolean = False
            Dim _item_str As String

            ' The items are copied into a separate list first because the loop below removes items
            ' from lstStandard_stop_reasons, and a collection cannot be changed while it is being
            ' enumerated.
            For Each item In lstStandard_stop_reasons.Items
                selected.Add(item)
            Next

            For Each item In selected
                _item_str = CType(item, String)
                ' A linear search of the target list, compared as strings. For example, if "Setup"
                ' is already selected, it is not added a second time, but it is still removed from
                ' the standard list, so it ends up listed once.
                For Each non_mapped_item In lstSelected_stop_reasons.Items
                    If (non_mapped_item = _item_str) Then
                        addp = True
                        Exit For
                    End If
                Next
                If Not addp Then
                    lstSelected_stop_reasons.Items.Add(item)
                Else
                    ' The flag must be cleared after a duplicate. Otherwise every later item would
                    ' also be treated as a duplicate and dropped from both lists.
                    addp = False
                End If
                lstStandard_stop_reasons.Items.Remove(item)
            Next

            ' Clears any highlight left on either list, so the moved entries are not shown as
            ' selected.
            lstSelected_stop_reasons.SelectedItems.Clear()
            lstStandard_stop_reasons.SelectedItems.Clear()

        Catch ex As Exception
            logg("Errors occurred in btnMachine_stop_reasons_select_all_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_stop_reasons_select_all_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the select-all handler: every selected stop reason goes back to the standard list,
    ''' with the same snapshot and duplicate check.
    ''' </summary>
    Private Sub btnMachine_stop_reasons_deselect_all_Click(sender As Object, e As EventArgs) Handles btnMachine_stop_reasons_deselect_all.Click
        Try
            Dim selected As List(Of Object) = New List(Of Object)
            Dim item As Object
            Dim addp As Boolean = False
            Dim _item_str As String

            For Each item In lstSelected_stop_reasons.Items
                selected.Add(item)
            Next

            For Each item In selected
                _item_str = CType(item, String)
                For Each mapped_item In lstStandard_stop_reasons.Items
                    If (mapped_item = _item_str) Then
                        addp = True
                        Exit For
                    End If
                Next
                If Not addp Then
                    lstStandard_stop_reasons.Items.Add(item)
                Else
                    addp = False
                End If
                lstSelected_stop_reasons.Items.Remove(item)
            Next

            lstSelected_stop_reasons.SelectedItems.Clear()
            lstStandard_stop_reasons.SelectedItems.Clear()

        Catch ex As Exception
            logg("Errors occurred in btnMachine_stop_reasons_deselect_all_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_stop_reasons_deselect_all_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Moves every machine from the available list to the selected list. The move runs inside the
    ''' loop over cbxStop_reason_machines entries, so it only happens when that combo has at least
    ''' one non-Nothing entry. The first such entry moves everything, and later passes find the
    ''' available list already empty.
    ''' </summary>
    Private Sub btnMachine_specific_stop_select_all_Click(sender As Object, e As EventArgs) Handles btnMachine_specific_stop_select_all.Click
        Try
            If Not cbxStop_reason_machines.Items Is Nothing Then
                For Each selected_machine As KeyText In cbxStop_reason_machines.Items
                    If Not selected_machine Is Nothing Then
                        Dim selected As List(Of Object) = New List(Of Object)
                        Dim machine As KeyText
                        Dim item As KeyText
                        For Each machine In lbxStop_reason_available_machines.Items
                            selected.Add(machine)
                        Next
                        ' Items are taken from the snapshot, so removing them from
                        ' lbxStop_reason_available_machines does not disturb the enumeration.
                        For Each item In selected

                            lbxStop_reason_available_machines.Items.Remove(item)
                            lbxStop_reason_selected_machines.Items.Add(item)
                        Next
                    Else
                        ' This box is shown once for each Nothing entry in the combo, so several
                        ' Nothing entries produce several boxes.
                        MsgBox(tlFensavo.Tl(2314) & "." & tlFensavo.Tl(2315), MsgBoxStyle.Information, tlFensavo.Tl(2319))
                    End If
                Next
            Else
                MsgBox(tlFensavo.Tl(2316) & " " & tlFensavo.Tl(2317), MsgBoxStyle.Information, tlFensavo.Tl(2319))
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - btnStop_reason_select_machines_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStop_reason_select_machines_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the machine select-all: every selected machine is returned to the available list,
    ''' under the same combo-entry loop.
    ''' </summary>
    Private Sub btnMachine_specific_stop_deselect_all_Click(sender As Object, e As EventArgs) Handles btnMachine_specific_stop_deselect_all.Click
        Try
            If Not cbxStop_reason_machines.Items Is Nothing Then
                For Each selected_machine As KeyText In cbxStop_reason_machines.Items
                    If Not selected_machine Is Nothing Then
                        Dim selected As List(Of Object) = New List(Of Object)
                        Dim machine As KeyText
                        Dim item As KeyText
                        For Each machine In lbxStop_reason_selected_machines.Items
                            selected.Add(machine)
                        Next
                        ' Adding before removing is harmless here, because the loop reads the
                        ' snapshot and not the list being changed.
                        For Each item In selected
                            lbxStop_reason_available_machines.Items.Add(item)
                            lbxStop_reason_selected_machines.Items.Remove(item)
                        Next
                    Else
                        MsgBox(tlFensavo.Tl(2314) & "." & tlFensavo.Tl(2315), MsgBoxStyle.Information, tlFensavo.Tl(2319))
                    End If
                Next
            Else
                MsgBox(tlFensavo.Tl(2316) & " " & tlFensavo.Tl(2317), MsgBoxStyle.Information, tlFensavo.Tl(2319))
            End If
        Catch ex As Exception
            logg("Exception in frmAdmin - btnStop_reason_deselect_machines_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStop_reason_deselect_machines_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' On every click the control is cleared before load_groups runs, so the group list is rebuilt
    ''' from scratch rather than appended to.
    ''' </summary>
    Private Sub ProcessValuesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiProcess_value_group.Click
        If ucProcess_group_values Is Nothing Then
            ucProcess_group_values = New ucAdmin_process_group_values
            ucProcess_group_values.Dock = DockStyle.Fill
            tabpProcess_group_values.Controls.Add(ucProcess_group_values)
        End If
        ucProcess_group_values.clear_form()
        ucProcess_group_values.load_groups()
        tabAdmin.SelectedTab = tabpProcess_group_values
    End Sub
    ''' <summary>
    ''' Lazily creates the machine internal-activity control, selects its tab, then loads it.
    ''' </summary>
    Private Sub MachineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_machine.Click
        Try

            If ucInternal_activity_machine Is Nothing Then
                ucInternal_activity_machine = New ucInternal_activity_machine
                tabpInternal_activities_machine.Controls.Add(ucInternal_activity_machine)
                ucInternal_activity_machine.Dock = DockStyle.Fill
            End If
            tabAdmin.SelectedTab = tabpInternal_activities_machine

            ' Both properties are set on every click and before load_form, so each load runs with
            ' them already True.
            ucInternal_activity_machine.May_Perform = True
            ucInternal_activity_machine.header = True
            ucInternal_activity_machine.load_form()

        Catch ex As Exception
            logg("Exception in frmAdmin - MachineToolStripMenuItem_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - MachineToolStripMenuItem_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' A new window is built on each call, so several can be open at once. Show(Me) makes this form
    ''' the owner, which keeps the window in front of frmAdmin and closes it together with frmAdmin.
    ''' </summary>
    Private Sub tsmiProduction_settings_parts_Click(sender As Object, e As EventArgs)
        Try
            Dim frm As frmPart_settings_main = New frmPart_settings_main
            frm.Show(Me)
        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiProduction_settings_parts_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiProduction_settings_parts_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Same behaviour as the parts settings handler, but for the machine settings window.
    ''' </summary>
    Private Sub tsmiProduction_settings_machines_Click(sender As Object, e As EventArgs)
        Try
            Dim frm As frmMachine_settings_main = New frmMachine_settings_main
            frm.Show(Me)
        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiProduction_settings_machines_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiProduction_settings_machines_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Owner-draws each color entry as an optional swatch followed by its text. For bounds X=0,
    ''' Y=20, Height=20, the swatch fills (2, 22) with size 18×15, and the text starts at X=38
    ''' (0+18+20), Y=20.
    ''' </summary>
    Private Sub cmbProcess_values_livedata_color_DrawItem(sender As Object, e As DrawItemEventArgs) Handles cmbProcess_values_livedata_color.DrawItem
        Dim font_size As Single = 10
        Dim bounds As Rectangle
        Dim this_font As Font
        Dim font_family As FontFamily
        Dim str_this_color As String = ""
        Dim color_size As Integer = 18
        font_family = FontFamily.GenericSansSerif
        ' Index -1 is raised when there is no item to paint, so nothing is drawn in that case.
        If e.Index <> -1 AndAlso Not cmbProcess_values_livedata_color.Items(e.Index) Is Nothing Then
            ' The item's text is mapped to a color name through get_KPI_color. That name is then
            ' passed to Color.FromName.
            str_this_color = modShared.get_KPI_color(cmbProcess_values_livedata_color.Items(e.Index))
            this_font = New Font(font_family, font_size, FontStyle.Regular)
            ' The entry whose text is Tl(1167) gets no swatch. This is the same entry that
            ' cmbProcess_values_livedata_color_load_colors appends as the default.
            If str_this_color <> tlFensavo.Tl(1167) Then
                bounds = New Rectangle()
                bounds.X = e.Bounds.X + 2
                bounds.Y = e.Bounds.Y + 2
                bounds.Width = color_size
                bounds.Height = e.Bounds.Height - 5
                Using swatch_brush As New SolidBrush(Color.FromName(str_this_color))
                    e.Graphics.FillRectangle(swatch_brush, bounds)
                End Using
            End If
            e.Graphics.DrawString(cmbProcess_values_livedata_color.Items(e.Index), this_font, Brushes.Black, e.Bounds.X + color_size + 20, e.Bounds.Y)
            ' The font is created on every draw, so it is disposed here to avoid leaking a GDI
            ' handle per painted item.
            this_font.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Fills the live-data color combo and selects the Tl(1167) entry as its default.
    ''' </summary>
    Private Sub cmbProcess_values_livedata_color_load_colors()
        If Not load_KPI_color(cmbProcess_values_livedata_color) Then
            ' If load_KPI_color fails, the user is told and the form is disabled, but execution
            ' continues below.
            MsgBox(tlFensavo.Tl(2188) & "[cmbStopreason_color]." & vbCrLf & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
            disable_form("")
        End If
        ' This entry is appended whether or not the load succeeded, so it is always present and
        ' sits after the loaded colors.
        cmbProcess_values_livedata_color.Items.Add(tlFensavo.Tl(1167))
        If cmbProcess_values_livedata_color.Items.Count > 0 Then cmbProcess_values_livedata_color.SelectedItem = tlFensavo.Tl(1167)
    End Sub
    ''' <summary>
    ''' Lazily creates the user internal-activity control, selects its tab and reloads it on every
    ''' click.
    ''' </summary>
    Private Sub tsmiInternal_activities_user_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_user.Click
        If ucInternal_activity_user Is Nothing Then
            ucInternal_activity_user = New ucInternal_activity_user
            tabpInternal_activities_user.Controls.Add(ucInternal_activity_user)
            ucInternal_activity_user.Dock = DockStyle.Fill
        End If
        tabAdmin.SelectedTab = tabpInternal_activities_user
        ucInternal_activity_user.load_form()
    End Sub
    ''' <summary>
    ''' Delegates entirely to reload_version_info.
    ''' </summary>
    Private Sub btnVersion_management_update_reload_list_Click(sender As Object, e As EventArgs) Handles btnVersion_management_update_reload_list.Click
        reload_version_info()
    End Sub
    ''' <summary>
    ''' reset_form runs on every click, after the tab is selected, so the actions screen always
    ''' opens in its initial state.
    ''' </summary>
    Private Sub ProcessActionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiProcess_actions.Click
        If ucOPC_actions Is Nothing Then
            ucOPC_actions = New ucOPC_actions
            ucOPC_actions.Dock = DockStyle.Fill
            tabpOPC_actions.Controls.Add(ucOPC_actions)

        End If
        tabAdmin.SelectedTab = tabpOPC_actions
        ucOPC_actions.reset_form()
    End Sub
    ''' <summary>
    ''' Same lazy-create, select and reset sequence as the process actions handler, for the
    ''' action-items control.
    ''' </summary>
    Private Sub ProcessActionItemsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiProcess_action_items.Click
        If ucOPC_action_item Is Nothing Then
            ucOPC_action_item = New ucOPC_action_item
            ucOPC_action_item.Dock = DockStyle.Fill
            tabpOPC_action_items.Controls.Add(ucOPC_action_item)
        End If
        tabAdmin.SelectedTab = tabpOPC_action_items
        ucOPC_action_item.reset_form()
    End Sub
    ''' <summary>
    ''' Returns True only if all three items were added and the first was selected. In VB, assigning
    ''' to the function name sets the return value, so an exception leaves it False.
    ''' </summary>
    Private Function load_cmb_reset_events(combobox As ComboBox) As Boolean
        load_cmb_reset_events = False
        Try
            combobox.Items.Clear()
            ' The IDs 1 to 3 are fixed here. Code that reads the chosen TextToID gets one of these
            ' IDs, not a database key.
            combobox.Items.Add(New TextToID(1, tlFensavo.Tl(580)))
            combobox.Items.Add(New TextToID(2, tlFensavo.Tl(4417)))
            combobox.Items.Add(New TextToID(3, tlFensavo.Tl(4497)))

            combobox.SelectedIndex = 0

            load_cmb_reset_events = True
        Catch ex As Exception
            logg("Exception in frmAdmin - load_cmb_reset_events, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_cmb_reset_events")
            bugsnagClient.Notify(ex)
        End Try
    End Function
    ''' <summary>
    ''' Fills a combo with stop codes from the web service, preceded by a placeholder entry.
    ''' </summary>
    Private Function load_cmb_reset_codes(combobox As ComboBox) As Boolean
        load_cmb_reset_codes = False
        Dim ds As DataSet = New DataSet
        Try
            combobox.Items.Clear()
            ' The empty DataSet created above is replaced by the service result. It only matters
            ' if the call throws.
            ds = objws.fensavo_get_functions(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                ' The placeholder uses ID -1 and the same Tl(580) label as the first reset event.
                ' A selected ID of -1 therefore means no real code was chosen.
                combobox.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                For Each row As DataRow In ds.Tables(0).Rows
                    combobox.Items.Add(New TextToID(row("stop_code"), row("stop_description")))
                Next

                combobox.SelectedIndex = 0
            End If

            ' Returns True even when ds_is_valid rejects the data. In that case the combo is left
            ' empty with no selection, and only an exception yields False.
            load_cmb_reset_codes = True
        Catch ex As Exception
            logg("Exception in frmAdmin - load_cmb_reset_codes, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_cmb_reset_codes")
            bugsnagClient.Notify(ex)
        End Try
    End Function
    ''' <summary>
    ''' Fills a combo with OPC actions: a -1 placeholder followed by one entry per row that has both
    ''' a record number and a name.
    ''' </summary>
    Private Function load_cmb_actions(combobox As ComboBox) As Boolean
        load_cmb_actions = False
        Try
            combobox.Items.Clear()
            Dim ds As DataSet = objwsAdmin.fensavo_get_machine_opc_action_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                combobox.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
                For Each row As DataRow In ds.Tables(0).Rows
                    ' DBNull is turned into a value that the check below rejects. For example, a
                    ' row with a null record_no and action_name "Spindle" becomes -1 and is
                    ' skipped. A row with record_no 7 and an empty name is skipped as well.
                    Dim record_no As Integer = IIf(IsDBNull(row("record_no")), -1, row("record_no"))
                    Dim action_name As String = IIf(IsDBNull(row("action_name")), "", row("action_name"))
                    ' VB's And evaluates both sides, which is harmless here because both are plain
                    ' comparisons.
                    If ((Not record_no = -1) And (Not action_name = "")) Then combobox.Items.Add(New TextToID(record_no, action_name))
                Next
            End If

            ' The guard matters because an invalid dataset leaves the combo empty, and setting
            ' SelectedIndex to 0 on an empty list would throw.
            If combobox.Items.Count > 0 Then combobox.SelectedIndex = 0

            load_cmb_actions = True
        Catch ex As Exception
            logg("Exception in frmAdmin - load_cmb_actions, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_cmb_actions")
            bugsnagClient.Notify(ex)
        End Try
    End Function
    ''' <summary>
    ''' Unlike the other menu handlers, no reset or load is called, so the translations control
    ''' keeps whatever it showed last time.
    ''' </summary>
    Private Sub tsmiTranslations_Click(sender As Object, e As EventArgs) Handles tsmiTranslations.Click
        If ucTranslation Is Nothing Then
            ucTranslation = New ucFensavo_Translations
            ucTranslation.Dock = DockStyle.Fill
            tabpAdmin_translations.Controls.Add(ucTranslation)
        End If
        tabAdmin.SelectedTab = tabpAdmin_translations
    End Sub
    ''' <summary>
    ''' Lazily creates the tool-structures control, selects its tab and reloads it.
    ''' </summary>
    Private Sub tsmiTool_structure_Click(sender As Object, e As EventArgs) Handles tsmiTool_structure.Click
        If ucTool_structures Is Nothing Then
            ucTool_structures = New ucTool_structures
            ucTool_structures.Dock = DockStyle.Fill
            tabpTool_structures.Controls.Add(ucTool_structures)
        End If
        tabAdmin.SelectedTab = tabpTool_structures
        ' The field is always set by this point, so the Nothing check never skips the reload.
        If Not ucTool_structures Is Nothing Then ucTool_structures.reload_form()
    End Sub
    ''' <summary>
    ''' The DevExpress counterpart of the live-data color painter. Items here are TextToValue
    ''' objects, whose value field holds the color name and whose text field holds the label.
    ''' </summary>
    Private Sub cmbStopreason_group_color_DrawItem(sender As Object, e As DevExpress.XtraEditors.ListBoxDrawItemEventArgs) Handles cmbStopreason_group_color.DrawItem
        Dim font_size As Single = 10
        Dim bounds As Rectangle
        Dim this_font As Font
        Dim font_family As FontFamily
        Dim str_this_color As String = ""
        Dim color_size As Integer = 18
        font_family = FontFamily.GenericSansSerif
        If e.Index <> -1 AndAlso Not cmbStopreason_group_color.Properties.Items(e.Index) Is Nothing Then
            str_this_color = CType(cmbStopreason_group_color.Properties.Items(e.Index), TextToValue).value

            this_font = New Font(font_family, font_size, FontStyle.Regular)
            ' This combo compares against the literal "Automatic", not against a translated
            ' string, so its no-swatch entry is recognised by the stored value whatever the
            ' display language.
            If str_this_color <> "Automatic" Then
                bounds = New Rectangle()
                bounds.X = e.Bounds.X + 2
                bounds.Y = e.Bounds.Y + 2
                bounds.Width = color_size
                bounds.Height = e.Bounds.Height - 5
                Using swatch_brush As New SolidBrush(Color.FromName(str_this_color))
                    e.Graphics.FillRectangle(swatch_brush, bounds)
                End Using
            End If
            e.Graphics.DrawString(CType(cmbStopreason_group_color.Properties.Items(e.Index), TextToValue).text, this_font, Brushes.Black, e.Bounds.X + color_size + 20, e.Bounds.Y)
            this_font.Dispose()

        End If
        ' Handled is set even when the index is -1, so the editor's default painting is suppressed
        ' for every item.
        e.Handled = True
    End Sub
    Private Sub SpinEdit5_EditValueChanged(sender As Object, e As EventArgs)
    End Sub
    ''' <summary>
    ''' Opens the calendar-recreation window without an owner, unlike the settings windows, so it is
    ''' not kept in front of or closed with frmAdmin.
    ''' </summary>
    Private Sub tsmiRecreate_calendar_Click(sender As Object, e As EventArgs) Handles tsmiRecreate_calendar.Click
        Dim frmRecreate_calendar As New frmRecreate_calendar
        Try
            frmRecreate_calendar.Show()
        Catch ex As Exception
            logg("Errors occurred in tsmiRecreate_calendar_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiRecreate_calendar_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' clear_form runs before the tab is shown, so the recipes screen opens empty on every click.
    ''' </summary>
    Private Sub tsmiRecipes_Click(sender As Object, e As EventArgs) Handles tsmiRecipes.Click
        If ucRecipes Is Nothing Then
            ucRecipes = New ucRecipes()
            ucRecipes.Dock = DockStyle.Fill
            tabpRecipes.Controls.Add(ucRecipes)
        End If
        ucRecipes.clear_form()
        tabAdmin.SelectedTab = tabpRecipes
    End Sub
End Class
