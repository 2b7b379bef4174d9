' Lists, creates and edits machine property definitions, and fills the combo boxes and grids that
' link machines, setting property groups and properties. Data is fetched on BackgroundWorker
' threads into form-level datasets and then shown by the RunWorkerCompleted handlers, which bind
' grids and rebuild combo item lists on the UI thread. Values a worker needs, such as the selected
' machine id and group, are copied from controls into fields before the worker starts. Each start
' routine skips the call while its worker is busy. Combo entries carry record ids through TextToId
' or TextToValue items, and reading them back falls to -1 or 0 when nothing usable is selected.
' Exceptions are caught in each method and passed to logg rather than raised.
Partial Public Class frmMachine_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub bgwLoad_property_group_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property_group.RunWorkerCompleted
        Try
            ' Rebuilds the group list after the group dataset arrives and passes
            ' intSelected_group, the id recorded by the SelectedIndexChanged handler, back in to
            ' be selected after the refill.
            load_property_group_link_combobox(intSelected_group)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_group_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
    Private Sub adjust_property_columns()
        Try
            ' Hides the four key and link columns and orders the visible ones as description 0,
            ' unit 1, group_description 2, view_order 3. Captions come from tlFensavo.Tl. A field
            ' name not listed here keeps whatever the grid gave it.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvProperty.Columns
                If col.FieldName = "record_no" Then
                    col.Visible = False
                End If
                If col.FieldName = "company_id" Then
                    col.Visible = False
                End If
                If col.FieldName = "description" Then
                    col.Caption = tlFensavo.Tl(19)
                    col.VisibleIndex = 0
                End If
                If col.FieldName = "property_group_record_link" Then
                    col.Visible = False
                End If

                If col.FieldName = "view_order" Then
                    col.Caption = tlFensavo.Tl(2254)
                    col.VisibleIndex = 3
                End If

                If col.FieldName = "group_description" Then
                    col.Caption = tlFensavo.Tl(905)
                    col.VisibleIndex = 2
                End If

                If col.FieldName = "group_order" Then
                    col.Visible = False
                End If

                If col.FieldName = "unit" Then
                    col.Caption = tlFensavo.Tl(906)
                    col.VisibleIndex = 1
                End If

            Next

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_property_columns, message: " & ex.Message)

        End Try
    End Sub


    ''' <summary>
    ''' The argument is handed straight to SelectedItem after the list is rebuilt. The default -1
    ''' matches the id of the placeholder entry added first.
    ''' </summary>
    Private Sub load_property_group_link_combobox(Optional intSelected As Integer = -1)
        Try
            Dim strlRecords As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
            strlRecords = cbeProperty_group_link.Properties.Items
            ' The clear runs before BeginUpdate, so any previous entries are gone even if the
            ' refill below fails.
            strlRecords.Clear()


            strlRecords.BeginUpdate()
            Try
                ' The placeholder always sits at index 0 with id -1, so reading the selection back
                ' yields -1 when no real group is chosen.
                strlRecords.Add(New TextToId("<" & tlFensavo.Tl(580) & ">", -1))

                If ds_is_valid(dsProperty_group) Then
                    For Each dr As DataRow In dsProperty_group.Tables(0).Rows
                        ' Rows with a null description or record_no are skipped, so each real
                        ' entry has both a caption and an id.
                        If Not IsDBNull(dr("description")) And Not IsDBNull(dr("record_no")) Then
                            strlRecords.Add(New TextToId(dr("description"), dr("record_no")))
                        End If
                    Next
                End If


            Finally
                ' EndUpdate sits in Finally so the collection leaves update mode even when adding
                ' a row throws.
                strlRecords.EndUpdate()

            End Try
            cbeProperty_group_link.SelectedItem = intSelected


        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_property_group_link, message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Binds the grid to the first table of dsProperty, or unbinds it when ds_is_valid rejects the
    ''' dataset so stale rows are not left on screen.
    ''' </summary>
    Private Sub load_properties()
        Try

            If ds_is_valid(dsProperty) Then
                gcProperty.DataSource = dsProperty.Tables(0)

            Else
                gcProperty.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("exception in frmMachine_settings_main - load_properties, message: " & ex.Message)
        End Try
    End Sub
    Private Sub bgwLoad_property_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_property.RunWorkerCompleted
        Try
            ' Binding must come before adjust_property_columns, because the columns being hidden
            ' and captioned only exist once the grid has a data source.
            load_properties()
            adjust_property_columns()

            ' When the dataset is not valid, cbxProperties is left with its previous items.
            If ds_is_valid(dsProperty) Then
                Dim strlRecords As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
                strlRecords = cbxProperties.Properties.Items
                strlRecords.Clear()

                strlRecords.BeginUpdate()
                Try
                    For Each dr As DataRow In dsProperty.Tables(0).Rows
                        ' Only description is checked for DBNull here. The record_no value is
                        ' taken as it stands, and no placeholder entry is added, so index 0 is the
                        ' first real property.
                        If Not IsDBNull(dr("description")) Then
                            strlRecords.Add(New TextToValue(dr("description"), dr("record_no")))
                        End If
                    Next
                Finally
                    strlRecords.EndUpdate()
                End Try
                cbxProperties.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_RunWorkerCompleted, message: " & ex.Message)
        End Try

    End Sub
    Private Sub frmMachine_settings_main_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try


            ' The load routines return at once. The results reach the controls later through the
            ' RunWorkerCompleted handlers.
            load_property_and_property_group()
            load_machine_property_machine_and_group()
            start_load_part_type_and_part_no()

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main_Shown, message: " & ex.Message)

        End Try
    End Sub
    Private Sub cbeProperty_group_link_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbeProperty_group_link.SelectedIndexChanged
        Try
            ' If nothing is selected, SelectedItem is Nothing and .Id throws; a non-TextToId item
            ' fails the cast. Either way the catch records -1.
            intSelected_group = CType(cbeProperty_group_link.SelectedItem, TextToId).Id
        Catch ex As Exception
            intSelected_group = -1

        End Try
    End Sub
    ''' <summary>
    ''' Resets the editor to a blank state: group -1 matches the placeholder id, and the data
    ''' source, query and checklist combos go back to their first entry.
    ''' </summary>
    Private Sub clear_property_fields()
        teProperty_description.Text = ""

        intSelected_group = -1
        cbeProperty_group_link.SelectedItem = -1
        seProperty_order.Value = 0

        ' Property_record_no is set to -1 here and gets a real value only in
        ' btnProperty_edit_Click.
        Property_record_no = -1

        cbeUnit.Text = ""
        cbeData_source.SelectedIndex = 0
        cbeQuery.SelectedIndex = 0
        cbeChecklist.SelectedIndex = 0
    End Sub
    Private Sub start_load_property_group()
        ' RunWorkerAsync throws InvalidOperationException on a busy worker. This guard drops the
        ' request instead of queuing it, so a load asked for during a running load does not
        ' happen.
        If Not bgwLoad_property_group.IsBusy Then
            bgwLoad_property_group.RunWorkerAsync()
        End If
    End Sub
    Private Sub start_load_property()
        If Not bgwLoad_property.IsBusy Then
            bgwLoad_property.RunWorkerAsync()
        End If
    End Sub
    Private Function validate_property_fields() As Boolean
        Try
            ' Description must be non-empty and at most 100 characters. A 101-character text is
            ' rejected, and one of exactly 100 passes.
            If String.IsNullOrEmpty(teProperty_description.Text) Then
                MsgBox("Var god ange en gruppbeskrivning.", MsgBoxStyle.Information, "Grupp")
                Return False
            Else
                If teProperty_description.Text.Length > 100 Then
                    MsgBox("Var god ange en gruppbeskrivning med max 100 tecken.", MsgBoxStyle.Information, "Grupp")
                    Return False
                End If
            End If
            ' Only a missing selection fails. The placeholder entry is a real item, so it passes,
            ' and id -1 can reach the create call.
            If cbeProperty_group_link.SelectedItem Is Nothing Then
                MsgBox("Var god välj en grupp.", MsgBoxStyle.Information, "Grupp")
                Return False
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - validate_property_fields, message: " & ex.Message)
            ' Any exception during validation counts as a failure, so the save is never attempted
            ' after one.
            Return False
        End Try
        Return True
    End Function
    Private Sub btnProperty_save_as_Click(sender As Object, e As EventArgs) Handles btnProperty_save_as.Click
        Try
            If validate_property_fields() = False Then
                Exit Sub
            End If

            ' Each value is read separately with its own fallback so that one unreadable combo
            ' does not stop the save. The defaults are group -1, order 0, data source 0, query -1
            ' and checklist -1.
            Dim Description As String = teProperty_description.Text
            Dim part_group_record_link As Integer
            Try
                part_group_record_link = CType(cbeProperty_group_link.SelectedItem, TextToId).Id

            Catch ex As Exception
                part_group_record_link = -1
            End Try

            Dim view_order As Integer
            Try
                ' Convert.ToInt32 rounds the spin edit's value to the nearest integer.
                view_order = Convert.ToInt32(seProperty_order.Value)

            Catch ex As Exception
                view_order = 0
            End Try


            Dim unit As String = cbeUnit.Text

            Dim data_source_id As Integer
            Try
                data_source_id = CType(cbeData_source.SelectedItem, TextToId).Id

            Catch ex As Exception
                data_source_id = 0
            End Try

            Dim sql_query_record_no As Integer
            Try
                sql_query_record_no = CType(cbeQuery.SelectedItem, TextToId).Id

            Catch ex As Exception
                sql_query_record_no = -1
            End Try

            Dim checklist_record_no As Integer
            Try
                checklist_record_no = CType(cbeChecklist.SelectedItem, TextToId).Id

            Catch ex As Exception
                checklist_record_no = -1
            End Try

            ' Always creates a new property; Property_record_no is not passed, so an edited row is
            ' copied, not updated. Note that checklist_record_no is passed before
            ' sql_query_record_no, the reverse of the order they are read in.
            If objwsAdmin.fensavo_create_machine_machine_property_16_1_107(StrCompany_id, StrCompany_key, Description, part_group_record_link, view_order, unit, data_source_id, checklist_record_no, sql_query_record_no) Then
                ' The fields are cleared only on success, so after a failure the user's input
                ' stays in place for another attempt.
                clear_property_fields()
            Else
                MsgBox("Misslyckades med att skapa egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            End If

            ' The reload runs on success and on failure alike, so the grid and combos reflect the
            ' server state either way.
            load_property_and_property_group()

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_save_as_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        clear_property_fields()
    End Sub


    Private Sub btnProperty_edit_Click(sender As Object, e As EventArgs) Handles btnProperty_edit.Click
        Try
            ' Exactly one selected row is required; zero or several rows show the message below
            ' instead.
            If gvProperty.SelectedRowsCount = 1 Then

                Dim dr As DataRowView = gvProperty.GetRow(gvProperty.GetSelectedRows(0))

                ' record_no is read without a DBNull check, so a null there jumps to the outer
                ' catch and leaves the later fields unloaded.
                Property_record_no = dr("record_no")

                teProperty_description.Text = IIf(IsDBNull(dr("description")), "", dr("description"))

                ' Each optional field has its own Try, so a DBNull or bad value in one column
                ' resets only that control and the rest still load. Assigning DBNull to Value or
                ' Text throws, which lands on the fallback.
                Try
                    seProperty_order.Value = dr("view_order")
                Catch ex As Exception
                    seProperty_order.Value = 0
                End Try
                Try
                    cbeProperty_group_link.SelectedItem = CInt(dr("property_group_record_link"))
                Catch ex As Exception
                    cbeProperty_group_link.SelectedItem = -1
                End Try
                Try
                    cbeUnit.Text = dr("unit")
                Catch ex As Exception
                    cbeUnit.Text = ""
                End Try
                Try
                    ' IIf evaluates both branches before choosing. Both are plain values here, so
                    ' that costs nothing, but a branch with side effects would run regardless.
                    cbeData_source.SelectedItem = IIf(IsDBNull(dr("data_source")), 0, dr("data_source"))

                Catch ex As Exception
                    cbeData_source.SelectedItem = 0
                End Try

                Try
                    cbeQuery.SelectedItem = IIf(IsDBNull(dr("sql_query_record_no")), -1, dr("sql_query_record_no"))
                Catch ex As Exception
                    cbeQuery.SelectedItem = -1
                End Try

                Try
                    cbeChecklist.SelectedItem = IIf(IsDBNull(dr("checklist_record_no")), -1, dr("checklist_record_no"))
                Catch ex As Exception
                    cbeChecklist.SelectedItem = -1
                End Try
            Else
                MsgBox("Var god välj en rad att editera.", MsgBoxStyle.Information, "Grupp")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_edit_Click, message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Runs on the worker thread and only fills fields. If the second call throws, the first
    ''' dataset may already hold new data while the second keeps its old value.
    ''' </summary>
    Private Sub bgwLoad_machine_property_machine_and_group_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_property_machine_and_group.DoWork
        Try
            dsMachine_machine_property_machines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            dsSetting_property_group = objwsAdmin.fensavo_get_setting_property_group(StrCompany_id, StrCompany_key)

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_machine_property_machine_and_group_DoWork, message: " & ex.Message)
        End Try
    End Sub
    Private Sub bgwLoad_machine_property_machine_and_group_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machine_property_machine_and_group.RunWorkerCompleted
        Try


            ' The machine list gets no placeholder, so SelectedIndex 0 selects the first machine.
            ' A row with object_no 12 and description Press shows as "12: Press" and carries 12 as
            ' its value.
            Dim recordsmmms As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
            recordsmmms = cbeMachine_machine_property_machine_id.Properties.Items
            recordsmmms.Clear()

            recordsmmms.BeginUpdate()
            Try

                If ds_is_valid(dsMachine_machine_property_machines) Then
                    For Each dr As DataRow In dsMachine_machine_property_machines.Tables(0).Rows
                        If Not IsDBNull(dr("object_no")) And Not IsDBNull(dr("object_description")) Then
                            recordsmmms.Add(New TextToValue(dr("object_no") & ": " & dr("object_description"), dr("object_no")))
                        End If
                    Next
                End If
            Finally
                recordsmmms.EndUpdate()


            End Try

            cbeMachine_machine_property_machine_id.SelectedIndex = 0


            Dim recordsSettingPropertyGroup As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
            recordsSettingPropertyGroup = cbeSettings_property_group.Properties.Items
            recordsSettingPropertyGroup.Clear()

            recordsSettingPropertyGroup.BeginUpdate()
            Try
                ' Unlike the machine lists, the setting group list starts with a placeholder of id
                ' -1, which the SelectedItem = -1 below relies on.
                recordsSettingPropertyGroup.Add(New TextToId("<" & tlFensavo.Tl(570) & ">", -1))

                If ds_is_valid(dsSetting_property_group) Then
                    For Each dr As DataRow In dsSetting_property_group.Tables(0).Rows
                        If Not IsDBNull(dr("description")) And Not IsDBNull(dr("record_no")) Then
                            recordsSettingPropertyGroup.Add(New TextToId(dr("description"), dr("record_no")))
                        End If
                    Next
                End If


            Finally
                recordsSettingPropertyGroup.EndUpdate()


            End Try

            cbeSettings_property_group.SelectedItem = -1

            ' The same variable is reused to fill the machine combo on the settings tab from the
            ' same dataset, so both machine lists hold identical entries.
            recordsmmms = cbeMachine_machine_setting_machine_id.Properties.Items
            recordsmmms.Clear()

            recordsmmms.BeginUpdate()
            Try

                If ds_is_valid(dsMachine_machine_property_machines) Then
                    For Each dr As DataRow In dsMachine_machine_property_machines.Tables(0).Rows
                        If Not IsDBNull(dr("object_no")) And Not IsDBNull(dr("object_description")) Then
                            recordsmmms.Add(New TextToValue(dr("object_no") & ": " & dr("object_description"), dr("object_no")))
                        End If
                    Next
                End If
            Finally
                recordsmmms.EndUpdate()


            End Try

            cbeMachine_machine_setting_machine_id.SelectedIndex = 0

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_machine_property_machine_and_group_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_machine_property_machine_and_group()
        If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
            bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' A blank machine id skips both calls and sets both datasets to Nothing. The completion
    ''' handler then unbinds both grids. Only the available query is narrowed by the group link.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_part_properties_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_available_and_selected_machine_machine_properties.DoWork
        Try
            If Not String.IsNullOrEmpty(strMachine_machine_properties_machine_id) Then
                dsMachine_machine_property_available = objwsAdmin.fensavo_get_available_machine_machine_properties(StrCompany_id, StrCompany_key, strMachine_machine_properties_machine_id, intMachine_machine_properties_group_record_link)
                dsMachine_machine_property_selected = objwsAdmin.fensavo_get_selected_machine_machine_properties(StrCompany_id, StrCompany_key, strMachine_machine_properties_machine_id)
            Else
                dsMachine_machine_property_available = Nothing
                dsMachine_machine_property_selected = Nothing
            End If

        Catch ex As Exception
            ' Both results are cleared on failure so the grids never show one fresh set beside one
            ' stale set.
            dsMachine_machine_property_available = Nothing
            dsMachine_machine_property_selected = Nothing
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_available_and_selected_machine_machine_properties()
        Try
            ' Control values are copied into fields here on the UI thread, because DoWork runs on
            ' another thread. Doing it only when the worker is idle keeps a running DoWork from
            ' seeing the fields change under it.
            If Not bgwLoad_available_and_selected_machine_machine_properties.IsBusy Then
                Try
                    strMachine_machine_properties_machine_id = CType(cbeMachine_machine_property_machine_id.SelectedItem, TextToValue).Value

                Catch ex As Exception
                    ' An unreadable machine selection becomes an empty string, which makes DoWork
                    ' skip the queries.
                    strMachine_machine_properties_machine_id = ""
                End Try
                Try
                    intMachine_machine_properties_group_record_link = CType(cbeSettings_property_group.SelectedItem, TextToId).Id
                Catch ex As Exception
                    ' The placeholder group and an unreadable selection both give -1.
                    intMachine_machine_properties_group_record_link = -1
                End Try

                bgwLoad_available_and_selected_machine_machine_properties.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_available_and_selected_machine_properties, message: " & ex.Message)
        End Try
    End Sub
    Private Sub bgwLoad_available_and_selected_part_properties_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_available_and_selected_machine_machine_properties.RunWorkerCompleted
        Try

            ' Each grid is bound or unbound independently, so one bad dataset does not hide the
            ' other grid's rows.
            If ds_is_valid(dsMachine_machine_property_available) Then
                gcAvailable_machine_property.DataSource = dsMachine_machine_property_available.Tables(0)
            Else
                gcAvailable_machine_property.DataSource = Nothing
            End If


            If ds_is_valid(dsMachine_machine_property_selected) Then
                gcSelected_machine_property.DataSource = dsMachine_machine_property_selected.Tables(0)
            Else
                gcSelected_machine_property.DataSource = Nothing
            End If
            ' The grid adjustments come after binding so that they act on the freshly bound
            ' columns. Clearing the selection afterwards leaves no row selected once new data
            ' appears.
            adjust_available_part_property_grid()
            adjust_selected_part_property_grid()
            gvAvailable_machine_property.ClearSelection()
            gvSelected_part_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

End Class
