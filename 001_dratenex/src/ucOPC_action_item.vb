''' <summary>
''' Lets a user maintain OPC action items, each tying an action to a machine, a process value, a
''' value to write, an execution order and a delay in ms. On load it clears the inputs, fills the
''' action, machine and process-value combos from web-service datasets, and binds the item list to
''' the grid with either a saved or a default layout. Edit copies the selected grid row into the
''' inputs and remembers its record number, which Update needs; Save creates a new item instead.
''' Delete, Update and Save each reload the whole form after a call succeeds. Picking a machine
''' rebuilds the process-value combo and, when the filter check box is on, narrows the grid to that
''' machine's rows and rows marked 'all'.
''' </summary>
Public Class ucOPC_action_item

    ''' <summary>
    ''' Record number of the row loaded by btnEdit_Click; -1 means none, so save_changes refuses an
    ''' update. clear_form sets it back to -1 after every successful save or delete.
    ''' </summary>
    Private selected_record_no As Integer = -1
    ''' <summary>
    ''' Used only by translate_grid to turn grid field names into column captions; the form labels
    ''' use tlFensavo instead.
    ''' </summary>
    Private ttTranslate As Translate_Tables

    Private WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' Value of the machine combo, kept for update_filter; set to "" when the selected item cannot
    ''' be read as a TextToValue.
    ''' </summary>
    Private selected_machine As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        translate_form()

        ' Created after InitializeComponent because it needs gcItems, and configured before the
        ' Load event, when restore_xml_settings first uses it.
        lhLayout_handler = New Layout_Handler(gcItems)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_opc_action_item_table"
        lhLayout_handler.custom_overview_menu_name = "table"

    End Sub

    Private Sub translate_form()

        'Lblings tekst, Oversættelse af knapper m.m
        lblOpc_actions.Text = tlFensavo.Tl(3759) 'OPC actions
        lblMachine.Text = tlFensavo.Tl(1) 'Maskine
        lblOpc_item.Text = tlFensavo.Tl(1659) 'Opc point
        lblSet_value.Text = tlFensavo.Tl(3785)
        lblExecution_order.Text = tlFensavo.Tl(3749) 'eksekveringorden
        lblDelay_ms.Text = tlFensavo.Tl(3750) 'forsinkelse ms
        ceFilter_machine.Text = tlFensavo.Tl(3786) 'filter på maskine

        btnDelete.Text = tlFensavo.Tl(281) 'slet
        btnEdit.Text = tlFensavo.Tl(506) 'rediger
        btnUpdate.Text = tlFensavo.Tl(169) 'opdater
        btnSave.Text = tlFensavo.Tl(515) 'gem ny

    End Sub

    Public Sub reset_form() Handles MyBase.Load
        ' clear_form resets record_no to -1, but load_form then selects index 0 again in every
        ' combo that has items.
        clear_form()
        load_form()
    End Sub

    Private Sub clear_form()

        selected_record_no = -1
        cmbOpc_actions.SelectedIndex = -1
        cmbMachine.SelectedIndex = -1
        cmbOpc_item.SelectedIndex = -1
        txtSet_value.Text = ""
        seExecution_order.Value = 0
        seDelay_ms.Value = 0

    End Sub

    Private Sub load_form()

        load_cmb_actions()
        ' Machines must be loaded before items, because load_cmb_items reads cmbMachine's
        ' selection to filter the process values.
        load_cmb_machines()
        load_cmb_items()
        load_grid_items()

    End Sub

    Private Sub load_cmb_actions()
        Try
            cmbOpc_actions.Properties.Items.Clear()
            Dim ds As DataSet = objwsAdmin.fensavo_get_machine_opc_action_list(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                Dim record_no As Integer
                Dim name As String

                For Each row As DataRow In ds.Tables(0).Rows

                    ' Rows with a null record_no or an empty action_name are skipped, so every
                    ' combo entry has a usable ID and text.
                    record_no = IIf(IsDBNull(row.Item("record_no")), -1, row.Item("record_no"))
                    name = IIf(IsDBNull(row.Item("action_name")), "", row.Item("action_name"))

                    If record_no <> -1 And name <> "" Then
                        cmbOpc_actions.Properties.Items.Add(New TextToID(record_no, name))
                    End If
                Next
            End If

            If cmbOpc_actions.Properties.Items.Count > 0 Then
                cmbOpc_actions.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in ucOPC_action_item - load_actions, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_cmb_machines()
        Try
            cmbMachine.Properties.Items.Clear()

            'First add ALL
            cmbMachine.Properties.Items.Add(New TextToValue("all", tlFensavo.Tl(570)))

            Dim ds As DataSet = objws.fensavo_get_available_machines_15_2_18(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                Dim record_no As String
                Dim machine_description As String
                For Each row As DataRow In ds.Tables(0).Rows

                    record_no = IIf(IsDBNull(row.Item("object_no")), "", row.Item("object_no"))
                    machine_description = IIf(IsDBNull(row.Item("object_description")), "", row.Item("object_description"))

                    ' Machines without an object_no are skipped; the description may be empty,
                    ' giving text such as "M1 - ".
                    If record_no <> "" Then

                        cmbMachine.Properties.Items.Add(New TextToValue(record_no, record_no & " - " & machine_description))
                    End If
                Next
            End If

            If cmbMachine.Properties.Items.Count > 0 Then
                cmbMachine.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in ucOPC_action_item - load_cmb_actions, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_cmb_items()
        Try
            cmbOpc_item.Properties.Items.Clear()

            Dim ds As DataSet = objwsAdmin.fensavo_get_process_values_sorted(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                ' This local hides the selected_machine field. With no machine selected it stays
                ' Nothing, which VB compares as "", so the filter below becomes machine_id = ''
                ' rather than showing all machines.
                Dim selected_machine As String
                If cmbMachine.SelectedIndex <> -1 Then selected_machine = DirectCast(cmbMachine.SelectedItem, TextToValue).value

                Dim psView As New DataView(ds.Tables(0))

                If selected_machine <> "all" Then
                    ' Example: with "M1" selected, the filter is machine_id = 'M1' and only M1's
                    ' process values remain.
                    psView.RowFilter = "machine_id = '" & selected_machine & "'"
                End If

                Dim record_no As Integer
                Dim parameter_name As String
                For Each row As DataRow In psView.ToTable.Rows

                    record_no = IIf(IsDBNull(row.Item("record_no")), -1, row.Item("record_no"))
                    parameter_name = IIf(IsDBNull(row.Item("parameter_name")), "", row.Item("parameter_name"))

                    If selected_machine = "all" Then
                        ' With "all" selected, names are prefixed with their machine so they can
                        ' be told apart, e.g. "M1.Temperature".
                        parameter_name = IIf(IsDBNull(row.Item("machine_id")), "", row.Item("machine_id")) & "." & parameter_name
                    End If

                    If record_no <> -1 And parameter_name <> "" Then
                        cmbOpc_item.Properties.Items.Add(New TextToID(record_no, parameter_name))
                    End If
                Next
            End If

            If cmbOpc_item.Properties.Items.Count > 0 Then
                cmbOpc_item.SelectedIndex = 0
            Else
                ' Clearing the selection when the list is empty keeps save_changes from reading a
                ' stale item.
                cmbOpc_item.SelectedIndex = -1
            End If

        Catch ex As Exception
            logg("Exception in ucOPC_action_item - load_items, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_grid_items()
        ' There is no Try here. If the dataset is not valid, the grid keeps its previous data
        ' source and layout.
        Dim ds As DataSet = objwsAdmin.fensavo_get_machine_opc_action_item_list(StrCompany_id, StrCompany_key)

        If ds_is_valid(ds) Then
            gcItems.DataSource = ds.Tables(0)
            restore_xml_settings(gcItems, lhLayout_handler)
        End If

    End Sub

    'Indlæs informationer om gridpanel og kolonner
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As dratenex.Layout_Handler)
        Try

            If Not gcTable Is Nothing Then
                If Not lhLayout_handler Is Nothing Then
                    ' The handler's settings are loaded first; the layout file path is then read
                    ' from usFensavo.
                    lhLayout_handler.load_settings()
                End If
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                'Default view
                Dim gvTableView As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(gcTable.ViewCollection(0), DevExpress.XtraGrid.Views.Grid.GridView)

                'Hide some columns
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvTableView.Columns
                    If column.FieldName = "record_no" Or column.FieldName = "company_id" Or column.FieldName = "opc_action_record_link" Or column.FieldName = "opc_item_record_link" Then
                        column.Visible = False
                    End If
                Next
                'Add column visibleIndex
                gvTableView.Columns("action_name").VisibleIndex = 0
                gvTableView.Columns("machine_id").VisibleIndex = 1
                gvTableView.Columns("process_name").VisibleIndex = 2
                gvTableView.Columns("set_value").VisibleIndex = 3
                gvTableView.Columns("execution_order").VisibleIndex = 4
                gvTableView.Columns("delay_ms").VisibleIndex = 5

                gvTableView.OptionsView.ColumnAutoWidth = False
            End If

            'Translate grid
            translate_grid()

        Catch ex As Exception
            logg("Errors occurred in ucOPC_action_item - restore_xml_settings message : " & ex.Message)
        End Try
    End Sub

    Private Sub translate_grid()
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvItems.Columns
            column.Caption = ttTranslate.translate(column.FieldName)
        Next
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Exactly one row must be selected; with none or several, only a message is shown.
        If gvItems.SelectedRowsCount = 1 Then
            Dim row As DataRow = gvItems.GetDataRow(gvItems.GetSelectedRows(0))
            Dim record_no As Integer = IIf(IsDBNull(row.Item("record_no")), -1, row.Item("record_no"))

            If record_no <> -1 Then
                If objwsAdmin.fensavo_delete_machine_opc_action_item(StrCompany_id, StrCompany_key, record_no) Then
                    reset_form()
                Else
                    MsgBox(tlFensavo.Tl(929), MsgBoxStyle.Exclamation, tlFensavo.Tl(899)) 'fejl under sletning af dataforbindelse
                End If
            Else
                ' A row with a null record_no gets the same message as a failed delete.
                MsgBox(tlFensavo.Tl(929), MsgBoxStyle.Exclamation, tlFensavo.Tl(899)) 'fejl under sletning af dataforbindelse
            End If
        Else
            MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, tlFensavo.Tl(899)) 'marker en række før ABE
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try

            If gvItems.SelectedRowsCount = 1 Then
                Dim row As DataRow = gvItems.GetDataRow(gvItems.GetSelectedRows(0))

                ' Kept in the field so a later Update knows which record to overwrite; Save
                ' ignores it and creates a new record.
                selected_record_no = IIf(IsDBNull(row.Item("record_no")), -1, row.Item("record_no"))

                Dim s_action_record_link As Integer = IIf(IsDBNull(row.Item("opc_action_record_link")), -1, row.Item("opc_action_record_link"))
                Dim s_machine As String = IIf(IsDBNull(row.Item("machine_id")), "", row.Item("machine_id"))
                Dim s_opc_item_record_link As Integer = IIf(IsDBNull(row.Item("opc_item_record_link")), -1, row.Item("opc_item_record_link"))
                Dim s_set_value As String = IIf(IsDBNull(row.Item("set_value")), "", row.Item("set_value"))
                Dim s_execution_order As Integer = IIf(IsDBNull(row.Item("execution_order")), -1, row.Item("execution_order"))
                Dim s_delay_ms As Integer = IIf(IsDBNull(row.Item("delay_ms")), 0, row.Item("delay_ms"))

                'Fordel informationerne
                cmbOpc_actions.SelectedItem = s_action_record_link
                cmbMachine.SelectedItem = s_machine
                cmbOpc_item.SelectedItem = s_opc_item_record_link
                txtSet_value.Text = s_set_value
                seExecution_order.Value = s_execution_order
                seDelay_ms.Value = s_delay_ms

            End If

        Catch ex As Exception
            logg("Errors occurred in ucOPC_action_item - btnEdit_Click message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        save_changes(True)
    End Sub

    Private Sub save_changes(ByVal update As Boolean)
        Try

            Dim s_opc_action_record_link As Integer = -1
            Dim s_machine As String
            Dim s_opc_item_record_link As Integer = -1
            Dim s_set_value As String
            Dim s_execution_order As Integer = -1
            Dim s_delay_ms As Integer = -1

            'hent informationer
            If cmbOpc_actions.SelectedIndex <> -1 Then s_opc_action_record_link = DirectCast(cmbOpc_actions.SelectedItem, TextToID).ID
            If cmbMachine.SelectedIndex <> -1 Then s_machine = DirectCast(cmbMachine.SelectedItem, TextToValue).value
            If cmbOpc_item.SelectedIndex <> -1 Then s_opc_item_record_link = DirectCast(cmbOpc_item.SelectedItem, TextToID).ID
            s_set_value = txtSet_value.Text
            s_execution_order = seExecution_order.Value
            s_delay_ms = seDelay_ms.Value

            ' Every field must be filled: an unselected machine leaves s_machine as Nothing, which
            ' equals "" in VB, so it fails here. An empty set value also fails. A machine value of
            ' "all" passes.
            If s_opc_action_record_link <> -1 And s_machine <> "" And s_opc_item_record_link <> -1 And s_set_value <> "" And s_execution_order <> -1 And s_delay_ms <> -1 Then
                'check om hvorvidt der er info i felterne

                If update Then
                    ' Update only works after btnEdit_Click has stored a record number; otherwise
                    ' the user is asked to choose a record.
                    If selected_record_no <> -1 Then
                        objwsAdmin.fensavo_update_machine_opc_action_item(StrCompany_id, StrCompany_key, selected_record_no, s_opc_action_record_link, s_machine, s_opc_item_record_link, s_set_value, s_execution_order, s_delay_ms)
                        ' reset_form reloads combos and grid from the service and returns
                        ' selected_record_no to -1, so a second Update needs a new Edit.
                        reset_form()
                    Else
                        MsgBox(tlFensavo.Tl(3027), MsgBoxStyle.Exclamation, tlFensavo.Tl(899)) 'vælg record der skal opdateres
                    End If
                Else
                    objwsAdmin.fensavo_create_machine_opc_action_item(StrCompany_id, StrCompany_key, s_opc_action_record_link, s_machine, s_opc_item_record_link, s_set_value, s_execution_order, s_delay_ms)
                    reset_form()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(899)) 'indtast en info
            End If

        Catch ex As Exception
            logg("Errors occurred in ucOPC_action_item - restore_xml_settings message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        save_changes(False)
    End Sub

    Private Sub cmbMachine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMachine.SelectedIndexChanged

        ' The item combo reads cmbMachine directly, so it is rebuilt before the field is updated.
        ' The field must be set before update_filter, which reads it.
        load_cmb_items()

        Try
            ' A Catch covers a missing or non-TextToValue selection, leaving "" so update_filter
            ' does not change the grid filter.
            selected_machine = DirectCast(cmbMachine.SelectedItem, TextToValue).value
        Catch
            selected_machine = ""
        End Try

        update_filter()
    End Sub

    Private Sub ceFilter_machine_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ceFilter_machine.CheckedChanged
        update_filter()
    End Sub

    Private Sub update_filter()

        If ceFilter_machine.Checked Then
            If selected_machine <> "" Then
                ' Example: with "M1" selected, the grid shows rows whose machine_id is 'all' or
                ' 'M1'. With the "all" entry selected, both conditions are 'all', so only rows
                ' stored with machine 'all' remain.
                gvItems.ActiveFilterString = "[machine_id] = 'all' Or [machine_id] = '" & selected_machine & "'"
            End If
        Else
            ' Unchecking the box clears the grid filter. When checked with no machine, the
            ' previous filter stays.
            gvItems.ActiveFilterString = ""
        End If

    End Sub
End Class
