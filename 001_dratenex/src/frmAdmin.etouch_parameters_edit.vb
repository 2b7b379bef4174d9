' Loads the focused row of the eTouch parameter grid into the edit controls of the admin form so
' the record can be changed. The click handler checks that a row is focused, calls
' empty_eTouch_parameters, stores the row's record_no in the form-level intRecord_no, and warns
' through check_template_machine when the record or its machine has a template. It then copies the
' columns section by section into text boxes, check boxes and combo boxes, falling back to fixed
' defaults for several NULL columns. A strProgress checkpoint is advanced between sections so the
' outer catch can log how far loading got before a failure. Besides intRecord_no, the handler
' writes the form field inteTouch_parameters_layout and reads the parallel printer arrays
' Printer_no and Printer_name.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports Microsoft.Office.Interop
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Menu
Imports System.Drawing.Imaging
Imports System.Management
Imports DevExpress.XtraSpreadsheet.Utils
Imports DevExpress.XtraSpreadsheet.Menu
Imports DevExpress.XtraSpreadsheet.Model
Imports System.Data.Odbc
Imports dorvario.service_Okuma
Imports DevExpress.XtraGrid.Views.Base
Imports System.Security.Cryptography
Imports DevExpress.XtraBars.Helpers
Imports System.Xml.XPath
Imports dorvario.service_Fensavo
Imports dorvario.service_Supervision
Imports DevExpress.CodeParser
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs in a fixed order: guard on the focused row, call empty_eTouch_parameters, record the
    ''' row number, run the template checks, then fill controls. A failure inside the main Try stops
    ''' the fill at that point, so controls already set keep their new values and the rest keep
    ''' whatever they held before.
    ''' </summary>
    Private Sub btneTouch_parameters_edit_Click(sender As Object, e As EventArgs) Handles btneTouch_parameters_edit.Click
        Dim rowView As DataRow = gvEtouch_parameters.GetFocusedDataRow()
        Dim macSelected As String
        Dim method As String
        Dim qty As String
        Dim consumption As String
        Dim green_card_printer As String = ""
        Dim red_card_printer As String = ""
        Dim prepare_code As String
        Dim printer_option As String
        ' Checkpoint label written to the log by the outer catch. The values are section tags, not
        ' a count: they run "1" to "7", jump to "10", then go on to "14". A logged "11", for
        ' example, places the failure between the divide_cycle_factor and the machine_trace_folder
        ' reads.
        Dim strProgress As String = ""
        Dim internal_activity_user As String
        Dim [friend] As String
        Dim x As String
        Dim y As String
        Dim z As String
        ' Declared Integer, so the string stored in pallet_flag_printer is converted on
        ' assignment. A value that is not numeric throws there and ends the load in the outer
        ' catch with progress "11".
        Dim Pallet_flag_printer As Integer
        Dim op_card_printer As String
        Dim i As Integer
        Dim label_layout As Integer
        Dim default_smartslide As String

        Try

            strProgress = "1"

            ' GetFocusedDataRow returns Nothing when no data row has focus, for example when a
            ' group row is focused or the grid is empty. In that case only a message is shown and
            ' no control is touched.
            If IsNothing(rowView) Then
                MsgBox(tlFensavo.Tl(441), , tlFensavo.Tl(334))
            Else
                strProgress = "2"

                ' Called before any column is copied. A control that a NULL column skips below
                ' therefore shows whatever this call leaves in it, not the previous record's
                ' value.
                empty_eTouch_parameters()

                strProgress = "3"

                ' Stored in a form-level field before any control is filled. It therefore already
                ' holds the new row's number even if a later step fails.
                intRecord_no = rowView.Item("record_no")

                ' A failure of this template check is logged and reported but does not stop the
                ' load. The check is keyed by record_no under "etouch_menu". The second check,
                ' further down, is keyed by machine_id.
                Try
                    If check_template_machine("etouch_menu", intRecord_no.ToString) Then
                        MsgBox(tlFensavo.Tl(6324), MsgBoxStyle.Information, strApp)
                    End If
                Catch ex As Exception
                    logg("btneTouch_parameters_edit_Click : Could not determine if edited machine had a template-machine or not, did not issue warning.")
                    LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_parameters_edit_Click")
                    bugsnagClient.Notify(ex)
                End Try

                strProgress = "4"

                ' Manufacturing
                If Not IsDBNull(rowView.Item("first_piece_code")) Then
                    ' Only a non-NULL value is copied. A NULL leaves the text box as
                    ' empty_eTouch_parameters left it.
                    txteTouch_parameters_first_piece_code.Text = rowView.Item("first_piece_code")
                End If

                strProgress = "5"

                ' The printer name is kept in a local and assigned straight to SelectedItem. The
                ' selection therefore changes only when the list holds an item equal to that
                ' string. prepare_code and printer_option instead go through
                ' choose_value_in_combobox.
                If Not IsDBNull(rowView.Item("green_card_printer")) Then
                    green_card_printer = rowView.Item("green_card_printer")
                    cmbeTouch_parameters_green_card_printer.SelectedItem = green_card_printer
                End If
                If Not IsDBNull(rowView.Item("lang_code")) Then
                    cmbeTouch_parameters_lang_code.SelectedItem = rowView.Item("lang_code")
                End If
                If Not IsDBNull(rowView.Item("IP_fensavo_collector")) Then
                    txteTouch_parameters_IP_address.Text = rowView.Item("IP_fensavo_collector")
                End If
                If Not IsDBNull(rowView.Item("ort_code")) Then
                    txteTouch_parameters_ort_code.Text = rowView.Item("ort_code")
                End If
                If Not IsDBNull(rowView.Item("prepare_code")) Then
                    prepare_code = rowView.Item("prepare_code")
                    choose_value_in_combobox(cmbeTouch_parameters_prepare_code, prepare_code)
                End If
                If Not IsDBNull(rowView.Item("printer_option")) Then
                    printer_option = rowView.Item("printer_option")
                    choose_value_in_combobox(cmbeTouch_parameters_printer_option, printer_option)
                End If
                If Not IsDBNull(rowView.Item("prepare_text")) Then
                    txteTouch_parameters_prepare_text.Text = rowView.Item("prepare_text")
                End If
                If Not IsDBNull(rowView.Item("red_card_printer")) Then
                    red_card_printer = rowView.Item("red_card_printer")
                    cmbeTouch_parameters_red_card_printer.SelectedItem = red_card_printer
                End If
                ' Column keys must match the table's column names exactly, as spelled here.
                ' DataRow.Item throws for an unknown name, and that exception lands in the outer
                ' catch.
                If Not IsDBNull(rowView.Item("scarp_code_setup")) Then
                    txteTouch_parameters_scrap_code_setup.Text = rowView.Item("scarp_code_setup")
                End If
                If Not IsDBNull(rowView.Item("max_startup_scrap")) Then
                    txteTouch_parameters_max_start_up_scrap.Text = rowView.Item("max_startup_scrap")
                End If
                If Not IsDBNull(rowView.Item("int_code_on_op_end")) Then
                    txteTouch_parameters_int_code_on_op_end.Text = rowView.Item("int_code_on_op_end")
                End If
                ' A NULL interval and a NULL max_cavities both show "60". The text is a default in
                ' the box only; nothing is written to the row here.
                If Not IsDBNull(rowView.Item("status_intervall")) Then
                    txteTouch_parameters_status_intervall.Text = rowView.Item("status_intervall")
                Else
                    txteTouch_parameters_status_intervall.Text = "60"
                End If
                If Not IsDBNull(rowView.Item("max_cavities")) Then
                    txteTouch_parameters_max_cavities.Text = rowView.Item("max_cavities")
                Else
                    txteTouch_parameters_max_cavities.Text = "60"
                End If
                ' Same pattern for every flag column: only a stored True checks the box, and both
                ' False and NULL uncheck it. The condition relies on late-bound conversion of the
                ' cell to Boolean, so a numeric column would check on any non-zero value.
                If Not IsDBNull(rowView.Item("auto_start")) Then
                    If rowView.Item("auto_start") Then
                        cbxeTouch_parameters_auto_start.Checked = True
                    Else
                        cbxeTouch_parameters_auto_start.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_auto_start.Checked = False
                End If

                strProgress = "6"

                ' The flag pattern continues. Each box is set explicitly in both branches, so it
                ' never keeps a value from before the load.
                If Not IsDBNull(rowView.Item("unique_stop_reasons")) Then
                    If rowView.Item("unique_stop_reasons") Then
                        cbxeTouch_parameters_unique_stopreasons.Checked = True
                    Else
                        cbxeTouch_parameters_unique_stopreasons.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_unique_stopreasons.Checked = False
                End If
                If Not IsDBNull(rowView.Item("first_piece_control")) Then
                    If rowView.Item("first_piece_control") Then
                        cbxeTouch_parameters_first_piece_control.Checked = True
                    Else
                        cbxeTouch_parameters_first_piece_control.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_first_piece_control.Checked = False
                End If
                If Not IsDBNull(rowView.Item("log_enable")) Then
                    If rowView.Item("log_enable") Then
                        cbxeTouch_parameters_log_enable.Checked = True
                    Else
                        cbxeTouch_parameters_log_enable.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_log_enable.Checked = False
                End If
                If Not IsDBNull(rowView.Item("multi_orders")) Then
                    If rowView.Item("multi_orders") Then
                        cbxeTouch_parameters_multi_orders.Checked = True
                    Else
                        cbxeTouch_parameters_multi_orders.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_multi_orders.Checked = False
                End If
                If Not IsDBNull(rowView.Item("stopreason_by_group")) Then
                    If rowView.Item("stopreason_by_group") Then
                        cbxeTouch_parameters_stopreason_by_group.Checked = True
                    Else
                        cbxeTouch_parameters_stopreason_by_group.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_stopreason_by_group.Checked = False
                End If
                If Not IsDBNull(rowView.Item("materiel_control")) Then
                    If rowView.Item("materiel_control") Then
                        cbxeTouch_parameters_materiel_control.Checked = True
                    Else
                        cbxeTouch_parameters_materiel_control.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_materiel_control.Checked = False
                End If

                strProgress = "7"

                ' ask_for_cavities feeds the box named cavities_control. Column and control names
                ' do not always match, so look at the column key when tracing a field.
                If Not IsDBNull(rowView.Item("ask_for_cavities")) Then
                    If rowView.Item("ask_for_cavities") Then
                        cbxeTouch_parameters_cavities_control.Checked = True
                    Else
                        cbxeTouch_parameters_cavities_control.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_cavities_control.Checked = False
                End If
                If Not IsDBNull(rowView.Item("machine_eff_calendar")) Then
                    If rowView.Item("machine_eff_calendar") Then
                        cbxeTouch_parameters_machine_eff_calendar.Checked = True
                    Else
                        cbxeTouch_parameters_machine_eff_calendar.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_machine_eff_calendar.Checked = False
                End If
                If Not IsDBNull(rowView.Item("start_order_stop_reason")) Then
                    If rowView.Item("start_order_stop_reason") Then
                        cbxeTouch_parameters_start_order_stop_reason.Checked = True
                    Else
                        cbxeTouch_parameters_start_order_stop_reason.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_start_order_stop_reason.Checked = False
                End If
                ' machine_id is read without a DBNull check. A NULL here fails the conversion to
                ' String and ends the load in the outer catch with progress "7".
                macSelected = rowView.Item("machine_id")

                choose_value_in_combobox(cmbeTouch_parameters_machine_id, macSelected)

                ' Second template check, keyed by machine_id under "parameters" and shown with the
                ' exclamation style. Any exception from it is discarded without logging, unlike
                ' the first check.
                Try
                    If check_template_machine("parameters", macSelected) Then
                        MsgBox(tlFensavo.Tl(6324), MsgBoxStyle.Exclamation, strApp)
                    End If
                Catch ex As Exception
                End Try

                strProgress = "10"

                ' TOOOools
                If Not IsDBNull(rowView.Item("status_method")) Then
                    method = rowView.Item("status_method")
                    cmbeTouch_parameters_status_method.SelectedItem = method
                End If
                ' Falls back to "WS" whenever the combo shows no text after the attempt. That
                ' covers a NULL column, and a stored value that left the box empty.
                If cmbeTouch_parameters_status_method.Text = "" Then
                    cmbeTouch_parameters_status_method.SelectedItem = "WS"
                End If
                If Not IsDBNull(rowView.Item("order_qty_calc")) Then
                    qty = rowView.Item("order_qty_calc")
                    choose_value_in_combobox(cmbeTouch_parameters_order_qty_calc, qty)
                End If
                ' A stored "-" means the first list entry. SelectedIndex = 0 sits outside the Try
                ' that follows, so with an empty list it raises into the outer catch.
                If Not IsDBNull(rowView.Item("enter_good")) Then
                    x = rowView.Item("enter_good")
                    If x = "-" Then
                        cmbeTouch_parameters_enter_good.SelectedIndex = 0
                    Else
                        choose_value_in_combobox(cmbeTouch_parameters_enter_good, x)
                    End If
                End If
                ' When the box still shows no text, a fallback selection is tried. This Try keeps
                ' a failure here from stopping the rest of the load; the failure is only logged
                ' and reported.
                Try
                    If cmbeTouch_parameters_enter_good.Items.Count > 0 Then
                        If cmbeTouch_parameters_enter_good.Text = "" Then
                            cmbeTouch_parameters_enter_good.SelectedItem = 1
                        End If
                    End If
                Catch ex As Exception
                    logg("Couldn't set cmbeTouch_parameters_enter_good selectedItem = 1")
                    LeaveBreadCrumbs("Errors occurred frmAdmin - cmbeTouch_parameters_enter_good")
                    bugsnagClient.Notify(ex)
                End Try
                ' Unlike enter_good, both the read and the fallback for enter_scrap sit inside one
                ' Try. A "-" on an empty list is therefore logged here rather than aborting the
                ' load.
                Try
                    If Not IsDBNull(rowView.Item("enter_scrap")) Then
                        y = rowView.Item("enter_scrap")
                        If y = "-" Then
                            cmbeTouch_parameters_enter_scrap.SelectedIndex = 0
                        Else
                            choose_value_in_combobox(cmbeTouch_parameters_enter_scrap, y)
                        End If
                    End If
                    If cmbeTouch_parameters_enter_scrap.Items.Count > 0 Then
                        If cmbeTouch_parameters_enter_scrap.Text = "" Then
                            cmbeTouch_parameters_enter_scrap.SelectedItem = 1
                        End If
                    End If
                Catch ex As Exception
                    logg("Couldn't set cmbeTouch_parameters_enter_scrap.selectedItem = 1")
                    LeaveBreadCrumbs("Errors occurred frmAdmin - cmbeTouch_parameters_enter_scrap")
                    bugsnagClient.Notify(ex)
                End Try
                If Not IsDBNull(rowView.Item("locations")) Then
                    txteTouch_parameters_locations.Text = rowView.Item("locations")
                End If
                If Not IsDBNull(rowView.Item("divide_cycle_factor")) Then
                    txteTouch_parameters_divide_cycle.Text = rowView.Item("divide_cycle_factor")
                End If
                strProgress = "11"
                ' The local consumption is reused for several unrelated columns below
                ' (scrap_transaction, predefined_stop_reason and others), and each use overwrites
                ' it. A "-" picks the first entry, or clears the selection (-1) when the list is
                ' empty.
                If Not IsDBNull(rowView.Item("consumption_tool_cabin")) Then
                    consumption = rowView.Item("consumption_tool_cabin")
                    If consumption = "-" Then
                        If cmbeTouch_parameters_consumption_tool_cabin.Items.Count = 0 Then
                            cmbeTouch_parameters_consumption_tool_cabin.SelectedIndex = -1
                        Else
                            cmbeTouch_parameters_consumption_tool_cabin.SelectedIndex = 0
                        End If
                    Else
                        choose_value_in_combobox(cmbeTouch_parameters_consumption_tool_cabin, consumption)
                    End If
                Else
                    ' The NULL branch sets index 0 without the empty-list guard used for "-". With
                    ' no entries it throws into the outer catch with progress "11".
                    cmbeTouch_parameters_consumption_tool_cabin.SelectedIndex = 0
                End If
                If Not IsDBNull(rowView.Item("tool_consumption")) Then
                    If rowView.Item("tool_consumption") Then
                        cbxeTouch_parameters_consumption_tool.Checked = True
                    Else
                        cbxeTouch_parameters_consumption_tool.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_consumption_tool.Checked = False
                End If
                If Not IsDBNull(rowView.Item("manual_machine")) Then
                    If rowView.Item("manual_machine") Then
                        cbxeTouch_parameters_manual_machine.Checked = True
                    Else
                        cbxeTouch_parameters_manual_machine.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_manual_machine.Checked = False
                End If
                If Not IsDBNull(rowView.Item("no_order_calendar_time")) Then
                    If rowView.Item("no_order_calendar_time") Then
                        cbxeTouch_parameters_no_order_calendar_time.Checked = True
                    Else
                        cbxeTouch_parameters_no_order_calendar_time.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_no_order_calendar_time.Checked = False
                End If
                If Not IsDBNull(rowView.Item("pallet_flag_scrap")) Then
                    If rowView.Item("pallet_flag_scrap") Then
                        cbxeTouch_parameters_pallet_flag_scrap.Checked = True
                    Else
                        cbxeTouch_parameters_pallet_flag_scrap.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_pallet_flag_scrap.Checked = False
                End If

                If Not IsDBNull(rowView.Item("pallet_flag_scrap_code")) Then
                    z = rowView.Item("pallet_flag_scrap_code")
                    choose_value_in_combobox(cmbeTouch_parameters_pallet_flag_scrap_code, z)
                End If
                ' AndAlso short-circuits, so the comparison with "" never sees a DBNull. The
                ' stored printer number is found by a linear search of Printer_no, and the name at
                ' the same index in Printer_name is selected. Example: Printer_no = {3, 7} and
                ' Printer_name = {"A", "B"} with a stored "7" gives i = 1 and selects "B". With no
                ' match, the selection stays as it was.
                If Not IsDBNull(rowView.Item("pallet_flag_printer")) AndAlso rowView.Item("pallet_flag_printer") <> "" Then
                    Pallet_flag_printer = rowView.Item("pallet_flag_printer")
                    For i = 0 To Printer_no.Length - 1
                        If Pallet_flag_printer = Printer_no(i) Then
                            cmbeTouch_parameters_pallet_flag_print.SelectedItem = Printer_name(i)
                            Exit For
                        End If
                    Next
                End If
                If Not IsDBNull(rowView.Item("warning_uncoded_stops")) Then
                    If rowView.Item("warning_uncoded_stops") Then
                        cbxeTouch_parameters_warning_uncoded_stops.Checked = True
                    Else
                        cbxeTouch_parameters_warning_uncoded_stops.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_warning_uncoded_stops.Checked = False
                End If

                strProgress = "12"

                ' Section "12" covers the trace folder, op-card printing, the friend and scrap
                ' transaction lists, and the closing codes.
                If Not IsDBNull(rowView.Item("machine_trace_folder")) Then
                    txteTouch_parameters_machine_trace_folder.Text = rowView.Item("machine_trace_folder")
                End If
                If Not IsDBNull(rowView.Item("automatic_print_op_card")) Then
                    If rowView.Item("automatic_print_op_card") Then
                        cbxeTouch_parameters_automatic_print_op_card.Checked = True
                    Else
                        cbxeTouch_parameters_automatic_print_op_card.Checked = False
                    End If
                Else
                    cbxeTouch_parameters_automatic_print_op_card.Checked = False
                End If
                If Not IsDBNull(rowView.Item("friend")) Then
                    [friend] = rowView.Item("friend")
                    choose_value_in_combobox(cmbeTouch_parameters_friend, [friend])
                End If
                ' A NULL scrap_transaction is treated as "0", so the combo is always pushed toward
                ' a value rather than left as found.
                If Not IsDBNull(rowView.Item("scrap_transaction")) Then
                    consumption = rowView.Item("scrap_transaction")
                    choose_value_in_combobox(cmbeTouch_parameters_scrap_transaction, consumption)
                Else
                    choose_value_in_combobox(cmbeTouch_parameters_scrap_transaction, "0")
                End If
                If Not IsDBNull(rowView.Item("predefined_stop_reason")) Then
                    consumption = rowView.Item("predefined_stop_reason")
                    choose_value_in_combobox(cmbeTouch_parameters_predefined_stop_reason, consumption)
                End If

                ' WORKORDER CLOSING 
                If Not IsDBNull(rowView.Item("stop_order_code")) Then
                    consumption = rowView.Item("stop_order_code")
                    ' An empty stored code selects the entry whose text is tlFensavo.Tl(580).
                    ' That text must appear in the list in the current language, or nothing is
                    ' selected.
                    If consumption = "" Then
                        cmbeTouch_parameters_stop_order_code.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbeTouch_parameters_stop_order_code, consumption)
                    End If

                End If

                ' cntrlgrp_group_by_stopreasons
                If Not IsDBNull(rowView.Item("default_group_by")) Then
                    consumption = rowView.Item("default_group_by")

                    ' Empty and NULL both select "1: " followed by tlFensavo.Tl(2). The list
                    ' entry must match that text exactly, prefix included.
                    If consumption = "" Then
                        cmbeTouch_parameters_default_group_by.SelectedItem = "1: " & tlFensavo.Tl(2)
                    Else
                        choose_value_in_combobox(cmbeTouch_parameters_default_group_by, consumption)
                    End If
                Else
                    cmbeTouch_parameters_default_group_by.SelectedItem = "1: " & tlFensavo.Tl(2)
                End If
                ' menu_size is copied only when present; NULL leaves the box as
                ' empty_eTouch_parameters left it.
                If Not IsDBNull(rowView.Item("menu_size")) Then
                    txteTouch_parameters_menu_size.Text = rowView.Item("menu_size")
                End If
                ' Manual activity machine id
                If Not IsDBNull(rowView.Item("internal_activity_user")) Then
                    internal_activity_user = rowView.Item("internal_activity_user")
                    ' As with stop_order_code, an empty value selects the tlFensavo.Tl(580)
                    ' entry. NULL leaves the box as it was.
                    If internal_activity_user = "" Then
                        cmbeTouch_parameters_internal_activity_user.SelectedItem = tlFensavo.Tl(580)
                    Else
                        choose_value_in_combobox(cmbeTouch_parameters_internal_activity_user, internal_activity_user)
                    End If

                End If
                ' A NULL max_manual_qty shows "0".
                If Not IsDBNull(rowView.Item("max_manual_qty")) Then
                    txteTouch_parameters_max_manual_qty.Text = rowView.Item("max_manual_qty")
                Else
                    txteTouch_parameters_max_manual_qty.Text = "0"
                End If

                strProgress = "13"

                ' These five text fields are cleared explicitly to "" on NULL. Their state
                ' therefore never depends on what empty_eTouch_parameters left.
                If Not IsDBNull(rowView.Item("forced_hidden_part_categories_SF53")) Then
                    txtForced_hidden_part_categories_SF53.Text = rowView.Item("forced_hidden_part_categories_SF53")
                Else
                    txtForced_hidden_part_categories_SF53.Text = ""
                End If
                If Not IsDBNull(rowView.Item("material_restock_code")) Then
                    txteTouch_parameters_material_restock_code.Text = rowView.Item("material_restock_code")
                Else
                    txteTouch_parameters_material_restock_code.Text = ""
                End If
                If Not IsDBNull(rowView.Item("scrap_report_heading")) Then
                    txteTouch_parameters_scrap_report_heading.Text = rowView.Item("scrap_report_heading")
                Else
                    txteTouch_parameters_scrap_report_heading.Text = ""
                End If
                If Not IsDBNull(rowView.Item("qty_report_heading")) Then
                    txteTouch_parameters_qty_report_heading.Text = rowView.Item("qty_report_heading")
                Else
                    txteTouch_parameters_qty_report_heading.Text = ""
                End If
                If Not IsDBNull(rowView.Item("allowed_over_qty_percent")) Then
                    txteTouch_parameters_overreporting_allowed_pct.Text = rowView.Item("allowed_over_qty_percent")
                Else
                    txteTouch_parameters_overreporting_allowed_pct.Text = ""
                End If
                Try
                    default_smartslide = rowView.Item("default_smartslide").ToString
                Catch ex As Exception
                    default_smartslide = "<none>"
                End Try
                ' A NULL red-marking percent shows "90".
                If Not IsDBNull(rowView.Item("mark_order_red_percent")) Then
                    txtMark_order_red_percent.Text = rowView.Item("mark_order_red_percent")
                Else
                    txtMark_order_red_percent.Text = "90"
                End If
                ' Assigned directly as SelectedItem, like the card printers above, so only an
                ' exact match in the list changes the selection.
                If Not IsDBNull(rowView.Item("op_card_printer")) Then
                    op_card_printer = rowView.Item("op_card_printer")
                    cmbeTouch_parameters_op_card_printer.SelectedItem = op_card_printer
                End If
                cbxDefault_smart_slide.SelectedItem = default_smartslide

                strProgress = "14"

                ' IIf evaluates both branches before choosing one. Here both branches are plain
                ' column reads, so the extra read has no effect beyond an exception on a missing
                ' column. NULL becomes "" in each of these three boxes.
                cbxeTouch_parameters_document_printer.Text = IIf(IsDBNull(rowView.Item("document_printer")), "", rowView.Item("document_printer"))
                txtLabel_layout_name.Text = IIf(IsDBNull(rowView.Item("label_layout_name")), "", rowView.Item("label_layout_name"))
                cbxPalletflag_printer_2.Text = IIf(IsDBNull(rowView.Item("pallet_flag_printer2")), "", rowView.Item("pallet_flag_printer2"))
                ' sf231_dashboard_name is assigned without a DBNull check, so a NULL cell is
                ' passed as the item itself.
                cbxeTouch_DB_homepage.SelectedItem = rowView.Item("sf231_dashboard_name")
                ' NULL maps to "-". If the assignment throws, the catch selects "-" as well, so
                ' both cases end on the same entry when the list holds it.
                Try
                    cmbeTouch_parameters_prepare_code_beyond.SelectedItem = IIf(IsDBNull(rowView.Item("prepare_code_beyond_planned")), "-", rowView.Item("prepare_code_beyond_planned"))
                Catch ex As Exception
                    cmbeTouch_parameters_prepare_code_beyond.SelectedItem = "-"
                End Try
                ' The stored layout is kept in the form-level field inteTouch_parameters_layout
                ' before it is selected. A NULL leaves that field unchanged from earlier use. On
                ' any failure the first entry is chosen, or the selection is cleared when the list
                ' is empty.
                Try
                    If Not IsDBNull(rowView.Item("layout")) Then
                        inteTouch_parameters_layout = rowView.Item("layout")
                        cmbeTouch_parameters_layout.SelectedItem = inteTouch_parameters_layout
                    End If
                Catch ex As Exception
                    If cmbeTouch_parameters_layout.Items.Count > 0 Then
                        cmbeTouch_parameters_layout.SelectedIndex = 0
                    Else
                        cmbeTouch_parameters_layout.SelectedIndex = -1
                    End If
                End Try
                ' label_layout is an Integer local, so a value that does not convert throws. The
                ' catch then falls back to the first entry or to no selection, as for layout.
                Try
                    If Not IsDBNull(rowView.Item("label_layout")) Then
                        label_layout = rowView.Item("label_layout")
                        cmbeTouch_parameters_label_layout.SelectedItem = label_layout
                    End If
                Catch ex As Exception
                    If cmbeTouch_parameters_label_layout.Items.Count > 0 Then
                        cmbeTouch_parameters_label_layout.SelectedIndex = 0
                    Else
                        cmbeTouch_parameters_label_layout.SelectedIndex = -1
                    End If
                End Try
            End If
        Catch ex As Exception
            logg("Error btneTouch_parameters_edit_Click, strProgress : " & strProgress & vbCrLf & ex.Message)
            MsgBox(tlFensavo.Tl(1110) + ", " + tlFensavo.Tl(1111) + "!", , tlFensavo.Tl(334))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btneTouch_parameters_edit_Click")
            bugsnagClient.Notify(ex)
            Exit Sub
        End Try

    End Sub


End Class
