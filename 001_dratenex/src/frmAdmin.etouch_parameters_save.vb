Imports System.Web.Services.Protocols
Imports dratenex.dorvario
Imports System.Data.SqlClient
Imports System.Globalization
Imports MQTTnet.Client
Imports Newtonsoft.Json
Imports DevExpress.XtraReports.UI
Imports MQTTnet
Imports DevExpress.DataProcessing
Imports DevExpress.XtraEditors.DXErrorProvider
Imports dratenex.eltevik

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm
    Private Function save_eTouch_parameters(ByVal create_new As Boolean) As Boolean
        Dim bolret As Boolean = True
        Dim strerror = ""

        Dim strSQL As String = ""

        Dim strInfo As String = ""
        Dim strTmp As String = ""
        Dim lPos As Int32 = -1
        Dim machine_id As String = ""
        Dim log_enable As Boolean = False
        Dim stopreason_by_group As Boolean = False
        Dim auto_start As Boolean = False
        Dim IP_fensavo_collector As String
        Dim multi_orders As Boolean = False
        Dim int_code_on_op_end As String
        Dim ort_code As String
        Dim unique_stop_reasons As Boolean = False
        Dim prepare_code As String
        Dim prepare_text As String
        Dim green_card_printer As String
        Dim red_card_printer As String
        Dim first_piece_control As Boolean = False
        Dim first_piece_code As String
        Dim scrap_code_setup As String

        Dim special_function1 As Integer
        Dim special_function2 As Integer
        Dim special_function3 As Integer
        Dim special_function4 As Integer
        Dim special_function5 As Integer
        Dim special_function6 As Integer
        Dim special_function7 As Integer
        Dim special_function8 As Integer
        Dim special_function9 As Integer
        Dim special_function10 As Integer
        Dim special_function11 As Integer
        Dim special_function12 As Integer
        Dim special_function13 As Integer
        Dim special_function14 As Integer
        Dim special_function15 As Integer
        Dim special_function16 As Integer
        Dim special_function17 As Integer
        Dim special_function18 As Integer
        Dim special_function19 As Integer
        Dim special_function20 As Integer

        Dim max_startup_scrap As Integer
        Dim order_qty_calc As Integer
        Dim status_method As String
        Dim status_intervall As Integer
        Dim materiel_control As Boolean = False
        Dim cavities_control As Boolean = False
        Dim enter_good As String
        Dim enter_scrap As String
        Dim printer_option As String
        Dim lang_code As String
        Dim machine_eff_calendar As Boolean = False
        Dim start_order_stop_reason As Boolean = False
        Dim locations As Integer
        Dim max_cavities As Integer
        Dim divide_cycle_factor As Double
        Dim consumption_tool_cabin As String
        Dim tool_consumption As Boolean = False
        Dim manual_machine As Boolean = False
        Dim no_order_calendar_time As Boolean = False
        Dim pallet_flag_scrap As Boolean = False
        Dim pallet_flag_scrap_code As String
        Dim pallet_flag_print As String
        Dim pallet_flag_printer As String = ""
        Dim pallet_flag_printer2 As String = ""

        Dim warning_uncoded_stops As Boolean = False
        Dim machine_trace_folder As String
        Dim automatic_print_op_card As Boolean = False
        Dim [friend] As String
        Dim scrap_transaction As String
        Dim predefined_stop_reason As String
        Dim stop_order_code As String
        Dim default_group_by As String

        Dim menu_size As String
        Dim internal_activity_user As String

        Dim max_manual_qty As Integer
        Dim forced_hidden_part_categories_SF53 As String
        Dim material_restock_code As String
        Dim scrap_report_heading As String
        Dim qty_report_heading As String
        Dim default_smartslide As String
        Dim allowed_over_qty_percent As String
        Dim mark_order_red_percent As Integer
        Dim label_layout_name As String = ""
        Dim sf231_dashboard_name As String = ""

        Try

            strTmp = cmbeTouch_parameters_machine_id.Text
            lPos = InStr(strTmp, ":") - 1
            machine_id = Trim(Microsoft.VisualBasic.Left(strTmp, lPos))
            Try
                If check_template_machine("parameters", machine_id) Then
                    MsgBox(tlFensavo.Tl(6324), MsgBoxStyle.Exclamation, StrApp)
                    logg("save_eTouch_parameters : Attampt to save/update eTouch_parameters_template-machine [" & machine_id & "] was prevented.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Return False
                End If
            Catch exProm As Exception
                logg("save_eTouch_parameters : check_template_machine failed for machine [" & machine_id & "], " & exProm.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return False
            End Try
            If cbxeTouch_parameters_log_enable.Checked Then
                log_enable = True
            Else
                log_enable = False
            End If
            If cbxeTouch_parameters_stopreason_by_group.Checked Then
                stopreason_by_group = True
            Else
                stopreason_by_group = False
            End If

            If cbxeTouch_parameters_auto_start.Checked Then
                auto_start = True
            Else
                auto_start = False
            End If
            IP_fensavo_collector = txteTouch_parameters_IP_address.Text.Replace("'", "''")
            If cbxeTouch_parameters_multi_orders.Checked Then
                multi_orders = True
            Else
                multi_orders = False
            End If
            int_code_on_op_end = txteTouch_parameters_int_code_on_op_end.Text.Replace("'", "''")
            ort_code = txteTouch_parameters_ort_code.Text.Replace("'", "''")
            If cbxeTouch_parameters_unique_stopreasons.Checked Then
                unique_stop_reasons = True
            Else
                unique_stop_reasons = False
            End If
            prepare_code = get_value_in_combobox(cmbeTouch_parameters_prepare_code)
            prepare_text = txteTouch_parameters_prepare_text.Text.Replace("'", "''")
            green_card_printer = cmbeTouch_parameters_green_card_printer.Text
            red_card_printer = cmbeTouch_parameters_red_card_printer.Text
            Dim op_card_printer As String = cmbeTouch_parameters_op_card_printer.Text

            If cbxeTouch_parameters_first_piece_control.Checked Then
                first_piece_control = True
            Else
                first_piece_control = False
            End If

            If cbxeTouch_parameters_machine_eff_calendar.Checked Then
                machine_eff_calendar = True
            Else
                machine_eff_calendar = False
            End If

            If cbxeTouch_parameters_start_order_stop_reason.Checked Then
                start_order_stop_reason = True
            Else
                start_order_stop_reason = False
            End If
            first_piece_code = txteTouch_parameters_first_piece_code.Text.Replace("'", "''")
            scrap_code_setup = txteTouch_parameters_scrap_code_setup.Text.Replace("'", "''")
            strTmp = cmbeTouch_parameters_enter_good.Text
            If strTmp <> "" Then
                lPos = InStr(strTmp, ":") - 1
                enter_good = Trim(Microsoft.VisualBasic.Left(strTmp, lPos))
            Else
                strerror &= tlFensavo.Tl(582) & " " & tlFensavo.Tl(581) & " = 1" & vbCrLf
                enter_good = "1"
            End If
            strTmp = cmbeTouch_parameters_enter_scrap.Text
            If strTmp <> "" Then
                lPos = InStr(strTmp, ":") - 1
                enter_scrap = Trim(Microsoft.VisualBasic.Left(strTmp, lPos))
            Else
                strerror &= tlFensavo.Tl(582) & " " & tlFensavo.Tl(581) & " = 1" & vbCrLf
                enter_scrap = "1"
            End If
            strTmp = cmbeTouch_parameters_order_qty_calc.Text
            If strTmp <> "" And strTmp <> "-" Then
                lPos = InStr(strTmp, ":") - 1
                order_qty_calc = Trim(Microsoft.VisualBasic.Left(strTmp, lPos))
            Else
                strerror &= tlFensavo.Tl(560) & " = 2" & vbCrLf
                order_qty_calc = 2
            End If
            strTmp = cmbeTouch_parameters_printer_option.Text
            If strTmp <> "" Then
                lPos = InStr(strTmp, ":") - 1
                printer_option = Trim(Microsoft.VisualBasic.Left(strTmp, lPos))
            Else
                strerror &= tlFensavo.Tl(583) & " = 1" & vbCrLf
                printer_option = "1"
            End If
            If IsNumeric(txteTouch_parameters_max_start_up_scrap.Text) Then
                max_startup_scrap = txteTouch_parameters_max_start_up_scrap.Text
            Else
                strerror &= tlFensavo.Tl(565) & " = 1" & vbCrLf
                max_startup_scrap = 50
            End If
            If IsNumeric(txteTouch_parameters_divide_cycle.Text) Then
                divide_cycle_factor = txteTouch_parameters_divide_cycle.Text
            Else
                strerror &= tlFensavo.Tl(769) & " = 1" & vbCrLf
                divide_cycle_factor = 1
            End If
            If IsNumeric(txteTouch_parameters_status_intervall.Text) Then
                If CInt(txteTouch_parameters_status_intervall.Text) < 1 Then
                    status_intervall = 1
                Else
                    status_intervall = CInt(txteTouch_parameters_status_intervall.Text)
                End If
            Else
                strerror &= tlFensavo.Tl(558) & " = 60" & vbCrLf
                status_intervall = 60
            End If
            strTmp = cmbeTouch_parameters_status_method.Text
            If strTmp <> "" Then
                status_method = strTmp
            Else
                strerror &= tlFensavo.Tl(557) & " = 60" & vbCrLf
                status_method = "WS"
            End If

            If cbxeTouch_parameters_materiel_control.Checked Then
                materiel_control = True
            Else
                materiel_control = False
            End If
            If cbxeTouch_parameters_cavities_control.Checked Then
                cavities_control = True
            Else
                cavities_control = False
            End If

            lang_code = "SWE"
            If Not cmbeTouch_parameters_lang_code.SelectedItem Is Nothing Then
                Dim x As TextToValue = CType(cmbeTouch_parameters_lang_code.SelectedItem, TextToValue)
                If x IsNot Nothing Then
                    lang_code = x.value
                End If
            End If
            If IsNumeric(txteTouch_parameters_locations.Text) Then
                locations = CInt(txteTouch_parameters_locations.Text)
                If locations = 1 Then
                    locations = 0
                End If
            Else
                strerror &= tlFensavo.Tl(681) & " = 0" & vbCrLf
                locations = 0
            End If
            If IsNumeric(txteTouch_parameters_max_cavities.Text) Then
                max_cavities = CInt(txteTouch_parameters_max_cavities.Text)
            Else
                strerror &= tlFensavo.Tl(740) & " = 99" & vbCrLf
                max_cavities = 99
            End If
            consumption_tool_cabin = get_value_in_combobox(cmbeTouch_parameters_consumption_tool_cabin)
            If consumption_tool_cabin = tlFensavo.Tl(833) Then consumption_tool_cabin = "-"
            If consumption_tool_cabin = "" Then consumption_tool_cabin = "-"

            If cbxeTouch_parameters_consumption_tool.Checked Then
                tool_consumption = True
            Else
                tool_consumption = False
            End If
            If cbxeTouch_parameters_manual_machine.Checked Then
                manual_machine = True
            Else
                manual_machine = False
            End If
            If cbxeTouch_parameters_no_order_calendar_time.Checked Then
                no_order_calendar_time = True
            Else
                no_order_calendar_time = False
            End If
            If cbxeTouch_parameters_pallet_flag_scrap.Checked Then
                pallet_flag_scrap = True
            Else
                pallet_flag_scrap = False
            End If
            pallet_flag_print = cmbeTouch_parameters_pallet_flag_print.Text
            If pallet_flag_print <> "" Then
                For iPrinter As Integer = 0 To Printer_name.Length - 1
                    If pallet_flag_print = Printer_name(iPrinter) Then
                        pallet_flag_printer = CStr(Printer_no(iPrinter))
                        Exit For
                    End If
                Next
            Else
                pallet_flag_printer = pallet_flag_print
            End If


            pallet_flag_scrap_code = get_value_in_combobox(cmbeTouch_parameters_pallet_flag_scrap_code)
            If cbxeTouch_parameters_warning_uncoded_stops.Checked Then
                warning_uncoded_stops = True
            Else
                warning_uncoded_stops = False
            End If
            machine_trace_folder = txteTouch_parameters_machine_trace_folder.Text.Replace("'", "''")
            If cbxeTouch_parameters_automatic_print_op_card.Checked Then
                automatic_print_op_card = True
            Else
                automatic_print_op_card = False
            End If
            [friend] = get_value_in_combobox(cmbeTouch_parameters_friend)
            scrap_transaction = get_value_in_combobox(cmbeTouch_parameters_scrap_transaction)
            predefined_stop_reason = get_value_in_combobox(cmbeTouch_parameters_predefined_stop_reason)
            If cmbeTouch_parameters_stop_order_code.Text <> "" Then
                stop_order_code = get_value_in_combobox(cmbeTouch_parameters_stop_order_code)
            Else
                stop_order_code = ""
            End If
            default_group_by = get_value_in_combobox(cmbeTouch_parameters_default_group_by)
            menu_size = txteTouch_parameters_menu_size.Text
            If Not IsNumeric(menu_size) Then
                strerror &= tlFensavo.Tl(1505) & " = 40" & vbCrLf
                menu_size = "40"
            End If
            internal_activity_user = get_value_in_combobox(cmbeTouch_parameters_internal_activity_user)
            If internal_activity_user = tlFensavo.Tl(580) Then internal_activity_user = ""
            If IsNumeric(txteTouch_parameters_max_manual_qty.Text) Then
                max_manual_qty = CInt(txteTouch_parameters_max_manual_qty.Text)
            Else
                max_manual_qty = 0
            End If
            forced_hidden_part_categories_SF53 = txtForced_hidden_part_categories_SF53.Text.Replace("'", "''")
            material_restock_code = txteTouch_parameters_material_restock_code.Text.Replace("'", "''")

            If Trim(txteTouch_parameters_scrap_report_heading.Text) <> "" Then
                scrap_report_heading = txteTouch_parameters_scrap_report_heading.Text.Replace("'", "''")
            Else
                scrap_report_heading = ""
            End If
            If Trim(txteTouch_parameters_qty_report_heading.Text) <> "" Then
                qty_report_heading = txteTouch_parameters_qty_report_heading.Text.Replace("'", "''")
            Else
                qty_report_heading = ""
            End If

            If Trim(txteTouch_parameters_overreporting_allowed_pct.Text) <> "" Then
                If IsNumeric(txteTouch_parameters_overreporting_allowed_pct.Text) Then
                    allowed_over_qty_percent = txteTouch_parameters_overreporting_allowed_pct.Text.Replace(",", ".")
                Else
                    allowed_over_qty_percent = "0"
                End If
            Else
                allowed_over_qty_percent = "0"
            End If

            Try
                default_smartslide = CType(cbxDefault_smart_slide.SelectedItem, TextToValue).value
            Catch
                default_smartslide = "<none>"
            End Try


            If Trim(IsNumeric(txtMark_order_red_percent.Text)) Then
                mark_order_red_percent = txtMark_order_red_percent.Text
            Else
                mark_order_red_percent = 90
            End If
            Try
                label_layout_name = txtLabel_layout_name.Text.Replace("'", "''")
            Catch
                label_layout_name = ""
            End Try
            Dim document_printer As String = Trim(cbxeTouch_parameters_document_printer.Text)
            Try
                If cbxeTouch_DB_homepage.SelectedItem Is Nothing = False Then
                    sf231_dashboard_name = CType(cbxeTouch_DB_homepage.SelectedItem, TextToValue).value
                Else
                    sf231_dashboard_name = ""
                End If
            Catch
                sf231_dashboard_name = ""
            End Try
            Try
                pallet_flag_printer2 = cbxPalletflag_printer_2.Text.Trim()
            Catch
                pallet_flag_printer2 = ""
            End Try
            Try
                inteTouch_parameters_layout = CType(cmbeTouch_parameters_layout.SelectedItem, TextToID).ID
            Catch
                inteTouch_parameters_layout = -1
            End Try
            Dim prepare_code_beyond_planned As String
            Try
                prepare_code_beyond_planned = CType(cmbeTouch_parameters_prepare_code_beyond.SelectedItem, TextToValue).value
            Catch
                prepare_code_beyond_planned = "-"
            End Try

            Dim label_layout As Integer
            Try
                label_layout = CType(cmbeTouch_parameters_label_layout.SelectedItem, TextToID).ID
            Catch
                label_layout = -1
            End Try
            If create_new Then
                strSQL = "insert into object_touch_parameters (company_id, company_key, machine_id, log_enable, auto_start, IP_fensavo_collector, multi_orders, ort_code, unique_stop_reasons, prepare_code, prepare_text, green_card_printer, red_card_printer, first_piece_control, first_piece_code, scarp_code_setup, special_function1, special_function2, special_function3, special_function4, special_function5, max_startup_scrap, order_qty_calc, stopreason_by_group, status_method, status_intervall, int_code_on_op_end, materiel_control, ask_for_cavities, enter_good, enter_scrap, printer_option, lang_code, machine_eff_calendar, start_order_stop_reason, locations, max_cavities, divide_cycle_factor, consumption_tool_cabin, tool_consumption, manual_machine, no_order_calendar_time, pallet_flag_scrap, pallet_flag_scrap_code, pallet_flag_printer, warning_uncoded_stops, machine_trace_folder, automatic_print_op_card, friend, scrap_transaction, predefined_stop_reason, stop_order_code, default_group_by, special_function6, special_function7, special_function8, special_function9, special_function10, special_function11, " &
                    "special_function12, special_function13, special_function14, special_function15, special_function16, special_function17, special_function18, special_function19, special_function20, menu_size, internal_activity_user, max_manual_qty, forced_hidden_part_categories_SF53, material_restock_code, scrap_report_heading, qty_report_heading, default_smartslide, allowed_over_qty_percent, mark_order_red_percent, document_printer, label_layout_name, sf231_dashboard_name, pallet_flag_printer2, layout, prepare_code_beyond_planned, op_card_printer, label_layout) values ('" & StrCompany_id &
                    "', '" & StrCompany_key &
                    "', '" & machine_id &
                    "', '" & log_enable &
                    "', '" & auto_start &
                    "', '" & IP_fensavo_collector &
                    "', '" & multi_orders &
                    "', '" & ort_code &
                    "', '" & unique_stop_reasons &
                    "', '" & prepare_code &
                    "', '" & prepare_text &
                    "', '" & green_card_printer &
                    "', '" & red_card_printer &
                    "', '" & first_piece_control &
                    "','" & first_piece_code &
                    "', '" & scrap_code_setup &
                    "', " & special_function1 &
                    ", " & special_function2 &
                    ", " & special_function3 &
                    ", " & special_function4 &
                    ", " & special_function5 &
                    ", " & max_startup_scrap &
                    ", " & order_qty_calc &
                    ", '" & stopreason_by_group &
                    "', '" & status_method &
                    "', " & status_intervall &
                    ", '" & int_code_on_op_end &
                    "', '" & materiel_control &
                    "', '" & cavities_control &
                    "', '" & enter_good &
                    "', '" & enter_scrap &
                    "', '" & printer_option &
                    "', '" & lang_code &
                    "', '" & machine_eff_calendar &
                    "', '" & start_order_stop_reason &
                    "', " & locations &
                    ", " & max_cavities &
                    ", " & divide_cycle_factor.ToString(CultureInfo.InvariantCulture) &
                    ", '" & consumption_tool_cabin &
                    "', '" & tool_consumption &
                    "', '" & manual_machine &
                    "', '" & no_order_calendar_time &
                    "', '" & pallet_flag_scrap &
                    "', '" & pallet_flag_scrap_code &
                    "', " & IIf(String.IsNullOrEmpty(pallet_flag_printer), "Null", "'" & pallet_flag_printer & "'") &
                    ", '" & warning_uncoded_stops &
                    "', '" & machine_trace_folder &
                    "', '" & automatic_print_op_card &
                    "', '" & [friend] &
                    "', '" & scrap_transaction &
                    "', '" & predefined_stop_reason &
                    "', '" & stop_order_code &
                    "', '" & default_group_by &
                    "', " & special_function6 &
                    ", " & special_function7 &
                    ", " & special_function8 &
                    ", " & special_function9 &
                    ", " & special_function10 &
                    ", " & special_function11 &
                    ", " & special_function12 &
                    ", " & special_function13 &
                    ", " & special_function14 &
                    ", " & special_function15 &
                    ", " & special_function16 &
                    ", " & special_function17 &
                    ", " & special_function18 &
                    ", " & special_function19 &
                    ", " & special_function20 &
                    ", '" & menu_size &
                    "', '" & internal_activity_user &
                    "', " & max_manual_qty &
                    ", '" & forced_hidden_part_categories_SF53 &
                    "', '" & material_restock_code &
                    "', '" & scrap_report_heading &
                    "', '" & qty_report_heading &
                    "', " & IIf(default_smartslide.Equals("<none>"), "NULL", "'" & default_smartslide & "'") &
                    ", " & allowed_over_qty_percent &
                    ", " & mark_order_red_percent.ToString &
                    ", '" & document_printer &
                    "', '" & label_layout_name &
                    "', '" & sf231_dashboard_name &
                    "', '" & pallet_flag_printer2 &
                    "', '" & inteTouch_parameters_layout &
                    "', " & IIf(prepare_code_beyond_planned = "-", "NULL", "'" & prepare_code_beyond_planned & "'") &
                    ",'" & op_card_printer & "', " & label_layout & ")"
            Else
                ' The form has no boxes for the special functions, so they keep the values of the
                ' row being edited.
                For Each drParameters As DataRow In CType(gcEtouch_parameters.DataSource, DataTable).Select("record_no = " & intRecord_no)
                    special_function1 = IIf(IsDBNull(drParameters("special_function1")), 0, drParameters("special_function1"))
                    special_function2 = IIf(IsDBNull(drParameters("special_function2")), 0, drParameters("special_function2"))
                    special_function3 = IIf(IsDBNull(drParameters("special_function3")), 0, drParameters("special_function3"))
                    special_function4 = IIf(IsDBNull(drParameters("special_function4")), 0, drParameters("special_function4"))
                    special_function5 = IIf(IsDBNull(drParameters("special_function5")), 0, drParameters("special_function5"))
                    special_function6 = IIf(IsDBNull(drParameters("special_function6")), 0, drParameters("special_function6"))
                    special_function7 = IIf(IsDBNull(drParameters("special_function7")), 0, drParameters("special_function7"))
                    special_function8 = IIf(IsDBNull(drParameters("special_function8")), 0, drParameters("special_function8"))
                    special_function9 = IIf(IsDBNull(drParameters("special_function9")), 0, drParameters("special_function9"))
                    special_function10 = IIf(IsDBNull(drParameters("special_function10")), 0, drParameters("special_function10"))
                    special_function11 = IIf(IsDBNull(drParameters("special_function11")), 0, drParameters("special_function11"))
                    special_function12 = IIf(IsDBNull(drParameters("special_function12")), 0, drParameters("special_function12"))
                    special_function13 = IIf(IsDBNull(drParameters("special_function13")), 0, drParameters("special_function13"))
                    special_function14 = IIf(IsDBNull(drParameters("special_function14")), 0, drParameters("special_function14"))
                    special_function15 = IIf(IsDBNull(drParameters("special_function15")), 0, drParameters("special_function15"))
                    special_function16 = IIf(IsDBNull(drParameters("special_function16")), 0, drParameters("special_function16"))
                    special_function17 = IIf(IsDBNull(drParameters("special_function17")), 0, drParameters("special_function17"))
                    special_function18 = IIf(IsDBNull(drParameters("special_function18")), 0, drParameters("special_function18"))
                    special_function19 = IIf(IsDBNull(drParameters("special_function19")), 0, drParameters("special_function19"))
                    special_function20 = IIf(IsDBNull(drParameters("special_function20")), 0, drParameters("special_function20"))
                Next
                strSQL = "update object_touch_parameters SET machine_id = '" & machine_id &
                    "', log_enable = '" & log_enable &
                    "', auto_start = '" & auto_start &
                    "', IP_fensavo_collector = '" & IP_fensavo_collector &
                    "',	multi_orders = '" & multi_orders &
                    "', ort_code = '" & ort_code &
                    "', unique_stop_reasons = '" & unique_stop_reasons &
                    "', prepare_code = '" & prepare_code &
                    "',  prepare_text = '" & prepare_text &
                    "', green_card_printer = '" & green_card_printer &
                    "', red_card_printer = '" & red_card_printer &
                    "', first_piece_control = '" & first_piece_control &
                    "', first_piece_code = '" & first_piece_code &
                    "', scarp_code_setup = '" & scrap_code_setup &
                    "', special_function1 = " & special_function1 &
                    ", special_function2 = " & special_function2 &
                    ", special_function3 = " & special_function3 &
                    ", special_function4 = " & special_function4 &
                    ", special_function5 = " & special_function5 &
                    ", max_startup_scrap = " & max_startup_scrap &
                    ", order_qty_calc = " & order_qty_calc &
                ", stopreason_by_group = '" & stopreason_by_group &
                    "', status_method = '" & status_method &
                    "', status_intervall = " & status_intervall &
                    ", int_code_on_op_end = '" & int_code_on_op_end &
                    "', materiel_control = '" & materiel_control &
                    "', ask_for_cavities = '" & cavities_control &
                    "', enter_good = '" & enter_good &
                    "', enter_scrap = '" & enter_scrap &
                    "', printer_option = '" & printer_option &
                    "', lang_code = '" & lang_code &
                    "', machine_eff_calendar = '" & machine_eff_calendar &
                    "', start_order_stop_reason = '" & start_order_stop_reason &
                    "', locations = " & locations &
                    ", max_cavities = " & max_cavities &
                    ", divide_cycle_factor = " & divide_cycle_factor.ToString(CultureInfo.InvariantCulture) &
                    ", consumption_tool_cabin = '" & consumption_tool_cabin &
                    "', tool_consumption = '" & tool_consumption &
                    "', manual_machine = '" & manual_machine &
                    "', no_order_calendar_time = '" & no_order_calendar_time &
                    "', pallet_flag_scrap = '" & pallet_flag_scrap &
                    "', pallet_flag_scrap_code = '" & pallet_flag_scrap_code &
                    "', pallet_flag_printer = " & IIf(String.IsNullOrEmpty(pallet_flag_printer), "NULL", "'" & pallet_flag_printer & "'") &
                ", warning_uncoded_stops = '" & warning_uncoded_stops &
                    "', machine_trace_folder = '" & machine_trace_folder &
                    "', automatic_print_op_card = '" & automatic_print_op_card &
                    "', friend = '" & [friend] &
                    "', scrap_transaction = '" & scrap_transaction &
                    "', predefined_stop_reason = '" & predefined_stop_reason &
                    "', stop_order_code = '" & stop_order_code &
                    "', default_group_by = '" & default_group_by &
                    "', special_function6 = " & special_function6 &
                    ", special_function7 = " & special_function7 &
                    ", special_function8 = " & special_function8 &
                    ", special_function9 = " & special_function9 &
                    ", special_function10 = " & special_function10 &
                    ", special_function11 = " & special_function11 &
                    ", special_function12 = " & special_function12 &
                    ", special_function13 = " & special_function13 &
                    ", special_function14 = " & special_function14 &
                    ", special_function15 = " & special_function15 &
                    ", special_function16 = " & special_function16 &
                    ", special_function17 = " & special_function17 &
                    ", special_function18 = " & special_function18 &
                    ", special_function19 = " & special_function19 &
                    ", special_function20 = " & special_function20 &
                    ", menu_size = '" & menu_size &
                    "', internal_activity_user = '" & internal_activity_user &
                    "', max_manual_qty = " & max_manual_qty &
                    ",  forced_hidden_part_categories_SF53 = '" & forced_hidden_part_categories_SF53 &
                    "', material_restock_code = '" & material_restock_code &
                    "', scrap_report_heading = '" & scrap_report_heading &
                    "', qty_report_heading = '" & qty_report_heading &
                    "', default_smartslide = " & IIf(default_smartslide.Equals("<none>"), "NULL", "'" & default_smartslide & "'") &
                    ", allowed_over_qty_percent = " & allowed_over_qty_percent &
                    ", mark_order_red_percent = " & mark_order_red_percent &
                    ", document_printer = '" & document_printer &
                    "', label_layout_name = '" & label_layout_name &
                    "', sf231_dashboard_name = '" & sf231_dashboard_name &
                    "', pallet_flag_printer2 = '" & pallet_flag_printer2 &
                    "', layout = '" & inteTouch_parameters_layout &
                    "', prepare_code_beyond_planned = " & IIf(prepare_code_beyond_planned = "-", "NULL", "'" & prepare_code_beyond_planned & "'") &
                    ", op_card_printer = '" & op_card_printer &
                    "', label_layout = " & label_layout &
                    "  WHERE record_no = " & intRecord_no
            End If

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            strInfo = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)
            If Len(Trim(strerror)) > 0 Then
                MsgBox(tlFensavo.Tl(2190) & vbCrLf & strerror, MsgBoxStyle.Information, "Fensavo Client - Admin")
            End If
            If strInfo <> "OK" Then
                error_number(strInfo)
                bolret = False
            Else
                If objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "", "", intRecord_no, machine_id, "UpdateEtouchParameters") Then
                    'move on
                Else
                    logg("frmAdmin, save_eTouch_parameters, failed creating event indicating eTouch_parameter-update for machine [" & machine_id & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            End If

        Catch ex As Exception
            logg("Error save_eTouch_parameters, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_eTouch_parameters", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            bolret = False
        End Try

        Return bolret
    End Function
End Class
