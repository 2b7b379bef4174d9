' Admin screen for assembly instructions. A machine is chosen in the combo box, which loads that
' machine's assigned parts into the list box, and choosing a part loads its instruction rows from
' the web service into the grid. The grid binds to a copied DataTable and adds three unbound combo
' box columns (item, type, opc). refresh_dropdown_boxes fills those columns from the bound
' action_item, action_type and opc_item columns, and commit_dropdown_boxes writes them back before
' any save, copy or reorder. The instructionsEdited flag and the selectedAssignedPart field link
' the grid handlers to the save and reload paths, so the grid must be saved before the selection
' changes.
Imports System.ComponentModel

Public Class ucAssembly_admin_instructions
    ''' <summary>
    ''' Set True by every CellValueChanged and by row removal, and set False again after a load, a
    ''' successful save, or the user's answer to the save prompt. Because building the columns in
    ''' loadInstructions also changes cell values, loadInstructions and adjust_columns clear it at
    ''' the end.
    ''' </summary>
    Dim instructionsEdited As Boolean = False
    ''' <summary>
    ''' The part whose instructions are in the grid. It can differ from the list box selection when
    ''' the user cancels the save prompt, and it is the key that saveInstructions sends the grid's
    ''' rows under.
    ''' </summary>
    Dim selectedAssignedPart As AssignedPart
    ''' <summary>
    ''' Rebuilt by loadAssignedParts only while a machine is selected, sorted by part_no, and used
    ''' to fill the list box.
    ''' </summary>
    Private assignedParts As List(Of AssignedPart)
    ''' <summary>
    ''' Maps OPC item name to its record_no for the selected part's machine. The opc combo box
    ''' column shows the names, and commit_dropdown_boxes turns a chosen name back into the
    ''' record_no stored in opc_item.
    ''' </summary>
    Dim dictOpc_items As New Dictionary(Of String, Integer)
    ''' <summary>
    ''' Maps each action item to the type values allowed for it. The first entry of each list is the
    ''' default type set whenever an item is chosen, and a Nothing list means the item has no type
    ''' choices.
    ''' </summary>
    Dim dictAction_items As Dictionary(Of String, List(Of String))
    ''' <summary>
    ''' Value of the cell when its combo box editor opened, so the item handler can tell a real
    ''' change of selection from a repeat of the same value.
    ''' </summary>
    Dim strCurrent_dropdown_value As String
    ''' <summary>
    ''' Set during Load before fill_action_items runs, because it decides whether the VISION item is
    ''' added to dictAction_items.
    ''' </summary>
    Dim bolUseVision As Boolean = False

    ''' <summary>
    ''' Opens the assign dialog and asks the service to create a new assigned part for the chosen
    ''' part_no and machine. On success it reloads the machine combo box with that machine selected,
    ''' which in turn reloads the list of assigned parts.
    ''' </summary>
    Private Sub btnAdd_assigned_parts_Click(sender As Object, e As EventArgs) Handles btnAdd_assigned_parts.Click
        Try
            ' Show dialog window and remember the (selected/added) machine_id
            Dim frm As New frmAssign_part
            frm.ShowDialog()

            If (frm.Ok) Then
                Dim ds As DataSet
                ' The last argument is -1 here, while btnSave_new_Click passes the Id of the
                ' selected assigned part in the same position.
                ds = objwsAdmin.fensavo_create_assembly_assigned_parts(StrCompany_id, StrCompany_key, frm.Part_no,
                                                                        frm.Machine_id, -1)

                If (ds_is_valid(ds)) Then
                    logg("Assembly Admin: New assigned part with part_no: " & frm.Part_no & " and machine_id: " & frm.Machine_id & " was created", Nothing, "yyyy-MM-dd HH:mm:ss")

                    ' refresh list of part numbers in combobox for the selected machine
                    Call load_machines_dropbox(frm.Machine_id)
                Else
                    MsgBox(tlFensavo.Tl(2376) & ". " & tlFensavo.Tl(2377) & " " & tlFensavo.Tl(2378) & ".",
                           MsgBoxStyle.Information,
                           tlFensavo.Tl(2379))
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - btnAdd_template_header_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try

    End Sub

    ''' <summary>
    ''' Builds dictAction_items from scratch, so calling it again drops the old entries. Each item
    ''' maps to its type list, and the first type listed becomes the default, e.g. END_LOOP defaults
    ''' to ONLY_STOP and VALIDATE defaults to CONFIRMATION.
    ''' </summary>
    Private Sub fill_action_items()
        dictAction_items = New Dictionary(Of String, List(Of String))
        Dim _list As List(Of String)

        _list = New List(Of String)

        _list.Add("OK_CONFIRMATION")
        _list.Add("TEXT_CONFIRMATION")

        dictAction_items.Add("CYCLE_COUNTER", _list)

        ' VISION is only offered when the Load handler turned bolUseVision on, so it must be set
        ' before this method runs.
        If (bolUseVision) Then

            ' New VISION from dratenex 23.2
            _list = New List(Of String)
            _list.Add("RETRY_OR_SKIP")
            _list.Add("SUCCEED_OR_SCRAP")

            dictAction_items.Add("VISION", _list)
        End If

        _list = New List(Of String)
        _list.Add("OPC")

        dictAction_items.Add("SET", _list)

        ' START_LOOP has no type list. refresh_dropdown_boxes and the item editing handler check
        ' for a Nothing list, so such a row gets an empty type drop-down.
        dictAction_items.Add("START_LOOP", Nothing)

        _list = New List(Of String)
        _list.Add("ONLY_STOP")
        _list.Add("STOP_AND_PAUSE")

        dictAction_items.Add("END_LOOP", _list)

        _list = New List(Of String)
        _list.Add("OPC_EQUALS")
        _list.Add("OPC_NOT_EQUALS")

        dictAction_items.Add("NOTIFICATION", _list)

        _list = New List(Of String)
        _list.Add("CONFIRMATION")
        _list.Add("OPC")
        _list.Add("TEXT")

        dictAction_items.Add("VALIDATE", _list)

        _list = New List(Of String)
        _list.Add("DOCUMENT_PAGE")
        _list.Add("DOCUMENT_WORD")
        _list.Add("USER_INFO")

        dictAction_items.Add("VIEW", _list)

        _list = New List(Of String)
        _list.Add("MILLISECONDS")

        dictAction_items.Add("WAIT", _list)
    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes the selected assigned part through the service, and then
    ''' unbinds the grid and rebuilds the list box so the deleted part and its instructions are no
    ''' longer shown.
    ''' </summary>
    Private Sub btnDelete_assigned_parts_Click(sender As Object, e As EventArgs) Handles btnDelete_assigned_parts.Click
        Try
            If selectedAssignedPart IsNot Nothing Then
                Select Case MessageBox.Show(tlFensavo.Tl(2380) & " " & selectedAssignedPart.Description & "?",
                                            tlFensavo.Tl(281),
                                            MessageBoxButtons.YesNo,
                                            MessageBoxIcon.Question)

                    Case Windows.Forms.DialogResult.Yes
                        ' Deletion is by the assigned part's Id, the same record_no that
                        ' loadInstructions and saveInstructions use.
                        Dim ds As DataSet = objwsAdmin.fensavo_delete_assembly_assigned_parts(StrCompany_id, StrCompany_key, selectedAssignedPart.Id)

                        logg("Assembly Admin: Assigned parts deleted" & selectedAssignedPart.Description & ".", Nothing, "yyyy-MM-dd HH:mm:ss")

                        ' Remove selected assigned part and remove the instructions from the grid and clear it as well
                        selectedAssignedPart = Nothing

                        ' Clearing selectedAssignedPart first means a later save or default-values
                        ' call does nothing for the deleted part.
                        dgvInstructions.DataSource = Nothing

                        Call loadAssignedParts()
                    Case Windows.Forms.DialogResult.No
                        ' No action needed
                End Select
            End If
        Catch ex As Exception
            MsgBox(tlFensavo.Tl(2197) & ". " & tlFensavo.Tl(2381) & ".",
                   MsgBoxStyle.Critical,
                   tlFensavo.Tl(2061))
            logg("Exception in ucAssembly_admin_instructions - btnDelete_assigned_parts_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    ''' <summary>
    ''' Requires a selected assigned part and copies it: the dialog picks the target part_no and
    ''' machine, and the service is called with the source part's Id. The machine combo box is
    ''' reloaded on the target machine afterwards.
    ''' </summary>
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            If lbxAssigned_parts.SelectedItem IsNot Nothing Then
                Dim assignedPartCopied = CType(lbxAssigned_parts.SelectedItem, AssignedPart)
                If assignedPartCopied IsNot Nothing Then
                    ' Keep record no of the assigned part
                    Dim iAssigned_parts_record_no As Integer = assignedPartCopied.Id

                    ' Show dialog window and remember the (selected/added) part_no and machine_id
                    Dim frm As New frmAssign_part
                    frm.ShowDialog()

                    If (frm.Ok) Then
                        ' The source record id goes in the parameter where
                        ' btnAdd_assigned_parts_Click passes -1.
                        Dim ds As DataSet = objwsAdmin.fensavo_create_assembly_assigned_parts(StrCompany_id,
                                                                                               StrCompany_key,
                                                                                               frm.Part_no,
                                                                                               frm.Machine_id,
                                                                                               iAssigned_parts_record_no)

                        If Not ds_is_valid(ds) Then
                            MsgBox(tlFensavo.Tl(3286) & ".",
                                    MsgBoxStyle.Information, tlFensavo.Tl(3287))

                        End If

                        logg("Assembly Admin: Assigned part instructions from record_no: " & iAssigned_parts_record_no.ToString &
                             " was copied to part_no: " & frm.Part_no &
                             " machine_id: " & frm.Machine_id, Nothing, "yyyy-MM-dd HH:mm:ss")

                        ' refresh list of part numbers in combobox for the selected machine
                        Call load_machines_dropbox(frm.Machine_id)
                    End If
                End If
            Else
                MsgBox(tlFensavo.Tl(2382) & ".",
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(1801))
            End If
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - btnSave_new_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    ''' <summary>
    ''' Saves only when validate_instructions allows it, then reloads the selected part's rows from
    ''' the service so the grid shows what was stored. The reload also runs when saveInstructions
    ''' returns False.
    ''' </summary>
    Private Sub btnSave_instructions_Click(sender As Object, e As EventArgs) Handles btnSave_instructions.Click
        Try
            If validate_instructions() Then
                If saveInstructions() Then
                    logg("Assembly Admin: Instructions saved.", Nothing, "yyyy-MM-dd HH:mm:ss")

                    ' Show info and reload data
                    MsgBox(tlFensavo.Tl(2383) & "!", MsgBoxStyle.Information, tlFensavo.Tl(2058))
                End If

                ' Reloading rebuilds the columns and clears instructionsEdited, so the grid is
                ' back in its loaded state.
                If selectedAssignedPart IsNot Nothing Then loadInstructions(selectedAssignedPart.Id)
            Else
                MsgBox(tlFensavo.Tl(2384) & " " & tlFensavo.Tl(2385) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(707))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - btnSave_instructions_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        Finally
            ' saveInstructions turns off the new-row line while it copies the table, so this
            ' restores it even when validation fails or an exception is thrown.
            dgvInstructions.AllowUserToAddRows = True
        End Try
    End Sub

    ''' <summary>
    ''' A new machine reloads the list of assigned parts and empties the grid, columns included,
    ''' until a part is chosen again.
    ''' </summary>
    Private Sub cbxMachines_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMachines.SelectedIndexChanged
        Try
            Call loadAssignedParts()

            dgvInstructions.DataSource = Nothing
            dgvInstructions.Columns.Clear()
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - cbxMachines_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    ''' <summary>
    ''' Handles header clicks by hand, because DataBindingComplete sets every column to programmatic
    ''' sorting. Only bound columns sort, since the combo box and button columns are not in the
    ''' DataTable.
    ''' </summary>
    Private Sub dgvInstructions_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvInstructions.ColumnHeaderMouseClick
        Try
            ' Only bound columns can be sorted.
            If Not dgvInstructions.Columns(e.ColumnIndex).IsDataBound Then Exit Sub

            ' Saving runs commit_dropdown_boxes, which copies the combo box values into the bound
            ' columns before the rows are reordered.
            If instructionsEdited Then
                Call saveInstructions()
            End If

            Dim newColumn As DataGridViewColumn = dgvInstructions.Columns(e.ColumnIndex),
                oldColumn As DataGridViewColumn = dgvInstructions.SortedColumn

            Dim direction As ListSortDirection

            ' Same column clicked while ascending gives descending. Any other case gives ascending
            ' and clears the old column's glyph, e.g. a click on value while action_order is
            ' sorted.
            If oldColumn IsNot Nothing Then
                If oldColumn Is newColumn AndAlso dgvInstructions.SortOrder = SortOrder.Ascending Then
                    direction = ListSortDirection.Descending
                Else
                    direction = ListSortDirection.Ascending
                    oldColumn.HeaderCell.SortGlyphDirection = SortOrder.None
                End If
            Else
                direction = ListSortDirection.Ascending
            End If

            dgvInstructions.Sort(newColumn, direction)

            If direction = ListSortDirection.Ascending Then
                newColumn.HeaderCell.SortGlyphDirection = SortOrder.Ascending
            Else
                newColumn.HeaderCell.SortGlyphDirection = SortOrder.Descending
            End If

            ' Unbound combo box cell values do not move with their rows when the bound view is
            ' sorted, so they are rebuilt from the bound action_item, action_type and opc_item
            ' columns.
            Call refresh_dropdown_boxes()
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - dgvInstructions_ColumnHeaderMouseClick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub
    ''' <summary>
    ''' Runs after every rebind, including the one in btnAdjust_action_order_Click, so that header
    ''' clicks go to dgvInstructions_ColumnHeaderMouseClick instead of the grid's own sorting.
    ''' </summary>
    Private Sub dataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgvInstructions.DataBindingComplete
        For Each column As DataGridViewColumn In dgvInstructions.Columns
            column.SortMode = DataGridViewColumnSortMode.Programmatic
        Next
    End Sub

    ''' <summary>
    ''' Fills the machine combo box with the machine ids that have assigned parts. Setting the
    ''' selection afterwards fires cbxMachines_SelectedIndexChanged, which loads that machine's
    ''' parts and clears the grid.
    ''' </summary>
    Private Sub load_machines_dropbox(Optional machine_id As String = Nothing)
        Try
            cbxMachines.Items.Clear()

            Dim ds As New DataSet
            ds = objwsAdmin.fensavo_get_assembly_assigned_parts_machine(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                ' Populate combobox with machines so that we can select which machine's assigned parts to show
                For Each row As DataRow In ds.Tables(0).Rows
                    ' Rows with a null machine_id are skipped and not added to the combo box.
                    If Not IsDBNull(row.Item("machine_id")) Then _
                        cbxMachines.Items.Add(row.Item("machine_id"))
                Next

                ' Select specific machine_id, if provided, otherwise select the first
                If Not (String.IsNullOrEmpty(machine_id)) Then
                    ' The given machine is selected when it is in the list, and the first entry is
                    ' the fallback only when no machine_id was given.
                    cbxMachines.SelectedItem = machine_id
                Else
                    If (cbxMachines.Items.Count > 0) Then cbxMachines.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - load_machines, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    ''' <summary>
    ''' Clears the list box and, when a machine is selected, fills it with that machine's assigned
    ''' parts sorted by part_no. With no machine selected the list stays empty and assignedParts
    ''' keeps its previous contents.
    ''' </summary>
    Private Sub loadAssignedParts()
        lbxAssigned_parts.Items.Clear()

        Dim ds As New DataSet

        If (cbxMachines.SelectedItem IsNot Nothing) Then
            ds = objwsAdmin.fensavo_get_assigned_part_per_machine(StrCompany_id,
                                                                   StrCompany_key,
                                                                   cbxMachines.SelectedItem.ToString)

            assignedParts = New List(Of AssignedPart)

            If (ds_is_valid(ds)) Then
                ' The DataView applies the "part_no Asc" sort, and ToTable returns the rows in
                ' that order.
                Dim dv As New DataView(ds.Tables(0), Nothing, "part_no Asc", DataViewRowState.CurrentRows)

                For Each row As DataRow In dv.ToTable.Rows
                    ' Null part_description and part_no become empty strings, while machine_id and
                    ' record_no are passed as they are.
                    assignedParts.Add(New AssignedPart(row.Item("machine_id"),
                                                       IIf(IsDBNull(row.Item("part_description")), "", row.Item("part_description")),
                                                       row.Item("record_no"),
                                                       IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))))
                Next

                For Each part As AssignedPart In assignedParts
                    lbxAssigned_parts.Items.Add(part)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The first selection just takes the list box item. Later, if the grid has unsaved edits, Yes
    ''' saves, No discards and Cancel keeps the edits. Only when no edits remain does
    ''' selectedAssignedPart move to the new item and its instructions load.
    ''' </summary>
    Private Sub lbxAssigned_parts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxAssigned_parts.SelectedIndexChanged
        Try

            ' The field is Nothing on first use and after a delete, so it is filled here to let
            ' the edit check below run.
            If selectedAssignedPart Is Nothing Then
                selectedAssignedPart = TryCast(lbxAssigned_parts.SelectedItem, AssignedPart)
            End If

            If selectedAssignedPart IsNot Nothing Then
                ' Check if instructions is edited then ask for permission to save before changing list
                If instructionsEdited Then
                    Select Case MessageBox.Show(tlFensavo.Tl(2386) & " " & tlFensavo.Tl(2387),
                                                tlFensavo.Tl(707),
                                                MessageBoxButtons.YesNoCancel,
                                                MessageBoxIcon.Question)

                        Case Windows.Forms.DialogResult.Yes
                            Call saveInstructions()
                            instructionsEdited = False
                        Case Windows.Forms.DialogResult.No
                            instructionsEdited = False
                        ' With Cancel, instructionsEdited stays True, so the block below is
                        ' skipped and the grid and selectedAssignedPart keep the previous part
                        ' even though the list box shows the new one.
                        Case Windows.Forms.DialogResult.Cancel
                            instructionsEdited = True
                    End Select
                End If

                If Not instructionsEdited Then
                    ' update the selection
                    selectedAssignedPart = TryCast(lbxAssigned_parts.SelectedItem, AssignedPart)
                    loadInstructions(selectedAssignedPart.Id)
                End If
            End If
        Catch ex As Exception
            logg("Exception in lbxTemplates_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    ' Filling in the previous pdf path when entering an empty path cell of a document row

    Private Sub dgvInstructions_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgvInstructions.CellEnter
        Try
            ' Runs only for a real cell inside the grid, and below only for path_to_pdf cells of a
            ' DOCUMENT_WORD or DOCUMENT_PAGE row whose path is still empty.
            If ((e.ColumnIndex >= 0) And (e.ColumnIndex <= dgvInstructions.Columns.Count) And
                ((e.RowIndex >= 0) And (e.RowIndex < dgvInstructions.RowCount))) Then

                If dgvInstructions.Columns(e.ColumnIndex).Name.Equals("path_to_pdf") Then
                    Dim strType As String = IIf(IsDBNull(dgvInstructions.Rows(e.RowIndex).Cells("type").Value.ToString), "", dgvInstructions.Rows(e.RowIndex).Cells("type").Value.ToString)
                    Dim strPath_to_pdf As String = IIf(IsDBNull(dgvInstructions.Rows(e.RowIndex).Cells("path_to_pdf").Value), "", dgvInstructions.Rows(e.RowIndex).Cells("path_to_pdf").Value)

                    If ((Not String.IsNullOrEmpty(strType)) And
                        String.IsNullOrEmpty(strPath_to_pdf)) Then

                        If (strType = "DOCUMENT_WORD") Or (strType = "DOCUMENT_PAGE") Then
                            Dim strPrevious_path_to_pdf As String = ""

                            Dim tmp As String = ""
                            logg("searching for previous path_to_pdf", Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

                            ' Walks from the last row up and takes the first non-empty path, so
                            ' the path nearest the bottom wins. The current row is empty and is
                            ' passed over; if no row has a path, the cell is set to an empty
                            ' string.
                            For i As Integer = dgvInstructions.Rows.Count - 1 To 0 Step -1

                                tmp = IIf(IsDBNull(dgvInstructions.Rows(i).Cells("path_to_pdf").Value), "", dgvInstructions.Rows(i).Cells("path_to_pdf").Value)
                                logg("path_to_pdf: " & tmp, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

                                If Not String.IsNullOrEmpty(tmp) Then
                                    strPrevious_path_to_pdf = dgvInstructions.Rows(i).Cells("path_to_pdf").Value
                                    Exit For
                                End If
                            Next

                            ' Writes into the row of the current cell, which is the entered cell
                            ' when CellEnter fires.
                            dgvInstructions.Rows(dgvInstructions.CurrentCell.RowIndex).Cells("path_to_pdf").Value = strPrevious_path_to_pdf

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - dgvInstructions_CellEnter, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds dictOpc_items from the OPC items of the selected part's machine. It must run before
    ''' add_dropdown_columns, which copies the names into the opc column's list.
    ''' </summary>
    Private Sub load_instructions_opc()
        Try
            dictOpc_items.Clear()

            If selectedAssignedPart IsNot Nothing Then
                Dim ds As New DataSet
                ds = objwsAdmin.fensavo_get_assembly_opc_items(StrCompany_id, StrCompany_key, selectedAssignedPart.Machine_id)

                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows

                        ' A repeated name keeps the record_no of its last row, e.g. two rows named
                        ' the same with record_no 4 then 9 leave 9.
                        If Not dictOpc_items.ContainsKey(row("name")) Then
                            dictOpc_items.Add(row("name"), row("record_no"))
                        Else
                            dictOpc_items.Item(row("name")) = row("record_no")
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - load_instructions_opc, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub
    ''' <summary>
    ''' Rebinds the grid to a copy of the assigned part's instructions and rebuilds the extra
    ''' columns. A negative id does nothing.
    ''' </summary>
    Private Sub loadInstructions(assembly_part_no As Integer)
        Try
            If assembly_part_no >= 0 Then
                logg("Load instructions for part_no: " & assembly_part_no.ToString, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

                ' Unbinding and clearing first removes the earlier combo box and button columns,
                ' so the add calls below do not add them twice.
                dgvInstructions.DataSource = Nothing
                dgvInstructions.AutoGenerateColumns = True
                dgvInstructions.Columns.Clear()

                Dim ds As DataSet = objws.fensavo_get_assembly_instructions(StrCompany_id, StrCompany_key, assembly_part_no)
                If (ds IsNot Nothing) AndAlso (ds.Tables.Count > 0) Then
                    ' The grid gets its own copy of the service table, and saveInstructions copies
                    ' it again before sending.
                    dgvInstructions.DataSource = ds.Tables(0).Copy

                    dgvInstructions.ClearSelection()

                    logg("Loaded " & ds.Tables(0).Rows.Count.ToString & " instructions.", Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
                End If
                ' Get OPC items for selected assigned part (machine_id)
                ' Later, in Cell_Enter event method (or combobox selection), checking if 'value' needs OPC items to choose from
                Call load_instructions_opc()

                ' Order matters: the OPC names must be loaded before the opc column is built, and
                ' adjust_columns sets display indexes on item, type and opc, which must already
                ' exist.
                Call add_dropdown_columns()

                Call add_button_columns()

                ' Add dropdown functionality and adjust view for each action type
                Call adjust_columns()

                ' Adding columns and filling the combo boxes fires CellValueChanged, which would
                ' mark the grid as edited.
                instructionsEdited = False
            End If
        Catch ex As Exception
            logg("Exception in loadInstructions, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    ''' <summary>
    ''' Hides the key and storage columns, sets translated headers and the display order, fills the
    ''' combo boxes from the stored values, and chooses the sizing mode by whether there are rows.
    ''' </summary>
    Private Sub adjust_columns()
        Try

            For Each col As DataGridViewColumn In dgvInstructions.Columns
                If col.Name.Equals("record_no") Then
                    col.Visible = False
                    col.ReadOnly = True
                End If

                If col.Name.Equals("company_id") Then
                    col.Visible = False
                End If

                If col.Name.Equals("action_item") Then
                    col.Visible = False
                End If

                If col.Name.Equals("part_no") Then
                    col.ReadOnly = True
                    col.Visible = False
                End If

                If col.Name.Equals("action_type") Then
                    col.Visible = False
                End If

                If col.Name.Equals("opc_item") Then
                    col.Visible = False
                End If

                If col.Name.Equals("pdf_zoom") Then
                    col.Visible = False
                End If

                If col.Name.Equals("pdf_horizontal_scroll") Then
                    col.Visible = False
                End If

                If col.Name.Equals("pdf_vertical_scroll") Then
                    col.Visible = False
                End If

                If col.Name.Equals("description") Then
                    col.HeaderText = tlFensavo.Tl(19)
                End If

                If col.Name.Equals("value") Then
                    col.HeaderText = tlFensavo.Tl(921)
                End If

                If col.Name.Equals("path_to_pdf") Then
                    col.HeaderText = tlFensavo.Tl(1786)
                End If

                If col.Name.Equals("action_order") Then
                    col.HeaderText = tlFensavo.Tl(2254)
                End If

                If col.Name.Equals("value2") Then
                    col.HeaderText = tlFensavo.Tl(921) & " 2"
                End If
            Next
            ' These names must exist in the grid. item, type and opc come from
            ' add_dropdown_columns, and a missing column throws, which skips the rest of this
            ' method into the log.
            dgvInstructions.Columns("item").DisplayIndex = 1
            dgvInstructions.Columns("type").DisplayIndex = 2
            dgvInstructions.Columns("opc").DisplayIndex = 3
            dgvInstructions.Columns("description").DisplayIndex = 4
            dgvInstructions.Columns("value").DisplayIndex = 5
            dgvInstructions.Columns("action_order").DisplayIndex = 6
            dgvInstructions.Columns("value2").DisplayIndex = 7
            dgvInstructions.Columns("path_to_pdf").DisplayIndex = 8

            Call refresh_dropdown_boxes()

            ' Hvis vi har mindst 1 rad vil vi slå kolonneformatering fra (vælge auto-størrelse), ellers fylde udover grid kontroektens bredde
            Dim has_rows As Boolean = True

            ' A source that is Nothing or not a DataTable makes the cast throw, and has_rows
            ' becomes False.
            Try
                has_rows = has_rows And (dgvInstructions.DataSource IsNot Nothing)
                has_rows = has_rows And (CType(dgvInstructions.DataSource, DataTable).Rows.Count > 0)
            Catch ex As Exception
                has_rows = False
            End Try

            ' With rows the columns keep their auto-resized widths, and with no rows Fill spreads
            ' the headers across the grid's width.
            If has_rows Then
                dgvInstructions.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            Else
                dgvInstructions.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End If

            dgvInstructions.AutoResizeColumns()

            dgvInstructions.Refresh()

            instructionsEdited = False
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - adjust_columns, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    '#######
    Private Sub refresh_dropdown_boxes()
        ' Turns stored strings into combo box state for every row: action_item goes into item, the
        ' type list for that item is loaded and defaulted, then the stored action_type overwrites
        ' the default, and opc_item's record_no is looked up to show its name.
        Try
            Dim tmp_item As String,
                tmp_type As String

            For Each row As DataGridViewRow In dgvInstructions.Rows
                ' A DBNull in action_item or action_type is used as an empty string.
                tmp_item = IIf(IsDBNull(row.Cells("action_item").Value), "", row.Cells("action_item").Value)
                tmp_type = IIf(IsDBNull(row.Cells("action_type").Value), "", row.Cells("action_type").Value)

                ' Set item (dropdount list)
                row.Cells("item").Value = tmp_item

                ' Make sure type cells are set with proper list of values, and if none set default so user most adjust it if not default is correct
                If row.Cells("item").Value IsNot Nothing Then
                    Dim cell As DataGridViewComboBoxCell = CType(row.Cells("type"), DataGridViewComboBoxCell)
                    If (cell IsNot Nothing) Then
                        ' An item that is not in dictAction_items, such as an empty one, leaves
                        ' the type cell's list unchanged.
                        If (dictAction_items.ContainsKey(row.Cells("item").Value)) Then
                            cell.Items.Clear()

                            If (dictAction_items IsNot Nothing) Then
                                Try
                                    If (dictAction_items.ContainsKey(row.Cells("item").Value)) Then
                                        If (dictAction_items(row.Cells("item").Value) IsNot Nothing) Then
                                            For Each value As String In dictAction_items(row.Cells("item").Value)
                                                If (value IsNot Nothing) Then
                                                    cell.Items.Add(value)
                                                End If
                                            Next
                                        End If
                                    End If
                                Catch ex As Exception
                                End Try

                                If (cell.Items.Count > 0) Then
                                    ' The first type of the list is set only as a default, since
                                    ' the stored action_type replaces it right after.
                                    cell.Value = dictAction_items(row.Cells("item").Value)(0)
                                End If
                            End If
                        End If
                    End If
                End If

                ' Set type (dropdown_list_or_no_value)
                row.Cells("type").Value = tmp_type

                ' Translate opc_item record_no to name
                For Each opc_item As KeyValuePair(Of String, Integer) In dictOpc_items
                    ' The whole map is searched by value, and a DBNull opc_item compares as -1. If
                    ' several names share a record_no the last one in the map is shown, and with
                    ' no match the opc cell keeps its value.
                    If (opc_item.Value = IIf(IsDBNull(row.Cells("opc_item").Value), -1, row.Cells("opc_item").Value)) Then
                        row.Cells("opc").Value = opc_item.Key
                    End If
                Next
            Next


        Catch ex As Exception
            logg("frmAssembly_admin - refresh_dropdown_boxes, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

            ' this sub is called as a result of chnaging data anyway, so if an error occurs we ignore it.
        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid's new row for the selected part: part_no gets the part's Id, item starts as
    ''' CYCLE_COUNTER with its first type, and action_order goes to the next multiple of ten above
    ''' the largest existing order.
    ''' </summary>
    Private Sub dgvInstructions_DefaultValuesNeeded(sender As Object, e As DataGridViewRowEventArgs) Handles dgvInstructions.DefaultValuesNeeded
        Try
            If (selectedAssignedPart IsNot Nothing) Then
                ' prepare default value for "action_order"
                Dim iMax_order As Integer = Integer.MinValue
                For Each row As DataGridViewRow In dgvInstructions.Rows
                    ' A DBNull order counts as 0. The rounding adds 10 and removes the remainder,
                    ' e.g. a largest order of 30 gives 30 + 10 - 0 = 40 and 35 gives 35 + 10 - 5 =
                    ' 40.
                    iMax_order = Math.Max(iMax_order, IIf(IsDBNull(row.Cells("action_order").Value), 0, row.Cells("action_order").Value))
                Next

                ' Round up to nearest 10
                iMax_order = iMax_order + 10 - (iMax_order Mod 10)

                ' Set new action
                Dim strItem As String = "CYCLE_COUNTER"

                With e.Row
                    ' Despite the column name, part_no holds the assigned part's record id, the
                    ' same key used to load and save.
                    .Cells("part_no").Value = selectedAssignedPart.Id
                    .Cells("item").Value = strItem
                    .Cells("action_order").Value = iMax_order

                    If e.Row IsNot Nothing Then
                        Dim cell As DataGridViewComboBoxCell = CType(e.Row.Cells("type"), DataGridViewComboBoxCell)
                        If (cell IsNot Nothing) Then
                            If (dictAction_items.ContainsKey(strItem)) Then
                                cell.Items.Clear()

                                ' list add elements from dictAction_items(.Cell("item")).Items
                                For Each value As String In dictAction_items(strItem)
                                    cell.Items.Add(value)
                                Next

                                If (cell.Items.Count > 0) Then
                                    cell.Value = dictAction_items(strItem)(0)
                                End If
                            End If
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
            logg("Exception in dgvTemplates_DefaultValuesNeeded, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try

    End Sub

    ''' <summary>
    ''' Marks the grid as edited on every value change. For action_order it also checks the new
    ''' value against all other rows and, on a clash, reports it and raises the value by one.
    ''' </summary>
    Private Sub dgvInstructions_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvInstructions.CellValueChanged

        Try
            Dim columnName As String = dgvInstructions.Columns(e.ColumnIndex).Name
            Dim value_already_present As Boolean = False

            If (dgvInstructions.CurrentCell IsNot Nothing) Then
                If (columnName.Equals("action_order")) Then
                    Dim strValue As String = IIf(IsDBNull(dgvInstructions.CurrentCell.Value), "", dgvInstructions.CurrentCell.Value.ToString)

                    If Not (String.IsNullOrEmpty(strValue)) Then
                        For Each row As DataGridViewRow In dgvInstructions.Rows
                            If (row.Index <> dgvInstructions.CurrentCell.RowIndex) Then
                                If (row.Cells(columnName).Value IsNot Nothing) Then
                                    If Not IsDBNull(row.Cells(columnName).Value) Then
                                        ' Values are compared as strings, so 20 and 20 clash while
                                        ' 20 and 20.0 would not.
                                        If (row.Cells(columnName).Value.ToString = strValue) Then
                                            value_already_present = True
                                        End If
                                    End If
                                End If
                            End If
                        Next

                        ' Adding one changes the cell again, so this handler runs once more and
                        ' checks the new value: with 20 and 21 both taken, typing 20 reports twice
                        ' and ends at 22.
                        If (value_already_present) Then
                            MsgBox(strValue.ToString & " " &
                            tlFensavo.Tl(2388) & " " & columnName.ToString & ". " &
                            tlFensavo.Tl(2389) & ".")

                            ' Increase order number 
                            dgvInstructions.CurrentCell.Value += 1
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - dgvTemplates_CellValueChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try

        ' Outside the Try, so the flag is also set when the duplicate check throws.
        instructionsEdited = True
    End Sub

    ''' <summary>
    ''' Replaces the grid's default data-error dialog. Errors in the item, opc and type combo box
    ''' columns are silent, and any other column shows a message naming the column header and the
    ''' expected value type.
    ''' </summary>
    Private Sub dgvInstructions_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvInstructions.DataError
        Try
            Dim dgv As DataGridView = TryCast(sender, DataGridView)
            If dgv IsNot Nothing Then
                Dim strType As String
                If Not IsNothing(dgv.Columns.Item(e.ColumnIndex).ValueType) Then
                    strType = dgv.Columns.Item(e.ColumnIndex).ValueType.Name
                Else
                    strType = ""
                End If

                ' Those three are the unbound combo box columns, where a value not in a cell's
                ' item list makes the grid raise DataError.
                If (dgv.Columns.Item(e.ColumnIndex).Name <> "item") And
                    (dgv.Columns.Item(e.ColumnIndex).Name <> "opc") And
                    (dgv.Columns.Item(e.ColumnIndex).Name <> "type") Then
                    MsgBox(dgv.Columns.Item(e.ColumnIndex).HeaderText & " " & tlFensavo.Tl(2390) & " " & strType & ". " &
                           tlFensavo.Tl(2391) & " " & tlFensavo.Tl(2392) & ".",
                           MsgBoxStyle.Information,
                           tlFensavo.Tl(2061))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Remembers the cell value when a combo box editor opens, and for the item column attaches the
    ''' selection handler that refills the row's type list.
    ''' </summary>
    Private Sub dgvInstructions_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles dgvInstructions.EditingControlShowing
        Try
            If sender IsNot Nothing Then
                Dim dgv As DataGridView = DirectCast(sender, DataGridView)

                ' For a cell whose editor is not a ComboBox the cast throws, and the empty Catch
                ' skips the rest of this handler.
                Dim cb As ComboBox = DirectCast(e.Control, ComboBox)

                ' Remember the current value, to detect a changed selection in the dropdown
                If dgv.CurrentCell.Value IsNot Nothing Then
                    strCurrent_dropdown_value = dgv.CurrentCell.Value.ToString
                Else
                    strCurrent_dropdown_value = ""
                End If

                ' item comboboxes
                If dgv.Columns(dgv.CurrentCell.ColumnIndex).Name.Equals("item") Then
                    ' Remove eventhandlers (ensures that no double binding happens)
                    RemoveHandler cb.SelectedIndexChanged, AddressOf editingItemComboBox_SelectedIndexChanged
                    ' The grid reuses its editing control, so removing the handler before adding
                    ' it keeps exactly one subscription.
                    AddHandler cb.SelectedIndexChanged, AddressOf editingItemComboBox_SelectedIndexChanged

                    e.CellStyle.BackColor = dgvInstructions.DefaultCellStyle.BackColor
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When a different item is picked in the editor, reloads the type drop-down of the selected
    ''' row with that item's types and selects the first. Items with no type list, such as
    ''' START_LOOP, leave the type cell unchanged.
    ''' </summary>
    Private Sub editingItemComboBox_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            If sender IsNot Nothing Then

                Dim dgv As DataGridViewComboBoxEditingControl = TryCast(sender, DataGridViewComboBoxEditingControl)
                If dgv IsNot Nothing Then

                    Dim selected_value As String = dgv.SelectedItem

                    ' Only one selected cell is accepted, because its row index decides which
                    ' row's type cell changes.
                    If (selected_value <> strCurrent_dropdown_value) Then
                        If (dgvInstructions.SelectedCells.Count = 1) Then
                            ' Refresh action_type valuelist
                            Dim cell As DataGridViewComboBoxCell = CType(dgvInstructions.Rows(dgvInstructions.SelectedCells(0).RowIndex).Cells("type"), DataGridViewComboBoxCell)
                            If (cell IsNot Nothing) Then
                                If (dictAction_items.ContainsKey(selected_value)) AndAlso
                                    (dictAction_items(selected_value) IsNot Nothing) Then
                                    cell.Items.Clear()

                                    For Each value As String In dictAction_items(selected_value)
                                        cell.Items.Add(value)
                                    Next

                                    If (cell.Items.Count > 0) Then
                                        cell.Value = dictAction_items(selected_value)(0)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' Cleared after each selection, so later changes in the same editing session are
            ' compared with an empty string.
            strCurrent_dropdown_value = ""
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - editingFieldTypeComboBox_SelectedIndexChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try
    End Sub

    ''' <summary>
    ''' Pushes any pending cell edit into the DataTable, copies the combo box values into the bound
    ''' columns, and sends a copy of the table to the service under the selected part's Id. Returns
    ''' True after sending, True with no part selected, and False when the dataset fails ds_is_valid
    ''' or anything throws.
    ''' </summary>
    Private Function saveInstructions() As Boolean
        Dim result As Boolean = False

        Try

            If (selectedAssignedPart IsNot Nothing) Then

                ' Marking the cell dirty and moving the current cell away and back makes the grid
                ' commit the value being typed into its bound row.
                dgvInstructions.NotifyCurrentCellDirty(True)

                ' for some reason the datasource we got from the DB gets turned into tables in the DataGridView, to force new data to be IN the data source for the binding we kill and reset the focus
                Dim p As New Point(dgvInstructions.CurrentCellAddress.X, dgvInstructions.CurrentCellAddress.Y)
                dgvInstructions.CurrentCell = Nothing
                If p.Y >= 0 And p.X >= 0 And p.Y < dgvInstructions.RowCount And p.X < dgvInstructions.ColumnCount Then
                    dgvInstructions.CurrentCell = dgvInstructions.Rows(p.Y).Cells(p.X)
                End If
                btnSave_instructions.Focus()


                ' this should commit any changes in the user controled dataset and convert changed rows to "modified"
                dgvInstructions.CommitEdit(DataGridViewDataErrorContexts.Commit)
                ' Turned off while the table is copied and turned back on in Finally on every
                ' path.
                dgvInstructions.AllowUserToAddRows = False

                ' The unbound item, type and opc values must be in action_item, action_type and
                ' opc_item before the table is copied.
                Call commit_dropdown_boxes()

                ' Place changes in an explicit dataset
                Dim ds As New DataSet
                ' The copy is owned by the local DataSet and disposed after sending, so the grid's
                ' own table is left as it was.
                Dim dt As DataTable = CType(dgvInstructions.DataSource, DataTable).Copy()
                ds.Tables.Add(dt)
                ds.AcceptChanges()
                If ds.Tables.Count > 0 Then
                    logg("Assembly admin: Saving " & ds.Tables(0).Rows.Count.ToString & " rows of instructions.", Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
                End If

                If (ds_is_valid(ds)) Then
                    ' remove all existing instructions for this eart_no and update/insert current instructions.
                    objwsAdmin.fensavo_update_assembly_instructions_2(StrCompany_id, StrCompany_key, selectedAssignedPart.Id, ds)

                    instructionsEdited = False
                    result = True
                Else
                    MsgBox(tlFensavo.Tl(2393) & " " & tlFensavo.Tl(2394) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2340))

                End If

                ds.Dispose()
            End If

            ' Stays True when no part is selected. A rejected dataset or an exception returns
            ' False.
            If selectedAssignedPart Is Nothing Then result = True
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - saveInstructions, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed


        Finally
            dgvInstructions.AllowUserToAddRows = True
        End Try

        Return result
    End Function

    ''' <summary>
    ''' Reverse of refresh_dropdown_boxes for every row: item goes to action_item, type to
    ''' action_type, and the opc name becomes its record_no in opc_item. Each step has its own empty
    ''' Catch, so a failure in one row or cell does not stop the others.
    ''' </summary>
    Public Sub commit_dropdown_boxes()
        For Each row As DataGridViewRow In dgvInstructions.Rows
            ' Make sure item is translated from list item to string value
            Try
                Dim cell As DataGridViewComboBoxCell = TryCast(row.Cells("item"), DataGridViewComboBoxCell)
                ' A combo box cell with no list items stores an empty string instead of its value.
                If (cell.Items.Count = 0) Then
                    row.Cells("action_item").Value = ""
                Else
                    row.Cells("action_item").Value = cell.Value
                End If
            Catch ex As Exception

            End Try

            ' Make sure type is translated from list item to string value
            Try
                Dim cell As DataGridViewComboBoxCell = TryCast(row.Cells("type"), DataGridViewComboBoxCell)
                If (cell.Items.Count = 0) Then
                    row.Cells("action_type").Value = ""
                Else
                    row.Cells("action_type").Value = cell.Value
                End If
            Catch ex As Exception

            End Try

            ' Make sure opc_item is translated to record_no
            Try
                ' An opc name that is not a key of dictOpc_items, or an empty cell, throws here
                ' and leaves opc_item as it was.
                row.Cells("opc_item").Value = dictOpc_items(row.Cells("opc").Value)
            Catch ex As Exception

            End Try
        Next
    End Sub

    ''' <summary>
    ''' Allows at most one START_LOOP row. For example, two rows with item START_LOOP give False and
    ''' the save is refused with a message. END_LOOP rows are not counted, and an exception still
    ''' lets this method return True.
    ''' </summary>
    Private Function validate_instructions() As Boolean
        Try
            Dim countLoop As Integer = 0

            ' Nested loops are not allowed, only one loop
            For Each row As DataGridViewRow In dgvInstructions.Rows
                ' The unbound item column is read, so the check sees the user's current choices
                ' rather than the stored action_item.
                If row.Cells("item").Value = "START_LOOP" Then countLoop += 1
            Next

            If countLoop > 1 Then Return False
            Return True
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - validate_instructions, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed

        End Try

        Return True
    End Function

    ''' <summary>
    ''' Runs once when the control loads. The order matters: the vision flag feeds
    ''' fill_action_items, and dictAction_items must exist before selecting a machine can lead to
    ''' grid columns being built.
    ''' </summary>
    Private Sub ucAssembly_admin_instructions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Only these two company ids turn on the VISION action item.
            If (StrCompany_id = "5011") Or
                (StrCompany_id = "1001") Then
                bolUseVision = True
            End If


            ' load_machines_dropbox selects the first machine, which fires the machine change and
            ' loads that machine's assigned parts.
            Call fill_action_items()

            Call load_machines_dropbox()

            Call translate_form()
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions_Load, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub

    ''' <summary>
    ''' Sets the button captions from the translation table. The grid headers are set separately in
    ''' adjust_columns and add_dropdown_columns.
    ''' </summary>
    Private Sub translate_form()
        Try
            btnAdd_assigned_parts.Text = tlFensavo.Tl(401)
            btnAdjust_action_order.Text = tlFensavo.Tl(3418)
            btnDelete_assigned_parts.Text = tlFensavo.Tl(281)
            btnRemove_row.Text = tlFensavo.Tl(3417)
            btnSave_instructions.Text = tlFensavo.Tl(707)
            btnSave_new.Text = tlFensavo.Tl(1801)
            btnCopy_and_paste.Text = tlFensavo.Tl(2929)
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - translate_form, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub

    ''' <summary>
    ''' A left click on empty grid space clears the selection and the current cell, so the copy and
    ''' remove buttons have no row to act on.
    ''' </summary>
    Private Sub myDataGridView_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgvInstructions.MouseUp
        If e.Button = MouseButtons.Left Then
            'Gets the row from the coordinates of the click
            If dgvInstructions.HitTest(e.X, e.Y).Equals(DataGridView.HitTestInfo.Nowhere) Then
                dgvInstructions.ClearSelection()
                dgvInstructions.CurrentCell = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends a copy of each selected row to the bound DataTable, with action_order set to the
    ''' next multiple of ten. Combo box values are committed first so the copied bound columns hold
    ''' the current item, type and opc.
    ''' </summary>
    Private Sub btnCopy_and_paste_Click(sender As Object, e As EventArgs) Handles btnCopy_and_paste.Click
        Try
            ' via DataGridView we get the selected row, its column values from the form
            ' then add a new row to the datasource for the DataGridView and fill it with the values 
            ' we copied from the DataGridView
            ' this should trigger new ID creation and marking of dirty bit.

            dgvInstructions.CommitEdit(DataGridViewDataErrorContexts.Commit)

            Call commit_dropdown_boxes()

            Try
                ' If user has selected cell(s) then select row instead
                If Not dgvInstructions.SelectedCells Is Nothing Then
                    ' A selected cell selects its whole row. With no selection, indexing
                    ' SelectedCells(0) throws and the empty Catch skips the step.
                    dgvInstructions.Rows(dgvInstructions.SelectedCells(0).RowIndex).Selected = True
                End If
            Catch ex As Exception
                ' If selected row collection is used instead
            End Try

            ' Every bound value is copied by index from the source DataRow, including the
            ' record_no and part_no columns.
            For Each row As DataGridViewRow In dgvInstructions.SelectedRows
                Dim dt As DataTable = CType(dgvInstructions.DataSource, DataTable)
                Dim dr As DataRow = dt.NewRow
                Dim roww As DataRow = CType(CType(row.DataBoundItem, DataRowView).Row, DataRow)

                ' calculate new action order
                Dim iMax_order As Integer = Integer.MinValue
                For i As Integer = 0 To roww.ItemArray.Length - 1
                    dr(i) = roww.ItemArray(i)
                Next

                For Each temp_row As DataGridViewRow In dgvInstructions.Rows
                    ' The maximum is recomputed for each copy, so two copied rows after a largest
                    ' order of 30 get 40 and then 50.
                    iMax_order = Math.Max(iMax_order, IIf(IsDBNull(temp_row.Cells("action_order").Value), 0, temp_row.Cells("action_order").Value))
                Next

                ' Round up to nearest 10
                iMax_order = iMax_order + 10 - (iMax_order Mod 10)

                ' Set sort order (visually)
                dr("action_order") = iMax_order

                ' Adding to the source table adds a grid row, and refresh_dropdown_boxes then
                ' fills its combo box cells from the copied bound values.
                dt.Rows.Add(dr)


                ' after copying new row to data source, refresh the dropdownboxes

                Call refresh_dropdown_boxes()

                ' Update the datagridview (or the screen will not update with the new values though they ARE copied)

                dgvInstructions.Refresh()
            Next
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - btnCopy_and_paste_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub




    ''' <summary>
    ''' A single click starts editing the cell. If the row's opc, type or item cell is selected, the
    ''' combo box list opens right away, and any failure such as a header row index is ignored.
    ''' </summary>
    Private Sub dgvInstructions_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvInstructions.CellClick
        Try
            If e.ColumnIndex <> -1 Then
                dgvInstructions.BeginEdit(True)
                If dgvInstructions.Rows(e.RowIndex).Cells("opc").Selected Or dgvInstructions.Rows(e.RowIndex).Cells("type").Selected Or dgvInstructions.Rows(e.RowIndex).Cells("item").Selected Then
                    ' EditingControl is cast to the combo box editor, so this only works once
                    ' BeginEdit has opened a combo box editor.
                    DirectCast(dgvInstructions.EditingControl, DataGridViewComboBoxEditingControl).DroppedDown = True
                End If
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Accepts a single dropped file whose name ends in ".pdf" and writes its path into the cell
    ''' under the pointer. DragOver lets such a drop through only over path_to_pdf cells.
    ''' </summary>
    Private Sub dgvInstructions_DragDrop(sender As Object, e As DragEventArgs) Handles dgvInstructions.DragDrop
        Try
            ' handle drag&drop of pdf file to (visually) insert it into the dgv
            Dim fileList() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())

            ' EndsWith here is case-sensitive, so a name ending in ".PDF" is not accepted, and
            ' more than one dropped file is ignored.
            If ((fileList.Length = 1) AndAlso
                (fileList(0).EndsWith(".pdf"))) Then


                ' Determine row index of client point column
                Dim clientPoint As Point = dgvInstructions.PointToClient(New Point(e.X, e.Y))

                ' See if client point is within a cell
                Dim hti As DataGridView.HitTestInfo
                hti = dgvInstructions.HitTest(clientPoint.X, clientPoint.Y)

                ' If client point is not within any cell, HitTestInfo.Type
                ' is set to DataGridViewHitTestType.None
                If (hti.Type = DataGridViewHitTestType.Cell) Then
                    ' The screen position of the drag is converted to grid coordinates before the
                    ' hit test, and only a drop inside a cell writes anything.
                    dgvInstructions(hti.ColumnIndex, hti.RowIndex).Value = fileList(0)
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - dgvInstructions_DragDrop, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub

    ''' <summary>
    ''' Shows the copy cursor only over a path_to_pdf cell while one .pdf file is dragged. Other
    ''' drags leave the effect unchanged.
    ''' </summary>
    Private Sub dgvInstructions_DragOver(sender As Object, e As DragEventArgs) Handles dgvInstructions.DragOver
        Try
            ' visually hint if the pdf file can be dropped on the cell
            Dim fileList() As String = CType(e.Data.GetData(DataFormats.FileDrop), String())

            If ((fileList.Length = 1) AndAlso
                (fileList(0).EndsWith(".pdf"))) Then

                ' Determine row index of client point column
                Dim clientPoint As Point = dgvInstructions.PointToClient(New Point(e.X, e.Y))

                ' See if client point is within a cell
                Dim hti As DataGridView.HitTestInfo
                hti = dgvInstructions.HitTest(clientPoint.X, clientPoint.Y)

                ' If client point is not within any cell, HitTestInfo.Type
                ' is set to DataGridViewHitTestType.None
                If (hti.Type = DataGridViewHitTestType.Cell) Then
                    ' Only this column takes the drop, and every other cell shows the no-drop
                    ' cursor.
                    If (dgvInstructions.Columns(hti.ColumnIndex).Name = "path_to_pdf") Then
                        e.Effect = DragDropEffects.Copy
                    Else
                        e.Effect = DragDropEffects.None
                    End If
                Else
                    e.Effect = DragDropEffects.None
                End If
            End If


        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - dgvInstructions_DragOver, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub

    ''' <summary>
    ''' Commits pending edits, rebinds the grid to its rows sorted by action_order, rebuilds the
    ''' extra columns, and then renumbers the orders as 10, 20, 30 and so on in grid order.
    ''' </summary>
    Private Sub btnAdjust_action_order_Click(sender As Object, e As EventArgs) Handles btnAdjust_action_order.Click
        Try
            dgvInstructions.CommitEdit(DataGridViewDataErrorContexts.Commit)

            Call commit_dropdown_boxes()

            Dim currentData As DataTable = dgvInstructions.DataSource
            If (currentData IsNot Nothing) Then
                ' The sort is numeric only if the action_order column is numeric in the DataTable.
                Dim orderedData As DataView = New DataView(currentData)
                orderedData.Sort = "action_order"

                dgvInstructions.DataSource = Nothing
                dgvInstructions.AutoGenerateColumns = True
                dgvInstructions.Columns.Clear()

                dgvInstructions.ClearSelection()

                ' ToTable gives a new table in the sorted order, so the grid's source is replaced
                ' rather than just sorted.
                dgvInstructions.DataSource = orderedData.ToTable

                Call add_dropdown_columns()
                Call add_button_columns()
                Call adjust_columns()
            End If

            Call refresh_dropdown_boxes()

            ' Three rows ordered 5, 12 and 40 become 10, 20 and 30, which leaves gaps of ten for
            ' inserting rows later.
            For i As Integer = 0 To dgvInstructions.RowCount - 1
                dgvInstructions("action_order", i).Value = ((i + 1) * 10)
            Next
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - btnAdjust_action_order_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub

    ''' <summary>
    ''' Adds the three unbound combo box columns. item lists every key of dictAction_items, type
    ''' starts empty and is filled per row, and opc lists the OPC names loaded for the machine, so
    ''' both dictionaries must be filled first.
    ''' </summary>
    Private Sub add_dropdown_columns()
        Try
            Dim col_action_item As New DataGridViewComboBoxColumn

            For Each kvItem As KeyValuePair(Of String, List(Of String)) In dictAction_items
                col_action_item.Items.Add(kvItem.Key)
            Next

            col_action_item.Name = "item"
            col_action_item.HeaderText = "Item"
            col_action_item.Visible = True
            col_action_item.DefaultCellStyle.BackColor = Color.White
            dgvInstructions.Columns.Add(col_action_item)

            ' add "type" combobox column to gridview
            Dim col_action_item_type As New DataGridViewComboBoxColumn
            col_action_item_type.Name = "type"
            col_action_item_type.HeaderText = "Type"
            col_action_item_type.Visible = True
            dgvInstructions.Columns.Add(col_action_item_type)


            ' add opc_item combobox column to the gridview
            Dim col_opc_item As New DataGridViewComboBoxColumn
            col_opc_item.Name = "opc"
            col_opc_item.HeaderText = "OPC"
            col_opc_item.Visible = True ' controlled by action

            ' With no OPC items loaded the opc column has an empty list, and any stored value
            ' shown there raises DataError, which stays silent for this column.
            If (dictOpc_items IsNot Nothing) Then
                For Each kvItem As KeyValuePair(Of String, Integer) In dictOpc_items
                    col_opc_item.Items.Add(kvItem.Key)
                Next
            End If


            dgvInstructions.Columns.Add(col_opc_item)

        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - add_dropdown_columns, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub

    ''' <summary>
    ''' Adds the "..." button column once, right after path_to_pdf. If path_to_pdf is missing,
    ''' looking up its index throws and the button goes at the end instead.
    ''' </summary>
    Private Sub add_button_columns()
        Try

            ' ADD *DO BUTTON* TO GRIDVIEW CALLED "search_pdf"
            If Not (dgvInstructions.Columns.Contains("search_pdf")) Then
                Dim col_search As New DataGridViewButtonColumn
                col_search.HeaderText = "PDF"
                col_search.Text = "..."
                col_search.Name = "search_pdf"
                col_search.UseColumnTextForButtonValue = True
                Try
                    ' Inserting after path_to_pdf keeps the button next to the path that
                    ' dgvInstructions_CellContentClick fills in.
                    dgvInstructions.Columns.Insert(dgvInstructions.Columns("path_to_pdf").Index + 1, col_search)
                Catch ex As Exception
                    dgvInstructions.Columns.Insert(dgvInstructions.ColumnCount, col_search)
                End Try
            End If
        Catch ex As Exception
            logg("Exception in ucAssemvly_admin_instructions - add_dropdown_columns, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub

    ''' <summary>
    ''' Removes one row: the row of the first selected cell, or the first selected row. The
    ''' DataTable loses the row when the grid row is removed, and the grid is marked as edited so
    ''' the removal is saved or prompted about.
    ''' </summary>
    Private Sub btnRemove_row_Click(sender As Object, e As EventArgs) Handles btnRemove_row.Click
        Try
            Try
                ' If user has selected cell(s) then select row instead
                If Not dgvInstructions.SelectedCells Is Nothing Then
                    dgvInstructions.Rows(dgvInstructions.SelectedCells(0).RowIndex).Selected = True
                End If
            Catch ex As Exception
                ' If selected row collection is used instead
            End Try

            If Not dgvInstructions.SelectedRows Is Nothing Then
                If (dgvInstructions.SelectedRows.Count > 0) Then
                    ' Only the first selected row is removed, even when several rows are selected.
                    dgvInstructions.Rows.Remove(dgvInstructions.SelectedRows.Item(0))
                    dgvInstructions.CommitEdit(DataGridViewDataErrorContexts.Commit)
                    instructionsEdited = True
                End If
            End If

        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - btnRemove_row_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub

    ''' <summary>
    ''' Opens a PDF file dialog for any button column cell and writes the chosen file into that
    ''' row's path_to_pdf cell. Cancelling the dialog leaves the path unchanged.
    ''' </summary>
    Private Sub dgvInstructions_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvInstructions.CellContentClick
        Try
            'handle file open dialog and insert path
            Dim senderGrid As DataGridView = DirectCast(sender, DataGridView)

            ' The header row has index -1 and is excluded. search_pdf is the only button column
            ' added here.
            If TypeOf senderGrid.Columns(e.ColumnIndex) Is DataGridViewButtonColumn AndAlso e.RowIndex >= 0 Then

                Dim current_path As String = IIf(IsDBNull(senderGrid.Rows(e.RowIndex).Cells("path_to_pdf").Value), "", senderGrid.Rows(e.RowIndex).Cells("path_to_pdf").Value)

                Dim dOpenFileDialog = New OpenFileDialog

                With dOpenFileDialog
                    .Filter = "PDF Files(*.pdf)|*.pdf"
                    .Title = "PDF"

                    If Not String.IsNullOrEmpty(current_path) Then
                        ' When a path is already set, the dialog opens in that file's folder. An
                        ' empty path uses the dialog's default folder.
                        .InitialDirectory = System.IO.Path.GetDirectoryName(current_path)
                    End If
                End With

                If dOpenFileDialog.ShowDialog = DialogResult.OK Then
                    senderGrid.Rows(e.RowIndex).Cells("path_to_pdf").Value = dOpenFileDialog.FileName
                End If
            End If

        Catch ex As Exception
            logg("Exception in ucAssembly_admin_instructions - btnRemove_row_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss") ' no translation needed
        End Try
    End Sub
End Class
