' Loads one machine's stored settings into the admin form's machine editing controls when the edit
' button is clicked. The handler takes the focused DataRow of gvMachines and stores its record_no
' and machine id in form-level fields. It then copies each column into a textbox, checkbox, combo
' box, spin edit or lookup, turning DBNull, empty strings and placeholders such as "-" into each
' control's default. Some values go through the form helpers choose_value_in_combobox,
' select_value_in_combobox and choose_color. Exceptions not handled locally are logged, shown to
' the user and reported to Bugsnag.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports DevExpress.DataProcessing
Imports System.Web.Script.Serialization
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Bugsnag


Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Handles the edit button. With no focused row it shows a message and skips the per-column
    ''' copying; otherwise it fills the form in the order of the statements below. Column reads use
    ''' late binding, so a column missing from the table, or a value that cannot convert to the
    ''' control's type, throws. The early sections are covered only by the outer Try, so the first
    ''' such failure stops loading at that point. Most of the later sections have their own Try with
    ''' a fallback value.
    ''' </summary>
    Private Sub btnMachine_edit_Click(sender As Object, e As EventArgs) Handles btnMachine_edit.Click
        Try
            ' Raised before any control is touched, so it is already True while the assignments
            ' below change selections, texts and check states. This method does not clear it
            ' again.
            bolEdit_machine_in_progress = True
            Dim row As DataRow
            Dim erp_connected As String

            ' GetFocusedDataRow returns Nothing when the grid has no focused data row, which is
            ' the case the message below handles.
            row = gvMachines.GetFocusedDataRow
            If IsNothing(row) Then
                ' No machine is selected: the user gets a message whose text and title come from
                ' tlFensavo.Tl, and none of the column reads inside the Else run.
                MsgBox(tlFensavo.Tl(441), vbOKOnly, tlFensavo.Tl(1))
            Else

                ' record_no and the machine id below are kept in form-level fields so they outlive
                ' this handler. The machine id textbox can be edited afterwards, while
                ' strEdited_machine_id keeps the id as it was loaded.
                intRecord_no = row.Item("record_no")
                ' IIf evaluates both branches before choosing, so the column is read either way.
                ' ToString then turns the chosen Object into text, which gives "" for a DBNull
                ' value.
                txtMaintenance_ID.Text = IIf(IsDBNull(row.Item("maintenance_object_id")), "", row.Item("maintenance_object_id")).ToString
                ' DBNull and an empty string both select the combo's first item. DBNull passes the
                ' IsDBNull test, and because DBNull.ToString is also "", the second test agrees.
                ' Or does not short-circuit, so both tests always run. Any other stored value is
                ' set directly as the selected item. The three template combos that follow use the
                ' same rule.
                cbxMachines_parameters6_template_eTouch_parameters.SelectedItem = IIf(IsDBNull(row.Item("template_machine_eTouch_parameters")) Or (row.Item("template_machine_eTouch_parameters").ToString = ""), cbxMachines_parameters6_template_eTouch_parameters.Properties.Items(0), row.Item("template_machine_eTouch_parameters"))
                cbxMachines_parameters6_template_stop_reasons.SelectedItem = IIf(IsDBNull(row.Item("template_machine_stop_reasons")) Or (row.Item("template_machine_stop_reasons").ToString = ""), cbxMachines_parameters6_template_stop_reasons.Properties.Items(0), row.Item("template_machine_stop_reasons"))
                cbxMachines_parameters6_template_special_functions.SelectedItem = IIf(IsDBNull(row.Item("template_machine_special_functions")) Or (row.Item("template_machine_special_functions").ToString = ""), cbxMachines_parameters6_template_special_functions.Properties.Items(0), row.Item("template_machine_special_functions"))
                cbxMachines_parameters6_template_scrap_reasons.SelectedItem = IIf(IsDBNull(row.Item("template_machine_scrap_reasons")) Or (row.Item("template_machine_scrap_reasons").ToString = ""), cbxMachines_parameters6_template_scrap_reasons.Properties.Items(0), row.Item("template_machine_scrap_reasons"))

                txtMachine_machine_id.Text = IIf(IsDBNull(row.Item("object_no")), "", row.Item("object_no"))
                ' Copied from the textbox after it is filled, so it holds the stored object_no, or
                ' "" when the column is DBNull.
                strEdited_machine_id = txtMachine_machine_id.Text
                txtMachine_description.Text = IIf(IsDBNull(row.Item("object_description")), "", row.Item("object_description"))

                If Not IsDBNull(row.Item("category")) Then
                    Dim category As String
                    category = row.Item("category")
                    If category = "" Then
                        cmbMachine_category.SelectedItem = "<none>"
                    Else
                        cmbMachine_category.SelectedItem = category
                    End If
                End If

                If Not IsDBNull(row.Item("zone")) Then
                    Dim zone As String
                    zone = row.Item("zone")
                    If zone = "" Then
                        cmbMachine_zone.SelectedItem = "<none>"
                    Else
                        cmbMachine_zone.SelectedItem = zone
                    End If
                End If

                If Not IsDBNull(row.Item("department")) Then
                    Dim department As String
                    department = row.Item("department")
                    cmbMachine_department.SelectedItem = department
                End If

                If Not IsDBNull(row.Item("site")) Then
                    Dim site As String
                    site = row.Item("site")
                    cmbMachine_site.SelectedItem = site
                End If

                If Not IsDBNull(row.Item("shift_calendar")) Then
                    Dim shift_calendar As String
                    shift_calendar = row.Item("shift_calendar")
                    cmbMachine_calendar.SelectedItem = shift_calendar
                    If shift_calendar = "-1" Then
                        cmbMachine_calendar.SelectedItem = "<none>"
                    End If
                End If

                ' Uses select_value_in_combobox, a different helper from the
                ' choose_value_in_combobox calls used for most coded combos below. DBNull skips
                ' the call and leaves the combo as it was.
                If Not IsDBNull(row.Item("order_qty_calc")) Then
                    Dim order_qty_calc As String
                    order_qty_calc = row.Item("order_qty_calc")
                    select_value_in_combobox(cmbMachine_order_qty_calc, order_qty_calc)
                End If

                ' erp_connected is stored as text, not as a bit. Only a value equal to "yes"
                ' checks the box; any other text, or DBNull, unchecks it.
                If Not IsDBNull(row.Item("erp_connected")) Then
                    erp_connected = row.Item("erp_connected")
                    If erp_connected = "yes" Then
                        cbxMachine_erp_connected.Checked = True
                    Else
                        cbxMachine_erp_connected.Checked = False
                    End If
                Else
                    cbxMachine_erp_connected.Checked = False
                End If

                ' Trim removes leading and trailing spaces before selection, so a stored "Line A
                ' " selects the item "Line A". DBNull leaves the combo unchanged. The scrap
                ' category below is trimmed the same way.
                If Not IsDBNull(row.Item("stop_reason_category")) Then
                    Dim stop_reason_category As String
                    stop_reason_category = Trim(row.Item("stop_reason_category"))
                    cmbMachine_stop_category.SelectedItem = stop_reason_category
                End If

                If Not IsDBNull(row.Item("scrap_reason_category")) Then
                    Dim scrap_reason_category As String
                    scrap_reason_category = Trim(row.Item("scrap_reason_category"))
                    cmbMachine_scrap_category.SelectedItem = scrap_reason_category

                    ' The stored word "All" is first set as the selected item and then replaced by
                    ' the "<all>" entry, so a stored "All" always ends on "<all>".
                    If scrap_reason_category = "All" Then
                        cmbMachine_scrap_category.SelectedItem = "<all>"
                    End If
                End If

                ' Limits, recalc factors and units are copied as text only when they are not
                ' DBNull; otherwise the textbox keeps its previous content. Each assignment relies
                ' on implicit conversion of the column value to String.
                If Not IsDBNull(row.Item("bar_green_limit")) Then
                    txtMachine_bar_green_limit.Text = row.Item("bar_green_limit")
                End If
                If Not IsDBNull(row.Item("bar_yellow_limit")) Then
                    txtMachine_bar_yellow_limit.Text = row.Item("bar_yellow_limit")
                End If

                ' The first and second cycle recalc factors and units have no DBNull default,
                ' unlike cycle3_recalc_factor and cycle4_recalc_factor further down, which fall
                ' back to "0".
                If Not IsDBNull(row.Item("cycle_recalc_factor")) Then
                    txtMachine_cycle_recalc_factor.Text = row.Item("cycle_recalc_factor")
                End If
                If Not IsDBNull(row.Item("cycle_recalc_unit")) Then
                    txtMachine_cycle_recalc_unit.Text = row.Item("cycle_recalc_unit")
                End If
                If Not IsDBNull(row.Item("cycle2_recalc_factor")) Then
                    txtMachine_cycle2_recalc_factor.Text = row.Item("cycle2_recalc_factor")
                End If
                If Not IsDBNull(row.Item("cycle2_recalc_unit")) Then
                    txtMachine_cycle2_recalc_unit.Text = row.Item("cycle2_recalc_unit")
                End If

                ' The EE target, quality target, pallet warning and divide factor fields follow
                ' the same no-Else pattern: only non-null values replace what the textbox already
                ' shows.
                If Not IsDBNull(row.Item("EE_target")) Then
                    txtMachine_EE_target.Text = row.Item("EE_target")
                End If

                If Not IsDBNull(row.Item("q_target")) Then
                    txtMachine_quality_target.Text = row.Item("q_target")
                End If

                If Not IsDBNull(row.Item("remaining_pallet_warning")) Then
                    txtAdmin_machines_remaining_pallet_warning.Text = row.Item("remaining_pallet_warning")
                End If

                If Not IsDBNull(row.Item("divide_cycle_factor")) Then
                    txtMachine_divide_cycle_time.Text = row.Item("divide_cycle_factor")
                End If

                ' Bit columns are compared with True through late binding. IsDBNull is tested
                ' first so that only real values reach the comparison, and a DBNull unchecks the
                ' box. Most flag blocks below repeat this three-branch shape.
                If Not IsDBNull(row.Item("automatic_order_restart")) Then
                    If row.Item("automatic_order_restart") = True Then
                        cbxMachine_automatic_order_restart.Checked = True
                    Else
                        cbxMachine_automatic_order_restart.Checked = False
                    End If
                Else
                    cbxMachine_automatic_order_restart.Checked = False
                End If

                If Not IsDBNull(row.Item("show_warning_order_ready")) Then
                    If row.Item("show_warning_order_ready") = True Then
                        cbxMachine_show_warning_order_ready.Checked = True
                    Else
                        cbxMachine_show_warning_order_ready.Checked = False
                    End If
                Else
                    cbxMachine_show_warning_order_ready.Checked = False
                End If

                ' A DBNull minimum stop time leaves the previous text in place.
                If Not IsDBNull(row.Item("min_stop_time_for_coding")) Then
                    txtMachine_min_stop_time_for_coding.Text = row.Item("min_stop_time_for_coding")
                End If

                ' A DBNull checklist selects index 0, the first entry, rather than leaving the
                ' previous machine's value. A stored id is passed to SelectedItem as it is.
                If Not IsDBNull(row.Item("checklist_id")) Then
                    Dim checklist As String
                    checklist = row.Item("checklist_id")
                    cmbMachine_checklist.SelectedItem = checklist
                Else
                    cmbMachine_checklist.SelectedIndex = 0
                End If

                ' Coded combos go through choose_value_in_combobox with the stored value. Here a
                ' DBNull supplies "1" as the code to select, while most other coded combos below
                ' fall back to "0".
                If Not IsDBNull(row.Item("cycle_calculate_method")) Then
                    Dim cycle_calculate_method As String
                    cycle_calculate_method = row.Item("cycle_calculate_method")
                    choose_value_in_combobox(cmbMachine_cycle_calculate_method, cycle_calculate_method)
                Else
                    choose_value_in_combobox(cmbMachine_cycle_calculate_method, "1")
                End If

                ' Fields that hold addresses or identifiers are cleared to "" on DBNull, so a
                ' machine without a value does not show the previous machine's entry.
                If Not IsDBNull(row.Item("ip_address")) Then
                    txtMachine_ip_address.Text = row.Item("ip_address")
                Else
                    txtMachine_ip_address.Text = ""
                End If

                If Not IsDBNull(row.Item("log_book_enable")) Then
                    If row.Item("log_book_enable") = True Then
                        cbxMachine_log_book_enable.Checked = True
                    Else
                        cbxMachine_log_book_enable.Checked = False
                    End If
                Else
                    cbxMachine_log_book_enable.Checked = False
                End If

                ' A DBNull ERP connection type selects code "0". The cycle time unit, the three
                ' block status combos and multi_order_func below use the same "0" fallback.
                If Not IsDBNull(row.Item("erp_connection_type")) Then
                    Dim erp_connection_type As String
                    erp_connection_type = row.Item("erp_connection_type")
                    choose_value_in_combobox(cmbMachine_erp_connection_type, erp_connection_type)
                Else
                    choose_value_in_combobox(cmbMachine_erp_connection_type, "0")
                End If

                ' The manual machine flag follows the usual rule: True checks it, False or DBNull
                ' unchecks it.
                If Not IsDBNull(row.Item("manual_machine")) Then
                    If row.Item("manual_machine") = True Then
                        cbxMachine_manual_machine.Checked = True
                    Else
                        cbxMachine_manual_machine.Checked = False
                    End If
                Else
                    cbxMachine_manual_machine.Checked = False
                End If

                If Not IsDBNull(row.Item("cycle_time_unit")) Then
                    Dim cycle_time_unit As String
                    cycle_time_unit = row.Item("cycle_time_unit")
                    choose_value_in_combobox(cmbMachine_cycle_time_unit, cycle_time_unit)
                Else
                    choose_value_in_combobox(cmbMachine_cycle_time_unit, "0")
                End If

                ' IsNumeric screens the value. DBNull and non-numeric text both give "0", so the
                ' textbox ends with a number or "0". For example, 5 becomes "5" and DBNull becomes
                ' "0".
                If IsNumeric(row.Item("scrap_alarm_percent")) Then
                    txtMachine_scrap_alarm_percent.Text = row.Item("scrap_alarm_percent")
                Else
                    txtMachine_scrap_alarm_percent.Text = "0"
                End If

                ' box_type has no Else branch, so a DBNull keeps the current selection.
                If Not IsDBNull(row.Item("box_type")) Then
                    Dim box_type As String
                    box_type = row.Item("box_type")
                    choose_value_in_combobox(cmbMachine_box_type, box_type)
                End If
                ' A terminal type of "-" or "" selects the item whose text is tlFensavo.Tl(580).
                ' DBNull selects index 0, and any other value goes through
                ' choose_value_in_combobox. The location and remap port combos below follow the
                ' same three-way rule.
                If Not IsDBNull(row.Item("terminal_type")) Then
                    Dim terminal_type As String
                    terminal_type = row.Item("terminal_type")
                    If terminal_type = "-" Or terminal_type = "" Then
                        cmbMachine_terminal_type.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_terminal_type, terminal_type)
                    End If
                Else
                    cmbMachine_terminal_type.SelectedIndex = 0
                End If
                ' Only a value IsNumeric accepts is copied. DBNull or any rejected value empties
                ' the box instead of setting "0".
                If IsNumeric(row.Item("terminal_ip_address")) Then
                    txtMachine_terminal_ip_address.Text = row.Item("terminal_ip_address")
                Else
                    txtMachine_terminal_ip_address.Text = ""
                End If

                ' The maximum cycle time falls back to "0" when the value is DBNull or not
                ' numeric.
                If IsNumeric(row.Item("max_cycle_time")) Then
                    txtMachine_max_cycle_time.Text = row.Item("max_cycle_time")
                Else
                    txtMachine_max_cycle_time.Text = "0"
                End If

                ' The three block status combos are filled the same way, each from its own
                ' numbered column. Each block declares its own block_status inside its If, so the
                ' name can repeat.
                If Not IsDBNull(row.Item("block_status0")) Then
                    Dim block_status As String
                    block_status = row.Item("block_status0")
                    choose_value_in_combobox(cmbMachine_block_status0, block_status)
                Else
                    choose_value_in_combobox(cmbMachine_block_status0, "0")
                End If
                If Not IsDBNull(row.Item("block_status1")) Then
                    Dim block_status As String
                    block_status = row.Item("block_status1")
                    choose_value_in_combobox(cmbMachine_block_status1, block_status)
                Else
                    choose_value_in_combobox(cmbMachine_block_status1, "0")
                End If
                If Not IsDBNull(row.Item("block_status2")) Then
                    Dim block_status As String
                    block_status = row.Item("block_status2")
                    choose_value_in_combobox(cmbMachine_block_status2, block_status)
                Else
                    choose_value_in_combobox(cmbMachine_block_status2, "0")
                End If
                ' The smart calc percent and the fixed stop add time both fall back to "0" for
                ' non-numeric or null values.
                If IsNumeric(row.Item("smart_calc_add_percent")) Then
                    txtMachine_smart_calc_add_percent.Text = row.Item("smart_calc_add_percent")
                Else
                    txtMachine_smart_calc_add_percent.Text = "0"
                End If
                If IsNumeric(row.Item("fixed_stop_add_time")) Then
                    txtMachine_fixed_stop_add_time.Text = row.Item("fixed_stop_add_time")
                Else
                    txtMachine_fixed_stop_add_time.Text = "0"
                End If
                ' A DBNull multi-order function selects code "0".
                If Not IsDBNull(row.Item("multi_order_func")) Then
                    Dim multi_order_func As String
                    multi_order_func = row.Item("multi_order_func")
                    choose_value_in_combobox(cmbMachine_multi_order_func, multi_order_func)
                Else
                    choose_value_in_combobox(cmbMachine_multi_order_func, "0")
                End If

                ' The core process values use IsNumeric with a "0" fallback. The one exception in
                ' this group is other_core_delay_before_stop, which falls back to "" instead.
                If IsNumeric(row.Item("max_other_core_process_time")) Then
                    txtMachine_max_other_core_process_time.Text = row.Item("max_other_core_process_time")
                Else
                    txtMachine_max_other_core_process_time.Text = "0"
                End If
                If IsNumeric(row.Item("core_delay_before_stop")) Then
                    txtMachine_core_delay_before_stop.Text = row.Item("core_delay_before_stop")
                Else
                    txtMachine_core_delay_before_stop.Text = "0"
                End If
                If IsNumeric(row.Item("other_core_delay_before_stop")) Then
                    txtMachine_other_core_delay_before_stop.Text = row.Item("other_core_delay_before_stop")
                Else
                    txtMachine_other_core_delay_before_stop.Text = ""
                End If
                If IsNumeric(row.Item("core_process_value")) Then
                    txtMachine_core_process_value.Text = row.Item("core_process_value")
                Else
                    txtMachine_core_process_value.Text = "0"
                End If
                ' The core process port is copied only when numeric; otherwise it shows "0".
                If IsNumeric(row.Item("core_process_port")) Then
                    txtMachine_core_process_port.Text = row.Item("core_process_port")
                Else
                    txtMachine_core_process_port.Text = "0"
                End If
                ' The smart calc, core process, other core process and direct quantity save flags
                ' each uncheck on DBNull.
                If Not IsDBNull(row.Item("use_smart_calc_add")) Then
                    If row.Item("use_smart_calc_add") = True Then
                        cbxMachine_use_smart_calc.Checked = True
                    Else
                        cbxMachine_use_smart_calc.Checked = False
                    End If
                Else
                    cbxMachine_use_smart_calc.Checked = False
                End If

                If Not IsDBNull(row.Item("use_core_process")) Then
                    If row.Item("use_core_process") = True Then
                        cbxMachine_use_core_process.Checked = True
                    Else
                        cbxMachine_use_core_process.Checked = False
                    End If
                Else
                    cbxMachine_use_core_process.Checked = False
                End If
                If Not IsDBNull(row.Item("use_other_core_process")) Then
                    If row.Item("use_other_core_process") = True Then
                        cbxMachine_use_other_core_process.Checked = True
                    Else
                        cbxMachine_use_other_core_process.Checked = False
                    End If
                Else
                    cbxMachine_use_other_core_process.Checked = False
                End If
                If Not IsDBNull(row.Item("direct_qty_save")) Then
                    If row.Item("direct_qty_save") = True Then
                        cbxMachine_direct_qty_save.Checked = True
                    Else
                        cbxMachine_direct_qty_save.Checked = False
                    End If
                Else
                    cbxMachine_direct_qty_save.Checked = False
                End If

                ' The fifteen location port combos repeat one rule per column. "-" or "" selects
                ' the tlFensavo.Tl(580) item, DBNull selects the first item, and any other value
                ' is matched through choose_value_in_combobox. Each block declares its own
                ' location_port inside the If.
                If Not IsDBNull(row.Item("location_port1")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port1")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port1.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port1, location_port)
                    End If
                Else
                    cmbMachine_location_port1.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port2")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port2")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port2.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port2, location_port)
                    End If
                Else
                    cmbMachine_location_port2.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port3")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port3")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port3.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port3, location_port)
                    End If
                Else
                    cmbMachine_location_port3.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port4")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port4")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port4.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port4, location_port)
                    End If
                Else
                    cmbMachine_location_port4.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port5")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port5")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port5.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port5, location_port)
                    End If
                Else
                    cmbMachine_location_port5.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port6")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port6")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port6.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port6, location_port)
                    End If
                Else
                    cmbMachine_location_port6.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port7")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port7")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port7.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port7, location_port)
                    End If
                Else
                    cmbMachine_location_port7.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port8")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port8")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port8.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port8, location_port)
                    End If
                Else
                    cmbMachine_location_port8.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port9")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port9")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port9.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port9, location_port)
                    End If
                Else
                    cmbMachine_location_port9.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port10")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port10")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port10.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port10, location_port)
                    End If
                Else
                    cmbMachine_location_port10.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port11")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port11")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port11.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port11, location_port)
                    End If
                Else
                    cmbMachine_location_port11.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port12")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port12")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port12.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port12, location_port)
                    End If
                Else
                    cmbMachine_location_port12.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port13")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port13")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port13.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port13, location_port)
                    End If
                Else
                    cmbMachine_location_port13.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port14")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port14")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port14.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port14, location_port)
                    End If
                Else
                    cmbMachine_location_port14.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("location_port15")) Then
                    Dim location_port As String
                    location_port = row.Item("location_port15")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_location_port15.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbMachine_location_port15, location_port)
                    End If
                Else
                    cmbMachine_location_port15.SelectedIndex = 0
                End If
                ' The location port enable flag is independent of the port combos above. It is set
                ' from its own column and unchecks on DBNull.
                If Not IsDBNull(row.Item("location_port_enabled")) Then
                    If row.Item("location_port_enabled") = True Then
                        cbxMachine_location_port_enabled.Checked = True
                    Else
                        cbxMachine_location_port_enabled.Checked = False
                    End If
                Else
                    cbxMachine_location_port_enabled.Checked = False
                End If

                ' Remap machines 0 to 7 are selected by their stored text directly. DBNull passes
                ' "" to SelectedItem instead of leaving the previous selection.
                If Not IsDBNull(row.Item("remap_machine0")) Then
                    cmbMachine_remap0.SelectedItem = row.Item("remap_machine0")
                Else
                    cmbMachine_remap0.SelectedItem = ""
                End If
                If Not IsDBNull(row.Item("remap_machine1")) Then
                    cmbMachine_remap1.SelectedItem = row.Item("remap_machine1")
                Else
                    cmbMachine_remap1.SelectedItem = ""
                End If
                If Not IsDBNull(row.Item("remap_machine2")) Then
                    cmbMachine_remap2.SelectedItem = row.Item("remap_machine2")
                Else
                    cmbMachine_remap2.SelectedItem = ""
                End If
                If Not IsDBNull(row.Item("remap_machine3")) Then
                    cmbMachine_remap3.SelectedItem = row.Item("remap_machine3")
                Else
                    cmbMachine_remap3.SelectedItem = ""
                End If
                If Not IsDBNull(row.Item("remap_machine4")) Then
                    cmbMachine_remap4.SelectedItem = row.Item("remap_machine4")
                Else
                    cmbMachine_remap4.SelectedItem = ""
                End If
                If Not IsDBNull(row.Item("remap_machine5")) Then
                    cmbMachine_remap5.SelectedItem = row.Item("remap_machine5")
                Else
                    cmbMachine_remap5.SelectedItem = ""
                End If
                If Not IsDBNull(row.Item("remap_machine6")) Then
                    cmbMachine_remap6.SelectedItem = row.Item("remap_machine6")
                Else
                    cmbMachine_remap6.SelectedItem = ""
                End If
                If Not IsDBNull(row.Item("remap_machine7")) Then
                    cmbMachine_remap7.SelectedItem = row.Item("remap_machine7")
                Else
                    cmbMachine_remap7.SelectedItem = ""
                End If
                ' Remap ports differ from the location ports above in one step. A stored value
                ' other than "-" or "" is handed to SelectedItem directly, not through
                ' choose_value_in_combobox. DBNull still selects index 0.
                If Not IsDBNull(row.Item("remap_port0")) Then
                    Dim location_port As String
                    location_port = row.Item("remap_port0")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_remap_port0.SelectedItem = tlFensavo.Tl(580)
                    Else
                        cmbMachine_remap_port0.SelectedItem = location_port
                    End If
                Else
                    cmbMachine_remap_port0.SelectedIndex = 0
                End If

                If Not IsDBNull(row.Item("remap_port1")) Then
                    Dim location_port As String
                    location_port = row.Item("remap_port1")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_remap_port1.SelectedItem = tlFensavo.Tl(580)
                    Else
                        cmbMachine_remap_port1.SelectedItem = location_port
                    End If
                Else
                    cmbMachine_remap_port1.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("remap_port2")) Then
                    Dim location_port As String
                    location_port = row.Item("remap_port2")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_remap_port2.SelectedItem = tlFensavo.Tl(580)
                    Else
                        cmbMachine_remap_port2.SelectedItem = location_port
                    End If
                Else
                    cmbMachine_remap_port2.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("remap_port3")) Then
                    Dim location_port As String
                    location_port = row.Item("remap_port3")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_remap_port3.SelectedItem = tlFensavo.Tl(580)
                    Else
                        cmbMachine_remap_port3.SelectedItem = location_port
                    End If
                Else
                    cmbMachine_remap_port3.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("remap_port4")) Then
                    Dim location_port As String
                    location_port = row.Item("remap_port4")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_remap_port4.SelectedItem = tlFensavo.Tl(580)
                    Else
                        cmbMachine_remap_port4.SelectedItem = location_port
                    End If
                Else
                    cmbMachine_remap_port4.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("remap_port5")) Then
                    Dim location_port As String
                    location_port = row.Item("remap_port5")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_remap_port5.SelectedItem = tlFensavo.Tl(580)
                    Else
                        cmbMachine_remap_port5.SelectedItem = location_port
                    End If
                Else
                    cmbMachine_remap_port5.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("remap_port6")) Then
                    Dim location_port As String
                    location_port = row.Item("remap_port6")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_remap_port6.SelectedItem = tlFensavo.Tl(580)
                    Else
                        cmbMachine_remap_port6.SelectedItem = location_port
                    End If
                Else
                    cmbMachine_remap_port6.SelectedIndex = 0
                End If
                If Not IsDBNull(row.Item("remap_port7")) Then
                    Dim location_port As String
                    location_port = row.Item("remap_port7")
                    If location_port = "-" Or location_port = "" Then
                        cmbMachine_remap_port7.SelectedItem = tlFensavo.Tl(580)
                    Else
                        cmbMachine_remap_port7.SelectedItem = location_port
                    End If
                Else
                    cmbMachine_remap_port7.SelectedIndex = 0
                End If
                ' The column name is used exactly as written. If the table lacks a column by that
                ' name, row.Item throws, and because this block has no local Try, loading stops in
                ' the outer Catch.
                If Not IsDBNull(row.Item("use_remappning")) Then
                    If row.Item("use_remappning") = True Then
                        cbxMachine_remap_enabled.Checked = True
                    Else
                        cbxMachine_remap_enabled.Checked = False
                    End If
                Else
                    cbxMachine_remap_enabled.Checked = False
                End If

                ' The ERP resource is cleared to "" on DBNull, like the reporting resource further
                ' down.
                If Not IsDBNull(row.Item("erp_resource")) Then
                    txtMachine_erp_resource.Text = row.Item("erp_resource")
                Else
                    txtMachine_erp_resource.Text = ""
                End If

                ' The quality and speed deviation limits keep the previous text on DBNull, like
                ' the bar limits near the top.
                If Not IsDBNull(row.Item("q_yellow_limit")) Then
                    txtMachine_q_yellow_limit.Text = row.Item("q_yellow_limit")
                End If
                If Not IsDBNull(row.Item("q_green_limit")) Then
                    txtMachine_q_green_limit.Text = row.Item("q_green_limit")
                End If
                If Not IsDBNull(row.Item("speed_deviation_yellow_limit")) Then
                    txtMachine_speed_deviation_yellow_limit.Text = row.Item("speed_deviation_yellow_limit")
                End If
                If Not IsDBNull(row.Item("speed_deviation_green_limit")) Then
                    txtMachine_speed_deviation_green_limit.Text = row.Item("speed_deviation_green_limit")
                End If

                ' The tool counter flag and the my_cycles_from_c2 flag each uncheck on DBNull.
                If Not IsDBNull(row.Item("tool_counter")) Then
                    If row.Item("tool_counter") = True Then
                        cbxMachine_tool_counter.Checked = True
                    Else
                        cbxMachine_tool_counter.Checked = False
                    End If
                Else
                    cbxMachine_tool_counter.Checked = False
                End If
                If Not IsDBNull(row.Item("my_cycles_from_c2")) Then
                    If row.Item("my_cycles_from_c2") = True Then
                        cbxMachines_my_cycles_from_c2.Checked = True
                    Else
                        cbxMachines_my_cycles_from_c2.Checked = False
                    End If
                Else
                    cbxMachines_my_cycles_from_c2.Checked = False
                End If

                If Not IsDBNull(row.Item("auto_scrap_code")) Then
                    Dim auto_scrap_code As String
                    auto_scrap_code = row.Item("auto_scrap_code")
                    If auto_scrap_code = "-" Then
                        cmbMachine_auto_scrap_code.SelectedItem = "<none>"
                    Else
                        cmbMachine_auto_scrap_code.SelectedItem = auto_scrap_code
                    End If
                End If

                ' A DBNull auto scrap IO shows "0".
                If Not IsDBNull(row.Item("auto_scrap_io")) Then
                    txtMachine_auto_scrap_io.Text = row.Item("auto_scrap_io")
                Else
                    txtMachine_auto_scrap_io.Text = "0"
                End If
                ' The speed-over-100 flag unchecks on DBNull.
                If Not IsDBNull(row.Item("speed_over_100")) Then
                    If row.Item("speed_over_100") = True Then
                        cbxMachine_speed_over_100.Checked = True
                    Else
                        cbxMachine_speed_over_100.Checked = False
                    End If
                Else
                    cbxMachine_speed_over_100.Checked = False
                End If
                ' full_count_65535 is text, like erp_connected, and reuses that variable; only
                ' "yes" checks the box. Unlike most flags here, a DBNull leaves this one checked.
                If Not IsDBNull(row.Item("full_count_65535")) Then
                    erp_connected = row.Item("full_count_65535")
                    If erp_connected = "yes" Then
                        cbxMachine_full_count_65535.Checked = True
                    Else
                        cbxMachine_full_count_65535.Checked = False
                    End If
                Else
                    cbxMachine_full_count_65535.Checked = True
                End If
                ' The IO-IO difference scrap flag and its machine combo are filled separately. The
                ' combo gets "" on DBNull.
                If Not IsDBNull(row.Item("use_io_io_diff_scrap")) Then
                    If row.Item("use_io_io_diff_scrap") = True Then
                        cbxMachines_use_io_io_diff_scrap.Checked = True
                    Else
                        cbxMachines_use_io_io_diff_scrap.Checked = False
                    End If
                Else
                    cbxMachines_use_io_io_diff_scrap.Checked = False
                End If
                If Not IsDBNull(row.Item("machine_io_io_scrap")) Then
                    cmbMachines_use_io_io_diff_scrap_machine.SelectedItem = row.Item("machine_io_io_scrap")
                Else
                    cmbMachines_use_io_io_diff_scrap_machine.SelectedItem = ""
                End If

                ' The box max counter falls back to "0", while the ERP reporting resource below
                ' falls back to "".
                If Not IsDBNull(row.Item("box_max_counter")) Then
                    txtMachine_box_max_counter.Text = row.Item("box_max_counter")
                Else
                    txtMachine_box_max_counter.Text = "0"
                End If

                If Not IsDBNull(row.Item("erp_reporting_resource")) Then
                    txtMachine_erp_reporting_resource.Text = row.Item("erp_reporting_resource")
                Else
                    txtMachine_erp_reporting_resource.Text = ""
                End If

                ' The show description flag unchecks on DBNull.
                If Not IsDBNull(row.Item("show_description")) Then
                    If row.Item("show_description") = True Then
                        cbxMachine_show_description.Checked = True
                    Else
                        cbxMachine_show_description.Checked = False
                    End If
                Else
                    cbxMachine_show_description.Checked = False
                End If
                ' auto_scrap_c2, c3 and c4 are assigned to Checked as they are, so the column
                ' value must convert to Boolean; DBNull unchecks. Each has a matching code textbox
                ' that is cleared to "" on DBNull.
                If Not IsDBNull(row.Item("auto_scrap_c2")) Then
                    cbxMachine_activate_autoscrap_c2.Checked = row.Item("auto_scrap_c2")

                Else
                    cbxMachine_activate_autoscrap_c2.Checked = False
                End If
                If Not IsDBNull(row.Item("auto_scrap_code_c2")) Then

                    txtMachine_autoscrapcode_c2.Text = row.Item("auto_scrap_code_c2")
                Else
                    txtMachine_autoscrapcode_c2.Text = ""
                End If


                If Not IsDBNull(row.Item("auto_scrap_c3")) Then
                    cbxMachine_activate_autoscrap_c3.Checked = row.Item("auto_scrap_c3")

                Else
                    cbxMachine_activate_autoscrap_c3.Checked = False
                End If
                If Not IsDBNull(row.Item("auto_scrap_code_c3")) Then

                    txtMachine_autoscrapcode_c3.Text = row.Item("auto_scrap_code_c3")
                Else
                    txtMachine_autoscrapcode_c3.Text = ""
                End If

                ' Unlike the first two cycle recalc factors, the third and fourth show "0" when
                ' the column is DBNull.
                If Not IsDBNull(row.Item("cycle3_recalc_factor")) Then

                    txtMachine_cycle3_recalc_factor.Text = row.Item("cycle3_recalc_factor")
                Else
                    txtMachine_cycle3_recalc_factor.Text = "0"
                End If

                If Not IsDBNull(row.Item("auto_scrap_c4")) Then
                    cbxMachine_activate_autoscrap_c4.Checked = row.Item("auto_scrap_c4")

                Else
                    cbxMachine_activate_autoscrap_c4.Checked = False
                End If
                If Not IsDBNull(row.Item("auto_scrap_code_c4")) Then

                    txtMachine_autoscrapcode_c4.Text = row.Item("auto_scrap_code_c4")
                Else
                    txtMachine_autoscrapcode_c4.Text = ""
                End If

                If Not IsDBNull(row.Item("cycle4_recalc_factor")) Then
                    txtMachine_cycle4_recalc_factor.Text = row.Item("cycle4_recalc_factor")
                Else
                    txtMachine_cycle4_recalc_factor.Text = "0"
                End If
                ' The factor is rounded to four decimals before display, so 1.234567 is shown as
                ' 1.2346 in the current culture's number format. DBNull shows "1".
                If Not IsDBNull(row.Item("planned_unit_time_recalc_factor")) Then
                    txtMachine_planned_unit_time_recalc_factor.Text = Math.Round(row.Item("planned_unit_time_recalc_factor"), 4)
                Else
                    txtMachine_planned_unit_time_recalc_factor.Text = "1"
                End If

                If Not IsDBNull(row.Item("automatic_stop_reason")) Then
                    Dim automatic_stopreason As String
                    automatic_stopreason = row.Item("automatic_stop_reason")
                    cmbMachine_automatic_stopreason.SelectedItem = automatic_stopreason
                    If automatic_stopreason = "" Then
                        cmbMachine_automatic_stopreason.SelectedItem = "<none>"
                    End If
                Else
                    cmbMachine_automatic_stopreason.SelectedIndex = -1
                End If
                ' The reset stop reason code has no empty-string mapping. DBNull clears the
                ' selection with index -1.
                If Not IsDBNull(row.Item("reset_stop_reason_code")) Then
                    Dim reset_stop_reason_code As String
                    reset_stop_reason_code = row.Item("reset_stop_reason_code")
                    cmbMachine_reset_stopreason_code.SelectedItem = reset_stop_reason_code
                Else
                    cmbMachine_reset_stopreason_code.SelectedIndex = -1
                End If

                ' The MAC address is cleared to "" on DBNull.
                If Not IsDBNull(row.Item("mac_address")) Then
                    txtMachine_MAC_address.Text = row.Item("mac_address")
                Else
                    txtMachine_MAC_address.Text = ""
                End If

                ' Colors are applied through choose_color only for non-empty text. An empty string
                ' leaves the previous color selected, while DBNull clears the selection with index
                ' -1. The stopped and off colors follow the same rule.
                If Not IsDBNull(row.Item("color_running")) Then
                    Dim color_running As String
                    color_running = row.Item("color_running")
                    If color_running <> "" Then
                        choose_color(cmbMachine_color_running, color_running)
                    End If
                Else
                    cmbMachine_color_running.SelectedIndex = -1
                End If
                If Not IsDBNull(row.Item("color_stopped")) Then
                    Dim color_stopped As String
                    color_stopped = row.Item("color_stopped")
                    If color_stopped <> "" Then
                        choose_color(cmbMachine_color_stopped, color_stopped)
                    End If
                Else
                    cmbMachine_color_stopped.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Item("color_off")) Then
                    Dim color_off As String
                    color_off = row.Item("color_off")
                    If color_off <> "" Then
                        choose_color(cmbMachine_color_off, color_off)
                    End If
                Else
                    cmbMachine_color_off.SelectedIndex = -1
                End If

                ' An empty statistical value type keeps the earlier selection, and DBNull clears
                ' it. statistical_value3_type differs: an empty string passes the Integer 0 to
                ' choose_value_in_combobox.
                If Not IsDBNull(row.Item("statistical_value1_type")) Then
                    Dim statistical_value1_type As String
                    statistical_value1_type = row.Item("statistical_value1_type")
                    If statistical_value1_type <> "" Then
                        choose_value_in_combobox(cmbMachine_stat_value_1_type, statistical_value1_type)
                    End If
                Else
                    cmbMachine_stat_value_1_type.SelectedIndex = -1
                End If

                If Not IsDBNull(row.Item("statistical_value2_type")) Then
                    Dim statistical_value2_type As String
                    statistical_value2_type = row.Item("statistical_value2_type")
                    If statistical_value2_type <> "" Then
                        choose_value_in_combobox(cmbMachine_stat_value_2_type, statistical_value2_type)
                    End If
                Else
                    cmbMachine_stat_value_2_type.SelectedIndex = -1
                End If
                If Not IsDBNull(row.Item("statistical_value3_type")) Then
                    Dim statistical_value3_type As String
                    statistical_value3_type = row.Item("statistical_value3_type")
                    If statistical_value3_type <> "" Then
                        choose_value_in_combobox(cmbMachine_stat_value_3_type, statistical_value3_type)
                    Else
                        choose_value_in_combobox(cmbMachine_stat_value_3_type, 0)
                    End If
                Else
                    cmbMachine_stat_value_3_type.SelectedIndex = -1
                End If

                ' This flag and the ones after it set CheckState rather than Checked. DBNull and
                ' False both give Unchecked.
                If Not IsDBNull(row.Item("sumc1c4_to_cycles")) Then
                    If row.Item("sumc1c4_to_cycles") = True Then
                        cbxSumC1C4_to_cycles.CheckState = CheckState.Checked
                    Else
                        cbxSumC1C4_to_cycles.CheckState = CheckState.Unchecked
                    End If
                Else
                    cbxSumC1C4_to_cycles.CheckState = CheckState.Unchecked
                End If
                ' The forced cavity count and the capacity factor are cleared to "" on DBNull.
                If Not IsDBNull(row.Item("force_cavities_to")) Then
                    txtForce_cavities_to.Text = row.Item("force_cavities_to")
                Else
                    txtForce_cavities_to.Text = ""
                End If

                If Not IsDBNull(row.Item("machine_capacity_factor")) Then
                    txtCapacity_factor.Text = row.Item("machine_capacity_factor")
                Else
                    txtCapacity_factor.Text = ""
                End If
                ' calculate_on_tool_count is compared with the text "1" rather than with True. Any
                ' other value, or DBNull, unchecks the box.
                If Not IsDBNull(row.Item("calculate_on_tool_count")) Then
                    If row.Item("calculate_on_tool_count") = "1" Then
                        chkCalc_on_tool_count.CheckState = CheckState.Checked
                    Else
                        chkCalc_on_tool_count.CheckState = CheckState.Unchecked
                    End If
                Else
                    chkCalc_on_tool_count.CheckState = CheckState.Unchecked
                End If
                ' The flag for ignoring the automatic stop reason is followed by its IO port and
                ' port value textboxes. Both textboxes are cleared to "" on DBNull.
                If Not IsDBNull(row.Item("validate_ignore_auto_stop_reason")) Then
                    If row.Item("validate_ignore_auto_stop_reason") = True Then
                        chxIgnore_activate_ASR.CheckState = CheckState.Checked
                    Else
                        chxIgnore_activate_ASR.CheckState = CheckState.Unchecked
                    End If
                Else
                    chxIgnore_activate_ASR.CheckState = CheckState.Unchecked
                End If

                If Not IsDBNull(row.Item("validate_ignore_auto_stop_reason_port")) Then
                    txtIO_to_ignore_ASR_function.Text = row.Item("validate_ignore_auto_stop_reason_port")
                Else
                    txtIO_to_ignore_ASR_function.Text = ""
                End If
                If Not IsDBNull(row.Item("validate_ignore_auto_stop_reason_port_value")) Then
                    txtPortvalue_to_ignore_ASR_function.Text = row.Item("validate_ignore_auto_stop_reason_port_value")
                Else
                    txtPortvalue_to_ignore_ASR_function.Text = ""
                End If
                ' DBNull clears the short stop autocode selection with index -1. Any other value
                ' is passed to SelectedItem as it is.
                If Not IsDBNull(row.Item("stop_reason_autocode")) Then
                    Dim shorstoppcode As String
                    shorstoppcode = row.Item("stop_reason_autocode")
                    cbxShort_stop_autocode.SelectedItem = shorstoppcode
                Else
                    cbxShort_stop_autocode.SelectedIndex = -1
                End If
                ' The ERP picking location is cleared to "" on DBNull.
                If Not IsDBNull(row.Item("picking_location_erp")) Then
                    txtMachine_picking_location_erp.Text = row.Item("picking_location_erp")
                Else
                    txtMachine_picking_location_erp.Text = ""
                End If
                ' The counter 2 scrap-as-quantity and block-on-full-order flags set CheckState and
                ' uncheck on DBNull.
                If Not IsDBNull(row.Item("bol_counter2_scrap_as_qty")) Then
                    If row.Item("bol_counter2_scrap_as_qty") = True Then
                        cbxCounter2_as_qty.CheckState = CheckState.Checked
                    Else
                        cbxCounter2_as_qty.CheckState = CheckState.Unchecked
                    End If
                Else
                    cbxCounter2_as_qty.CheckState = CheckState.Unchecked
                End If
                If Not IsDBNull(row.Item("block_status_order_full")) Then
                    If row.Item("block_status_order_full") = True Then
                        cbxBlock_status_order_full.CheckState = CheckState.Checked
                    Else
                        cbxBlock_status_order_full.CheckState = CheckState.Unchecked
                    End If
                Else
                    cbxBlock_status_order_full.CheckState = CheckState.Unchecked
                End If

                ' week_start_day is passed to choose_value_in_combobox as the raw column Object.
                ' DBNull selects code "1".
                If Not IsDBNull(row.Item("week_start_day")) Then
                    choose_value_in_combobox(cbxMachine_week_start_day, row.Item("week_start_day"))
                Else
                    choose_value_in_combobox(cbxMachine_week_start_day, "1")
                End If

                ' The time edit receives the stored value, and its text is then rewritten with the
                ' 24-hour HH:mm:ss pattern, so 6:30 in the evening is shown as 18:30:00. DBNull
                ' sets midnight through CDate("00:00:00").
                If Not IsDBNull(row.Item("day_break_time")) Then
                    teMachine_break_time.Time = row.Item("day_break_time")
                    teMachine_break_time.Text = teMachine_break_time.Time.ToString("HH:mm:ss")
                Else
                    teMachine_break_time.Time = CDate("00:00:00")
                End If

                ' The active machine flag unchecks on DBNull.
                If Not IsDBNull(row.Item("machine_active")) Then
                    If row.Item("machine_active") = True Then
                        cbxAdmin_machines_active_machine_value.CheckState = CheckState.Checked
                    Else
                        cbxAdmin_machines_active_machine_value.CheckState = CheckState.Unchecked
                    End If
                Else
                    cbxAdmin_machines_active_machine_value.CheckState = CheckState.Unchecked
                End If

                ' The OPC item for cycle time is cleared to "" on DBNull.
                If Not IsDBNull(row.Item("opc_item_for_cycle_time")) Then
                    txtAdmin_machines_opc_item_for_cycle_time.Text = row.Item("opc_item_for_cycle_time")
                Else
                    txtAdmin_machines_opc_item_for_cycle_time.Text = ""
                End If

                ' From here on most blocks have their own Try. A column absent from the table, or
                ' a value that does not convert, then resets only that one control instead of
                ' ending the whole load.
                Dim index As Integer
                Try
                    ' The stored value is converted to Integer and selected by its text, so 3
                    ' selects the item "3". A failed conversion lands in the Catch, and a DBNull
                    ' leaves the combo's selection as it was.
                    If Not IsDBNull(row.Item("force_stop_io")) Then
                        index = row.Item("force_stop_io")
                        cbxMachines_force_stop_io.SelectedItem = index.ToString
                    Else
                        index = -1
                    End If
                Catch ex As Exception
                    index = -1
                End Try


                Try
                    ' Index 0 is selected first, so a DBNull value ends on the first item rather
                    ' than on the previous machine's choice. Any exception clears the selection
                    ' with -1.
                    cmbMachines_automatic_stop_reasin_morder_zero.SelectedIndex = 0
                    If Not IsDBNull(row.Item("automatic_stop_reason_morder_zero")) Then
                        cmbMachines_automatic_stop_reasin_morder_zero.SelectedItem = row.Item("automatic_stop_reason_morder_zero")
                    End If
                Catch exce As Exception
                    cmbMachines_automatic_stop_reasin_morder_zero.SelectedIndex = -1
                End Try

                'Schedulling
                Try
                    ' Spin edits take the stored number directly. DBNull, or a value the spin edit
                    ' rejects with an exception, sets 0. The OEE limits and start cycle time below
                    ' behave the same way.
                    If Not IsDBNull(row.Item("minimum_machine_run_time")) Then
                        seMinimum_machne_tun_time.Value = row.Item("minimum_machine_run_time")
                    Else
                        seMinimum_machne_tun_time.Value = 0
                    End If
                Catch ex As Exception
                    seMinimum_machne_tun_time.Value = 0
                End Try
                Try
                    If Not IsDBNull(row.Item("oee_green_limit")) Then
                        seOee_green_limit.Value = row.Item("oee_green_limit")
                    Else
                        seOee_green_limit.Value = 0
                    End If
                Catch ex As Exception
                    seOee_green_limit.Value = 0
                End Try

                Try
                    If Not IsDBNull(row.Item("oee_yellow_limit")) Then
                        seOee_yellow_limit.Value = row.Item("oee_yellow_limit")
                    Else
                        seOee_yellow_limit.Value = 0
                    End If
                Catch ex As Exception
                    seOee_yellow_limit.Value = 0
                End Try
                Try
                    If Not IsDBNull(row.Item("start_cycle_time")) Then
                        seMachine_start_cycle_time.Value = row.Item("start_cycle_time")
                    Else
                        seMachine_start_cycle_time.Value = 0
                    End If
                Catch ex As Exception
                    seMachine_start_cycle_time.Value = 0
                End Try

                ' The planned order delete percent falls back to "90" both on DBNull and on any
                ' failure.
                Try
                    If Not IsDBNull(row.Item("delete_planning_percent")) Then
                        txtPlanned_order_delete_percent.Text = row.Item("delete_planning_percent")
                    Else
                        txtPlanned_order_delete_percent.Text = "90"
                    End If
                Catch ex As Exception
                    txtPlanned_order_delete_percent.Text = "90"
                End Try

                ' The cycle time in seconds falls back to "1" both on DBNull and on any failure.
                Try
                    If Not IsDBNull(row.Item("machine_cycle_time_seconds")) Then
                        txtMachine_cycle_time_seconds.Text = row.Item("machine_cycle_time_seconds")
                    Else
                        txtMachine_cycle_time_seconds.Text = "1"
                    End If
                Catch ex As Exception
                    txtMachine_cycle_time_seconds.Text = "1"
                End Try

                Try
                    ' The selection is cleared first, then the stored value's text is selected,
                    ' and a stored -1 moves the selection to index 0. If any step throws, the
                    ' Catch picks the first item when the list has items and clears the selection
                    ' when it is empty.
                    cmbRun_image.SelectedIndex = -1
                    cmbRun_image.SelectedItem = row.Item("run_image").ToString
                    If row.Item("run_image") = -1 Then
                        cmbRun_image.SelectedIndex = 0
                    End If
                Catch exdo As Exception
                    If cmbRun_image.Items.Count > 0 Then
                        cmbRun_image.SelectedIndex = 0
                    Else
                        cmbRun_image.SelectedIndex = -1
                    End If

                End Try
                Try
                    ' The second run image uses the same clear, select and -1 handling as the
                    ' first, with its own Catch.
                    cmbRun_image_2.SelectedIndex = -1
                    cmbRun_image_2.SelectedItem = row.Item("run_image_2").ToString
                    If row.Item("run_image_2") = -1 Then
                        cmbRun_image_2.SelectedIndex = 0
                    End If
                Catch exdo As Exception
                    If cmbRun_image_2.Items.Count > 0 Then
                        cmbRun_image_2.SelectedIndex = 0
                    Else
                        cmbRun_image_2.SelectedIndex = -1
                    End If

                End Try

                Try
                    ' line_no is compared with the text "-1" rather than the number. A match moves
                    ' the selection to the first item, and the Catch applies the same
                    ' non-empty-list check as the run image combos.
                    cmbAdmin_machines_machine_line.SelectedIndex = -1
                    cmbAdmin_machines_machine_line.SelectedItem = row.Item("line_no").ToString
                    If row.Item("line_no") = "-1" Then
                        cmbAdmin_machines_machine_line.SelectedIndex = 0
                    End If
                Catch exdo As Exception
                    If cmbAdmin_machines_machine_line.Items.Count > 0 Then
                        cmbAdmin_machines_machine_line.SelectedIndex = 0
                    Else
                        cmbAdmin_machines_machine_line.SelectedIndex = -1
                    End If

                End Try

                ' IIf returns an Object that is converted to CheckState on assignment. A True
                ' value gives Checked; False, DBNull or any failure gives Unchecked. Counter 4
                ' below works the same way.
                Try
                    If Not IsDBNull(row.Item("bol_counter3_scrap_as_qty")) Then
                        cbxCount_scrap_as_qty_C3.CheckState = IIf(row.Item("bol_counter3_scrap_as_qty") = True, CheckState.Checked, CheckState.Unchecked)
                    Else
                        cbxCount_scrap_as_qty_C3.CheckState = CheckState.Unchecked
                    End If
                Catch ex As Exception
                    cbxCount_scrap_as_qty_C3.CheckState = CheckState.Unchecked
                End Try
                Try
                    If Not IsDBNull(row.Item("bol_counter4_scrap_as_qty")) Then
                        cbxCount_scrap_as_qty_C4.CheckState = IIf(row.Item("bol_counter4_scrap_as_qty") = True, CheckState.Checked, CheckState.Unchecked)
                    Else
                        cbxCount_scrap_as_qty_C4.CheckState = CheckState.Unchecked
                    End If
                Catch ex As Exception
                    cbxCount_scrap_as_qty_C4.CheckState = CheckState.Unchecked
                End Try

                ' The performance deviation enable flag and its four numeric settings each fall
                ' back to Unchecked or "0" on DBNull or on any failure.
                Try
                    If Not IsDBNull(row.Item("enable_performance_deviation")) Then
                        cbxAdmin_machines_PD_enable_performance_deviation.CheckState = IIf(row.Item("enable_performance_deviation") = True, CheckState.Checked, CheckState.Unchecked)
                    Else
                        cbxAdmin_machines_PD_enable_performance_deviation.CheckState = CheckState.Unchecked
                    End If
                Catch ex As Exception
                    cbxAdmin_machines_PD_enable_performance_deviation.CheckState = CheckState.Unchecked
                End Try
                Try
                    If Not IsDBNull(row.Item("performance_deviation_minutes")) Then
                        txtAdmin_machines_PD_interval.Text = row.Item("performance_deviation_minutes")
                    Else
                        txtAdmin_machines_PD_interval.Text = "0"
                    End If
                Catch ex As Exception
                    txtAdmin_machines_PD_interval.Text = "0"
                End Try


                Try
                    If Not IsDBNull(row.Item("performance_minimum_timeframe")) Then
                        txtAdmin_machines_PD_min_run_to_calc_min.Text = row.Item("performance_minimum_timeframe")
                    Else
                        txtAdmin_machines_PD_min_run_to_calc_min.Text = "0"
                    End If
                Catch ex As Exception
                    txtAdmin_machines_PD_min_run_to_calc_min.Text = "0"
                End Try
                Try
                    If Not IsDBNull(row.Item("performance_loss_percent")) Then
                        txtAdmin_machines_PD_performance_loss_percent.Text = row.Item("performance_loss_percent")
                    Else
                        txtAdmin_machines_PD_performance_loss_percent.Text = "0"
                    End If
                Catch ex As Exception
                    txtAdmin_machines_PD_performance_loss_percent.Text = "0"
                End Try
                Try
                    If Not IsDBNull(row.Item("performance_gain_percent")) Then
                        txtAdmin_machines_PD_performance_gain_percent.Text = row.Item("performance_gain_percent")
                    Else
                        txtAdmin_machines_PD_performance_gain_percent.Text = "0"
                    End If
                Catch ex As Exception
                    txtAdmin_machines_PD_performance_gain_percent.Text = "0"
                End Try

                Try
                    ' The Catch is empty, so on a failure this checkbox keeps its previous state,
                    ' unlike the neighbouring blocks that reset their controls.
                    If Not IsDBNull(row.Item("man_machine_wo_man")) Then
                        chkManual_machine_without_man.CheckState = IIf(row.Item("man_machine_wo_man") = True, CheckState.Checked, CheckState.Unchecked)
                    Else
                        chkManual_machine_without_man.CheckState = CheckState.Unchecked
                    End If
                Catch ex As Exception
                End Try

                Try
                    ' The manufacturer, type and size texts are cleared to "" on DBNull and on any
                    ' failure.
                    If Not IsDBNull(row.Item("manufacture")) Then
                        txtMachine_manufacture.Text = row.Item("manufacture")
                    Else
                        txtMachine_manufacture.Text = ""
                    End If
                Catch ex As Exception
                    txtMachine_manufacture.Text = ""
                End Try
                Try
                    If Not IsDBNull(row.Item("machine_type")) Then
                        txtMachine_type.Text = row.Item("machine_type")
                    Else
                        txtMachine_type.Text = ""
                    End If
                Catch ex As Exception
                    txtMachine_type.Text = ""
                End Try
                Try
                    If Not IsDBNull(row.Item("machine_size")) Then
                        txtMachine_size.Text = row.Item("machine_size")
                    Else
                        txtMachine_size.Text = ""
                    End If
                Catch ex As Exception
                    txtMachine_size.Text = ""
                End Try
                Try
                    ' IIf turns DBNull into "" for the configuration note. The Catch also sets ""
                    ' if the read fails.
                    meMachine_machine_configuration_note.Text = IIf(IsDBNull(row.Item("machine_configuration_note")), "", row.Item("machine_configuration_note"))
                Catch ex As Exception
                    meMachine_machine_configuration_note.Text = ""
                End Try
                Try
                    ' parent is stored as text: "yes" checks the mother-line box and any other
                    ' value unchecks it. If the comparison with text throws, the Catch also
                    ' unchecks.
                    If row.Item("parent") = "yes" Then
                        cbxAdmin_machines_line_enable_mother.Checked = True
                    Else
                        cbxAdmin_machines_line_enable_mother.Checked = False
                    End If
                Catch ex As Exception
                    cbxAdmin_machines_line_enable_mother.Checked = False
                End Try
                Try
                    If IsDBNull(row.Item("multiple_machines_on_card_no")) Then
                        chkMultiple_machines_on_card_no.Checked = False
                    Else
                        ' IIf yields a CheckState that is assigned to the Boolean Checked
                        ' property. CheckState.Checked (1) converts to True and
                        ' CheckState.Unchecked (0) to False, so "1" checks the box and any other
                        ' text unchecks it.
                        chkMultiple_machines_on_card_no.Checked = IIf(row.Item("multiple_machines_on_card_no") = "1", CheckState.Checked, CheckState.Unchecked)
                    End If
                Catch ex As Exception
                    chkMultiple_machines_on_card_no.CheckState = CheckState.Unchecked
                End Try

                Try
                    ' IIf replaces DBNull with False before the comparison with True, so a single
                    ' If covers both the null case and a stored value.
                    If IIf(IsDBNull(row.Item("auto_correct_runtime_at_machinestart")), False, row.Item("auto_correct_runtime_at_machinestart")) = True Then
                        cbxCorrect_runtime_at_machinestart.Checked = True
                    Else
                        cbxCorrect_runtime_at_machinestart.Checked = False
                    End If
                Catch ex As Exception
                    cbxCorrect_runtime_at_machinestart.Checked = False
                End Try
                ' This block has no local Try, so a missing column or a value that cannot compare
                ' with True ends loading in the outer Catch.
                If Not IsDBNull(row.Item("report_qty_alternate_unit")) Then
                    If row.Item("report_qty_alternate_unit") = True Then
                        cbxReport_qty_alternate_unit.Checked = True
                    Else
                        cbxReport_qty_alternate_unit.Checked = False
                    End If
                Else
                    cbxReport_qty_alternate_unit.Checked = False
                End If

                Try
                    ' The line position spin edit falls back to 0 on DBNull or on any failure.
                    If Not IsDBNull(row.Item("line_position")) Then
                        seMachine_line_position.Value = row.Item("line_position")
                    Else
                        seMachine_line_position.Value = 0
                    End If
                Catch ex As Exception
                    seMachine_line_position.Value = 0
                End Try
                Try
                    ' The box IP address and the four cadas texts below each use IIf to turn
                    ' DBNull into "". Their Catch blocks also fall back to "".
                    tbxMachine_settings_box_type_ip_adress.Text = IIf(IsDBNull(row.Item("box_ip_address")), "", row.Item("box_ip_address"))
                Catch ex As Exception
                    tbxMachine_settings_box_type_ip_adress.Text = ""
                End Try

                Try
                    ' IIf replaces DBNull with False, and the stored value is otherwise assigned
                    ' to Checked as a Boolean. Any failure unchecks the box.
                    cbxMachine_setting_use_machine_blocking.Checked = IIf(IsDBNull(row.Item("use_machine_blocking")), False, row.Item("use_machine_blocking"))
                Catch ex As Exception
                    cbxMachine_setting_use_machine_blocking.Checked = False
                End Try

                Try
                    tbxMachine_settings_cadas_counter_field.Text = IIf(IsDBNull(row.Item("cadas_counter_field")), "", row.Item("cadas_counter_field"))
                Catch ex As Exception
                    tbxMachine_settings_cadas_counter_field.Text = ""
                End Try

                Try
                    tbxMachine_settings_cadas_time_field.Text = IIf(IsDBNull(row.Item("cadas_time_field")), "", row.Item("cadas_time_field"))
                Catch ex As Exception
                    tbxMachine_settings_cadas_time_field.Text = ""
                End Try

                Try
                    tbxMachine_settings_cadas_table_name.Text = IIf(IsDBNull(row.Item("cadas_table_name")), "", row.Item("cadas_table_name"))
                Catch ex As Exception
                    tbxMachine_settings_cadas_table_name.Text = ""
                End Try

                Try
                    tbxMachine_settings_cadas_db_name.Text = IIf(IsDBNull(row.Item("cadas_db_name")), "", row.Item("cadas_db_name"))
                Catch ex As Exception
                    tbxMachine_settings_cadas_db_name.Text = ""
                End Try

                Try
                    ' ToString turns the chosen Object into text, so a numeric percent is shown in
                    ' its default string form and DBNull shows "".
                    tbxMachines_automatic_scrap_percent.Text = IIf(IsDBNull(row.Item("auto_scrap_percent")), "", row.Item("auto_scrap_percent")).ToString
                Catch ex As Exception
                    tbxMachines_automatic_scrap_percent.Text = ""
                End Try

                Try
                    ' DBNull or a rejected value sets the weight interval to 0.
                    seWeightTimeInterval.Value = IIf(IsDBNull(row.Item("weight_time_interval")), 0, row.Item("weight_time_interval"))
                Catch ex As Exception
                    seWeightTimeInterval.Value = 0
                End Try

                Try
                    ' The three weight lookups receive -1 for DBNull and on any failure, so they
                    ' share one placeholder edit value.
                    slueTotal_weight_process_value.EditValue = IIf(IsDBNull(row.Item("total_weight_process_value")), -1, row.Item("total_weight_process_value"))
                Catch ex As Exception
                    slueTotal_weight_process_value.EditValue = -1
                End Try
                Try
                    slueUnit_weight_process_value.EditValue = IIf(IsDBNull(row.Item("unit_weight_process_value")), -1, row.Item("unit_weight_process_value"))
                Catch ex As Exception
                    slueUnit_weight_process_value.EditValue = -1
                End Try
                Try
                    slueScrap_weight_process_value.EditValue = IIf(IsDBNull(row.Item("scrap_weight_process_value")), -1, row.Item("scrap_weight_process_value"))
                Catch ex As Exception
                    slueScrap_weight_process_value.EditValue = -1
                End Try

                Try
                    ' Any failure while reading or converting the pallet quantity flag unchecks
                    ' the box.
                    cbeReport_pallet_quantity_in_alternative_unit.Checked = IIf(IsDBNull(row.Item("report_pallet_qty_alternative_unit")), -1, row.Item("report_pallet_qty_alternative_unit"))
                Catch ex As Exception
                    cbeReport_pallet_quantity_in_alternative_unit.Checked = False
                End Try
                Try
                    ' DBNull selects the item "0". A failure selects index 0 instead, which is the
                    ' first entry whatever its text.
                    cmbMachine_resource_type.SelectedItem = IIf(IsDBNull(row.Item("resource_type")), "0", row.Item("resource_type"))
                Catch ex As Exception
                    cmbMachine_resource_type.SelectedIndex = 0
                End Try
                Try
                    ' DBNull passes "" as the planning resource. A failure selects the first
                    ' entry.
                    cmbMachine_planning_resource.SelectedItem = IIf(IsDBNull(row.Item("planning_resource")), "", row.Item("planning_resource"))
                Catch ex As Exception
                    cmbMachine_planning_resource.SelectedIndex = 0
                End Try

            End If

            ' These reads come after the End If, so they also run when no row was focused. In that
            ' case row is Nothing, the read throws, and each Catch sets its box to False. When a
            ' row is present, DBNull also gives False.
            Try
                cbxMachine_exclude_qty_from_erp_reporting.Checked = IIf(IsDBNull(row.Item("exclude_qty_from_erp_reporting")), False, row.Item("exclude_qty_from_erp_reporting"))
            Catch ex As Exception
                cbxMachine_exclude_qty_from_erp_reporting.Checked = False
            End Try
            ' The man-time and machine-time exclusion flags follow the same IIf-with-False
            ' pattern. Each has its own Catch.
            Try
                cbxMachine_exclude_man_time_from_erp_reporting.Checked = IIf(IsDBNull(row.Item("exclude_man_time_from_erp_reporting")), False, row.Item("exclude_man_time_from_erp_reporting"))
            Catch ex As Exception
                cbxMachine_exclude_man_time_from_erp_reporting.Checked = False
            End Try
            Try
                cbxMachine_exclude_machine_time_from_erp_reporting.Checked = IIf(IsDBNull(row.Item("exclude_machine_time_from_erp_reporting")), False, row.Item("exclude_machine_time_from_erp_reporting"))
            Catch ex As Exception
                cbxMachine_exclude_machine_time_from_erp_reporting.Checked = False
            End Try

            Try
                If Not IsDBNull(row.Item("auto_scrap_code_setup")) Then
                    Dim auto_scrap_code As String
                    auto_scrap_code = row.Item("auto_scrap_code_setup")
                    If auto_scrap_code = "-" Then
                        cmbMachine_auto_scrap_code_setup_time.SelectedItem = ""
                    Else
                        cmbMachine_auto_scrap_code_setup_time.SelectedItem = auto_scrap_code
                    End If
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception
            ' An exception that escaped the local handlers ends loading at that point, and the
            ' controls already set keep their new values. The error is logged with its message,
            ' shown to the user through tlFensavo.Tl texts, left as a log breadcrumb and sent to
            ' the Bugsnag client.
            logg("Error btnMachine_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", vbOKOnly, tlFensavo.Tl(1))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
End Class
