' Manages part properties on a settings form: it fills the part, group and part-type combo boxes
' from web-service datasets, shows the available and selected properties for one part in two
' grids, and adds, removes or links properties to OPC items through the admin service. Every data
' fetch runs in a BackgroundWorker DoWork handler that only writes form-level datasets, and the
' matching RunWorkerCompleted handler on the UI thread turns those datasets into combo items or
' grid data sources. The part number and group id used by the property fetch are read from the
' combos into fields just before the worker starts, and the add, remove and OPC handlers reuse
' that stored part number. After each change the property grids are reloaded through the same
' worker path, and all exceptions are logged rather than shown.
Partial Public Class frmPart_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region "Controls"
#End Region

#Region "Load machine properties machines, group etc."
    ''' <summary>
    ''' Fills the property part combo, the group combo and the part-setting part combo. Each list is
    ''' cleared and rebuilt inside BeginUpdate/EndUpdate, with EndUpdate in a Finally so the list is
    ''' released even when a row throws.
    ''' </summary>
    Private Sub bgwLoad_machine_property_machine_and_group_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machine_property_machine_and_group.RunWorkerCompleted
        Try
            With cbePart_property_part.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    If ds_is_valid(dsPart_property_parts) Then
                        For Each drRow As System.Data.DataRow In dsPart_property_parts.Tables(0).Rows
                            ' Rows missing either field are skipped. Both IsDBNull checks run
                            ' because the operator is And, which is harmless here since neither
                            ' check can throw.
                            If Not IsDBNull(drRow.Item("part_no")) And Not IsDBNull(drRow.Item("part_description")) Then
                                ' The shown text joins number and description while the value
                                ' keeps only the number, so a row with part_no "A100" and
                                ' part_description "Bolt" shows "A100: Bolt" and yields "A100"
                                ' when read back as TextToValue.Value.
                                .Add(New TextToValue(drRow.Item("part_no") & ": " & drRow.Item("part_description"), drRow.Item("part_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbePart_property_part.SelectedIndex = 0

            With cbePart_property_group.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' A placeholder entry with id -1 is always first, so the group list is never
                    ' empty. -1 is the same id the property load falls back to when no group item
                    ' can be read.
                    .Add(New TextToId("<" & tlFensavo.Tl(570) & ">", -1))
                    If ds_is_valid(dsPart_property_group) Then
                        For Each drRow As System.Data.DataRow In dsPart_property_group.Tables(0).Rows
                            If Not IsDBNull(drRow.Item("description")) And Not IsDBNull(drRow.Item("record_no")) Then
                                .Add(New TextToId(drRow.Item("description"), drRow.Item("record_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbePart_property_group.SelectedItem = -1

            ' Built from the same parts dataset and in the same way as the property part list
            ' above, so both combos offer the same parts.
            With cbePart_setting_part_no.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    If ds_is_valid(dsPart_property_parts) Then
                        For Each drRow As System.Data.DataRow In dsPart_property_parts.Tables(0).Rows
                            If Not IsDBNull(drRow.Item("part_no")) And Not IsDBNull(drRow.Item("part_description")) Then
                                .Add(New TextToValue(drRow.Item("part_no") & ": " & drRow.Item("part_description"), drRow.Item("part_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbePart_setting_part_no.SelectedIndex = 0

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_machine_property_machine_and_group_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub load_machine_property_machine_and_group()
        ' A request made while the worker is still running is dropped, not queued.
        If Not bgwLoad_machine_property_machine_and_group.IsBusy Then
            bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
        End If
    End Sub
#End Region

#Region "Available and Selected machine properties on machine"
    ''' <summary>
    ''' Runs on the worker thread and only assigns the two property datasets; the completed handler
    ''' binds them. It reads the part number and group id that
    ''' load_available_and_selected_part_properties stored before starting the worker.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_part_properties_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_available_and_selected_part_properties.DoWork
        Try
            ' With no part chosen, both datasets are cleared so the completed handler unbinds both
            ' grids instead of showing the previous part's properties.
            If Not String.IsNullOrEmpty(strPart_properties_part_no) Then
                ' If this call throws, the next one is skipped and both datasets are set to
                ' Nothing in the catch. The exception is only logged.
                dsPart_property_available = objwsAdmin.fensavo_get_available_part_properties(StrCompany_id, StrCompany_key, strPart_properties_part_no, intPart_properties_group_record_link)
                dsPart_property_selected = objwsAdmin.fensavo_get_selected_part_properties(StrCompany_id, StrCompany_key, strPart_properties_part_no)
            Else
                dsPart_property_available = Nothing
                dsPart_property_selected = Nothing
            End If
        Catch ex As Exception
            dsPart_property_available = Nothing
            dsPart_property_selected = Nothing
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Captures the combo selections into fields before starting the worker, because DoWork must
    ''' not touch the controls. If the worker is busy, nothing is captured and no reload happens.
    ''' </summary>
    Private Sub load_available_and_selected_part_properties()
        Try
            If Not bgwLoad_available_and_selected_part_properties.IsBusy Then
                Try
                    ' When nothing is selected, DirectCast yields Nothing and reading Value
                    ' throws, which the catch turns into an empty part number; DoWork then clears
                    ' both grids.
                    strPart_properties_part_no = DirectCast(cbePart_property_part.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    strPart_properties_part_no = ""
                End Try
                Try
                    ' The same pattern for the group: no readable selection gives -1, matching the
                    ' placeholder entry's id.
                    intPart_properties_group_record_link = DirectCast(cbePart_property_group.SelectedItem, TextToId).Id
                Catch ex As Exception
                    intPart_properties_group_record_link = -1
                End Try
                bgwLoad_available_and_selected_part_properties.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_available_and_selected_machine_properties, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after DoWork. A dataset that fails ds_is_valid unbinds its grid, so a
    ''' failed fetch shows an empty grid.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_part_properties_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_available_and_selected_part_properties.RunWorkerCompleted
        Try
            'available
            If ds_is_valid(dsPart_property_available) Then
                gcAvailable_machine_property.DataSource = dsPart_property_available.Tables(0)
            Else
                gcAvailable_machine_property.DataSource = Nothing
            End If

            'selected
            If ds_is_valid(dsPart_property_selected) Then
                gcSelected_machine_property.DataSource = dsPart_property_selected.Tables(0)
            Else
                gcSelected_machine_property.DataSource = Nothing
            End If

            ' Column captions and visibility are set after rebinding so they act on the columns
            ' the new data source produced.
            adjust_available_part_property_grid()
            adjust_selected_part_property_grid()

            ' Selections are cleared after every reload, so the add and remove handlers see zero
            ' selected rows until the user picks again.
            gvAvailable_machine_property.ClearSelection()
            gvSelected_part_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Keeps only the description and group_description columns visible with translated captions;
    ''' every other column, including record_no, stays bound but hidden.
    ''' </summary>
    Private Sub adjust_available_part_property_grid()
        Try
            For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_machine_property.Columns
                If gcColumn.FieldName = "description" Then
                    gcColumn.Caption = tlFensavo.Tl(19)
                ElseIf gcColumn.FieldName = "group_description" Then
                    gcColumn.Caption = tlFensavo.Tl(905)
                Else
                    gcColumn.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_available_machine_property_grid, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Same column rules as the available grid, applied to the selected-properties grid.
    ''' </summary>
    Private Sub adjust_selected_part_property_grid()
        Try
            For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_part_property.Columns
                If gcColumn.FieldName = "description" Then
                    gcColumn.Caption = tlFensavo.Tl(19)
                ElseIf gcColumn.FieldName = "group_description" Then
                    gcColumn.Caption = tlFensavo.Tl(905)
                Else
                    gcColumn.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_selected_machine_property_grid, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnSearch_machine_property_Click(sender As Object, e As EventArgs) Handles btnSearch_machine_property.Click
        load_available_and_selected_part_properties()
    End Sub
    ''' <summary>
    ''' Links each selected available property to the part stored at the last load, not to whatever
    ''' the part combo shows now.
    ''' </summary>
    Private Sub btnAdd_selected_part_property_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_part_property.Click
        Try
            If gvAvailable_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka egenskaper du vill lägga till artikeln.", MsgBoxStyle.Information, "Lägg till")
                Exit Sub
            End If
            If String.IsNullOrEmpty(strPart_properties_part_no) Then
                MsgBox("Var god välj vilken artikel du vill använda.", MsgBoxStyle.Information, "Lägg till")
                Exit Sub
            End If
            Dim booContinue As Boolean = True
            Dim drSelected_row_view As System.Data.DataRowView
            Dim intProperty_no As Integer
            ' Each selected row gets its own service call. Because And does not short-circuit,
            ' calls continue after a failure. With three rows where the second returns False,
            ' booContinue goes True, False, False, all three calls are made, and the warning is
            ' shown once.
            For Each intSelected_row_no As Integer In gvAvailable_machine_property.GetSelectedRows
                drSelected_row_view = gvAvailable_machine_property.GetRow(intSelected_row_no)
                If drSelected_row_view IsNot Nothing Then
                    intProperty_no = drSelected_row_view("record_no")
                    ' The last argument is -1 here. The OPC handler passes the chosen OPC id in
                    ' that position.
                    booContinue = booContinue And objwsAdmin.fensavo_create_part_setting_part_property(StrCompany_id, StrCompany_key, strPart_properties_part_no, intProperty_no, -1)
                End If
            Next
            ' The reload re-reads the combos, so the grids follow the current combo selection even
            ' if it changed after the last search.
            load_available_and_selected_part_properties()
            If Not booContinue Then
                MsgBox("Lyckades in lägga till alla valda egenskaper till maskinen.", MsgBoxStyle.Exclamation, "Lägga till")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnAdd_selected_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the add handler for the selected grid. Each delete call gets only the row's
    ''' record_no, so the stored part number is checked but not sent.
    ''' </summary>
    Private Sub btnRemove_selected_machine_property_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_machine_property.Click
        Try
            If gvSelected_part_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka egenskaper du vill ta bort från artikeln.", MsgBoxStyle.Information, "Ta bort")
                Exit Sub
            End If
            If String.IsNullOrEmpty(strPart_properties_part_no) Then
                MsgBox("Var god välj vilken artikel du vill använda.", MsgBoxStyle.Information, "Ta bort")
                Exit Sub
            End If
            Dim booContinue As Boolean = True
            Dim drSelected_row_view As System.Data.DataRowView
            Dim intProperty_no As Integer
            For Each intSelected_row_no As Integer In gvSelected_part_property.GetSelectedRows
                drSelected_row_view = gvSelected_part_property.GetRow(intSelected_row_no)
                If drSelected_row_view IsNot Nothing Then
                    intProperty_no = drSelected_row_view("record_no")
                    booContinue = booContinue And objwsAdmin.fensavo_delete_part_setting_part_property(StrCompany_id, StrCompany_key, intProperty_no)
                End If
            Next
            load_available_and_selected_part_properties()
            If Not booContinue Then
                MsgBox("Lyckades in ta bort alla valda egenskaper. Vissa kanske används.", MsgBoxStyle.Exclamation, "Ta bort")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Clicking one grid clears the other grid's selection, so normally only one grid holds a
    ''' selection. The OPC handler depends on that.
    ''' </summary>
    Private Sub gcSelected_machine_property_Click(sender As Object, e As EventArgs) Handles gcSelected_machine_property.Click
        Try
            gvAvailable_machine_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gcSelected_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub gcAvailable_machine_property_Click(sender As Object, e As EventArgs) Handles gcAvailable_machine_property.Click
        Try
            gvSelected_part_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gcAvailable_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Links exactly one property to an OPC item picked in frmOpc_item_selection: an already
    ''' selected property is updated, and an available one is created with the OPC id.
    ''' </summary>
    Private Sub btnSet_selected_machine_group_opc_Click(sender As Object, e As EventArgs)
        Try
            ' Rejects more than one row in either grid. A single row in each grid passes both
            ' checks, and the selected grid is then used because it is tested first.
            If gvSelected_part_property.SelectedRowsCount > 1 Or gvAvailable_machine_property.SelectedRowsCount > 1 Then
                MsgBox("Var god välj endast en rad att sätta OPC värde på.", MsgBoxStyle.Information, "OPC")
                Exit Sub
            End If
            If gvSelected_part_property.SelectedRowsCount = 0 And gvAvailable_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilken rad du vill lägga till ett OPC värde på.", MsgBoxStyle.Information, "OPC")
                Exit Sub
            End If
            If String.IsNullOrEmpty(strPart_properties_part_no) Then
                MsgBox("Var god välj en maskin.", MsgBoxStyle.Information, "OPC")
                Exit Sub
            End If
            ' The dialog is disposed when the Using block ends, so Selected and Selected_Id must
            ' be read inside it, after ShowDialog returns.
            Using frmDialog As New frmOpc_item_selection(strPart_properties_part_no)
                frmDialog.ShowDialog(Me)

                If frmDialog.Selected Then
                    Dim intProperty_no As Integer
                    If gvSelected_part_property.SelectedRowsCount = 1 Then
                        ' Takes record_no from the first (and only) selected row in the selected
                        ' grid.
                        intProperty_no = gvSelected_part_property.GetRow(gvSelected_part_property.GetSelectedRows()(0))("record_no")
                        If Not objwsAdmin.fensavo_update_machine_setting_machine_property(StrCompany_id, StrCompany_key, intProperty_no, frmDialog.Selected_Id) Then
                            MsgBox("Misslyckades med att uppdatera egenskapen på maskinen med det valda OPC värdet.", MsgBoxStyle.Exclamation, "OPC")
                        End If
                    ElseIf gvAvailable_machine_property.SelectedRowsCount = 1 Then
                        intProperty_no = gvAvailable_machine_property.GetRow(gvAvailable_machine_property.GetSelectedRows()(0))("record_no")
                        If Not objwsAdmin.fensavo_create_part_setting_part_property(StrCompany_id, StrCompany_key, strPart_properties_part_no, intProperty_no, frmDialog.Selected_Id) Then
                            MsgBox("Misslyckades med att lägga egenskapen på maskinen med det valda OPC värdet.", MsgBoxStyle.Exclamation, "OPC")
                        End If
                    End If
                    ' Reloads only when the dialog reported a selection. A cancelled dialog leaves
                    ' the grids as they were.
                    load_available_and_selected_part_properties()
                End If
            End Using
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnSet_selected_machine_group_opc_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

#Region "Machines and machine types from erp"
    ''' <summary>
    ''' Fetches the ERP parts and the part types on the worker thread. If the first call throws, the
    ''' second is skipped, and unlike the property load the catch does not clear the datasets, so
    ''' they keep their previous contents.
    ''' </summary>
    Private Sub bgwLoad_part_type_and_part_no_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_part_type_and_part_no.DoWork
        Try
            dsMachine_properties_part_no = objws.fensavo_get_parts_from_erp(StrCompany_id, StrCompany_key)
            dsMachine_properties_party_type = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_part_type_and_part_no_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub bgwLoad_part_type_and_part_no_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_part_type_and_part_no.RunWorkerCompleted
        Try
            With cbePart_setting_part_type.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' The placeholder's value is the string "-1", while the group combo's
                    ' placeholder uses the integer id -1 in a TextToId.
                    .Add(New TextToValue("<" & tlFensavo.Tl(580) & ">", "-1"))
                    If ds_is_valid(dsMachine_properties_party_type) Then
                        For Each drRow As System.Data.DataRow In dsMachine_properties_party_type.Tables(0).Rows
                            If Not IsDBNull(drRow.Item("part_type_description")) And Not IsDBNull(drRow.Item("record_no")) Then
                                .Add(New TextToValue(drRow.Item("part_type_description"), drRow.Item("record_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbePart_setting_part_type.SelectedIndex = 0

            ' This combo is also filled by the machine-property completed handler from a different
            ' dataset, so its contents come from whichever worker finished last.
            With cbePart_property_part.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    If ds_is_valid(dsMachine_properties_part_no) Then
                        For Each drRow As System.Data.DataRow In dsMachine_properties_part_no.Tables(0).Rows
                            If Not IsDBNull(drRow.Item("part_no")) And Not IsDBNull(drRow.Item("part_description")) Then
                                .Add(New TextToValue(drRow.Item("part_no") & ": " & drRow.Item("part_description"), drRow.Item("part_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            ' Selecting index 0 lands on the first real part, because this list has no placeholder
            ' entry.
            cbePart_property_part.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_part_type_and_part_no_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub start_load_part_type_and_part_no()
        If Not bgwLoad_part_type_and_part_no.IsBusy Then
            bgwLoad_part_type_and_part_no.RunWorkerAsync()
        End If
    End Sub
#End Region

#Region "Manage Part settings for parts"
    ''' <summary>
    ''' Appends the chosen part number to a comma-separated text field. Duplicates are not checked.
    ''' </summary>
    Private Sub btnAdd_machine_id_machine_setting_Click(sender As Object, e As EventArgs) Handles btnAdd_part_no_part_setting.Click
        Try
            If cbePart_setting_part_no.SelectedItem IsNot Nothing Then
                Dim strMachine_id As String = DirectCast(cbePart_setting_part_no.SelectedItem, TextToValue).Value

                ' A separator is added only when the trimmed text is non-empty and does not
                ' already end with a comma. Empty text plus "B2" gives "B2"; "A1" gives "A1, B2";
                ' "A1," gives "A1,B2" because no space is added in that case.
                If Not String.IsNullOrEmpty(tePart_setting_part_nos.Text.Trim) AndAlso Not tePart_setting_part_nos.Text.Trim.EndsWith(",") Then
                    tePart_setting_part_nos.Text = tePart_setting_part_nos.Text.Trim & ", "
                End If
                tePart_setting_part_nos.Text = tePart_setting_part_nos.Text & strMachine_id
            Else
                MsgBox("Var god välj en maskin att lägga till.", MsgBoxStyle.Information, "Lägg till maskin")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnAdd_machine_id_machine_setting, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnShow_machine_setting_part_type_property_Click(sender As Object, e As EventArgs) Handles btnShow_part_setting_part_type_property.Click
        Try
            load_part_setting_part_type_property()
            ' The saved grid layout is restored right after the load call, using the shared layout
            ' handler.
            restore_xml_settings(gcPart_setting_part_type_property, lhLayout_handler)
        Catch ex As Exception
            logg("Exception in frmMachine_setting_main - btnShow_machine_setting_part_type_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

End Class
