' Lets the user link properties to a machine and unlink them again, set an OPC item on one
' property, fill the machine-type and machine combo boxes from a background load, and show a
' property table for several machines. Two grids share the work: the available grid feeds adding
' and the selected grid feeds removal. Clicking either grid clears the other's selection, so the
' OPC button can tell from the selection counts whether to create or to update. Every change goes
' through objwsAdmin and is followed by load_available_and_selected_machine_machine_properties, so
' both grids show the server state again.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Partial Public Class frmMachine_machine_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Private members"
    '

#End Region

#Region "Helper functions"
    ''' <summary>
    ''' Leaves only the description and group_description columns visible, with captions from
    ''' tlFensavo.Tl. Every other column, record_no included, is hidden but stays in the row data,
    ''' which the add and OPC handlers still read.
    ''' </summary>
    Private Sub adjust_available_part_property_grid()
        '
        Try
            ' Adjust columns
            For Each col As GridColumn In gvAvailable_machine_property.Columns
                ' Columns are matched by FieldName, so a renamed field in the source data ends up
                ' hidden rather than captioned.
                Select Case col.FieldName
                    Case "description"
                        col.Caption = tlFensavo.Tl(19)
                    Case "group_description"
                        col.Caption = tlFensavo.Tl(905)
                    Case Else
                        col.Visible = False
                End Select
            Next

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_available_machine_property_grid, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same column rule as the available grid, applied to the grid of properties already on the
    ''' machine; the remove and OPC handlers read record_no from these hidden columns.
    ''' </summary>
    Private Sub adjust_selected_part_property_grid()
        '
        Try
            ' Adjust columns
            For Each col As GridColumn In gvSelected_part_property.Columns
                Select Case col.FieldName
                    Case "description"
                        col.Caption = tlFensavo.Tl(19)
                    Case "group_description"
                        col.Caption = tlFensavo.Tl(905)
                    Case Else
                        col.Visible = False
                End Select
            Next

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - adjust_selected_machine_property_grid, message: " + ex.Message)
        End Try
    End Sub
#End Region

#Region "Form events: btnSearch_machine_property, btnAdd_selected_part_property, btnAdd_selected_part_property, _"
'                      btnRemove_selected_machine_property, gcSelected_machine_property, _
'                      gcAvailable_machine_property, btnSet_selected_machine_group_opc"
    Private Sub btnSearch_machine_property_Click(sender As Object, e As EventArgs) Handles btnSearch_machine_property.Click

        ' The search button only reloads; which machine is used comes from
        ' strMachine_machine_properties_machine_id, set outside these handlers.
        load_available_and_selected_machine_machine_properties()

    End Sub
    ''' <summary>
    ''' Sends one create call per selected row in the available grid for the current machine. The
    ''' grid is reloaded only after every row has been sent.
    ''' </summary>
    Private Sub btnAdd_selected_part_property_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_part_property.Click
        '
        Try
            ' Check if user wants to add property to selected machine
            If gvAvailable_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka egenskaper du vill lägga till artikeln.", MsgBoxStyle.Information, "Lägg till")
                Exit Try
            End If
            If String.IsNullOrEmpty(strMachine_machine_properties_machine_id) Then
                MsgBox("Var god välj vilken artikel du vill använda.", MsgBoxStyle.Information, "Lägg till")
                Exit Try
            End If

            ' Starts true and can only turn false. VB's And evaluates both sides, so the create
            ' call still runs for every remaining row after an earlier one fails.
            Dim blnSuccess As Boolean = True
            For Each i As Integer In gvAvailable_machine_property.GetSelectedRows
                ' GetRow can return Nothing for a handle with no data row, such as a group row;
                ' those handles are skipped without counting as a failure.
                Dim dr As DataRowView = gvAvailable_machine_property.GetRow(i)
                '
                If dr IsNot Nothing Then
                    Dim iMachine_machine_setting_machine_type_property_record_no As Integer = CInt(dr("record_no"))
                    ' The last argument is -1 here, while the OPC handler passes the chosen OPC
                    ' item id in the same position of a similar create call.
                    blnSuccess = blnSuccess And objwsAdmin.fensavo_create_machine_machine_setting_machine_property(StrCompany_id, _
                                                                                                                     StrCompany_key, _
                                                                                                                     strMachine_machine_properties_machine_id, _
                                                                                                                     iMachine_machine_setting_machine_type_property_record_no, _
                                                                                                                     -1)
                End If
            Next
            ' Runs even after a partial failure, so the grids show which rows were added before
            ' the warning appears.
            load_available_and_selected_machine_machine_properties()
            If Not blnSuccess Then
                MsgBox("Lyckades in lägga till alla valda egenskaper till maskinen.", MsgBoxStyle.Exclamation, "Lägga till")
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnAdd_selected_machine_property_Click, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the add handler. It reads record_no from the selected grid, sends one delete per
    ''' row, reloads, and warns once if any delete failed.
    ''' </summary>
    Private Sub btnRemove_selected_machine_property_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_machine_property.Click
        '
        Try
            ' Check if user wants to remove selected properties from the machine
            If gvSelected_part_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilka egenskaper du vill ta bort från artikeln.", MsgBoxStyle.Information, "Ta bort")
                Exit Try
            End If
            If String.IsNullOrEmpty(strMachine_machine_properties_machine_id) Then
                MsgBox("Var god välj vilken artikel du vill använda.", MsgBoxStyle.Information, "Ta bort")
                Exit Try
            End If

            ' As in adding, And keeps evaluating the delete call, so one refused row does not stop
            ' the rest. For example, three rows with the second refused still sends three deletes
            ' and ends false.
            Dim blnSuccess As Boolean = True
            For Each i As Integer In gvSelected_part_property.GetSelectedRows
                Dim dr As DataRowView = gvSelected_part_property.GetRow(i)
                '
                If dr IsNot Nothing Then
                    Dim iMachine_machine_machine_machine_setting_machine_type_machine_setting_machine_type_property_record_no As Integer = CInt(dr("record_no"))
                    blnSuccess = blnSuccess And objwsAdmin.fensavo_delete_machine_machine_setting_machine_property(StrCompany_id, StrCompany_key, iMachine_machine_machine_machine_setting_machine_type_machine_setting_machine_type_property_record_no)
                End If
            Next
            load_available_and_selected_machine_machine_properties()
            If Not blnSuccess Then
                MsgBox("Lyckades in ta bort alla valda egenskaper. Vissa kanske används.", MsgBoxStyle.Exclamation, "Ta bort")
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnRemove_selected_machine_property_Click, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Together with the handler below, this keeps at most one grid with a selection, so add,
    ''' remove and OPC can decide from selection counts alone.
    ''' </summary>
    Private Sub gcSelected_machine_property_Click(sender As Object, e As EventArgs) Handles gcSelected_machine_property.Click
        '
        Try
            ' Clear selection in available grid, so that add and remove buttons work as intended.
            gvAvailable_machine_property.ClearSelection()

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gcSelected_machine_property_Click, message: " + ex.Message)
        End Try
    End Sub
    '
    Private Sub gcAvailable_machine_property_Click(sender As Object, e As EventArgs) Handles gcAvailable_machine_property.Click
        '
        Try
            ' Clear selection in selected grid, so that add and remove buttons work as intended.
            gvSelected_part_property.ClearSelection()

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - gcAvailable_machine_property_Click, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Needs exactly one selected row across the two grids. More than one in either grid, or none
    ''' in both, stops with a message before the dialog opens.
    ''' </summary>
    Private Sub btnSet_selected_machine_group_opc_Click(sender As Object, e As EventArgs)
        '
        Try
            ' Check selected items
            If gvSelected_part_property.SelectedRowsCount > 1 Or gvAvailable_machine_property.SelectedRowsCount > 1 Then
                MsgBox("Var god välj endast en rad att sätta OPC värde på.", MsgBoxStyle.Information, "OPC")
                Exit Try
            End If
            If gvSelected_part_property.SelectedRowsCount = 0 And gvAvailable_machine_property.SelectedRowsCount = 0 Then
                MsgBox("Var god välj vilken rad du vill lägga till ett OPC värde på.", MsgBoxStyle.Information, "OPC")
                Exit Try
            End If
            If String.IsNullOrEmpty(strMachine_machine_properties_machine_id) Then
                MsgBox("Var god välj en maskin.", MsgBoxStyle.Information, "OPC")
                Exit Try
            End If

            ' The dialog is given the current machine id. The result is applied only when it
            ' reports Selected, and Selected_Id is the value passed on.
            Dim frmOpc_item_main As New frmOpc_item_selection(strMachine_machine_properties_machine_id)
            frmOpc_item_main.ShowDialog(Me)
            '
            If frmOpc_item_main.Selected Then
                ' Set selected OPC item on either the selected or the available machine setting group depending on the user's choice
                Dim iMachine_setting_machine_type_property_record_no As Integer
                ' The selected grid is checked first. A row already on the machine is updated by
                ' its record_no, while a row from the available grid is created on the machine
                ' together with the OPC id.
                If gvSelected_part_property.SelectedRowsCount = 1 Then
                    iMachine_setting_machine_type_property_record_no = CInt(gvSelected_part_property.GetRow(gvSelected_part_property.GetSelectedRows(0))("record_no"))
                    If Not objwsAdmin.fensavo_update_machine_setting_machine_property(StrCompany_id, StrCompany_key, iMachine_setting_machine_type_property_record_no, frmOpc_item_main.Selected_Id) Then
                        MsgBox("Misslyckades med att uppdatera egenskapen på maskinen med det valda OPC värdet.", MsgBoxStyle.Exclamation, "OPC")
                    End If
                ElseIf gvAvailable_machine_property.SelectedRowsCount = 1 Then
                    iMachine_setting_machine_type_property_record_no = CInt(gvAvailable_machine_property.GetRow(gvAvailable_machine_property.GetSelectedRows(0))("record_no"))
                    If Not objwsAdmin.fensavo_create_machine_setting_machine_property(StrCompany_id, StrCompany_key, strMachine_machine_properties_machine_id, iMachine_setting_machine_type_property_record_no, frmOpc_item_main.Selected_Id) Then
                        MsgBox("Misslyckades med att lägga egenskapen på maskinen med det valda OPC värdet.", MsgBoxStyle.Exclamation, "OPC")
                    End If
                End If

                ' Reloads only when the dialog returned a selection; a cancelled dialog leaves the
                ' grids as they were.
                load_available_and_selected_machine_machine_properties()
            End If
            frmOpc_item_main.Dispose()

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnSet_selected_machine_group_opc_Click, message: " + ex.Message)
        End Try
    End Sub
#End Region

#Region "Form events: btnAdd_machine_id_machine_setting_Click, start_load_part_type_and_part_no, _"
'                      bgwLoad_part_type_and_part_no_DoWork, bgwLoad_part_type_and_part_no_RunWorkerCompleted"
    Private Sub bgwLoad_part_type_and_part_no_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_part_type_and_part_no.DoWork
        '
        Try
            ' Runs on the worker thread and only stores the dataset in a form field. The combo
            ' boxes are filled in RunWorkerCompleted on the UI thread. If the call throws, the
            ' exception is logged and the field keeps whatever it held before.
            dsMachine_properties_machine_id = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_part_type_and_part_no_DoWork, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The type combo gets a single placeholder item with value "-1", and that item is selected.
    ''' The machine combo is rebuilt from the stored dataset.
    ''' </summary>
    Private Sub bgwLoad_part_type_and_part_no_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_part_type_and_part_no.RunWorkerCompleted
        '
        Try
            Dim DxItems As ComboBoxItemCollection
            DxItems = cbeMachine_setting_machine_type.Properties.Items
            DxItems.Clear()
            DxItems.BeginUpdate()
            Try
                ' The placeholder's value is the string "-1", which
                ' load_machine_machine_setting_machine_type_property turns into an integer with
                ' CInt.
                DxItems.Add(New TextToValue("<" + tlFensavo.Tl(580) + ">", "-1"))
            Finally
                DxItems.EndUpdate()
            End Try
            cbeMachine_setting_machine_type.SelectedIndex = 0
            '
            DxItems = cbeMachine_machine_property_machine_id.Properties.Items
            DxItems.Clear()
            DxItems.BeginUpdate()
            Try
                ' If the dataset is not valid, the machine combo is left empty after Clear and no
                ' item is added.
                If ds_is_valid(dsMachine_properties_machine_id) Then
                    For Each r As DataRow In dsMachine_properties_machine_id.Tables(0).Rows
                        ' Rows with a null object_no or object_description are left out. For
                        ' example, object_no 12 with description "Press" appears as "12: Press"
                        ' with value 12.
                        If Not IsDBNull(r("object_no")) And Not IsDBNull(r("object_description")) Then
                            DxItems.Add(New TextToValue(r("object_no") & ": " & r("object_description"), r("object_no")))
                        End If
                    Next
                End If
            Finally
                DxItems.EndUpdate()
            End Try
            cbeMachine_machine_property_machine_id.SelectedIndex = 0

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - bgwLoad_part_type_and_part_no_RunWorkerCompleted, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The IsBusy check makes a second call while a load is running do nothing, because
    ''' RunWorkerAsync would throw on a busy worker.
    ''' </summary>
    Private Sub start_load_part_type_and_part_no()
        '
        If Not bgwLoad_part_type_and_part_no.IsBusy Then bgwLoad_part_type_and_part_no.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Appends the chosen entry's value to the comma-separated text box. The separator is added
    ''' only when the trimmed text is non-empty and does not already end in a comma.
    ''' </summary>
    Private Sub btnAdd_machine_id_machine_setting_Click(sender As Object, e As EventArgs) Handles btnAdd_part_no_part_setting.Click
        '
        Try
            If cbeMachine_machine_setting_machine_id.SelectedItem IsNot Nothing Then
                Dim strPart_no As String = CType(cbeMachine_machine_setting_machine_id.SelectedItem, TextToValue).Value

                ' Worked cases: "12" becomes "12, 34"; "12, " trims to "12," so nothing is added
                ' and it becomes "12, 34"; "12," becomes "12,34".
                If Not String.IsNullOrEmpty(teMachine_setting_part_nos.Text.Trim) AndAlso Not teMachine_setting_part_nos.Text.Trim.EndsWith(",") Then
                    teMachine_setting_part_nos.Text = teMachine_setting_part_nos.Text.Trim + ", "
                End If
                teMachine_setting_part_nos.Text = teMachine_setting_part_nos.Text + strPart_no
            Else
                MsgBox("Var god välj en maskin att lägga till.", MsgBoxStyle.Information, "Lägg till maskin")
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - btnAdd_machine_id_machine_setting, message: " + ex.Message)
        End Try
    End Sub
#End Region

#Region "Form events: load_machine_machine_setting_part_group_property_Click, load_machine_machine_setting_part_group_property, _"
'                      adjust_grid, btnUpdate_machine_setting_part_group_property_Click"
    Private Sub btnShow_machine_machine_setting_machine_type_property_Click(sender As Object, e As EventArgs) Handles btnShow_machine_machine_setting_machine_type_property.Click
        '
        Try
            '
            load_machine_machine_setting_machine_type_property()
            '
            restore_xml_settings(gcMachine_machine_setting_machine_type_property, lhLayout_handler)

        Catch ex As Exception
            ' Layout is restored after loading, once the grid has rebuilt its columns from the new
            ' DataSource. Restoring first would apply it to the columns that the load then clears.
            logg("Exception in frmMachine_setting_main - btnShow_machine_setting_part_type_Click, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a property table for all machines picked in get_selected_machines under the chosen
    ''' machine type. It then binds that table to the grid and enables the update button.
    ''' </summary>
    Private Sub load_machine_machine_setting_machine_type_property()
        '
        Try
            '
            strSearched_machines = get_selected_machines()

            ' get_selected_machines returning Nothing means no machines were chosen; the user is
            ' told and nothing is loaded.
            If strSearched_machines IsNot Nothing Then
                If cbeMachine_setting_machine_type.SelectedItem IsNot Nothing Then
                    ' The selected item's value must convert with CInt; the placeholder gives -1.
                    intSearched_machine_type_record_link = CInt(CType(cbeMachine_setting_machine_type.SelectedItem, TextToValue).Value)
                    Dim strMachine As String = Nothing
                    ' Joins the machine ids with ";" and no trailing separator. For example,
                    ' {"M1","M2","M3"} gives "M1;M2;M3". Adding a string to Nothing yields that
                    ' string, so the first id needs no special case.
                    For i As Integer = 0 To strSearched_machines.Length - 1
                        strMachine += strSearched_machines(i)
                        If i < strSearched_machines.Length - 1 Then
                            strMachine += ";"
                        End If
                    Next
                    ' DataSource is unbound and the columns are cleared before the fetch, so the
                    ' new table creates its own columns instead of keeping those from an earlier
                    ' search.
                    gcMachine_machine_setting_machine_type_property.DataSource = Nothing

                    gvMachine_machine_setting_machine_type_property.Columns.Clear()

                    dsMachine_setting_machine_type_property = objws.fensavo_get_machine_machine_setting_machine_property(StrCompany_id, StrCompany_key, strMachine, intSearched_machine_type_record_link)

                    ' When the dataset is not valid the grid stays empty, and the update button
                    ' keeps whatever state it already had.
                    If ds_is_valid(dsMachine_setting_machine_type_property) Then
                        fill_machine_machine_setting_machine_type_property_table(dsMachine_setting_machine_type_property)

                        gcMachine_machine_setting_machine_type_property.DataSource = dtMachine_machine_setting_machine_type_property

                        ' adjust_grid runs after binding because it works on the columns the bound
                        ' table creates.
                        adjust_grid()

                        ' Multi-line display is set per name in lstMachines, which are grid column
                        ' names and so must match columns created by
                        ' fill_machine_machine_setting_machine_type_property_table.
                        For Each col As String In lstMachines
                            SetMultiLineOnColumn(col, gvMachine_machine_setting_machine_type_property)
                        Next

                        ' The update button is enabled only once a valid table is bound to the
                        ' grid.
                        btnUpdate_machine_setting_part_type_property.Enabled = True
                    End If
                Else
                    MsgBox("Var god välj en artikeltyp.", MsgBoxStyle.Information, "Artikeltyp")
                End If
            Else
                MsgBox("Var god välj vilka artiklar du vill se.", MsgBoxStyle.Information, "Artikel")
            End If

        Catch ex As Exception
            logg("Exception in frmMachine_settings_main - load_machine_setting_part_type_property, message: " + ex.Message)
        End Try
    End Sub
#End Region

End Class
