' Manages part properties on this settings form: the user picks a property row in a grid, edits
' its description, group, order, unit and data source, then saves it as an update or as a new
' record through web-service calls. Data arrives through BackgroundWorker pairs: a start_ method
' launches a worker only when it is idle, DoWork fetches a DataSet into a shared form field, and
' RunWorkerCompleted binds that field to the grid and combo boxes on the UI thread. The form
' fields Property_record_no and intSelected_group carry the edit state between the edit, clear,
' save and reload steps. After each save attempt, properties, groups and units are reloaded.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmPart_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the data source box with three fixed options whose ids 0, 1 and 2 are what both save
    ''' handlers send and what the edit handler restores from the data_source column.
    ''' </summary>
    Private Sub load_static_comboboxes()
        ' Clearing first keeps repeated calls from adding the three options again.
        cbeData_source.Properties.Items.Clear()
        cbeData_source.Properties.Items.Add(New TextToId(tlFensavo.Tl(5013), 0)) '0 - Visual table
        cbeData_source.Properties.Items.Add(New TextToId(tlFensavo.Tl(460), 1)) '1 - Checklist
        cbeData_source.Properties.Items.Add(New TextToId("SQL", 2)) '2 - SQL

        'Välj det första alternativet i data sorce denna kommer vara visual table
        cbeData_source.SelectedItem = 0
    End Sub

    ''' <summary>
    ''' Sets every caption from tlFensavo.Tl lookups by number. One Try wraps all the assignments,
    ''' so an exception on one caption leaves the captions after it unchanged.
    ''' </summary>
    Private Sub translate_form()
        Try
            gpMachine_setting_property_grid.Text = tlFensavo.Tl(3551)
            ' This value does not last: gpProperty_grid.Text is assigned again further down, and
            ' the later lookup (3444) is the one that stays.
            gpProperty_grid.Text = tlFensavo.Tl(3551)
            xtpMain.Text = tlFensavo.Tl(3551)
            Me.Text = tlFensavo.Tl(4572)

            gcpMachine_stting_part_type_property.Text = tlFensavo.Tl(3444)
            lblMachine_setting_part_type.Text = tlFensavo.Tl(3646)
            lblMachine_setting_part_no.Text = tlFensavo.Tl(1594)
            btnShow_part_setting_part_type_property.Text = tlFensavo.Tl(516)
            btnShow_machine_view.Text = tlFensavo.Tl(4573)
            btnUpdate_machine_setting_part_type_property.Text = tlFensavo.Tl(169)
            btnProperty_update.Text = tlFensavo.Tl(169)
            btnClear.Text = tlFensavo.Tl(836)
            btnProperty_save_as.Text = tlFensavo.Tl(1801)
            btnProperty_delete.Text = tlFensavo.Tl(1981)
            btnProperty_edit.Text = tlFensavo.Tl(506)
            lblProperty_description.Text = tlFensavo.Tl(19)
            lblProperty_group_link.Text = tlFensavo.Tl(905)
            lblProperty_order.Text = tlFensavo.Tl(2254)
            lblUnit.Text = tlFensavo.Tl(906)
            gpProperty_grid.Text = tlFensavo.Tl(3444)
            lblPart_property_machine.Text = tlFensavo.Tl(107)
            lblMachine_property_group.Text = tlFensavo.Tl(905)
            gcpSelected_machine_properties.Text = tlFensavo.Tl(1781)
            gcpAvailable_machine_properties.Text = tlFensavo.Tl(1779)
            btnSearch_machine_property.Text = tlFensavo.Tl(415)
            gcpPart_property.Text = tlFensavo.Tl(84)
            gcProperty_parts.Text = tlFensavo.Tl(3444)
            lblProperties.Text = tlFensavo.Tl(3444)
            btnShow_properties_parts.Text = tlFensavo.Tl(415)
            GroupControl2.Text = tlFensavo.Tl(1779)
            GroupControl3.Text = tlFensavo.Tl(1781)
            gpProperty.Text = tlFensavo.Tl(4574)
            xtpProperty_group.Text = tlFensavo.Tl(4578)
            tabpProperty_parts_settings.Text = tlFensavo.Tl(4577)
            xtpPart_property.Text = tlFensavo.Tl(4579)

            lblData_source.Text = tlFensavo.Tl(4869)
            lblChecklist.Text = tlFensavo.Tl(460)

            lblSql_query.Text = tlFensavo.Tl(4132)

            btnReload_group.Text = tlFensavo.Tl(5493)
            btnApply_all.Text = tlFensavo.Tl(5442)
            gpDefault_part_settings.Text = tlFensavo.Tl(6185)
            gcAvailable.Text = tlFensavo.Tl(1779)
            gcSelected.Text = tlFensavo.Tl(1781)
            tabpProperty_settings_default.Text = tlFensavo.Tl(6185)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - translate_form, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Handles the Update button. It sends the edited fields for the row loaded by the edit button,
    ''' using the same field gathering as save-as.
    ''' </summary>
    Private Sub btnProperty_save_Click(sender As Object, e As EventArgs) Handles btnProperty_update.Click
        Try
            ' A value of -1 means no row was loaded through the edit button, either because none
            ' was chosen or because clear_property_fields reset it. In that case there is nothing
            ' to update.
            If Me.Property_record_no = -1 Then
                MsgBox("Var god välj en egenskap att redigera.", MsgBoxStyle.Information, "Egenskap")
                Exit Sub
            End If

            If Not validate_property_fields() Then
                Exit Sub
            End If

            Dim strDescription As String = teProperty_description.Text

            Dim intGroup_id As Integer
            ' Each combo read sits in its own Try. With no selection, DirectCast yields Nothing
            ' and reading .Id throws, so the fallback is used and the other fields are still read.
            Try
                intGroup_id = DirectCast(cbeProperty_group_link.SelectedItem, TextToId).Id
            Catch ex As Exception
                intGroup_id = -1
            End Try

            Dim intOrder As Integer
            Try
                ' Convert.ToInt32 on the spin edit's Decimal rounds to the nearest even number, so
                ' 2.5 becomes 2 and 3.5 becomes 4. A value too large for Integer throws, and the
                ' order falls back to 0.
                intOrder = Convert.ToInt32(seProperty_order.Value)
            Catch ex As Exception
                intOrder = 0
            End Try

            Dim strUnit As String = cbeUnit.Text

            Dim intData_source_record_no As Integer
            Try
                intData_source_record_no = DirectCast(cbeData_source.SelectedItem, TextToId).Id
            Catch ex As Exception
                ' Assigning Nothing to an Integer gives 0, so a missing data source is sent as id
                ' 0, the first static option.
                intData_source_record_no = Nothing
            End Try

            Dim intSQL_record_no As Integer
            Try
                intSQL_record_no = DirectCast(cbeQuery.SelectedItem, TextToId).Id
            Catch ex As Exception
                intSQL_record_no = -1
            End Try

            Dim intChecklist_record_no As Integer
            Try
                intChecklist_record_no = DirectCast(cbeChecklist.SelectedItem, TextToId).Id
            Catch ex As Exception
                intChecklist_record_no = -1
            End Try

            ' The service call returns a Boolean. On False the fields stay filled so the user can
            ' retry. On True they are cleared before the reload, so intSelected_group is already
            ' -1 when the group list is rebuilt.
            If Not objwsAdmin.fensavo_update_part_property_16_1_107(StrCompany_id, StrCompany_key, Me.Property_record_no, strDescription, intGroup_id, intOrder, strUnit, intData_source_record_no, intChecklist_record_no, intSQL_record_no) Then
                MsgBox("Misslyckades med att uppdatera egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            Else
                clear_property_fields()
            End If
            ' The reload runs whether the call succeeded or failed, so the grid always shows the
            ' current server state.
            load_property_and_property_group()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_save_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Misslyckades med att uppdatera egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            load_property_and_property_group()
        End Try
    End Sub

    ''' <summary>
    ''' Starts the three background loads one after another. Each start is skipped if its worker is
    ''' still running, so a reload requested during a running load is dropped for that worker.
    ''' </summary>
    Private Sub load_property_and_property_group()
        start_load_property()
        start_load_property_group()
        start_load_property_unit()
    End Sub


    Private Sub start_load_property_unit()
        Try
            If Not bgwLoad_property_units.IsBusy Then 'If not busy
                bgwLoad_property_units.RunWorkerAsync() ' load...
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - start_load_property_unit, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs off the UI thread. On an exception the call is only logged, dsProperty_group keeps its
    ''' previous value, and the completed handler rebuilds the list from that value.
    ''' </summary>
    Private Sub bgwLoad_property_group_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_property_group.DoWork
        Try
            dsProperty_group = objwsAdmin.fensavo_get_setting_property_group(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_group_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the property list: a failed fetch leaves dsProperty unchanged and the
    ''' completed handler still runs.
    ''' </summary>
    Private Sub bgwLoad_property_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_property.DoWork
        Try
            dsProperty = objwsAdmin.fensavo_get_part_properties(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the group combo on the UI thread. It passes intSelected_group so the group chosen
    ''' before the reload can be selected again.
    ''' </summary>
    Private Sub bgwLoad_property_group_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property_group.RunWorkerCompleted
        Try
            load_property_group_link_combobox(intSelected_group)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_group_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Hides key and internal columns and gives the rest a fixed order: description 0, unit 1,
    ''' group_description 2, view_order 3. Columns not named here keep their default visibility and
    ''' position. It must run after the DataSource is set, because the columns come from the bound
    ''' table.
    ''' </summary>
    Private Sub adjust_property_columns()
        Try


            For Each cElement As GridColumn In gvProperty.Columns
                If cElement.FieldName = "record_no" Then
                    cElement.Visible = False
                End If
                If cElement.FieldName = "company_id" Then
                    cElement.Visible = False
                End If
                If cElement.FieldName = "description" Then
                    cElement.Caption = tlFensavo.Tl(19)
                    cElement.VisibleIndex = 0
                End If
                If cElement.FieldName = "property_group_record_link" Then
                    cElement.Visible = False
                End If
                If cElement.FieldName = "view_order" Then
                    cElement.Caption = tlFensavo.Tl(2254)
                    cElement.VisibleIndex = 3
                End If
                If cElement.FieldName = "group_description" Then
                    cElement.Caption = tlFensavo.Tl(905)
                    cElement.VisibleIndex = 2
                End If

                If cElement.FieldName = "group_order" Then
                    cElement.Visible = False
                End If
                If cElement.FieldName = "unit" Then
                    cElement.Caption = tlFensavo.Tl(906)
                    cElement.VisibleIndex = 1
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_property_columns, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Builds the group list as a placeholder item with id -1, followed by one item per group row.
    ''' </summary>
    Private Sub load_property_group_link_combobox(Optional ByVal intSelected As Integer = -1)
        Try
            With cbeProperty_group_link.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' The placeholder is a real item with id -1. Validation accepts it as a
                    ' selected group, so a property can be saved with group -1.
                    .Add(New TextToId("<" & tlFensavo.Tl(580) & ">", -1))
                    If ds_is_valid(dsProperty_group) Then
                        For Each cRow As DataRow In dsProperty_group.Tables(0).Rows
                            ' Rows missing either a description or a record_no are skipped. For
                            ' example, rows (10, "Size") and (11, DBNull) produce only the
                            ' placeholder and id 10.
                            If Not IsDBNull(cRow("description")) And Not IsDBNull(cRow("record_no")) Then
                                .Add(New TextToId(CStr(cRow("description")), CInt(cRow("record_no"))))
                            End If
                        Next
                    End If
                Finally
                    ' EndUpdate sits in Finally so the list is released from update mode even if a
                    ' row conversion throws.
                    .EndUpdate()
                End Try
            End With
            cbeProperty_group_link.SelectedItem = intSelected
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_property_group_link, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Binds the first table of dsProperty to the grid, or unbinds the grid when ds_is_valid
    ''' rejects the DataSet.
    ''' </summary>
    Private Sub load_properties()
        Try
            If ds_is_valid(dsProperty) Then
                gcProperty.DataSource = dsProperty.Tables(0)
            Else
                gcProperty.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("exception in frmMachine_settings_main - load_properties, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after the property fetch. It binds the grid, adjusts its columns, then
    ''' refills the property combo from the same table.
    ''' </summary>
    Private Sub bgwLoad_property_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwLoad_property.RunWorkerCompleted
        Try
            load_properties()
            adjust_property_columns()
            'ladda in combo med egenskaper
            If ds_is_valid(dsProperty) Then
                With cbxProperties.Properties.Items

                    .Clear()
                    .BeginUpdate()
                    Try
                        For Each cRow As DataRow In dsProperty.Tables(0).Rows
                            If Not IsDBNull(cRow("description")) Then
                                ' Stores record_no as a string value next to the description. Rows
                                ' with a DBNull description are left out, so if every row lacks
                                ' one the combo stays empty.
                                .Add(New TextToValue(CStr(cRow("description")), CStr(cRow("record_no"))))
                            End If
                        Next
                    Finally
                        .EndUpdate()
                    End Try
                End With
                ' Selects the first property after each reload, which replaces any earlier choice
                ' in this combo.
                cbxProperties.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_property_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' On Shown, starts all of the form's loads in order. One Try covers all four calls, so an
    ''' exception in an earlier call skips the later ones.
    ''' </summary>
    Private Sub frmMachine_settings_main_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            load_property_and_property_group()
            load_machine_property_machine_and_group()
            start_load_part_type_and_part_no()
            load_default_part_settings()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main_Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps intSelected_group in step with the combo so a later group reload can restore the
    ''' choice. A missing selection throws on .Id and sets the field to -1.
    ''' </summary>
    Private Sub cbeProperty_group_link_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbeProperty_group_link.SelectedIndexChanged
        Try

            intSelected_group = DirectCast(cbeProperty_group_link.SelectedItem, TextToId).Id
        Catch ex As Exception
            intSelected_group = -1
        End Try
    End Sub

    ''' <summary>
    ''' Returns the editor to its no-row-loaded state. Property_record_no -1 makes the Update button
    ''' refuse, and intSelected_group -1 makes the next group reload keep the placeholder selected.
    ''' </summary>
    Private Sub clear_property_fields()
        teProperty_description.Text = ""
        intSelected_group = -1

        cbeProperty_group_link.SelectedItem = -1

        seProperty_order.Value = 0
        Property_record_no = -1

        cbeUnit.Text = ""

        ' Index 0 is the first static data source option (id 0). The query and checklist boxes are
        ' also set to their first item.
        cbeData_source.SelectedIndex = 0

        cbeQuery.SelectedIndex = 0
        cbeChecklist.SelectedIndex = 0

    End Sub


    Private Sub start_load_property_group()
        If Not bgwLoad_property_group.IsBusy Then
            bgwLoad_property_group.RunWorkerAsync()
        End If
    End Sub

    Private Sub start_load_property()
        If Not bgwLoad_property.IsBusy Then
            bgwLoad_property.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' Checks the description and the group before either save call. It shows the first failing
    ''' rule and returns False.
    ''' </summary>
    Private Function validate_property_fields() As Boolean
        Try
            If String.IsNullOrEmpty(teProperty_description.Text) Then
                MsgBox("Var god ange en gruppbeskrivning.", MsgBoxStyle.Information, "Grupp")
                Return False
            End If
            ' The description may have at most 100 characters: 100 passes and 101 is rejected.
            If teProperty_description.Text.Length > 100 Then
                MsgBox("Var god ange en gruppbeskrivning med max 100 tecken.", MsgBoxStyle.Information, "Grupp")
                Return False
            End If
            ' Only a missing selection fails here. The -1 placeholder counts as a selection.
            If cbeProperty_group_link.SelectedItem Is Nothing Then
                MsgBox("Var god välj en grupp.", MsgBoxStyle.Information, "Grupp")
                Return False
            End If
            Return True
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - validate_property_fields, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Handles Save As. It gathers the same fields as Update and ignores Property_record_no, so a
    ''' new property is always created, even when a row is loaded.
    ''' </summary>
    Private Sub btnProperty_save_as_Click(sender As Object, e As EventArgs) Handles btnProperty_save_as.Click
        Try
            If Not validate_property_fields() Then
                Exit Sub
            End If
            Dim strDescription As String = teProperty_description.Text

            Dim intGroup_id As Integer
            Try
                intGroup_id = DirectCast(cbeProperty_group_link.SelectedItem, TextToId).Id
            Catch ex As Exception
                intGroup_id = -1
            End Try

            Dim intOrder As Integer
            Try
                intOrder = Convert.ToInt32(seProperty_order.Value)
            Catch ex As Exception
                intOrder = 0
            End Try

            Dim strUnit As String = cbeUnit.Text

            Dim intData_source_record_no As Integer
            Try
                intData_source_record_no = DirectCast(cbeData_source.SelectedItem, TextToId).Id
            Catch ex As Exception
                intData_source_record_no = Nothing
            End Try

            Dim intSQL_record_no As Integer
            Try
                intSQL_record_no = DirectCast(cbeQuery.SelectedItem, TextToId).Id
            Catch ex As Exception
                intSQL_record_no = -1
            End Try

            Dim intChecklist_record_no As Integer
            Try
                intChecklist_record_no = DirectCast(cbeChecklist.SelectedItem, TextToId).Id
            Catch ex As Exception
                intChecklist_record_no = -1
            End Try

            ' On success the fields are cleared. On failure they stay filled for another try.
            ' Either way the lists reload afterwards.
            If Not objwsAdmin.fensavo_create_part_property_16_1_107(StrCompany_id, StrCompany_key, strDescription,
                                                                    intGroup_id, intOrder, strUnit, intData_source_record_no, intChecklist_record_no, intSQL_record_no) Then
                MsgBox("Misslyckades med att skapa egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            Else
                clear_property_fields()
            End If
            load_property_and_property_group()

        Catch ex As Exception
            ' Unlike the Update handler, this catch block shows the message without reloading the
            ' lists.
            logg("Exception in frmMachine_settings_main - btnProperty_save_as_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Misslyckades med att skapa egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        clear_property_fields()
    End Sub

    ''' <summary>
    ''' Loads the single selected grid row into the editor and stores its record_no as the row later
    ''' updates will target.
    ''' </summary>
    Private Sub btnProperty_edit_Click(sender As Object, e As EventArgs) Handles btnProperty_edit.Click
        Try
            ' Exactly one selected row is required. Zero or several rows give an information
            ' message instead.
            If gvProperty.SelectedRowsCount = 1 Then
                ' GetSelectedRows(0) returns a row handle, and GetRow turns that handle into the
                ' bound DataRowView.
                Dim rProperty As DataRowView = gvProperty.GetRow(gvProperty.GetSelectedRows(0))
                Property_record_no = CInt(rProperty("record_no"))

                teProperty_description.Text = IIf(IsDBNull(rProperty("description")), "", rProperty("description"))

                ' Each column is read in its own Try, so one DBNull or bad value falls back to a
                ' default without stopping the others. For example, a DBNull view_order makes CDec
                ' throw and the order shows 0.
                Try
                    seProperty_order.Value = CDec(rProperty("view_order"))
                Catch ex As Exception
                    seProperty_order.Value = 0
                End Try

                Try
                    cbeProperty_group_link.SelectedItem = CInt(rProperty("property_group_record_link"))
                Catch ex As Exception
                    cbeProperty_group_link.SelectedItem = -1
                End Try

                Try
                    ' A DBNull unit makes CStr throw, so the unit box is cleared.
                    cbeUnit.Text = CStr(rProperty("unit"))
                Catch ex As Exception
                    cbeUnit.Text = ""
                End Try

                Try
                    ' IIf evaluates both branches, but both are plain values here. A DBNull data
                    ' source selects 0, the first static option.
                    cbeData_source.SelectedItem = IIf(IsDBNull(rProperty("data_source")), 0, rProperty("data_source"))
                Catch ex As Exception
                    cbeData_source.SelectedItem = 0
                End Try

                Try
                    cbeQuery.SelectedItem = IIf(IsDBNull(rProperty("sql_query_record_no")), -1, rProperty("sql_query_record_no"))
                Catch ex As Exception
                    cbeQuery.SelectedItem = -1
                End Try

                Try
                    cbeChecklist.SelectedItem = IIf(IsDBNull(rProperty("checklist_record_no")), -1, rProperty("checklist_record_no"))
                Catch ex As Exception
                    cbeChecklist.SelectedItem = -1
                End Try

            Else
                MsgBox("Var god välj en rad att editera.", MsgBoxStyle.Information, "Grupp")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_edit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Handles bgwLoad_machine_property_machine_and_group off the UI thread. It fetches parts
    ''' through objws and part property groups through objwsAdmin, and stores them in shared form
    ''' fields.
    ''' </summary>
    Private Sub bgwLoad_part_and_group_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwLoad_machine_property_machine_and_group.DoWork
        Try
            ' The two fetches run in order inside one Try. If the parts call throws, the group
            ' call is skipped and dsPart_property_group keeps its previous value.
            dsPart_property_parts = objws.fensavo_get_parts_from_erp(StrCompany_id, StrCompany_key)
            dsPart_property_group = objwsAdmin.fensavo_get_part_property_group(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_machine_property_machine_and_group_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
