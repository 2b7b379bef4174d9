' User control that lets a user pick a machine, fetch its OPC item rows from the admin web service
' into a grid, edit them and save them back. The machine list is filled on load, and the Get
' button loads items for the chosen machine, offering to save pending edits first. Cell edits set
' opcItemsEdited, and user row deletions collect record_no values in lstRemoved. On save, those
' removals are sent one by one before the whole table is sent as an update for
' strSelected_machine, which is the machine shown, not the current combo text.
Imports System.Windows.Forms
Imports DevExpress.CodeParser
Imports DevExpress.Charts.Native
Imports DevExpress.XtraReports.UI
Imports OpcLabs.EasyOpc
Public Class ucAssembly_instructor_OPC_items
    ''' <summary>
    ''' Set by any cell value change and cleared only after a successful update or when the user
    ''' discards edits; it decides whether switching machines prompts to save.
    ''' </summary>
    Dim opcItemsEdited As Boolean = False
    ''' <summary>
    ''' Machine whose rows are in the grid; while it is empty the save button does nothing.
    ''' </summary>
    Dim strSelected_machine As String = ""
    ''' <summary>
    ''' record_no values of rows the user deleted since the last fetch; emptied on each fetch and
    ''' after the removals are sent.
    ''' </summary>
    Dim lstRemoved As New List(Of Integer)
    Private Sub btnSave_opc_items_Click(sender As Object, e As EventArgs) Handles btnSave_opc_items.Click
        If Not String.IsNullOrEmpty(strSelected_machine) Then
            Try
                saveOpc_items()
                MsgBox(tlFensavo.Tl(2395) & "!", MsgBoxStyle.Information, dratenex.tlFensavo.Tl(2058))
            Catch ex As Exception
                ' saveOpc_items has already logged and rethrown; the error is caught here so the
                ' click does not fail, and the success message is skipped.
                logg("Exception in ucAssembly_instructor_OPC_items - btnSave_instructions_Click, message: " & ex.Message)
            Finally
                dgvOpc_items.AllowUserToAddRows = True
            End Try
        End If
    End Sub

    Private Sub btnGet_opc_Click(sender As Object, e As EventArgs) Handles btnGet_opc.Click
        If Not String.IsNullOrEmpty(cbxMachines.Text) Then
            If (opcItemsEdited) Then
                'save first
                Select Case MessageBox.Show(dratenex.tlFensavo.Tl(2396) & " " & dratenex.tlFensavo.Tl(2397) & "?", tlFensavo.Tl(707), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    ' If saving throws, the handler exits before switching, so the old machine
                    ' stays loaded and the edited flag stays set.
                    Case Windows.Forms.DialogResult.Yes
                        Try
                            saveOpc_items()
                        Catch ex As Exception
                            Exit Sub
                        End Try
                        opcItemsEdited = False
                    Case DialogResult.No
                        opcItemsEdited = False
                    ' Cancel keeps the flag set and leaves the selection and grid untouched.
                    Case DialogResult.Cancel
                        opcItemsEdited = True
                        Exit Sub
                End Select
                ' The selection changes only after Yes or No.
                strSelected_machine = cbxMachines.Text
                get_opc_items()
            Else
                strSelected_machine = cbxMachines.Text
                get_opc_items()
            End If
        End If
    End Sub
    Private Sub load_machines()
        Try
            cbxMachines.Items.Clear()
            Dim ds As New DataSet
            ds = objwsAdmin.fensavo_get_assembly_assigned_parts_machine(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' Rows with a null machine_id are skipped, so the combo holds only real ids.
                    If Not IsDBNull(dr("machine_id")) Then
                        cbxMachines.Items.Add(dr("machine_id"))
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in ucAssembly_instructor_OPC_items - load_machines, message: " & ex.Message)
        End Try
    End Sub
    Private Sub get_opc_items()
        Try
            Dim ds As New DataSet
            ' Pending deletions belong to the previous machine's rows, so they are dropped before
            ' new rows load.
            lstRemoved.Clear()
            ds = objwsAdmin.fensavo_get_assembly_opc_items(StrCompany_id, StrCompany_key, strSelected_machine)
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                ' The grid is bound to a copy, and the key columns are only hidden, so record_no,
                ' company_id and machine_id still travel back on save.
                dgvOpc_items.DataSource = ds.Tables(0).Copy
                For Each col As DataGridViewColumn In dgvOpc_items.Columns
                    If col.Name = "record_no" Then col.Visible = False
                    If col.Name = "company_id" Then col.Visible = False
                    If col.Name = "machine_id" Then col.Visible = False
                    If col.Name = "opc_item" Then col.HeaderText = tlFensavo.Tl(2474) 'OPC item
                    If col.Name = "opc_server_class" Then col.HeaderText = tlFensavo.Tl(2473)  'OPC server class
                    If col.Name = "opc_machine_name" Then col.HeaderText = tlFensavo.Tl(2472) 'OPC Machine name
                    If col.Name = "name" Then col.HeaderText = tlFensavo.Tl(37)  'Part name
                Next
            Else
                ' With no table returned, the grid is cleared and the user warned; an empty table
                ' still binds as an empty grid.
                dgvOpc_items.DataSource = Nothing
                MsgBox(tlFensavo.Tl(2398) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(415))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - get_opc_items, message: " & ex.Message)
        End Try
    End Sub
    Private Sub saveOpc_items()
        Try
            ' Turning off the new-row line and committing the current edit puts the value being
            ' typed into the bound table before it is copied.
            dgvOpc_items.AllowUserToAddRows = False
            dgvOpc_items.CommitEdit(DataGridViewDataErrorContexts.Commit)
            dgvOpc_items.EndEdit()
            Dim ds As New DataSet
            Dim dt As DataTable = CType(dgvOpc_items.DataSource, DataTable).Copy
            ds.Tables.Add(dt)
            ' AcceptChanges marks every row unchanged, so the update receives the full table
            ' contents; deletions are sent separately through lstRemoved.
            ds.AcceptChanges()
            If (Not lstRemoved Is Nothing) Then
                For Each r In lstRemoved
                    ' Each deleted record is removed with its own call, before the update.
                    objwsAdmin.fensavo_remove_assembly_instructor_opc_item(StrCompany_id, StrCompany_key, r)
                Next
                lstRemoved.Clear()
            End If
            ' The edited flag is cleared only when a valid dataset was sent.
            If (ds_is_valid(ds)) Then
                objwsAdmin.fensavo_update_assembly_opc_items(StrCompany_id, StrCompany_key, strSelected_machine, ds)
                opcItemsEdited = False
            End If
        Catch ex As Exception
            logg("Exception in frmAssemlby_admin - saveOpc_items, message: " & ex.Message)
            ' Rethrowing lets btnGet_opc_Click stop the machine switch when saving fails.
            Throw
        Finally
            dgvOpc_items.AllowUserToAddRows = True
        End Try
    End Sub
    Private Sub dgvOpc_items_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvOpc_items.CellValueChanged
        Try
            Dim colName As String = dgvOpc_items.Columns(e.ColumnIndex).Name
            Dim foundDuplicated As Boolean = False

            If Not dgvOpc_items.CurrentCell Is Nothing Then
                If (colName.Equals("name")) Then
                    ' DBNull is treated as an empty string, and empty names skip the duplicate
                    ' check.
                    Dim objValueEdited As Object = IIf(IsDBNull(dgvOpc_items.CurrentCell.Value), "", dgvOpc_items.CurrentCell.Value.ToString)
                    If (Not String.IsNullOrEmpty(objValueEdited)) Then
                        For Each r As DataGridViewRow In dgvOpc_items.Rows
                            ' The edited name is compared with every other row, e.g. with rows
                            ' named A and B, changing B to A finds a match, shows the message and
                            ' blanks the cell; that blanking fires this handler again with an
                            ' empty value, which passes.
                            If (r.Index <> dgvOpc_items.CurrentCell.RowIndex) AndAlso (Not IsDBNull(r.Cells(colName).Value)) AndAlso r.Cells(colName).Value = objValueEdited Then
                                foundDuplicated = True
                            End If
                        Next
                        If foundDuplicated Then
                            MsgBox(objValueEdited.ToString & " " & tlFensavo.Tl(2388) & " " & colName.ToString & ". " & tlFensavo.Tl(2389) & ".")
                            dgvOpc_items.CurrentCell.Value = ""
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - dgvTemplates_CellValueChanged, message: " & ex.Message)
        End Try
        ' Runs after the try block, so the flag is set for any column and even when the check
        ' failed.
        opcItemsEdited = True
    End Sub
    Private Sub myDataGridView_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvOpc_items.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Clicking empty grid space clears the selection and current cell; with no current
            ' cell, CellValueChanged skips the duplicate check.
            If Me.dgvOpc_items.HitTest(e.X, e.Y).Equals(DataGridView.HitTestInfo.Nowhere) Then
                Me.dgvOpc_items.ClearSelection()
                Me.dgvOpc_items.CurrentCell = Nothing
            End If
        End If
    End Sub
    Private Sub UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvOpc_items.UserDeletingRow
        Try
            logg("UserDeletingRow")
            If (Not e.Row Is Nothing) Then
                ' The deletion is not cancelled; the record is removed on the server only at the
                ' next save.
                lstRemoved.Add(e.Row.Cells("record_no").Value)
                logg("Remove opc with record_no: " & e.Row.Cells("record_no").Value.ToString)
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - UserDeletingRow, message: " & ex.Message)
        End Try
    End Sub

    Private Sub ucAssembly_instructor_OPC_items_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            translate_form()
            ' Labels are translated first, then the machine list is fetched.
            load_machines()
        Catch ex As Exception
            logg("Exception in ucAssembly_instructor_OPC_items - Mybase.Load, message: " & ex.Message)
        End Try
    End Sub
    Private Sub translate_form()
        Try
            lblMachine_id.Text = tlFensavo.Tl(1738)
            btnGet_opc.Text = tlFensavo.Tl(415)
            btnSave_opc_items.Text = tlFensavo.Tl(707)
        Catch ex As Exception
            logg("Exception in ucAssembly_instructor_OPC_items - translate_form, message: " & ex.Message)
        End Try
    End Sub
End Class
