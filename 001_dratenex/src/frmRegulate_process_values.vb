''' <summary>
''' Lets an operator view one machine's editable process values in a grid and enter new values
''' through an on-screen numeric keypad. The caller sets machine_id and p_order before the form is
''' shown. On Load, translate_form and init_form set the title and row height, then load_grid_values
''' fetches the rows from the web service and appends an empty new_value column. Clicking a
''' new_value cell writes the keypad entry into the bound DataTable, so the save button sends only
''' the rows changed since the last load. The update button refetches the rows and discards edits
''' not yet saved.
''' </summary>
Public Class frmRegulate_process_values

    'STANDARD homepage refresh and dispaly code
    Private Sub frmRegulate_process_values_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dgvRegulate_process_values.Font = lblRegulate_process_values_header.Font
            ' init_form runs after translate_form, so its title replaces the one set there, and it
            ' must run before load_grid_values, which reads strRowHeight.
            translate_form()
            init_form()
            load_grid_values()
        Catch ex As Exception

        End Try
    End Sub

    'ENDSTANDARD homepage refresh and dispaly code

    Dim ds_grid_data As New DataSet
    ''' <summary>
    ''' Backing field for machine_id, used to fetch this machine's rows and to save them.
    ''' </summary>
    Dim strMachine_id As String
    Dim intP_order As Integer
    ''' <summary>
    ''' Row height is kept as text, and init_form normalises it to a number of at least 30 before
    ''' load_grid_values converts it.
    ''' </summary>
    Dim strRowHeight As String

    ''' <summary>
    ''' Passed unchanged with each save to the web service, and nothing else in the form reads it.
    ''' </summary>
    Public Property p_order() As Integer
        Get
            Return intP_order
        End Get
        Set(ByVal value As Integer)
            intP_order = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before the form loads, because Load fetches the rows for this machine.
    ''' </summary>
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal Value As String)
            strMachine_id = Value
        End Set
    End Property

    Private Sub init_form()
        Try
            Me.Text = tlFensavo.Tl(2164)

            ' The configured height is used only when it is numeric and above 30, so "45" gives
            ' 45, while "20", "" or "abc" all give 30.
            strRowHeight = get_multitable_value("Regulate_process_values", "Grid_row_height")
            If IsNumeric(strRowHeight) And strRowHeight <> "" Then
                If CType(strRowHeight, Integer) > 30 Then
                    strRowHeight = CType(strRowHeight, Integer)
                Else
                    strRowHeight = "30"
                End If
            Else
                strRowHeight = "30"
            End If
        Catch ex As Exception
            logg("Errors occurred in frmRegulate_process_values, init_form, message : " & ex.Message)
        End Try
    End Sub

    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(2165)
        Catch ex As Exception
            logg("Errors occurred in frmRegulate_process_values, translate_form(), message : " & ex.Message)
        End Try
    End Sub

    Private Sub load_grid_values()
        Try
            ' Rows are fixed at this height because auto-sizing is switched off on the next line.
            dgvRegulate_process_values.RowTemplate.Height = CType(strRowHeight, Integer)
            dgvRegulate_process_values.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None

            ' Each call replaces ds_grid_data with a fresh DataSet, and this is how the update
            ' button discards unsaved edits.
            ds_grid_data = objws.fensavo_get_editeable_process_values(StrCompany_id, StrCompany_key, strMachine_id)

            ' EXTRA COLUMNS THAT WILL BE SHOWN BUT SHOULD NOT EXIST IN THE DS RETURNED FROM FUNCTION ABOVE
            '*****************************************************************************************
            ds_grid_data.Tables(0).Columns.Add("new_value")
            '*****************************************************************************************
            ' EXTRA COLUMNS THAT WILL BE SHOWN BUT SHOULD NOT EXIST IN THE DS RETURNED FROM FUNCTION ABOVE

            ds_grid_data.Tables(0).AcceptChanges()


            ' AcceptChanges above marks every fetched row Unchanged, so GetChanges in the save
            ' handler returns only rows edited after this point.
            dgvRegulate_process_values.SuspendLayout()
            ' Binding through DefaultView means values written into grid cells go straight into
            ' the DataTable rows.
            dgvRegulate_process_values.DataSource = ds_grid_data.Tables(0).DefaultView

            ' NON VISIBLE COLUMNS
            '********************

            dgvRegulate_process_values.Columns("company_id").Visible = False
            ' Column lookups by name throw if the service omits a column, and the catch then logs
            ' the error while the remaining columns keep their defaults.
            dgvRegulate_process_values.Columns("machine_id").Visible = False

            '********************
            ' NON VISIBLE COLUMNS

            ' VISIBLE COLUMNS
            '********************

            dgvRegulate_process_values.Columns("parameter_number").HeaderText = tlFensavo.Tl(2146)
            ' Hidden columns still keep their header text and ReadOnly setting, so they are
            ' already configured if made visible.
            dgvRegulate_process_values.Columns("parameter_number").ReadOnly = True
            dgvRegulate_process_values.Columns("parameter_number").Visible = False

            dgvRegulate_process_values.Columns("parameter_name").HeaderText = tlFensavo.Tl(2147)
            dgvRegulate_process_values.Columns("parameter_name").ReadOnly = True

            dgvRegulate_process_values.Columns("OPC_item").Visible = False
            dgvRegulate_process_values.Columns("process_field_name").HeaderText = tlFensavo.Tl(2151)
            dgvRegulate_process_values.Columns("process_field_name").ReadOnly = True
            dgvRegulate_process_values.Columns("process_field_name").Visible = False

            dgvRegulate_process_values.Columns("process_max_value").HeaderText = tlFensavo.Tl(2158)
            dgvRegulate_process_values.Columns("process_max_value").ReadOnly = True
            dgvRegulate_process_values.Columns("process_max_value").Visible = False

            dgvRegulate_process_values.Columns("process_min_value").HeaderText = tlFensavo.Tl(2159)
            dgvRegulate_process_values.Columns("process_min_value").ReadOnly = True
            dgvRegulate_process_values.Columns("process_min_value").Visible = False


            dgvRegulate_process_values.Columns("no_of_decimals").Visible = False
            dgvRegulate_process_values.Columns("process_name").HeaderText = tlFensavo.Tl(2153)
            dgvRegulate_process_values.Columns("process_name").ReadOnly = True
            dgvRegulate_process_values.Columns("process_name").Visible = False

            ' The header is built from two translated texts joined by a space, with the second in
            ' lower case.
            dgvRegulate_process_values.Columns("last_process_value").HeaderText = tlFensavo.Tl(22) & " " & LCase(tlFensavo.Tl(1659))
            dgvRegulate_process_values.Columns("last_process_value").ReadOnly = True

            dgvRegulate_process_values.Columns("last_process_value_quality").Visible = False

            ' Unlike the other visible columns configured here, new_value is left editable, and
            ' the CellClick handler fills it from the keypad.
            dgvRegulate_process_values.Columns("new_value").HeaderText = tlFensavo.Tl(2163)

            dgvRegulate_process_values.Columns("record_no").Visible = False

            dgvRegulate_process_values.Refresh()
            dgvRegulate_process_values.ResumeLayout()
        Catch ex As Exception
            logg("Errors occurred in frmRegulate_process_values, load_grid_values, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnRegulate_process_values_save_Click(sender As Object, e As EventArgs) Handles btnRegulate_process_values_save.Click
        Dim ds_save_data As New DataSet
        Try
            ' GetChanges returns Nothing when no row changed since the AcceptChanges in
            ' load_grid_values, and otherwise holds just the edited rows with their new_value.
            ds_save_data = ds_grid_data.GetChanges
            If ds_is_valid(ds_save_data) Then
                ' Only the changed rows go to the service, together with the machine and p_order.
                objws.fensavo_update_editeable_process_values_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, ds_save_data, p_order)
                logg("btnRegulate_process_values_save_Click was clicked WITH changes made, sending changed dataset to ws ...")
            Else
                logg("btnRegulate_process_values_save_Click was clicked WITHOUT any changes made, reloading data ...")
            End If

        Catch ex As Exception
            logg("Errors occurred in btnRegulate_process_values_save_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnRegulate_process_values_update_Click(sender As Object, e As EventArgs) Handles btnRegulate_process_values_update.Click
        Try
            ' The reference is cleared first, so the reload starts from a new DataSet and any
            ' unsaved new_value entries are lost.
            ds_grid_data = Nothing
            load_grid_values()
        Catch ex As Exception
            logg("Errors occured in btnRegulate_process_values_update_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnRegulate_process_values_cancel_Click(sender As Object, e As EventArgs) Handles btnRegulate_process_values_cancel.Click
        Try
            ' Close runs before Dispose, so the closing events fire while the form is still live.
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            logg("Errors occurred in btnRegulate_process_values_cancel_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub dgvRegulate_process_values_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRegulate_process_values.CellClick
        Try
            ' Only clicks in the new_value column open the keypad, and clicks on other cells do
            ' nothing.
            If dgvRegulate_process_values.Columns(e.ColumnIndex).Name = "new_value" Then
                Dim form_keyboard As New frmKeyboard
                Dim input_value_str = ""

                ' A null limit is logged and passed to the keypad as 0, so a DBNull minimum and a
                ' maximum of 50 give bounds of 0 and 50.
                logg("process_min_value = " & IIf(IsDBNull(dgvRegulate_process_values.Rows(e.RowIndex).Cells("process_min_value").Value), 0, dgvRegulate_process_values.Rows(e.RowIndex).Cells("process_min_value").Value))
                logg("process_max_value = " & IIf(IsDBNull(dgvRegulate_process_values.Rows(e.RowIndex).Cells("process_max_value").Value), 0, dgvRegulate_process_values.Rows(e.RowIndex).Cells("process_max_value").Value))

                ' input_value_str starts empty, so the cell stays unchanged unless show_input_form
                ' puts a number into it.
                form_keyboard.show_input_form(input_value_str,
                                              "tabpInput_numeric_only",
                                              tlFensavo,
                                              Nothing,
                                              Nothing,
                                              200,
                                              tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(2163)),
                                              tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(2163)),
                                              CDbl(IIf(IsDBNull(dgvRegulate_process_values.Rows(e.RowIndex).Cells("process_min_value").Value), 0, dgvRegulate_process_values.Rows(e.RowIndex).Cells("process_min_value").Value)),
                                              CDbl(IIf(IsDBNull(dgvRegulate_process_values.Rows(e.RowIndex).Cells("process_max_value").Value), 0, dgvRegulate_process_values.Rows(e.RowIndex).Cells("process_max_value").Value)),
                                              Nothing,
                                              "")

                If IsNumeric(input_value_str) Then
                    ' Writing the cell updates the bound DataRow and marks it Modified, and that
                    ' is what makes the row appear in GetChanges on save.
                    dgvRegulate_process_values.Rows(e.RowIndex).Cells("new_value").Value = input_value_str
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in dgvRegulate_process_values_CellClick, message : " & ex.Message)
        End Try
    End Sub

    Private Sub dgvRegulate_process_values_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRegulate_process_values.CellContentClick

    End Sub

    Private Sub dgvRegulate_process_values_CellContextMenuStripNeeded(sender As Object, e As DataGridViewCellContextMenuStripNeededEventArgs) Handles dgvRegulate_process_values.CellContextMenuStripNeeded

    End Sub

End Class
