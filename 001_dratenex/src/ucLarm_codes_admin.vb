''' <summary>
''' Lets the user list, create, edit and delete machine alarm codes. On load it fills the machine,
''' record-link, acknowledge-employee and message-group pickers, and it binds the alarm-code grid
''' from the admin web service. Edit copies the one selected grid row into the form and keeps its
''' record number in intRecord_no. Save new and Update then validate the form, build an INSERT or
''' UPDATE statement and send it through objws. When the reply is "OK", they clear the form and
''' reload the grid. The nested TextToValue class lets each picker entry carry a stored value next
''' to the text it shows.
''' </summary>
Public Class ucLarm_codes_admin
    ''' <summary>
    ''' Translation table for grid column names. The constructor loads it, so it is ready before
    ''' init_columns sets the grid captions during Load.
    ''' </summary>
    Private ttTranslate As Translate_Tables
    ''' <summary>
    ''' Record number of the row being edited, or -1 when no row is being edited. btnEdit sets it
    ''' and clear resets it. update_larm_codes refuses an update while it is negative.
    ''' </summary>
    Dim intRecord_no As Integer = -1
    ''' <summary>
    ''' Stored value of the "&lt;inget&gt;" entries in the three record-link pickers. btnEdit also
    ''' uses it as the default for null links, and selecting it disables the matching acknowledge
    ''' value box.
    ''' </summary>
    Dim no_selection As String = "-1"
    ''' <summary>
    ''' Last dataset fetched by load_alarm_codes. Its first table is the grid's data source.
    ''' </summary>
    Private dsLarm_codes As DataSet

    Public Sub New()
        InitializeComponent()
        ' The translation table is loaded once per control instance, before Load runs.
        ttTranslate = New Translate_Tables()
        ttTranslate.load_translation()
    End Sub

    Private Sub ucLarm_codes_admin_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Texts are translated first, so labels and buttons are set before any data arrives.
        translate_form()

        ' load_machines selects the first machine, which raises cbxMachines_SelectedIndexChanged
        ' and loads record links. reorder_alarm_codes must follow load_alarm_codes because the
        ' columns it moves only exist after the grid is bound.
        load_machines()
        load_alarm_codes()
        reorder_alarm_codes()
        load_record_link()

        load_acknowledge_employee_alternatives()
        load_message_groups()
    End Sub

    ''' <summary>
    ''' Shifts grid columns relative to their current visible positions: the two parameter columns
    ''' move three places left, and the two value columns and the minimum-time column move two
    ''' places right. If any column lookup fails, the exception is logged and the remaining moves
    ''' are skipped.
    ''' </summary>
    Private Sub reorder_alarm_codes()
        Try
            gvLarm_codes.Columns("alarm_ack_opc_parameter1").VisibleIndex -= 3
            gvLarm_codes.Columns("alarm_ack_opc_parameter2").VisibleIndex -= 3
            gvLarm_codes.Columns("alarm_ack_opc_value1").VisibleIndex += 2
            gvLarm_codes.Columns("alarm_ack_opc_value2").VisibleIndex += 2
            gvLarm_codes.Columns("min_time_between_alarm").VisibleIndex += 2
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - reorder_alarm_codes, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_alarm_codes()
        Try
            ' The focused row and top row are saved before rebinding and restored afterward, so a
            ' reload after a save or delete keeps the user's place. They are held as strings and
            ' converted back when assigned.
            Dim focusedrowhandle As String = gvLarm_codes.FocusedRowHandle.ToString
            Dim TopRowIndex As String = gvLarm_codes.TopRowIndex

            dsLarm_codes = objwsAdmin.fensavo_get_machine_alarm_codes(StrCompany_id, StrCompany_key)
            ' If the fetched dataset fails ds_is_valid, the grid keeps its previous data source,
            ' but the restore and pinning steps below still run.
            If (ds_is_valid(dsLarm_codes)) Then
                gcLarm_codes.DataSource = dsLarm_codes.Tables(0)
                ' Captions are translated before internal columns are hidden. btnEdit and
                ' btnDelete still read the hidden columns, such as record_no, through
                ' GetRowCellValue.
                init_columns()
                gvLarm_codes.Columns("record_no").Visible = False
                gvLarm_codes.Columns("company_id").Visible = False
                gvLarm_codes.Columns("alarm_ack_opc_record_link1").Visible = False
                gvLarm_codes.Columns("alarm_ack_opc_record_link2").Visible = False
                gvLarm_codes.Columns("log_alarm").Visible = False
                gvLarm_codes.Columns("alarm_set_process_value_on_change").Visible = False
                gvLarm_codes.Columns("alarm_set_process_value_record_link").Visible = False
                gvLarm_codes.Columns("alarm_set_process_value_raise_value").Visible = False
                gvLarm_codes.Columns("alarm_set_process_value_lower_value").Visible = False
            End If

            gvLarm_codes.TopRowIndex = TopRowIndex
            gvLarm_codes.FocusedRowHandle = focusedrowhandle
            For Each tmpColumn As DevExpress.XtraGrid.Columns.GridColumn In gvLarm_codes.Columns
                ' Pins whichever column has a caption equal to translation entry 179 to the left
                ' edge, so it stays in view while scrolling sideways. The match is on the caption,
                ' so it depends on init_columns having run first.
                If tmpColumn.Caption = tlFensavo.Tl(179) Then '"Machine_id"
                    tmpColumn.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                End If
            Next
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - load_alarm_codes, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets every label and button text from numbered translation entries. The header and the alarm
    ''' code label share the same entry.
    ''' </summary>
    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(2956) 'Alarm codes
        lblMachine.Text = tlFensavo.Tl(1) 'Machine
        lblAlarm_code.Text = tlFensavo.Tl(2956) 'Larm code
        lblAlarm_description.Text = tlFensavo.Tl(19) 'Description
        lblNote.Text = tlFensavo.Tl(115) 'Note
        lblAcknowledge_alarm.Text = tlFensavo.Tl(3102) 'Acknowledge_alarm
        lblMark_as_scrap.Text = tlFensavo.Tl(3398) 'Mark as scrap
        lblAck_opc_record_link1.Text = tlFensavo.Tl(4295) & " 1"
        lblAck_opc_record_link2.Text = tlFensavo.Tl(4295) & " 2"
        lblAck_opc_value1.Text = tlFensavo.Tl(4296) & " 1" 'Acknowledge opc value
        lblAck_opc_value2.Text = tlFensavo.Tl(4296) & " 2" 'Acknowledge opc value
        lblMin_time_between_alarms.Text = tlFensavo.Tl(3401) 'Min time between alarms
        lblLog_alarm.Text = tlFensavo.Tl(4104)
        lblAlarm_set_process_value_on_change.Text = tlFensavo.Tl(4105)
        lblAlarm_set_process_value_record_link.Text = tlFensavo.Tl(4108) 'Process value
        lblAlarm_set_process_value_raise_value.Text = tlFensavo.Tl(4106) ' Larm raised value
        lblAlarm_set_process_value_lower_value.Text = tlFensavo.Tl(4107) 'Larm lowered value
        lblAcknowledge_employee.Text = tlFensavo.Tl(4297)
        lblAlarm_email.Text = tlFensavo.Tl(131)
        lblAlarm_sms.Text = tlFensavo.Tl(4968)
        lblAlarm_message_group.Text = tlFensavo.Tl(5406)

        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnSave_new.Text = tlFensavo.Tl(515)
        btnUpdate.Text = tlFensavo.Tl(169)
    End Sub

    ''' <summary>
    ''' Each caption becomes the translation of the column's field name. BestFitColumns then sizes
    ''' the widths to the translated captions and the cell content.
    ''' </summary>
    Private Sub init_columns()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvLarm_codes.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
            Next

            gvLarm_codes.BestFitColumns()
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - init_columns, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_machines()
        Try
            ' Items are cleared first so that repeated calls do not add duplicate machines.
            cbxMachines.Items.Clear()
            Dim dsObject As DataSet = objws.fensavo_get_available_machines_15_2_18(StrCompany_id, StrCompany_key)
            Dim machine_id As String = Nothing
            Dim machine_name As String = Nothing
            If ds_is_valid(dsObject) = True Then
                For Each row As DataRow In dsObject.Tables(0).Rows
                    ' A null ID or description becomes Nothing, which concatenates as empty text.
                    ' For example, object_no "M1" with a null description is shown as "M1 - ".
                    machine_id = IIf(IsDBNull(row("object_no")) = True, Nothing, row("object_no"))
                    machine_name = IIf(IsDBNull(row("object_description")) = True, Nothing, row("object_description"))
                    cbxMachines.Items.Add(New TextToValue(machine_id, machine_id & " - " & machine_name))
                Next
            End If

            ' Selecting the first machine raises cbxMachines_SelectedIndexChanged, which rebuilds
            ' the record-link pickers for that machine.
            If cbxMachines.Items.Count > 0 Then
                cbxMachines.SelectedIndex = 0
            End If

        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - load_machines, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the three record-link pickers from the process headings of the selected machine.
    ''' Each entry's stored value is a heading's record_no and its shown text is the parameter name.
    ''' </summary>
    Private Sub load_record_link()
        Try
            cbxAck_opc_record_link_1.Items.Clear()
            cbxAck_opc_record_link_2.Items.Clear()
            cbxAlarm_set_process_value_record_link.Items.Clear()
            ' If no machine is selected, TryCast yields Nothing and reading value throws. The
            ' catch below logs this and leaves the already cleared pickers empty.
            Dim machine_id As String = TryCast(cbxMachines.SelectedItem, TextToValue).value
            Dim ds As DataSet = objws.fensavo_get_process_headings_3_0(StrCompany_id, StrCompany_key, machine_id)
            Dim parameter_name As String
            Dim record_no As String

            ' The sentinel entry goes in first, so index 0 in every link picker means no link.
            cbxAck_opc_record_link_1.Items.Add(New TextToValue(no_selection, "<inget>"))
            cbxAck_opc_record_link_2.Items.Add(New TextToValue(no_selection, "<inget>"))
            cbxAlarm_set_process_value_record_link.Items.Add(New TextToValue(no_selection, "<inget>"))
            If ds_is_valid(ds) = True Then
                For Each row As DataRow In ds.Tables(0).Rows
                    parameter_name = IIf(IsDBNull(row("parameter_name")) = True, Nothing, row("parameter_name"))
                    record_no = IIf(IsDBNull(row("record_no")) = True, Nothing, row("record_no"))
                    ' VB string comparison treats Nothing as an empty string, so headings whose
                    ' parameter name is null or empty are skipped.
                    If parameter_name <> Nothing Then
                        cbxAck_opc_record_link_1.Items.Add(New TextToValue(record_no, parameter_name))
                        cbxAck_opc_record_link_2.Items.Add(New TextToValue(record_no, parameter_name))
                        cbxAlarm_set_process_value_record_link.Items.Add(New TextToValue(record_no, parameter_name))
                    End If
                Next
            End If

            ' Index 0 is the sentinel, so each acknowledge value box starts disabled. Only the
            ' picker handlers re-enable a box, when a real link is chosen.
            If cbxAck_opc_record_link_1.Items.Count > 0 Then
                cbxAck_opc_record_link_1.SelectedIndex = 0

                If TryCast(cbxAck_opc_record_link_1.SelectedItem, TextToValue).value = no_selection Then
                    tbxAck_opc_value_1.Enabled = False
                End If
            End If

            If cbxAck_opc_record_link_2.Items.Count > 0 Then
                cbxAck_opc_record_link_2.SelectedIndex = 0
                If TryCast(cbxAck_opc_record_link_2.SelectedItem, TextToValue).value = no_selection Then
                    tbxAck_opc_value_2.Enabled = False
                End If
            End If

            If cbxAlarm_set_process_value_record_link.Items.Count > 0 Then
                cbxAlarm_set_process_value_record_link.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - load_record_link, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_acknowledge_employee_alternatives()
        Try
            cmbAcknowledge_employee.Items.Clear()

            ' "no" and "yes" are the values stored in acknowledge_employee. btnEdit selects an
            ' entry by these values, and "no" is the default.
            cmbAcknowledge_employee.Items.Add(New TextToValue("no", tlFensavo.Tl(2997)))
            cmbAcknowledge_employee.Items.Add(New TextToValue("yes", tlFensavo.Tl(2996)))

            cmbAcknowledge_employee.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - load_acknowledge_employee_alternatives, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_message_groups()
        Try
            cmbAlarm_message_group.Items.Clear()
            Dim ds As DataSet = objwsAdmin.fensavo_get_message_group(StrCompany_id, StrCompany_key)
            Dim group_id, group_description As Object

            ' The placeholder at index 0 is a plain string, not a TextToValue. update_larm_codes
            ' maps index 0 to an empty group_id, and btnEdit maps an empty group_id back to index
            ' 0.
            cmbAlarm_message_group.Items.Add("<" & tlFensavo.Tl(580) & ">")   'ingen

            ' Each group is shown as "id: description". For example, id "4" with description
            ' "Night" appears as "4: Night".
            For Each row As DataRow In ds.Tables(0).Rows
                group_id = IIf(IsDBNull(row("group_id")) = True, Nothing, row("group_id"))
                group_description = IIf(IsDBNull(row("group_description")) = True, Nothing, row("group_description"))

                cmbAlarm_message_group.Items.Add(New TextToValue(group_id, group_id + ": " + group_description))
            Next

            If cmbAlarm_message_group.Items.Count > 0 Then
                cmbAlarm_message_group.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - load_message_groups, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to its new-record state. intRecord_no goes back to -1, so Update fails
    ''' until Edit is used again. Pickers return to their first entries, and log alarm is checked to
    ''' match btnEdit's default for a null value. When a link picker's index actually changes, its
    ''' handler disables and empties the linked value box.
    ''' </summary>
    Public Sub clear()
        intRecord_no = -1
        If cbxMachines.Items.Count > 0 Then
            cbxMachines.SelectedIndex = 0
        End If
        tbxCode.Text = ""
        tbxNote.Text = ""
        tbxDescription.Text = ""
        cbxAcknowledge_alarm.Checked = False
        If cbxAck_opc_record_link_1.Items.Count > 0 Then
            cbxAck_opc_record_link_1.SelectedIndex = 0
        End If
        If cbxAck_opc_record_link_2.Items.Count > 0 Then
            cbxAck_opc_record_link_2.SelectedIndex = 0
        End If
        cbxMark_as_scrap.Checked = False
        tbxAck_opc_value_1.Text = ""
        tbxAck_opc_value_2.Text = ""
        tbxMin_time_between_alarm.Text = ""
        cbxLog_alarm.Checked = True
        cbxAlarm_set_process_value_on_change.Checked = False
        If cbxAlarm_set_process_value_record_link.Items.Count > 0 Then
            cbxAlarm_set_process_value_record_link.SelectedIndex = 0
        End If
        tbxAlarm_set_process_value_lower_value.Text = ""
        tbxAlarm_set_process_value_raise_value.Text = ""
        If cmbAcknowledge_employee.Items.Count > 0 Then
            cmbAcknowledge_employee.SelectedIndex = 0
        End If
        txtAlarm_email.Text = ""
        txtAlarm_sms.Text = ""
        If cmbAlarm_message_group.Items.Count > 0 Then
            cmbAlarm_message_group.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' Editing needs exactly one selected row. With zero or several selected rows, a
            ' message is shown instead.
            If gvLarm_codes.SelectedRowsCount = 1 Then 'Only one row can be selected
                Dim row_handle As Integer = gvLarm_codes.GetSelectedRows()(0)
                ' Null cells are replaced by defaults: -1 for the record, "ALL" for the machine,
                ' no_selection for links, True for log alarm, "no" for acknowledge employee, and
                ' empty text elsewhere.
                intRecord_no = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "record_no")) = True, -1, gvLarm_codes.GetRowCellValue(row_handle, "record_no"))
                Dim larm_description As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_description")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "alarm_description"))
                Dim machine_id As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "machine_id")) = True, "ALL", gvLarm_codes.GetRowCellValue(row_handle, "machine_id"))
                Dim larm_code As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_code")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "alarm_code"))
                Dim note As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "note")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "note"))
                Dim acknowledge_alarm As Boolean = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "acknowledge_alarm")) = True, False, gvLarm_codes.GetRowCellValue(row_handle, "acknowledge_alarm"))
                Dim mark_as_scrap As Boolean = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "mark_as_scrap")) = True, False, gvLarm_codes.GetRowCellValue(row_handle, "mark_as_scrap"))
                Dim ack_opc_record_link1 As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_ack_opc_record_link1")) = True, no_selection, gvLarm_codes.GetRowCellValue(row_handle, "alarm_ack_opc_record_link1"))
                Dim ack_opc_record_link2 As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_ack_opc_record_link2")) = True, no_selection, gvLarm_codes.GetRowCellValue(row_handle, "alarm_ack_opc_record_link2"))
                Dim ack_opc_value1 As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_ack_opc_value1")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "alarm_ack_opc_value1"))
                Dim ack_opc_value2 As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_ack_opc_value2")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "alarm_ack_opc_value2"))
                Dim min_time_between_alarm As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "min_time_between_alarm")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "min_time_between_alarm"))
                Dim log_alarm As Boolean = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "log_alarm")) = True, True, gvLarm_codes.GetRowCellValue(row_handle, "log_alarm"))
                Dim alarm_set_process_value_on_change As Boolean = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_set_process_value_on_change")) = True, False, gvLarm_codes.GetRowCellValue(row_handle, "alarm_set_process_value_on_change"))
                Dim alarm_set_process_value_record_link As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_set_process_value_record_link")) = True, no_selection, gvLarm_codes.GetRowCellValue(row_handle, "alarm_set_process_value_record_link"))
                Dim alarm_set_process_value_raise_value As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_set_process_value_raise_value")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "alarm_set_process_value_raise_value"))
                Dim alarm_set_process_value_lower_value As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_set_process_value_lower_value")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "alarm_set_process_value_lower_value"))
                Dim acknowledge_employee As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "acknowledge_employee")) = True, "no", gvLarm_codes.GetRowCellValue(row_handle, "acknowledge_employee"))
                Dim alarm_email As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_email")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "alarm_email"))
                Dim alarm_sms As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "alarm_sms")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "alarm_sms"))
                Dim alarm_message_group As String = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "group_id")) = True, "", gvLarm_codes.GetRowCellValue(row_handle, "group_id"))

                ' The machine is chosen by assigning its stored value string, which
                ' TextToValue.Equals matches against the picker entries.
                cbxMachines.SelectedItem = machine_id
                tbxCode.Text = larm_code
                tbxNote.Text = note
                tbxDescription.Text = larm_description
                cbxAcknowledge_alarm.Checked = acknowledge_alarm
                ' This explicit reload rebuilds the link pickers for the edited row's machine even
                ' when the machine selection did not change and the index-changed handler did not
                ' run. It resets every link picker to index 0, so the link selections must come
                ' after this call.
                Me.load_record_link()
                cbxMark_as_scrap.Checked = mark_as_scrap
                ' Selecting a real link raises the picker handler, which re-enables its value box.
                ' The value texts are assigned afterward, because selecting the sentinel would
                ' empty the box.
                cbxAck_opc_record_link_1.SelectedItem = ack_opc_record_link1
                cbxAck_opc_record_link_2.SelectedItem = ack_opc_record_link2
                tbxAck_opc_value_1.Text = ack_opc_value1
                tbxAck_opc_value_2.Text = ack_opc_value2
                tbxMin_time_between_alarm.Text = min_time_between_alarm
                cbxLog_alarm.Checked = log_alarm
                cbxAlarm_set_process_value_on_change.Checked = alarm_set_process_value_on_change
                cbxAlarm_set_process_value_record_link.SelectedItem = alarm_set_process_value_record_link
                tbxAlarm_set_process_value_lower_value.Text = alarm_set_process_value_lower_value
                tbxAlarm_set_process_value_raise_value.Text = alarm_set_process_value_raise_value
                cmbAcknowledge_employee.SelectedItem = acknowledge_employee
                txtAlarm_email.Text = alarm_email
                txtAlarm_sms.Text = alarm_sms
                ' An empty group id selects the placeholder at index 0. Any other id selects the
                ' entry whose stored value matches it.
                If alarm_message_group = "" Then
                    cmbAlarm_message_group.SelectedIndex = 0
                Else
                    cmbAlarm_message_group.SelectedItem = alarm_message_group
                End If
            Else
                MsgBox(tlFensavo.Tl(4927) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(506)) 'Du kan ...
            End If

        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Picker entry that pairs a stored value with its shown text. ToString returns the text, which
    ''' is what the pickers display.
    ''' </summary>
    Private Class TextToValue
        Public value As String
        Public text As String

        Public Sub New(ByVal value As String, ByVal text As String)
            Me.text = text
            Me.value = value
        End Sub

        Public Overrides Function ToString() As String
            Return text
        End Function

        ''' <summary>
        ''' Compares obj's text with this entry's value, so a plain string holding a stored value
        ''' counts as equal to the entry. btnEdit assigns such strings to SelectedItem. Passing
        ''' Nothing throws.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Return obj.ToString().Equals(value)
        End Function
    End Class

    ''' <summary>
    ''' Save new inserts a new row whatever intRecord_no holds. Only an "OK" reply counts as
    ''' success, which clears the form and reloads the grid. A failure and an exception both show
    ''' the same message.
    ''' </summary>
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            If update_larm_codes(True) = "OK" Then
                clear()
                load_alarm_codes()
            Else
                MsgBox(tlFensavo.Tl(3432) & " " & tlFensavo.Tl(2598), MsgBoxStyle.Information, tlFensavo.Tl(2598))
            End If
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - btnSave_new_click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(3432) & " " & tlFensavo.Tl(2598), MsgBoxStyle.Information, tlFensavo.Tl(2598))
        End Try
    End Sub

    ''' <summary>
    ''' Builds and sends one INSERT when create_new is set, otherwise one UPDATE. It returns
    ''' "failed" without calling the service when an update has no record or validation fails.
    ''' Otherwise it returns the service's reply.
    ''' </summary>
    Private Function update_larm_codes(ByVal create_new As Boolean) As String
        Dim return_value As String = "failed"

        ' OrElse and AndAlso short-circuit, so an update with no edited record skips
        ' validate_fields and its message boxes entirely.
        If (create_new OrElse intRecord_no >= 0) AndAlso validate_fields() = True Then
            ' Picker values and free text pass through sql_text before being placed between single
            ' quotes in the statement.
            Dim machine_id As String = sql_text(TryCast(cbxMachines.SelectedItem, TextToValue).value)
            Dim larm_code As String = sql_text(tbxCode.Text)
            Dim larm_description As String = sql_text(tbxDescription.Text)
            Dim note As String = sql_text(tbxNote.Text)
            Dim alarm_email As String = sql_text(txtAlarm_email.Text.Trim())
            Dim alarm_sms As String = sql_text(txtAlarm_sms.Text.Trim())
            Dim acknowledge_alarm As Boolean = cbxAcknowledge_alarm.Checked
            Dim mark_as_scrap As Boolean = cbxMark_as_scrap.Checked
            Dim ack_opc_record_link1 As String = sql_text(TryCast(cbxAck_opc_record_link_1.SelectedItem, TextToValue).value)
            Dim ack_opc_record_link2 As String = sql_text(TryCast(cbxAck_opc_record_link_2.SelectedItem, TextToValue).value)
            Dim ack_opc_value1 As String = sql_text(tbxAck_opc_value_1.Text)
            Dim ack_opc_value2 As String = sql_text(tbxAck_opc_value_2.Text)
            Dim min_time_between_alarm As String = sql_text(tbxMin_time_between_alarm.Text)
            Dim alarm_set_process_value_lower_value As String = sql_text(tbxAlarm_set_process_value_lower_value.Text)
            Dim alarm_set_process_value_raise_value As String = sql_text(tbxAlarm_set_process_value_raise_value.Text)
            Dim alarm_set_process_value_record_link As String = sql_text(TryCast(cbxAlarm_set_process_value_record_link.SelectedItem, TextToValue).value)
            Dim log_alarm As Boolean = cbxLog_alarm.Checked
            Dim alarm_set_process_value_on_change As Boolean = cbxAlarm_set_process_value_on_change.Checked
            Dim acknowledge_employee As String
            Dim alarm_message_group As String
            ' If no option is selected, TryCast yields Nothing and reading value throws. The catch
            ' falls back to "no".
            Try
                acknowledge_employee = TryCast(cmbAcknowledge_employee.SelectedItem, TextToValue).value
            Catch ex As Exception
                acknowledge_employee = "no"
            End Try

            ' Index 0 holds the placeholder string, which cannot be cast to TextToValue, so it
            ' maps to an empty group id instead.
            If (cmbAlarm_message_group.Items.Count > 0) Then
                If (cmbAlarm_message_group.SelectedIndex = 0) Then
                    alarm_message_group = ""
                Else
                    alarm_message_group = sql_text(TryCast(cmbAlarm_message_group.SelectedItem, TextToValue).value)
                End If
            End If

            Dim sql As String
            ' Booleans are written as "1" or "0". The INSERT takes company_id from StrCompany_id
            ' rather than from the form.
            If create_new = True Then
                sql += "INSERT INTO object_machine_alarm(company_id, machine_id, alarm_code, alarm_description, note, acknowledge_alarm, mark_as_scrap, alarm_ack_opc_record_link1, alarm_ack_opc_record_link2, alarm_ack_opc_value1, alarm_ack_opc_value2, min_time_between_alarm, log_alarm, alarm_set_process_value_on_change, alarm_set_process_value_record_link, alarm_set_process_value_raise_value, alarm_set_process_value_lower_value, acknowledge_employee, alarm_email, alarm_sms, group_id)" & vbNewLine
                sql += "VALUES('" & StrCompany_id & "', '" & machine_id & "', '" & larm_code & "', '" & larm_description & "', '" & note & "', " & IIf(acknowledge_alarm = True, "1", "0") & ", " & IIf(mark_as_scrap = True, "1", "0") & ", '" & ack_opc_record_link1 & "', '" & ack_opc_record_link2 & "', '" & ack_opc_value1 & "', '" & ack_opc_value2 & "', '" & min_time_between_alarm & "', '" & IIf(log_alarm = True, "1", "0") & "', '" & IIf(alarm_set_process_value_on_change = True, "1", "0") & "', '" & alarm_set_process_value_record_link & "', '" & alarm_set_process_value_raise_value & "', '" & alarm_set_process_value_lower_value & "', '" & acknowledge_employee & "', '" & alarm_email & "', '" & alarm_sms & "', '" & alarm_message_group & "')"
            Else
                sql += "UPDATE object_machine_alarm SET machine_id = '" & machine_id & "', alarm_code = '" & larm_code & "', alarm_description = '" & larm_description & "'," & vbNewLine
                sql += "note = '" & note & "', acknowledge_alarm = " & IIf(acknowledge_alarm = True, "1", "0") & ", mark_as_scrap = " & IIf(mark_as_scrap = True, "1", "0") & ", alarm_ack_opc_record_link1 = '" & ack_opc_record_link1 & "'," & vbNewLine
                sql += "alarm_ack_opc_record_link2 = '" & ack_opc_record_link2 & "', alarm_ack_opc_value1 = '" & ack_opc_value1 & "', alarm_ack_opc_value2 = '" & ack_opc_value2 & "', min_time_between_alarm = '" & min_time_between_alarm & "'," & vbNewLine
                sql += "log_alarm = '" & IIf(log_alarm = True, "1", "0") & "', alarm_set_process_value_on_change = '" & IIf(alarm_set_process_value_on_change = True, "1", "0") & "', alarm_set_process_value_record_link = '" & alarm_set_process_value_record_link & "', alarm_set_process_value_raise_value = '" & alarm_set_process_value_raise_value & "', alarm_set_process_value_lower_value = '" & alarm_set_process_value_lower_value & "', acknowledge_employee = '" & acknowledge_employee & "', alarm_email = '" & alarm_email & "', alarm_sms = '" & alarm_sms & "', group_id = '" & alarm_message_group & "'" & vbNewLine
                ' The WHERE clause limits the update to this company's row with the record number
                ' remembered by btnEdit.
                sql += "WHERE company_id = '" & StrCompany_id & "' and record_no = '" & intRecord_no & "'" & vbNewLine
            End If

            ' The full statement is logged before it is sent.
            logg("creating/updateing larm code, sql: " & sql)
            ' When BolProxy is set, objws is replaced by the proxy before the call. The assignment
            ' persists for later uses of objws.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            return_value = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sql)
        End If

        Return return_value
    End Function

    ''' <summary>
    ''' Doubles each single quote so a quote in user text does not end the SQL string literal it is
    ''' placed in. For example, it's becomes it''s. Nothing is returned as Nothing, which &amp;
    ''' concatenates as empty text.
    ''' </summary>
    Private Function sql_text(ByVal value As String) As String
        If value Is Nothing Then
            Return Nothing
        End If
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Runs the checks in order and stops at the first failure, which shows a message and returns
    ''' False. The code and the description are required and limited to 50 characters, and the note
    ''' is limited to 150.
    ''' </summary>
    Private Function validate_fields() As Boolean
        If cbxMachines.SelectedIndex = -1 Then
            MsgBox(tlFensavo.Tl(3434) & " " & tlFensavo.Tl(1) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Du maste........maskin
            Return False
        ElseIf String.IsNullOrEmpty(tbxCode.Text) Then                                         'alarmkod   
            MsgBox(tlFensavo.Tl(3433) & " " & tlFensavo.Tl(2956) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Du maste ange ..larmkod
            Return False
        ElseIf tbxCode.Text.Length > 50 Then
            MsgBox(tlFensavo.Tl(3435) & " " & tlFensavo.Tl(2956) & ": 50 " & tlFensavo.Tl(1764) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Max langd
            Return False
        ElseIf String.IsNullOrEmpty(tbxDescription.Text) Then                                  'beskrivning             
            MsgBox(tlFensavo.Tl(3433) & " " & tlFensavo.Tl(19) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Du maste ange ..beskrivning   
            Return False
        ElseIf tbxDescription.Text.Length > 50 Then      'beskrivning               
            MsgBox(tlFensavo.Tl(3435) & " " & tlFensavo.Tl(19) & ": 50 " & tlFensavo.Tl(1764) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Max langd
            Return False
        ElseIf tbxNote.Text.Length > 150 Then      'Note           
            MsgBox(tlFensavo.Tl(3435) & " " & tlFensavo.Tl(115) & ": 150 " & tlFensavo.Tl(1764) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Max langd
            Return False
        ElseIf TryCast(cbxAck_opc_record_link_1.SelectedItem, TextToValue).value <> no_selection And String.IsNullOrEmpty(tbxAck_opc_value_1.Text) Then     'Acknowledge opc value 1            
            MsgBox(tlFensavo.Tl(3433) & " " & tlFensavo.Tl(2968) & " 1.", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Du maste ange
            Return False
        ElseIf TryCast(cbxAck_opc_record_link_1.SelectedItem, TextToValue).value <> no_selection And tbxAck_opc_value_1.Text.Length > 50 Then      'Acknowledge opc value 1          
            MsgBox(tlFensavo.Tl(3435) & " " & tlFensavo.Tl(2968) & " 1: 50 " & tlFensavo.Tl(1764) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Max langd
            Return False
        ElseIf TryCast(cbxAck_opc_record_link_2.SelectedItem, TextToValue).value <> no_selection And String.IsNullOrEmpty(tbxAck_opc_value_2.Text) Then     'Acknowledge opc value 2               
            MsgBox(tlFensavo.Tl(3433) & " " & tlFensavo.Tl(2968) & " 2", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598))
            Return False
        ElseIf TryCast(cbxAck_opc_record_link_2.SelectedItem, TextToValue).value <> no_selection And tbxAck_opc_value_2.Text.Length > 50 Then      'Acknowledge opc value 2          
            MsgBox(tlFensavo.Tl(3435) & " " & tlFensavo.Tl(2968) & " 2: 50 " & tlFensavo.Tl(1764) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Max langd
            Return False
        ElseIf tbxMin_time_between_alarm.Text.Length > 50 Then      '3401 'Min time between alarms          
            MsgBox(tlFensavo.Tl(3435) & " " & tlFensavo.Tl(3401) & ": 50 " & tlFensavo.Tl(1764) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(2598)) 'Max langd
            Return False
        ElseIf tbxMin_time_between_alarm.Text = "" Then
            Return True
        Else
            Dim intparse As Integer
            If Not Integer.TryParse(tbxMin_time_between_alarm.Text, intparse) Then
                MsgBox(tlFensavo.Tl(3401) & " " & tlFensavo.Tl(3436), MsgBoxStyle.Exclamation, tlFensavo.Tl(2598))
                Return False
            ElseIf intparse < 0 Then
                MsgBox(tlFensavo.Tl(3401) & " " & tlFensavo.Tl(3436), MsgBoxStyle.Exclamation, tlFensavo.Tl(2598))
                Return False
            Else
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Updates the record chosen by the last Edit. Without a prior Edit, intRecord_no is -1,
    ''' update_larm_codes returns "failed", and the failure message is shown.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            If update_larm_codes(False) = "OK" Then
                clear()
                load_alarm_codes()
            Else
                MsgBox(tlFensavo.Tl(3431) & " " & tlFensavo.Tl(2598) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2598))
            End If
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - btnUpdate_click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(3431) & " " & tlFensavo.Tl(2598) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2598))
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the single selected row after a Yes confirmation. The Boolean returned by the remove
    ''' call decides between a reload and a failure message. A null record_no becomes -1 and is
    ''' still sent.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvLarm_codes.SelectedRowsCount = 1 Then 'Only one row can be selected
                Dim row_handle As Integer = gvLarm_codes.GetSelectedRows()(0)
                Dim intDelete_record_no As Integer = IIf(IsDBNull(gvLarm_codes.GetRowCellValue(row_handle, "record_no")) = True, -1, gvLarm_codes.GetRowCellValue(row_handle, "record_no"))
                If MsgBox(tlFensavo.Tl(2403), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, tlFensavo.Tl(2598)) = MsgBoxResult.Yes Then 'Vill du verkligen radera?..Administration
                    If objwsAdmin.fensavo_remove_larm_code(StrCompany_id, StrCompany_key, intDelete_record_no) Then
                        clear()
                        load_alarm_codes()
                    Else
                        MsgBox(tlFensavo.Tl(2597) & " " & tlFensavo.Tl(2598) & ".", MsgBoxStyle.Information, tlFensavo.Tl(2598)) 'Borttagning misslyckades
                    End If
                End If

            Else
                MsgBox(tlFensavo.Tl(4927) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(506)) 'Du kan...redigera en ..at gangen
            End If
        Catch ex As Exception
            logg("Exception in ucLarm_codes_admin - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the machine rebuilds the link pickers from that machine's headings, which drops any
    ''' link chosen before.
    ''' </summary>
    Private Sub cbxMachines_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxMachines.SelectedIndexChanged
        load_record_link()
    End Sub

    ''' <summary>
    ''' The value box is enabled only for a real link. When the sentinel is chosen, the box is
    ''' emptied so that a leftover value is not saved with no link.
    ''' </summary>
    Private Sub cbxAck_opc_record_link_1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxAck_opc_record_link_1.SelectedIndexChanged
        tbxAck_opc_value_1.Enabled = IIf(TryCast(cbxAck_opc_record_link_1.SelectedItem, TextToValue).value = no_selection, False, True)
        If tbxAck_opc_value_1.Enabled = False Then
            tbxAck_opc_value_1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for link 1, applied to the second acknowledge link and its value box.
    ''' </summary>
    Private Sub cbxAck_opc_record_link_2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxAck_opc_record_link_2.SelectedIndexChanged
        tbxAck_opc_value_2.Enabled = IIf(TryCast(cbxAck_opc_record_link_2.SelectedItem, TextToValue).value = no_selection, False, True)
        If tbxAck_opc_value_2.Enabled = False Then
            tbxAck_opc_value_2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The three process-value controls are enabled only while the box is checked. clear unchecks
    ''' it, and update_larm_codes still saves their contents whether or not they are enabled.
    ''' </summary>
    Private Sub cbxAlarm_set_process_value_on_change_CheckedChanged(sender As Object, e As EventArgs) Handles cbxAlarm_set_process_value_on_change.CheckedChanged
        If cbxAlarm_set_process_value_on_change.Checked = True Then
            cbxAlarm_set_process_value_record_link.Enabled = True
            tbxAlarm_set_process_value_lower_value.Enabled = True
            tbxAlarm_set_process_value_raise_value.Enabled = True
        Else
            cbxAlarm_set_process_value_record_link.Enabled = False
            tbxAlarm_set_process_value_lower_value.Enabled = False
            tbxAlarm_set_process_value_raise_value.Enabled = False
        End If
    End Sub

End Class
