' Prepares the planned order form and starts order creation, using the shared web service object
' `objws` with the company id, company key and machine id. Loading applies the skin, translates
' captions, builds the control list and fills the machine lists from the service. In update mode
' it locks the inputs and loads the existing order through `edit_planned_order`. Creating
' operations checks the work order number against the service, validates quantity and part, then
' calls `load_planned_order`. Each helper catches and logs its own exceptions, so a failed service
' call leaves the controls it had not reached unchanged.
Imports DevExpress.XtraEditors

Partial Public Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm

    ' GET part_description
    Private Sub get_part_description(ByVal part_no As String)
        Try
            ' need to connect through proxy
            '--------------------------------
            If BolProxy Then objws = webservicelocal_proxy()
            Dim part_description As String
            ' The description lookup is scoped by company id, company key and the current
            ' `strMachine_id` as well as the part number.
            part_description = objws.fensavo_get_parts_info_part_description_3_0_R(StrCompany_id, StrCompany_key, part_no, strMachine_id)
            lblPlanned_order_part_description.Text = part_description
        Catch ex As Exception
            ' On failure the description label keeps whatever text it had before.
            logg("error get_part_description(), " + ex.Message)
        End Try
    End Sub

    Private Sub btnPlanned_order_create_operation_Click(sender As Object, e As EventArgs) Handles btnPlanned_order_create_operation.Click
        Try
        'Work order exists?
        If objws.fensavo_check_existing_order_3_0_R(StrCompany_id, StrCompany_key, Trim(txtPlanned_order_work_order_no.Text), strMachine_id) Then
            ' An existing work order number blocks creation; nothing is loaded and the create
            ' button stays as it was.
            MsgBox(tlFensavo.Tl(1799), MsgBoxStyle.Exclamation, "Fensavo - Client")
            'Work order does not exists
        Else
            'Is the quantity set?
            If IsNumeric(txtPlanned_order_part_quantity.Text) = True AndAlso CDbl(txtPlanned_order_part_quantity.Text) > 0 And txtPlanned_order_part_no.Text <> "" Then
                ' Reaching here needs a numeric quantity above zero and a non-empty part number,
                ' so "0", "-2" or "abc" go to the message below. The part number is stored in the
                ' shared `strPart_no` before the order is loaded.
                strPart_no = txtPlanned_order_part_no.Text
                load_planned_order(strPart_no)
                ' Load disables the create button, and only this path turns it on. If
                ' `load_planned_order` throws, the catch skips this line and the button stays off.
                btnPlanned_order_create.Enabled = True
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.Exclamation, tlFensavo.Tl(607) + " " + tlFensavo.Tl(24))
                Exit Sub
            End If
        End If
        Catch ex As Exception
            logg("Exception in frmPlanned_order - btnPlanned_order_create_operation_Click, message: " + ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Fills the ten combo boxes held at positions 20 through 29 of `AlPlanned_order_controls`, so
    ''' that list must already be built.
    ''' </summary>
    Private Sub load_machine_list()
        Try
            Dim ds_machines As DataSet
            ds_machines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds_machines) Then
                ' The index starts at 20 and the loop runs while it is at most 29. That gives
                ' exactly ten passes: 20, 21, … 29.
                Dim cmbMachine_NO As Int32 = 20
                Dim cmb As System.Windows.Forms.ComboBox

                Do


                    ' The list element is converted to ComboBox. If it holds another type, the
                    ' exception is logged and the remaining combos are left unfilled.
                    cmb = AlPlanned_order_controls(cmbMachine_NO)

                    'Cleaning combo box
                    cmb.Items.Clear()

                    For Each ro As DataRow In ds_machines.Tables(0).Rows
                        ' Unlike `load_machines`, rows whose `object_no` is DBNull are not skipped
                        ' here.
                        cmb.Items.Add(ro("object_no"))
                    Next

                    ' For example, with three machines each combo gets the same three items and
                    ' shows the first one.
                    If cmb.Items.Count > 0 Then cmb.SelectedIndex = 0
                    cmbMachine_NO = cmbMachine_NO + 1
                Loop While cmbMachine_NO <= 29
            End If

        Catch ex As Exception
            logg("Exception in frmPlanned_order - load_machine_list, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The call order matters: `translate_form` sets captions that the next lines override, and the
    ''' control list is built before `load_machine_list` indexes into it.
    ''' </summary>
    Private Sub frmPlanned_order_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Not String.IsNullOrEmpty(usFensavo.skin) Then DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
        translate_form()
        ' Clears the caption that `translate_form` just gave this label, so it stays blank until a
        ' part description is fetched.
        lblPlanned_order_part_description.Text = ""
        btnPlanned_order_create.Enabled = False

        'Create controls ArrayList
        add_planned_order_controls()

        ' This must follow `add_planned_order_controls`, because it reads entries 20–29 of the
        ' control list.
        load_machine_list()
        empty_planned_order()
        ' Clears and refills the machine checklist and the ten `cmbMachine` boxes, then preselects
        ' `Machine_id` in the checklist.
        load_machines()

        'Disable buttons
        If bolCreate Then
            ' In create mode an order cannot be deleted or updated yet.
            btnPlanned_order_delete.Enabled = False
            btnPlanned_order_update.Enabled = False
        End If

        'Disable buttons
        If bolUpdate Then
            ' This block runs after the create-mode block, so if both flags are set the
            ' update-mode state wins. The existing order can only be updated or deleted, not
            ' re-entered.
            btnPlanned_order_create.Enabled = False
            btnPlanned_order_search.Enabled = False
            btnPlanned_order_create_operation.Enabled = False
            btnPlanned_order_delete.Enabled = True
            btnPlanned_order_update.Enabled = True
            btnSearch_part.Enabled = False
            dtpStart_date.Enabled = False
            teStart_time.Enabled = False
            dtpStop_date.Enabled = False
            teStop_time.Enabled = False
            txtPlanned_order_part_quantity.Enabled = False
            txtPlanned_order_part_no.Enabled = False
            txtPlanned_order_work_order_no.Enabled = False
            cmbMachine1.Enabled = False
            cmbMachine2.Enabled = False
            cmbMachine3.Enabled = False
            cmbMachine4.Enabled = False
            cmbMachine5.Enabled = False
            cmbMachine6.Enabled = False
            cmbMachine7.Enabled = False
            cmbMachine8.Enabled = False
            cmbMachine9.Enabled = False
            cmbMachine10.Enabled = False
            ' Runs last, after the machine lists have been filled.
            edit_planned_order()
        End If

        ' This happens after `load_machines` has already used `Machine_id` for preselection, so
        ' the clearing only affects later use.
        If String.IsNullOrEmpty(strMachine_id) Then Machine_id = Nothing

        ' A non-empty `header` replaces the title that `translate_form` set.
        Me.Text = IIf(header <> "", header, Me.Text)


    End Sub

    Private Sub load_machines()
        Try
            cbxMachines.Items.Clear()
            cmbMachine1.Items.Clear()
            cmbMachine2.Items.Clear()
            cmbMachine3.Items.Clear()
            cmbMachine4.Items.Clear()
            cmbMachine5.Items.Clear()
            cmbMachine6.Items.Clear()
            cmbMachine7.Items.Clear()
            cmbMachine8.Items.Clear()
            cmbMachine9.Items.Clear()
            cmbMachine10.Items.Clear()

            ' The new DataSet is replaced at once by the service result.
            Dim ds_machines As New DataSet()
            ds_machines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds_machines) Then
                For Each ro As DataRow In ds_machines.Tables(0).Rows

                    ' Rows with a DBNull `object_no` are left out of every list.
                    If Not IsDBNull(ro("object_no")) Then

                        'Machines checklist
                        cbxMachines.Items.Add(ro("object_no"))

                        'Operation machines choose combo box
                        cmbMachine1.Items.Add(ro("object_no"))
                        cmbMachine2.Items.Add(ro("object_no"))
                        cmbMachine3.Items.Add(ro("object_no"))
                        cmbMachine4.Items.Add(ro("object_no"))
                        cmbMachine5.Items.Add(ro("object_no"))
                        cmbMachine6.Items.Add(ro("object_no"))
                        cmbMachine7.Items.Add(ro("object_no"))
                        cmbMachine8.Items.Add(ro("object_no"))
                        cmbMachine9.Items.Add(ro("object_no"))
                        cmbMachine10.Items.Add(ro("object_no"))

                    End If
                Next
            End If


            ' The checklist is preselected only when it has items and a machine id is known.
            If cbxMachines.Items.Count > 0 AndAlso Not String.IsNullOrEmpty(Machine_id) Then
                cbxMachines.SelectedItem = Machine_id
            End If

        Catch ex As Exception
            logg("Exception in frmPlanned_order - load_machines, message: " + ex.Message)
        End Try
    End Sub


    Private Sub translate_form()
        Try
            btnAdmin_parts.Text = tlFensavo.Tl(7097)

            Me.Text = tlFensavo.Tl(607) + " " + tlFensavo.Tl(24)

            ' Without a machine id the group header ends in a dash; otherwise the id is appended.
            If String.IsNullOrEmpty(strMachine_id) Then
                gpbPlanned_order_part_head.Text = tlFensavo.Tl(1300) + " - "
            Else
                gpbPlanned_order_part_head.Text = tlFensavo.Tl(1300) + " " + strMachine_id
            End If

            lblPlanned_order_part_no.Text = tlFensavo.Tl(393)
            lblPlanned_order_part_start_date.Text = tlFensavo.Tl(4242)
            lblPlanned_order_part_quantity.Text = tlFensavo.Tl(574)
            ' `frmPlanned_order_Load` clears this caption right after this method runs.
            lblPlanned_order_part_description.Text = tlFensavo.Tl(394)
            btnPlanned_order_search.Text = tlFensavo.Tl(415)
            btnPlanned_order_create_operation.Text = tlFensavo.Tl(1301)
            gpbPlanned_order_operation_head.Text = tlFensavo.Tl(1269)
            lblPlanned_order_operation_op_no.Text = tlFensavo.Tl(603)
            lblPlanned_order_operation_machine.Text = tlFensavo.Tl(1)
            lblPlanned_order_operation_op_description.Text = tlFensavo.Tl(1302)
            lblPlanned_order_operation_start_date.Text = tlFensavo.Tl(4242)
            lblPlanned_order_operation_planned_qty.Text = tlFensavo.Tl(605)
            lblPlanned_order_operation_part_description.Text = tlFensavo.Tl(394)
            lblPlanned_order_operation_plan_setup.Text = tlFensavo.Tl(1303)
            lblPlanned_order_operation_planned_unit_time.Text = tlFensavo.Tl(1310)
            btnPlanned_order_delete.Text = tlFensavo.Tl(1306)
            btnPlanned_order_update.Text = tlFensavo.Tl(1307)
            btnPlanned_order_create.Text = tlFensavo.Tl(1308)
            btnPlanned_order_cancel.Text = tlFensavo.Tl(484)
            lblPlanned_order_work_order_no.Text = tlFensavo.Tl(586)
            btnChoose_machine.Text = tlFensavo.Tl(172)
            gnxMachines.Text = tlFensavo.Tl(1)
            lblPlanned_order_part_end_date.Text = tlFensavo.Tl(4243)
            lblPlanned_order_operation_end_date.Text = tlFensavo.Tl(4243)
            lblPlanned_order_operation_man_setup_time.Text = tlFensavo.Tl(4248)
            lblPlanned_order_operation_man_factor_run.Text = tlFensavo.Tl(4249)

        Catch ex As Exception
            logg("error translate_form, Planned order(), " + ex.Message)
        End Try
    End Sub

End Class
