' Manages three parts of the machine settings form: creating and editing property definitions,
' linking properties to a chosen machine (optionally with an OPC item), and fetching parts data
' for a new machine. Remote calls go through objws and objwsAdmin with the shared company id and
' key. List loads run on BackgroundWorkers: DoWork stores DataSets in form fields, and
' RunWorkerCompleted binds them to combo boxes or grids on the UI thread. The linking handlers
' reuse the machine id captured by the last search, so a search must run before add, remove or OPC
' can act, and after a change they reload the lists.
Imports dratenex.modShared

Partial Public Class frmMachine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Egenskaper"

    ''' <summary>
    ''' Always creates a new property record from the edit fields, even after a row was loaded for
    ''' editing, because Property_record_no is not read here. validate_property_fields must pass
    ''' first. Each optional field has its own fallback, so a bad entry in one field never blocks
    ''' the save.
    ''' </summary>
    Private Sub btnProperty_save_as_Click(sender As Object, e As EventArgs) Handles btnProperty_save_as.Click
        Try
            If Not validate_property_fields() Then Exit Sub
            Dim strDescription As String = teProperty_description.Text
            Dim intProperty_group_link As Integer
            Try
                ' With nothing selected, CType yields Nothing and reading Id throws, so the catch
                ' stores -1 to mean no group.
                intProperty_group_link = CType(cbeProperty_group_link.SelectedItem, TextToId).Id
            Catch ex As Exception
                intProperty_group_link = -1
            End Try
            Dim intView_order As Integer
            Try
                ' The spin edit's Decimal value is rounded to the nearest integer, with ties going
                ' to the even number, so 2.5 becomes 2. A value outside the Int32 range throws and
                ' falls back to 0.
                intView_order = Convert.ToInt32(seProperty_order.Value)
            Catch ex As Exception
                intView_order = 0
            End Try

            Dim strUnit As String = cbeUnit.Text
            Dim strNote As String = teProperty_note.Text
            Dim intField_length As Integer

            Try
                ' Uses the same conversion as the view order, so an unreadable length is sent as
                ' 0.
                intField_length = Convert.ToInt32(seProperty_field_length.Value)
            Catch ex As Exception
                intField_length = 0
            End Try

            ' The service reports failure through its return value. An exception is logged,
            ' and the user is told the property was not created.
            Dim blnRet As Boolean = objwsAdmin.fensavo_create_property_16_1_64(StrCompany_id, StrCompany_key, strDescription, intProperty_group_link, intView_order, strUnit, intField_length, strNote)
            ' On failure the fields are kept so the user can correct them and retry. On success
            ' they are cleared for the next entry.
            If blnRet = False Then
                MsgBox("Misslyckades med att skapa egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
            Else
                clear_property_fields()
            End If
            ' The reload runs after both outcomes, so the grid always shows what the server now
            ' holds.
            load_property_and_property_group()
        Catch ex As Exception
            ' On this path the lists are not reloaded, so the grid may still show data from before
            ' the attempt.
            logg("Exception in frmMachine_settings_main - btnProperty_save_as_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Misslyckades med att skapa egenskapen.", MsgBoxStyle.Exclamation, "Egenskap")
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        clear_property_fields()
    End Sub

    ''' <summary>
    ''' Copies the single selected property row into the edit fields and keeps its record_no in
    ''' Property_record_no. Zero or several selected rows only show a message. Each field is read in
    ''' its own Try, so a DBNull or unconvertible column resets only that field and leaves the
    ''' others filled.
    ''' </summary>
    Private Sub btnProperty_edit_Click(sender As Object, e As EventArgs) Handles btnProperty_edit.Click
        Try
            If gvProperty.SelectedRowsCount = 1 Then
                Dim intRow = gvProperty.GetSelectedRows(0)
                Dim drv = CType(gvProperty.GetRow(intRow), DataRowView)
                Property_record_no = drv.Item("record_no")

                ' A DBNull description becomes an empty string instead of failing the string
                ' assignment.
                teProperty_description.Text = IIf(IsDBNull(drv.Item("description")), "", drv.Item("description"))
                Try
                    ' A DBNull view_order cannot convert to the spin edit's Decimal, so the catch
                    ' resets the order to 0.
                    seProperty_order.Value = drv.Item("view_order")
                Catch ex As Exception
                    seProperty_order.Value = 0
                End Try

                ' CInt throws on a DBNull link, which sends this field to its -1 fallback.
                Try
                    cbeProperty_group_link.SelectedItem = CInt(drv.Item("property_group_record_link"))
                Catch ex As Exception
                    cbeProperty_group_link.SelectedItem = -1
                End Try

                Try
                    ' A DBNull unit throws on conversion to String, so the unit box falls back to
                    ' empty.
                    cbeUnit.Text = drv.Item("unit")
                Catch ex As Exception
                    cbeUnit.Text = ""
                End Try
                Try
                    seProperty_field_length.Value = drv.Item("field_length")
                Catch ex As Exception
                    seProperty_field_length.Value = 0
                End Try

                Try
                    teProperty_note.Text = drv.Item("note")
                Catch ex As Exception
                    teProperty_note.Text = ""
                End Try
            Else
                MsgBox("Var god välj en rad att editera.", MsgBoxStyle.Information, "Grupp")
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnProperty_edit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so it only fills form fields and never touches controls. If the
    ''' machine list call throws, the group call is skipped and the group DataSet keeps its previous
    ''' value.
    ''' </summary>
    Private Sub bgwLoad_machine_property_machine_and_group_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_property_machine_and_group.DoWork
        Try
            dsMachine_property_machine = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            dsMachine_property_group = objwsAdmin.fensavo_get_property_group(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_machine_property_machine_and_group_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. It fills the machine combo of the linking tab and the
    ''' machine combo of the machine setting tab from the same machine DataSet. It also fills the
    ''' group filter combo. Rows with DBNull in either needed column are skipped. A machine row with
    ''' object_no 12 and object_description Press appears as "12: Press" with value 12.
    ''' </summary>
    Private Sub bgwLoad_machine_property_machine_and_group_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machine_property_machine_and_group.RunWorkerCompleted
        Try
            With cbeMachine_property_machine.Properties.Items
                ' Clearing before BeginUpdate empties the list even when the DataSet is invalid.
                ' The Finally makes sure EndUpdate runs if a row throws mid-loop.
                .Clear()
                .BeginUpdate()
                Try
                    If ds_is_valid(dsMachine_property_machine) Then
                        For Each row As DataRow In dsMachine_property_machine.Tables(0).Rows
                            If Not IsDBNull(row.Item("object_no")) And Not IsDBNull(row.Item("object_description")) Then
                                .Add(New TextToValue(row.Item("object_no") & ": " & row.Item("object_description"), row.Item("object_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbeMachine_property_machine.SelectedIndex = 0

            With cbeMachine_property_group.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    ' The leading entry carries Id -1, the same value the linking load falls back
                    ' to when no group can be read. Choosing it therefore filters the same way as
                    ' having no group.
                    .Add(New TextToId("<" & tlFensavo.Tl(580) & ">", -1))
                    If ds_is_valid(dsMachine_property_group) Then
                        For Each row As DataRow In dsMachine_property_group.Tables(0).Rows
                            If Not IsDBNull(row.Item("description")) And Not IsDBNull(row.Item("record_no")) Then
                                .Add(New TextToId(row.Item("description"), row.Item("record_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbeMachine_property_group.SelectedItem = -1

            With cbeMachine_setting_machine_id.Properties.Items
                .Clear()
                .BeginUpdate()
                Try
                    If ds_is_valid(dsMachine_property_machine) Then
                        For Each row As DataRow In dsMachine_property_machine.Tables(0).Rows
                            If Not IsDBNull(row.Item("object_no")) And Not IsDBNull(row.Item("object_description")) Then
                                .Add(New TextToValue(row.Item("object_no") & ": " & row.Item("object_description"), row.Item("object_no")))
                            End If
                        Next
                    End If
                Finally
                    .EndUpdate()
                End Try
            End With
            cbeMachine_setting_machine_id.SelectedIndex = 0

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_machine_property_machine_and_group_RunWorkerCompelted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws if the worker is already running. A request made while it is busy is
    ''' dropped, not queued.
    ''' </summary>
    Private Sub load_machine_property_machine_and_group()
        If Not bgwLoad_machine_property_machine_and_group.IsBusy Then bgwLoad_machine_property_machine_and_group.RunWorkerAsync()
    End Sub


#End Region


#Region "Koppling"
    ''' <summary>
    ''' The available list is filtered by both machine and group link, while the selected list uses
    ''' only the machine. An empty machine id, or any exception, sets both DataSets to Nothing so
    ''' the completed handler clears both grids.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_machine_properties_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_available_and_selected_machine_properties.DoWork
        Try
            If Not String.IsNullOrEmpty(strMachine_properties_machine_id) Then
                dsMachine_property_available = objwsAdmin.fensavo_get_available_machine_properties(StrCompany_id, StrCompany_key, strMachine_properties_machine_id, intMachine_properties_group_record_link)
                dsMachine_property_selected = objwsAdmin.fensavo_get_selected_machine_properties(StrCompany_id, StrCompany_key, strMachine_properties_machine_id)
            Else
                dsMachine_property_available = Nothing
                dsMachine_property_selected = Nothing
            End If
        Catch ex As Exception
            dsMachine_property_available = Nothing
            dsMachine_property_selected = Nothing
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the combo selections into form fields on the UI thread before starting the worker,
    ''' because DoWork reads these fields instead of the controls. The same machine id is what the
    ''' add, remove and OPC handlers check. Those handlers therefore act on the last searched
    ''' machine, not on whatever the combo shows now.
    ''' </summary>
    Private Sub load_available_and_selected_machine_properties()
        Try
            If Not bgwLoad_available_and_selected_machine_properties.IsBusy Then
                Try
                    ' With no machine selected the id becomes empty, and DoWork then skips both
                    ' service calls.
                    strMachine_properties_machine_id = CType(cbeMachine_property_machine.SelectedItem, TextToValue).Value
                Catch ex As Exception
                    strMachine_properties_machine_id = ""
                End Try
                Try
                    intMachine_properties_group_record_link = CType(cbeMachine_property_group.SelectedItem, TextToId).Id
                Catch ex As Exception
                    intMachine_properties_group_record_link = -1
                End Try
                ' Scroll positions are saved before the grids are rebound and restored in the
                ' completed handler. This keeps the user's place after each reload.
                storeScrollPosition(gvSelected_machine_property)
                storeScrollPosition(gvAvailable_machine_property)
                bgwLoad_available_and_selected_machine_properties.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_available_and_selected_machine_properties, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Binds each grid to the first table of its DataSet, or to Nothing when ds_is_valid rejects
    ''' it. Columns are adjusted only after binding because they come from the bound table.
    ''' Selection is cleared before the saved scroll position is restored.
    ''' </summary>
    Private Sub bgwLoad_available_and_selected_machine_properties_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_available_and_selected_machine_properties.RunWorkerCompleted
        Try
            If ds_is_valid(dsMachine_property_available) Then
                gcAvailable_machine_property.DataSource = dsMachine_property_available.Tables(0)
            Else
                gcAvailable_machine_property.DataSource = Nothing
            End If

            If ds_is_valid(dsMachine_property_selected) Then
                gcSelected_machine_property.DataSource = dsMachine_property_selected.Tables(0)
            Else
                gcSelected_machine_property.DataSource = Nothing
            End If

            adjust_available_machine_property_grid()
            adjust_selected_machine_property_grid()
            gvAvailable_machine_property.ClearSelection()
            gvSelected_machine_property.ClearSelection()
            loadScrollPosition(gvSelected_machine_property)
            loadScrollPosition(gvAvailable_machine_property)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_available_and_selected_machine_properties_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps only the description and group columns visible, with translated captions. Hidden
    ''' columns such as record_no stay in each row, where the add and OPC handlers read them.
    ''' </summary>
    Private Sub adjust_available_machine_property_grid()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvAvailable_machine_property.Columns
                If col.FieldName = "description" Then
                    col.Caption = tlFensavo.Tl(19)
                ElseIf col.FieldName = "group_description" Then
                    col.Caption = tlFensavo.Tl(905)
                Else
                    col.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_available_machine_property_grid, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Works like the available grid, with the parameter_name column also shown.
    ''' </summary>
    Private Sub adjust_selected_machine_property_grid()
        Try
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvSelected_machine_property.Columns
                If col.FieldName = "description" Then
                    col.Caption = tlFensavo.Tl(19)
                ElseIf col.FieldName = "group_description" Then
                    col.Caption = tlFensavo.Tl(905)
                ElseIf col.FieldName = "parameter_name" Then
                    col.Caption = tlFensavo.Tl(4596)
                Else
                    col.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_selected_machine_property_grid, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSearch_machine_property_Click(sender As Object, e As EventArgs) Handles btnSearch_machine_property.Click
        load_available_and_selected_machine_properties()
    End Sub

    ''' <summary>
    ''' Links each selected available property to the searched machine. It passes -1 in the position
    ''' where the OPC handler passes the chosen item's id.
    ''' </summary>
    Private Sub btnAdd_selected_machine_property_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_machine_property.Click
        Try
            If gvAvailable_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka egenskaper du vill lägga till maskinen.", MsgBoxStyle.Information, "Lägg till")
                Exit Sub
            End If
            If String.IsNullOrEmpty(strMachine_properties_machine_id) Then
                MsgBox("Var god välj vilken maskin du vill använda.", MsgBoxStyle.Information, "Lägg till")
                Exit Sub
            End If
            Dim blnRet As Boolean = True
            For Each index As Integer In gvAvailable_machine_property.GetSelectedRows()
                Dim drv As DataRowView = gvAvailable_machine_property.GetRow(index)
                If drv IsNot Nothing Then
                    Dim intRecord_no As Integer = drv.Item("record_no")
                    ' And evaluates both sides, so every selected row's call runs even after a
                    ' failure. For three rows returning True, False, True, all three calls are
                    ' made and blnRet ends up False.
                    blnRet = blnRet And objwsAdmin.fensavo_create_machine_setting_machine_property(StrCompany_id, StrCompany_key, strMachine_properties_machine_id, intRecord_no, -1)
                End If
            Next
            ' The reload happens before the warning so the grids already show any rows that did
            ' succeed.
            load_available_and_selected_machine_properties()
            If Not blnRet Then
                MsgBox("Lyckades in lägga till alla valda egenskaper till maskinen.", MsgBoxStyle.Exclamation, "Lägga till")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnAdd_selected_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The record_no read here comes from the selected grid and identifies the existing machine
    ''' link that gets deleted.
    ''' </summary>
    Private Sub btnRemove_selected_machine_property_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_machine_property.Click
        Try
            If gvSelected_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka egenskaper du vill ta bort från maskin.", MsgBoxStyle.Information, "Ta bort")
                Exit Sub
            End If

            If String.IsNullOrEmpty(strMachine_properties_machine_id) Then
                MsgBox("Var god välj vilken maskin du vill använda.", MsgBoxStyle.Information, "Ta bort")
                Exit Sub
            End If
            Dim blnRet As Boolean = True
            For Each index As Integer In gvSelected_machine_property.GetSelectedRows()
                Dim drv As DataRowView = gvSelected_machine_property.GetRow(index)
                If drv IsNot Nothing Then
                    Dim intRecord_no As Integer = drv.Item("record_no")
                    ' Uses the same non-short-circuit accumulation as adding, so one failed delete
                    ' does not stop the remaining deletes.
                    blnRet = blnRet And objwsAdmin.fensavo_delete_machine_setting_machine_property(StrCompany_id, StrCompany_key, intRecord_no)
                End If
            Next
            load_available_and_selected_machine_properties()
            If Not blnRet Then
                MsgBox("Lyckades in ta bort alla valda egenskaper. Vissa kanske används.", MsgBoxStyle.Exclamation, "Ta bort")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnRemove_selected_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Clicking in one grid clears the other grid's selection. This helps the OPC handler see a
    ''' selection in one grid only.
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
            gvSelected_machine_property.ClearSelection()
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gcAvailable_machine_property_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Allows at most one selected row per grid and at least one row in total, and requires a
    ''' searched machine. If both grids hold one row, the selected grid is checked first and wins.
    ''' </summary>
    Private Sub btnSet_selected_machine_group_opc_Click(sender As Object, e As EventArgs) Handles btnSet_selected_machine_group_opc.Click
        Try
            If gvSelected_machine_property.SelectedRowsCount > 1 Or gvAvailable_machine_property.SelectedRowsCount > 1 Then
                MsgBox("Var god välj endast en rad att sätta OPC värde på.", MsgBoxStyle.Information, "OPC")
                Exit Sub
            End If
            If gvSelected_machine_property.SelectedRowsCount = 0 And gvAvailable_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilken rad du vill lägga till ett OPC värde på.", MsgBoxStyle.Information, "OPC")
                Exit Sub
            End If
            If String.IsNullOrEmpty(strMachine_properties_machine_id) Then
                MsgBox("Var god välj en maskin.", MsgBoxStyle.Information, "OPC")
                Exit Sub
            End If

            ' The OPC dialog is built for the searched machine and disposed after use. Selected
            ' tells whether the user confirmed an item, and Selected_Id is that item's id.
            Using f = New frmOpc_item_selection(strMachine_properties_machine_id)
            f.ShowDialog(Me)
            If f.Selected Then
                Dim intTalvorix_machine_property_record_no As Integer
                If gvSelected_machine_property.SelectedRowsCount = 1 Then
                    ' A row in the selected grid is already linked, so only its OPC item is
                    ' updated.
                    intTalvorix_machine_property_record_no = gvSelected_machine_property.GetRow(gvSelected_machine_property.GetSelectedRows()(0))("record_no")
                    If Not objwsAdmin.fensavo_update_machine_setting_machine_property(StrCompany_id, StrCompany_key, intTalvorix_machine_property_record_no, f.Selected_Id) Then
                        MsgBox("Misslyckades med att uppdatera egenskapen på maskinen med det valda OPC värdet.", MsgBoxStyle.Exclamation, "OPC")
                    End If
                ElseIf gvAvailable_machine_property.SelectedRowsCount = 1 Then
                    ' A row in the available grid is not linked yet, so the link is created with
                    ' the OPC item in one call.
                    intTalvorix_machine_property_record_no = gvAvailable_machine_property.GetRow(gvAvailable_machine_property.GetSelectedRows()(0))("record_no")
                    If Not objwsAdmin.fensavo_create_machine_setting_machine_property(StrCompany_id, StrCompany_key, strMachine_properties_machine_id, intTalvorix_machine_property_record_no, f.Selected_Id) Then
                        MsgBox("Misslyckades med att lägga egenskapen på maskinen med det valda OPC värdet.", MsgBoxStyle.Exclamation, "OPC")
                    End If
                End If
                ' The lists are reloaded only when an item was chosen. Cancelling the dialog
                ' leaves the grids unchanged.
                load_available_and_selected_machine_properties()
            End If
            End Using
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnSet_selected_machine_group_opc_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


#End Region

#Region "Ny maskin"

    ''' <summary>
    ''' Runs off the UI thread and only stores the ERP part list and the part types in form fields.
    ''' If the first call throws, the second is skipped.
    ''' </summary>
    Private Sub bgwLoad_part_type_and_part_no_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_part_type_and_part_no.DoWork
        Try
            dsMachine_properties_part_no = objws.fensavo_get_parts_from_erp(StrCompany_id, StrCompany_key)
            dsMachine_properties_party_type = objws.fensavo_get_part_types(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_part_type_and_part_no_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region

End Class
