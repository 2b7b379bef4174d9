' Copies the settings of the process-value row selected in the gvProcess_values grid into the
' editors of the admin form when btnProcess_values_edit is clicked, so they can be viewed and
' changed. Each column is read from the grid's DataRow, a DBNull is replaced by a default, and the
' result goes to a text box, checkbox, combo box, colour picker or numeric editor. Most reads sit
' in their own Try, so a missing column or a failed conversion resets only that editor. Reads
' outside such a block end the whole load in the outer handler, which logs the error and reports
' it to Bugsnag. The handler returns nothing; its results are the control states plus the variable
' intProcess_value_sql_record_link.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Text
Imports Google.Apis
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Menu


Partial Public Class frmAdmin
	Inherits DevExpress.XtraEditors.XtraForm

	''' <summary>
	''' Fills every editor from the first selected grid row, working from top to bottom. The order
	''' matters in two places. The value-group combo box is assigned twice, and the later text
	''' assignment runs last. The activity limit boxes are cleared only after they and the activity
	''' combo box have been loaded. When a read that has no local Try fails, the load stops there,
	''' and every editor below it keeps whatever it showed before the click.
	''' </summary>
	Private Sub btnProcesss_values_edit_Click(sender As Object, e As EventArgs) Handles btnProcess_values_edit.Click
		Try


			' Only the first entry of GetSelectedRows is used. If that array is empty, indexing
			' element 0 throws, and the outer Catch logs it before any editor is touched.
			Dim dr As DataRow = gvProcess_values.GetDataRow(gvProcess_values.GetSelectedRows()(0))
			' Holds the raw process_log_method text until it is turned into the combo-box key "1",
			' "2" or "".
			Dim logging_method = ""

			' When GetDataRow gives no row, nothing below runs and every editor keeps its previous
			' content.
			If Not IsNothing(dr) Then
				' These locals take converted values first, so that a failed Boolean or string
				' conversion can fall back to a default before the control is set.
				Dim change_on_bad_quality As Boolean
				Dim enable_narrow_logging As Boolean
				Dim collector_counter_value As String
				Dim opc_item_log_trigger As String
				Dim stop_reason_for_trigger As String
				Dim collector_io_value As String
				Dim color_value As String

				Try
					' IIf evaluates both branches, so the column is read even when it holds
					' DBNull. A missing column throws from either read, and the Catch clears the
					' link box.
					txtProcess_value_data_collection_CPCPK_record_link.Text = IIf(IsDBNull(dr.Item("cpk_record_link")), "", dr.Item("cpk_record_link"))
				Catch ex As Exception
					txtProcess_value_data_collection_CPCPK_record_link.Text = ""
				End Try

				Try
					' The flag is compared as the text "1". On failure the checkbox is left
					' unchecked.
					cbxScrap_cycle.CheckState = IIf(dr.Item("scrap_cycle") = "1", CheckState.Checked, CheckState.Unchecked)
				Catch ex As Exception
					cbxScrap_cycle.CheckState = CheckState.Unchecked
				End Try

				Try
					' The minimum and maximum time-between-changes values are assigned with no
					' DBNull check. A null cannot convert to String, so the Catch leaves the box
					' empty, and the same happens when the column is missing.
					txtProcess_value_value_min_time_between_changes.Text = dr.Item("time_between_changes_minimum_value")
				Catch ex As Exception
					txtProcess_value_value_min_time_between_changes.Text = ""
				End Try

				Try
					txtProcess_value_value_max_time_between_changes.Text = dr.Item("time_between_changes_maximum_value")
				Catch ex As Exception
					txtProcess_value_value_max_time_between_changes.Text = ""
				End Try

				Try
					' The subscription expression is handled the same way: a null or missing
					' column shows an empty editor instead of stopping the load.
					teProcess_value_data_collection_formula_formula.Text = dr.Item("subscription_expression")
				Catch ex As Exception
					teProcess_value_data_collection_formula_formula.Text = ""
				End Try

				Try
					' The column value itself is the IIf condition, so it must convert to Boolean.
					' A DBNull cannot convert, so a null value ends up unchecked through the
					' Catch.
					cbUse_websockets.CheckState = IIf(dr.Item("send_to_websocket"), CheckState.Checked, CheckState.Unchecked)
				Catch ex As Exception
					cbUse_websockets.CheckState = CheckState.Unchecked
				End Try

				Try
					' Each static limit is read in its own Try, from the upper reasonable limit
					' down to the lower reasonable limit. A null or missing column therefore
					' clears only the box concerned, not its neighbours.
					txtProcess_values_upper_reasonable_limit.Text = dr.Item("static_upper_reasonable_limit")
				Catch ex As Exception
					txtProcess_values_upper_reasonable_limit.Text = ""
				End Try

				Try
					txtProcess_values_upper_limit.Text = dr.Item("static_upper_limit")
				Catch ex As Exception
					txtProcess_values_upper_limit.Text = ""
				End Try
				Try
					txtProcess_values_nominal_value.Text = dr.Item("static_nominal_value")
				Catch ex As Exception
					txtProcess_values_nominal_value.Text = ""
				End Try
				Try
					txtProcess_values_lower_limit.Text = dr.Item("static_lower_limit")
				Catch ex As Exception
					txtProcess_values_lower_limit.Text = ""
				End Try
				Try
					txtProcess_values_lower_reasonable_limit.Text = dr.Item("static_lower_reasonable_limit")
				Catch ex As Exception
					txtProcess_values_lower_reasonable_limit.Text = ""
				End Try


				Try
					' The colour pickers receive the stored text unchanged, and a failed read
					' clears only the picker concerned.
					cpUpper_reasonable_limit_color.Text = dr.Item("static_upper_reasonable_limit_color")
				Catch ex As Exception
					cpUpper_reasonable_limit_color.Text = ""
				End Try


				Try
					cpUpper_limit_color.Text = dr.Item("static_upper_limit_color")
				Catch ex As Exception
					cpUpper_limit_color.Text = ""
				End Try

				Try
					' If the read fails, the colour picker is cleared.
					cpLower_limit_color.Text = dr.Item("static_lower_limit_color")
				Catch ex As Exception
					cpLower_limit_color.Text = ""
				End Try

				Try
					cpLower_reasonable_limit_color.Text = dr.Item("static_lower_reasonable_limit_color")
				Catch ex As Exception
					cpLower_reasonable_limit_color.Text = ""
				End Try

				' From here down to the custom subscription rate, most reads have no local Try. A
				' missing column or a failed conversion in this stretch jumps to the outer
				' handler, and every editor after it is skipped for this row.
				txtProcess_values_process_value_username.Text = IIf(IsDBNull(dr.Item("process_value_username")), "", dr.Item("process_value_username"))
				txtProcess_values_process_value_password.Text = IIf(IsDBNull(dr.Item("process_value_password")), "", dr.Item("process_value_password"))

				txtProcess_values_number.Text = IIf(IsDBNull(dr.Item("parameter_number")), "", dr.Item("parameter_number"))
				txtProcess_values_name.Text = IIf(IsDBNull(dr.Item("parameter_name")), "", dr.Item("parameter_name"))

				txtProcess_values_OPC_server.Text = IIf(IsDBNull(dr.Item("OPC_server")), "", dr.Item("OPC_server"))
				txtProcess_values_OPC_item.Text = IIf(IsDBNull(dr.Item("OPC_item")), "", dr.Item("OPC_item"))
				txtProcess_values_opc_server_class.Text = IIf(IsDBNull(dr.Item("opc_server_class")), "", dr.Item("opc_server_class"))
				txtProcess_values_process_db_name.Text = IIf(IsDBNull(dr.Item("process_db_name")), "", dr.Item("process_db_name"))
				txtProcess_values_table_name.Text = IIf(IsDBNull(dr.Item("process_table_name")), "", dr.Item("process_table_name"))
				txtProcess_values_field_name.Text = IIf(IsDBNull(dr.Item("process_field_name")), "", dr.Item("process_field_name"))
				txtProcess_values_date_field.Text = IIf(IsDBNull(dr.Item("process_date_field")), "", dr.Item("process_date_field"))
				txtProcess_values_field_name_name.Text = IIf(IsDBNull(dr.Item("process_field_name_name")), "", dr.Item("process_field_name_name"))
				txtProcess_values_fieldname_process_value.Text = IIf(IsDBNull(dr.Item("process_field_value_name")), "", dr.Item("process_field_value_name"))


				tbxCollector_io_high_from_value.Text = IIf(IsDBNull(dr.Item("collector_io_high_from_value")), "", dr.Item("collector_io_high_from_value"))
				tbxCollector_io_high_to_value.Text = IIf(IsDBNull(dr.Item("collector_io_high_to_value")), "", dr.Item("collector_io_high_to_value"))
				' The log method is kept in a local instead of a control, because the combo box
				' expects a key and not the stored word.
				logging_method = IIf(IsDBNull(dr.Item("process_log_method")), "", dr.Item("process_log_method"))

				tbxProcess_values_fieldname_numeric_id.Text = IIf(IsDBNull(dr.Item("numericid_field_name")), "", dr.Item("numericid_field_name"))
				tbxProcess_values_fieldname_quality.Text = IIf(IsDBNull(dr.Item("quality_field_name")), "", dr.Item("quality_field_name"))

				' The bad-quality value is shown as text and is blank when null.
				tbxValue_on_bad_quality.Text = IIf(IsDBNull(dr.Item("bad_quality_value")), "", dr.Item("bad_quality_value"))
				Try
					' Only the chosen IIf branch is assigned. A stored value that does not convert
					' to Boolean fails here, and the Catch turns it into False before the checkbox
					' is set.
					change_on_bad_quality = IIf(IsDBNull(dr.Item("change_on_bad_quality")), False, dr.Item("change_on_bad_quality"))
				Catch ex As Exception
					change_on_bad_quality = False
				End Try

				cbxChange_on_bad_quality.Checked = change_on_bad_quality
				' The machine id is handed to choose_value_in_combobox, with "" in place of
				' DBNull. How the item is matched is decided inside that helper.
				choose_value_in_combobox(cbxProcess_values_machine_id, IIf(IsDBNull(dr.Item("machine_id")), "", dr.Item("machine_id")))
				Try
					' This first assignment uses the raw value, and its exception is ignored. The
					' same combo box is assigned again further down, as text with a "-1" fallback,
					' and that assignment runs after this one.
					cbxProcess_values_value_group.SelectedItem = dr.Item("process_value_group_record_link")
				Catch ex As Exception

				End Try

				' Translates the stored word into the combo-box key, ignoring case. For example,
				' "Wide" becomes "1", "NARROW" becomes "2", and anything else, including an empty
				' or null value, becomes "".
				If UCase(logging_method) = "WIDE" Then
					logging_method = "1"
				ElseIf UCase(logging_method) = "NARROW" Then
					logging_method = "2"
				Else
					logging_method = ""
				End If

				choose_value_in_combobox(cbxProcess_values_logging_method, logging_method)
				' The OPC type is passed to the same helper, with "" for null.
				choose_value_in_combobox(cbxProcess_values_opc_type_value, IIf(IsDBNull(dr.Item("opc_type")), "", dr.Item("opc_type")))

				' When the column is null, the number of decimals defaults to "2" and the record
				' number defaults to "-1".
				txtProcess_values_no_of_decimals_value.Text = IIf(IsDBNull(dr.Item("no_of_decimals")), "2", dr.Item("no_of_decimals"))
				txtProcess_values_record_no.Text = IIf(IsDBNull(dr.Item("record_no")), "-1", dr.Item("record_no"))

				Try
					' A null enables narrow logging. A value that cannot convert to Boolean also
					' ends up True through the Catch.
					enable_narrow_logging = IIf(IsDBNull(dr.Item("enable_narrow_logging")), True, dr.Item("enable_narrow_logging"))
				Catch ex As Exception
					enable_narrow_logging = True
				End Try

				cbxEnable_narrow_logging.Checked = enable_narrow_logging
				' The interval is passed as text, and a null becomes "60". A missing column here
				' is not caught locally.
				cbxNarrow_logging_intervall_seconds.SelectedItem = IIf(IsDBNull(dr.Item("narrow_logging_interval_seconds")), "60", dr.Item("narrow_logging_interval_seconds").ToString)

				' A null reads as "0", and any other value is trimmed. On DBNull, ToString gives
				' an empty string, so the unused IIf branch does not throw. Both "0" and "None"
				' are then replaced by "-1": " 0 " and "None" select "-1", while " 12 " selects
				' "12".
				collector_counter_value = IIf(IsDBNull(dr.Item("collector_counter_value")), "0", dr.Item("collector_counter_value").ToString.Trim)

				If collector_counter_value = "None" Or collector_counter_value = "0" Then
					collector_counter_value = "-1"
				End If

				cbxCollector_counter_value.SelectedItem = collector_counter_value
				' The IO value follows the same rule: null or "0" or "None" selects "-1", and
				' anything else selects the trimmed text.
				collector_io_value = IIf(IsDBNull(dr.Item("collector_io_value")), "0", dr.Item("collector_io_value").ToString.Trim)

				If collector_io_value = "None" Or collector_io_value = "0" Then
					collector_io_value = "-1"
				End If

				cbxCollector_io_value.SelectedItem = collector_io_value
				Try
					' A null is treated as "on". The check below compares lower-cased text, so
					' "ON" or "On" checks the box, while "off" or any other text leaves it
					' unchecked.
					opc_item_log_trigger = IIf(IsDBNull(dr.Item("opc_item_log_trigger")), "on", dr.Item("opc_item_log_trigger"))
				Catch ex As Exception
					opc_item_log_trigger = "on"
				End Try

				cbxOpc_item_log_trigger.Checked = IIf(opc_item_log_trigger.ToLower = "on", True, False)
				' The lower and upper OPC trigger bounds are shown as text and are blank when
				' null.
				tbxOpc_item_log_trigger_lower.Text = IIf(IsDBNull(dr.Item("opc_item_log_trigger_lower")), "", dr.Item("opc_item_log_trigger_lower"))
				tbxOpc_item_log_trigger_upper.Text = IIf(IsDBNull(dr.Item("opc_item_log_trigger_upper")), "", dr.Item("opc_item_log_trigger_upper"))

				tbxTrigger_stop_reason_value.Text = IIf(IsDBNull(dr.Item("trigger_stop_reason_value")), "", dr.Item("trigger_stop_reason_value"))

				' The stop reason is selected by its stored text, and a null selects "".
				stop_reason_for_trigger = IIf(IsDBNull(dr.Item("stop_reason_for_trigger")), "", dr.Item("stop_reason_for_trigger"))
				cbxStop_reason_for_trigger.SelectedItem = stop_reason_for_trigger
				Dim machine_log_trigger1 As Boolean = False

				Try
					' On null, the IIf gives "", which cannot convert to Boolean, so the Catch
					' leaves the flag False. A stored True or False converts normally.
					machine_log_trigger1 = IIf(IsDBNull(dr.Item("machine_log_trigger")), "", dr.Item("machine_log_trigger"))
				Catch ex As Exception
					machine_log_trigger1 = False
				End Try

				cbxMachine_log_trigger.Checked = machine_log_trigger1
				tbxMachine_log_trigger_lower.Text = IIf(IsDBNull(dr.Item("machine_log_trigger_lower")), "", dr.Item("machine_log_trigger_lower"))
				tbxMachine_log_trigger_upper.Text = IIf(IsDBNull(dr.Item("machine_log_trigger_upper")), "", dr.Item("machine_log_trigger_upper"))

				tbxDivide_value_by.Text = IIf(IsDBNull(dr.Item("divide_value_by")), "", dr.Item("divide_value_by"))
				' This read has no local Try. A log_on_change value that will not convert to
				' Boolean stops the load in the outer handler.
				cbxLog_on_change.Checked = IIf(IsDBNull(dr.Item("log_on_change")), False, dr.Item("log_on_change"))

				' The four alarm trigger thresholds, lower and upper with on and off levels, are
				' shown as text and are blank when null.
				tbxAlarm_trigger_lower_off.Text = IIf(IsDBNull(dr.Item("alarm_trigger_lower_off")), "", dr.Item("alarm_trigger_lower_off"))
				tbxAlarm_trigger_lower_on.Text = IIf(IsDBNull(dr.Item("alarm_trigger_lower_on")), "", dr.Item("alarm_trigger_lower_on"))
				tbxAlarm_trigger_upper_off.Text = IIf(IsDBNull(dr.Item("alarm_trigger_upper_off")), "", dr.Item("alarm_trigger_upper_off"))
				tbxAlarm_trigger_upper_on.Text = IIf(IsDBNull(dr.Item("alarm_trigger_upper_on")), "", dr.Item("alarm_trigger_upper_on"))

				' A null alarm code selects "none". Below, a null scrap reason selects "none" in
				' the same way.
				cbxAlarm_code.SelectedItem = IIf(IsDBNull(dr.Item("alarm_code_for_trigger")), "none", dr.Item("alarm_code_for_trigger"))
				tbxScrap_trigger_lower.Text = IIf(IsDBNull(dr.Item("scrap_trigger_lower")), "", dr.Item("scrap_trigger_lower"))
				tbxScrap_trigger_upper.Text = IIf(IsDBNull(dr.Item("scrap_trigger_upper")), "", dr.Item("scrap_trigger_upper"))

				cbxScrap_reason_for_trigger.SelectedItem = IIf(IsDBNull(dr.Item("scrap_reason_for_trigger")), "none", dr.Item("scrap_reason_for_trigger"))

				Try
					' A null selects "none", but a failed read selects "Default" instead.
					cbxRequested_data_type.SelectedItem = IIf(IsDBNull(dr.Item("requested_data_type")), "none", dr.Item("requested_data_type"))
				Catch ex As Exception
					cbxRequested_data_type.SelectedItem = "Default"
				End Try

				' A stored rate both ticks the checkbox and loads the editor. With no rate, the
				' checkbox is cleared and the editor shows 200. There is no local Try here, so an
				' exception while setting the value skips the rest of the load.
				If Not IsDBNull(dr.Item("custom_subscription_rate")) Then
					cbxUse_custom_subscription_rate.Checked = True
					nudCustom_subscription_rate.Value = dr.Item("custom_subscription_rate")
				Else
					cbxUse_custom_subscription_rate.Checked = False
					nudCustom_subscription_rate.Value = 200
				End If

				Try
					' The minimum time between alarms is 0 when the column is null or the read
					' fails.
					nudMin_time_between_alarm.Value = IIf(IsDBNull(dr.Item("min_time_between_alarm")), 0, dr.Item("min_time_between_alarm"))
				Catch ex As Exception
					nudMin_time_between_alarm.Value = 0
				End Try

				Try
					' This is the second and final assignment of the group. The link is passed as
					' text, and a null or a failure selects "-1".
					cbxProcess_values_value_group.SelectedItem = IIf(IsDBNull(dr.Item("process_value_group_record_link")), "-1", dr.Item("process_value_group_record_link").ToString)
				Catch ex As Exception
					cbxProcess_values_value_group.SelectedItem = "-1"
				End Try


				Try
					' A null keeps the alarm-when-not-running option enabled, and a failed read
					' also checks it.
					cbxLarm_when_not_running.Checked = IIf(IsDBNull(dr.Item("larm_when_not_running")), True, dr.Item("larm_when_not_running"))
				Catch ex As Exception
					cbxLarm_when_not_running.Checked = True
				End Try


				Try
					' A null leaves the live-data box unchecked, while a failed read checks it.
					cbxShow_in_live_data.Checked = IIf(IsDBNull(dr.Item("show_in_live_data")), False, dr.Item("show_in_live_data"))
				Catch ex As Exception
					cbxShow_in_live_data.Checked = True
				End Try


				' A null colour is passed on as "Automatic". If choose_color throws, the list
				' falls back to the text from tlFensavo.Tl(1167).
				color_value = IIf(IsDBNull(dr.Item("color")), "Automatic", dr.Item("color"))

				Try
					choose_color(Me.cmbProcess_values_livedata_color, color_value)
				Catch ex As Exception
					cmbProcess_values_livedata_color.SelectedItem = tlFensavo.Tl(1167)
				End Try


				Try
					' A null collection type, or a failed read, selects "opc".
					cbxProcess_value_collect_type.SelectedItem = IIf(IsDBNull(dr.Item("process_parameter_type")), "opc", dr.Item("process_parameter_type"))
				Catch ex As Exception
					cbxProcess_value_collect_type.SelectedItem = "opc"
				End Try

				Try
					' A process value with a null active flag is shown as active.
					cbxProcess_value_active.Checked = IIf(IsDBNull(dr.Item("active")), True, dr.Item("active"))
				Catch ex As Exception
					cbxProcess_value_active.Checked = True
				End Try

				Try
					' The compare type and its linked record are set as integers. They fall back
					' to 0 and -1 respectively when null or unreadable.
					cbxProcess_value_alarm_trigger_compare_type.SelectedItem = IIf(IsDBNull(dr.Item("alarm_trigger_compare_type")), 0, dr.Item("alarm_trigger_compare_type"))
				Catch ex As Exception
					cbxProcess_value_alarm_trigger_compare_type.SelectedItem = 0
				End Try

				Try
					cbxProcess_value_alarm_compare_process_record_link_1.SelectedItem = IIf(IsDBNull(dr.Item("alarm_trigger_compare_process_record_link_1")), -1, dr.Item("alarm_trigger_compare_process_record_link_1"))
				Catch ex As Exception
					cbxProcess_value_alarm_compare_process_record_link_1.SelectedItem = -1
				End Try


				Try
					' The SQL record link goes into a variable rather than a control, so it keeps
					' this row's value after the handler returns. -1 stands for a null or
					' unreadable link.
					intProcess_value_sql_record_link = IIf(IsDBNull(dr.Item("sql_record_link")), -1, dr.Item("sql_record_link"))
				Catch ex As Exception
					intProcess_value_sql_record_link = -1
				End Try


				Try
					Me.tbxProcess_value_sql_query.Text = IIf(IsDBNull(dr.Item("sql_query")), "", dr.Item("sql_query"))
				Catch ex As Exception
					Me.tbxProcess_value_sql_query.Text = ""
				End Try

				Try
					' The connection string and the SQL query are shown as stored, and are blank
					' when null.
					Me.txtProcess_value_sql_connection_string.Text = IIf(IsDBNull(dr.Item("connection_string")), "", dr.Item("connection_string"))
				Catch ex As Exception
					Me.txtProcess_value_sql_connection_string.Text = ""
				End Try

				Try
					' A null data source selects "Fensavo".
					Me.cbxProcess_value_sql_data_source.SelectedItem = IIf(IsDBNull(dr.Item("data_source")), "Fensavo", dr.Item("data_source"))
				Catch ex As Exception
					Me.cbxProcess_value_sql_data_source.SelectedItem = "Fensavo"
				End Try


				Try
					' The CSV field numbers and quality values are shown as text, and each is
					' blank when null or unreadable.
					Me.txtProcess_values_csv_timestamp_field_no.Text = IIf(IsDBNull(dr.Item("csv_time_stamp_field_number")), "", dr.Item("csv_time_stamp_field_number"))
				Catch ex As Exception
					Me.txtProcess_values_csv_timestamp_field_no.Text = ""
				End Try

				Try
					Me.txtProcess_values_csv_value_field_no.Text = IIf(IsDBNull(dr.Item("csv_value_field_number")), "", dr.Item("csv_value_field_number"))
				Catch ex As Exception
					Me.txtProcess_values_csv_value_field_no.Text = ""
				End Try

				Try
					Me.txtProcess_values_csv_quality_field.Text = IIf(IsDBNull(dr.Item("csv_quality_field_number")), "", dr.Item("csv_quality_field_number"))
				Catch ex As Exception
					Me.txtProcess_values_csv_quality_field.Text = ""
				End Try


				Try
					Me.txtProcess_values_csv_good_quality.Text = IIf(IsDBNull(dr.Item("csv_good_quality_value")), "", dr.Item("csv_good_quality_value"))
				Catch ex As Exception
					Me.txtProcess_values_csv_good_quality.Text = ""
				End Try


				Try
					Me.txtProcess_values_csv_scrap_quality.Text = IIf(IsDBNull(dr.Item("csv_scrap_quality_value")), "", dr.Item("csv_scrap_quality_value"))
				Catch ex As Exception
					Me.txtProcess_values_csv_scrap_quality.Text = ""
				End Try

				Try
					' The compare false and true values are plain text, blank when null.
					Me.txtProcess_values_compare_false_value.Text = IIf(IsDBNull(dr.Item("compare_false_value")), "", dr.Item("compare_false_value"))
				Catch ex As Exception
					Me.txtProcess_values_compare_false_value.Text = ""
				End Try


				Try
					Me.txtProcess_values_compare_true_value.Text = IIf(IsDBNull(dr.Item("compare_true_value")), "", dr.Item("compare_true_value"))
				Catch ex As Exception
					Me.txtProcess_values_compare_true_value.Text = ""
				End Try


				Try
					' A null selects the EQUALS member of CompareSubscriptionManager.CompareType
					' converted with CInt. A failed read selects 0.
					Me.cbxProcess_values_compare_type.SelectedItem = IIf(IsDBNull(dr.Item("compare_type")), CInt(CompareSubscriptionManager.CompareType.EQUALS), dr.Item("compare_type"))
				Catch ex As Exception
					Me.cbxProcess_values_compare_type.SelectedItem = 0
				End Try
				Try
					' The two compared process values are selected by record link, with -1
					' standing for null or unreadable.
					Me.cbxProcess_values_compare_process_value_1.SelectedItem = IIf(IsDBNull(dr.Item("compare_process_value_1_record_link")), -1, dr.Item("compare_process_value_1_record_link"))
				Catch ex As Exception
					Me.cbxProcess_values_compare_process_value_1.SelectedItem = -1
				End Try

				Try
					Me.cbxProcess_values_compare_process_value_2.SelectedItem = IIf(IsDBNull(dr.Item("compare_process_value_2_record_link")), -1, dr.Item("compare_process_value_2_record_link"))
				Catch ex As Exception
					Me.cbxProcess_values_compare_process_value_2.SelectedItem = -1
				End Try

				Try
					' The UDP address is blank when null.
					Me.txtProcess_value_udp_ip_address.Text = IIf(IsDBNull(dr.Item("udp_ip_address")), "", dr.Item("udp_ip_address"))
				Catch ex As Exception
					Me.txtProcess_value_udp_ip_address.Text = ""
				End Try

				Try
					' The UDP trust count defaults to 1.
					Me.nudProcess_values_udp_trust_count.Value = IIf(IsDBNull(dr.Item("udp_trust_count")), 1, dr.Item("udp_trust_count"))
				Catch ex As Exception
					Me.nudProcess_values_udp_trust_count.Value = 1
				End Try

				Try
					' The UDP parse type defaults to "ascii".
					Me.cmbProcess_values_udp_parse_type.SelectedItem = IIf(IsDBNull(dr.Item("udp_parse_type")), "ascii", dr.Item("udp_parse_type"))
				Catch ex As Exception
					Me.cmbProcess_values_udp_parse_type.SelectedItem = "ascii"
				End Try


				Try
					' The subscription type is passed as text, and null or failure selects "0".
					' The scrap type below follows the same rule.
					Me.cbxProcess_value_subscription_type.SelectedItem = IIf(IsDBNull(dr.Item("subscription_type")), "0", dr.Item("subscription_type").ToString)
				Catch ex As Exception
					Me.cbxProcess_value_subscription_type.SelectedItem = "0"
				End Try


				Try
					Me.cbxProcess_value_scrap_type.SelectedItem = IIf(IsDBNull(dr.Item("scrap_type")), "0", dr.Item("scrap_type").ToString)
				Catch ex As Exception
					Me.cbxProcess_value_scrap_type.SelectedItem = "0"
				End Try


				Try
					' IIf evaluates both arms, so DoubleToString also runs on a null value. Any
					' exception from it lands in the Catch, which sets the same empty text as the
					' null case. The minimum counter change below works the same way.
					Me.tbxProcess_values_max_counter_change.Text = IIf(IsDBNull(dr.Item("max_counter_change")), "", DoubleToString(dr.Item("max_counter_change")))
				Catch ex As Exception
					Me.tbxProcess_values_max_counter_change.Text = ""
				End Try

				Try
					Me.tbxProcess_values_min_counter_change.Text = IIf(IsDBNull(dr.Item("min_counter_change")), "", DoubleToString(dr.Item("min_counter_change")))
				Catch ex As Exception
					Me.tbxProcess_values_min_counter_change.Text = ""
				End Try


				Try
					' The heartbeat flag is False when null.
					Me.cbxProcess_values_is_heartbeat.Checked = IIf(IsDBNull(dr.Item("is_heartbeat")), False, dr.Item("is_heartbeat"))
				Catch ex As Exception
					Me.cbxProcess_values_is_heartbeat.Checked = False
				End Try

				Try
					' The heartbeat timeout is shown as text, blank when null.
					Me.tbxProcess_values_heartbeat_timeout.Text = IIf(IsDBNull(dr.Item("heartbeat_time_out")), "", dr.Item("heartbeat_time_out"))
				Catch ex As Exception
					Me.tbxProcess_values_heartbeat_timeout.Text = ""
				End Try

				Try
					Me.tbxProcess_value_log_on_other_value_change_value.Text = IIf(IsDBNull(dr.Item("log_on_other_value_value")), "", dr.Item("log_on_other_value_value"))
				Catch ex As Exception
					Me.tbxProcess_value_log_on_other_value_change_value.Text = ""
				End Try

				Try
					' The lookup's Text receives the other value's link, with -1 for null. The
					' cloned-value lookup further down sets EditValue instead.
					sluProcess_value_other_change_value.Text = IIf(IsDBNull(dr.Item("log_on_other_value_record_link")), -1, dr.Item("log_on_other_value_record_link"))
				Catch ex As Exception
					sluProcess_value_other_change_value.Text = -1
				End Try

				Try
					' The log-on-other-value-change flag is False when null.
					Me.cbxProcess_value_log_on_other_value_change.Checked = IIf(IsDBNull(dr.Item("log_on_other_value_change")), False, dr.Item("log_on_other_value_change"))
				Catch ex As Exception
					Me.cbxProcess_value_log_on_other_value_change.Checked = False
				End Try

				Try
					' The special function is selected as an integer, and 0 is used when null or
					' unreadable.
					Me.cbxProcess_values_special_function.SelectedItem = IIf(IsDBNull(dr.Item("special_function")), 0, dr.Item("special_function"))
				Catch ex As Exception
					Me.cbxProcess_values_special_function.SelectedItem = 0
				End Try


				Try
					' The machine status column name is blank when null.
					Me.txtProcess_value_machine_status_column_name.Text = IIf(IsDBNull(dr.Item("machine_status_column")), "", dr.Item("machine_status_column"))
				Catch ex As Exception
					Me.txtProcess_value_machine_status_column_name.Text = ""
				End Try

				Try
					' The good-quantity order link is selected as an integer, with -1 for null.
					Me.cbxProcess_value_good_qty_order_number.SelectedItem = IIf(IsDBNull(dr.Item("report_good_qty_link")), -1, dr.Item("report_good_qty_link"))
				Catch ex As Exception
					Me.cbxProcess_value_good_qty_order_number.SelectedItem = -1
				End Try


				Try
					Me.cbxProcess_value_report_good_qty.Checked = IIf(IsDBNull(dr.Item("report_good_qty")), False, dr.Item("report_good_qty"))
				Catch ex As Exception
					Me.cbxProcess_value_report_good_qty.Checked = False
				End Try

				Try
					' A null passes False to SelectedItem, while a failed read selects -1.
					Me.cbxProcess_values_interval_link.SelectedItem = IIf(IsDBNull(dr.Item("interval_process_value_link")), False, dr.Item("interval_process_value_link"))
				Catch ex As Exception
					Me.cbxProcess_values_interval_link.SelectedItem = -1
				End Try

				Try
					Me.cbxIgnore_stop_reason_on_scrap.Checked = IIf(IsDBNull(dr.Item("ignore_stop_reason_on_scrap")), False, dr.Item("ignore_stop_reason_on_scrap"))
				Catch ex As Exception
					Me.cbxIgnore_stop_reason_on_scrap.Checked = False
				End Try


				Try
					' The constant start value is shown as text, blank when null.
					Me.tbxProcess_value_constant_start_value.Text = IIf(IsDBNull(dr.Item("start_value")), "", dr.Item("start_value"))
				Catch ex As Exception
					Me.tbxProcess_value_constant_start_value.Text = ""
				End Try

				Try
					Me.cbxSet_stop_reason.Checked = IIf(IsDBNull(dr.Item("set_stop_reason")), False, dr.Item("set_stop_reason"))
				Catch ex As Exception
					Me.cbxSet_stop_reason.Checked = False
				End Try

				Try
					Me.txtStop_reason_trigger_value_process_value.Text = IIf(IsDBNull(dr.Item("stop_reason_trigger_value")), "", dr.Item("stop_reason_trigger_value"))
				Catch ex As Exception
					Me.txtStop_reason_trigger_value_process_value.Text = ""
				End Try

				Try
					Me.txtStop_reason_confirm_value_process_value.Text = IIf(IsDBNull(dr.Item("stop_reason_confirm_value")), "", dr.Item("stop_reason_confirm_value"))
				Catch ex As Exception
					Me.txtStop_reason_confirm_value_process_value.Text = ""
				End Try

				Try
					Me.txtStop_reason_stop_code_constant.Text = IIf(IsDBNull(dr.Item("stop_reason_stop_code_constant")), "", dr.Item("stop_reason_stop_code_constant"))
				Catch ex As Exception
					Me.txtStop_reason_stop_code_constant.Text = ""
				End Try


				Try
					' The stop code record link is -1 when null. The stop code constant above is
					' plain text.
					Me.cmbStop_reason_stop_code_record_link.SelectedItem = IIf(IsDBNull(dr.Item("stop_reason_stop_code_record_link")), -1, dr.Item("stop_reason_stop_code_record_link"))
				Catch ex As Exception
					Me.cmbStop_reason_stop_code_record_link.SelectedItem = -1
				End Try


				Try
					Me.cbxStop_reason_use_process_value.Checked = IIf(IsDBNull(dr.Item("stop_reason_use_process_value")), False, dr.Item("stop_reason_use_process_value"))
				Catch ex As Exception
					Me.cbxStop_reason_use_process_value.Checked = False
				End Try

				Try
					Me.cbxProcess_value_continous_stop.Checked = IIf(IsDBNull(dr.Item("continous_stop")), False, dr.Item("continous_stop"))
				Catch ex As Exception
					Me.cbxProcess_value_continous_stop.Checked = False
				End Try

				Try
					Me.cbxAdjust_with_delta_time.Checked = IIf(IsDBNull(dr.Item("adjust_with_delta_time")), False, dr.Item("adjust_with_delta_time"))
				Catch ex As Exception
					Me.cbxAdjust_with_delta_time.Checked = False
				End Try

				'cmbInternal_activity
				Try
					' The internal activity link is -1 when null or unreadable.
					Me.cmbInternal_activity.SelectedItem = IIf(IsDBNull(dr.Item("internal_activity_link")), -1, dr.Item("internal_activity_link"))
				Catch ex As Exception
					Me.cmbInternal_activity.SelectedItem = -1
				End Try

				Try
					Me.txtUpper_limit_create_activity.Text = IIf(IsDBNull(dr.Item("upper_limit_create_activity")), "", dr.Item("upper_limit_create_activity"))
				Catch ex As Exception
					Me.txtUpper_limit_create_activity.Text = ""
				End Try

				Try
					Me.txtLower_limit_create_activity.Text = IIf(IsDBNull(dr.Item("lower_limit_create_activity")), "", dr.Item("lower_limit_create_activity"))
				Catch ex As Exception
					Me.txtLower_limit_create_activity.Text = ""
				End Try

				Try
					' When the first entry of the activity list is selected, both limit boxes are
					' cleared even if the row stores limits. This has to come after the activity
					' and both limits are loaded; otherwise the stored values would overwrite the
					' clearing.
					If Me.cmbInternal_activity.SelectedIndex = 0 Then
						Me.txtLower_limit_create_activity.Text = ""
						Me.txtUpper_limit_create_activity.Text = ""
					End If
				Catch ex As Exception

				End Try

				Try
					' Both arithmetic operands and the arithmetic type use -1 when null or
					' unreadable.
					Me.cbxProcess_values_arithmetic_process_value_1.SelectedItem = IIf(IsDBNull(dr.Item("arithmetic_process_value_1_record_link")), -1, dr.Item("arithmetic_process_value_1_record_link"))
				Catch ex As Exception
					Me.cbxProcess_values_arithmetic_process_value_1.SelectedItem = -1
				End Try

				Try
					Me.cbxProcess_values_arithmetic_process_value_2.SelectedItem = IIf(IsDBNull(dr.Item("arithmetic_process_value_2_record_link")), -1, dr.Item("arithmetic_process_value_2_record_link"))
				Catch ex As Exception
					Me.cbxProcess_values_arithmetic_process_value_2.SelectedItem = -1
				End Try

				Try
					Me.cbxProcess_values_arithmetic_type.SelectedItem = IIf(IsDBNull(dr.Item("arithmetic_type")), -1, dr.Item("arithmetic_type"))
				Catch ex As Exception
					Me.cbxProcess_values_arithmetic_type.SelectedItem = -1
				End Try

				Try
					' The stop-reason interval flag is False when null. The lower and upper values
					' and the stop code prefix that follow are blank when null.
					Me.cbxUse_stop_reason_interval.Checked = IIf(IsDBNull(dr.Item("use_stop_reason_interval")), False, dr.Item("use_stop_reason_interval"))
				Catch ex As Exception
					Me.cbxUse_stop_reason_interval.Checked = False
				End Try

				Try
					Me.tbxStop_reason_lower_value.Text = IIf(IsDBNull(dr.Item("stop_reason_lower_value")), "", dr.Item("stop_reason_lower_value"))
				Catch ex As Exception
					Me.tbxStop_reason_lower_value.Text = ""
				End Try

				Try
					Me.tbxStop_reason_upper_value.Text = IIf(IsDBNull(dr.Item("stop_reason_upper_value")), "", dr.Item("stop_reason_upper_value"))
				Catch ex As Exception
					Me.tbxStop_reason_upper_value.Text = ""
				End Try

				Try
					Me.tbxStop_reason_stop_code_prefix.Text = IIf(IsDBNull(dr.Item("stop_reason_stop_code_prefix")), "", dr.Item("stop_reason_stop_code_prefix"))
				Catch ex As Exception
					Me.tbxStop_reason_stop_code_prefix.Text = ""
				End Try


				Try
					' The CSV reader folder, file format and column index are plain text, blank
					' when null.
					Me.teProcess_values_csv_reader_working_folder.Text = IIf(IsDBNull(dr.Item("csv_reader_working_folder")), "", dr.Item("csv_reader_working_folder"))
				Catch ex As Exception
					Me.teProcess_values_csv_reader_working_folder.Text = ""
				End Try

				Try
					Me.teProcess_values_csv_reader_file_format.Text = IIf(IsDBNull(dr.Item("csv_reader_file_format")), "", dr.Item("csv_reader_file_format"))
				Catch ex As Exception
					Me.teProcess_values_csv_reader_file_format.Text = ""
				End Try

				Try
					Me.teProcess_values_csv_reader_column_index.Text = IIf(IsDBNull(dr.Item("csv_reader_column_index")), "", dr.Item("csv_reader_column_index"))
				Catch ex As Exception
					Me.teProcess_values_csv_reader_column_index.Text = ""
				End Try


				Try
					' The new and old value-on-change texts are blank when null.
					Me.tbxProcess_value_value_on_change_new_value.Text = IIf(IsDBNull(dr.Item("value_on_change_new_value")), "", dr.Item("value_on_change_new_value"))
				Catch ex As Exception
					Me.tbxProcess_value_value_on_change_new_value.Text = ""
				End Try


				Try
					Me.tbxProcess_value_value_on_change_old_value.Text = IIf(IsDBNull(dr.Item("value_on_change_old_value")), "", dr.Item("value_on_change_old_value"))
				Catch ex As Exception
					Me.tbxProcess_value_value_on_change_old_value.Text = ""
				End Try

				Try
					' EditValue is set directly, to the cloned record link or to -1.
					Me.sluProcess_value_cloned_value.EditValue = IIf(IsDBNull(dr.Item("cloned_process_value_record_link")), -1, dr.Item("cloned_process_value_record_link"))
				Catch ex As Exception
					Me.sluProcess_value_cloned_value.EditValue = -1
				End Try


				Try
					' The adjust-good-quantity-order flag is False when null.
					Me.ceProcess_values_adjust_good_quantity_order.Checked = IIf(IsDBNull(dr.Item("adjust_good_quantity_order")), False, dr.Item("adjust_good_quantity_order"))
				Catch ex As Exception
					Me.ceProcess_values_adjust_good_quantity_order.Checked = False
				End Try

				Try
					cbxWrite_machine_value_on_change.Checked = IIf(IsDBNull(dr.Item("write_machine_value_on_change")), False, dr.Item("write_machine_value_on_change"))
				Catch ex As Exception
					cbxWrite_machine_value_on_change.Checked = False
				End Try

				Try
					cbxWrite_machine_value_on_change.Checked = IIf(IsDBNull(dr.Item("write_machine_value_on_change")), False, dr.Item("write_machine_value_on_change"))
				Catch ex As Exception
					cbxWrite_machine_value_on_change.Checked = False
				End Try


				Try
					' The store-previous-value flag is False when null.
					cbxStore_previous_machine_value_before_change.Checked = IIf(IsDBNull(dr.Item("store_previous_machine_value_before_change")), False, dr.Item("store_previous_machine_value_before_change"))
				Catch ex As Exception
					cbxStore_previous_machine_value_before_change.Checked = False
				End Try

				Try
					' A failed read sets the time before write to 5000.
					Me.nudTime_before_write.Value = IIf(IsDBNull(dr.Item("time_before_write")), False, dr.Item("time_before_write"))
				Catch ex As Exception
					Me.nudTime_before_write.Value = 5000
				End Try

				Try
					' The data location and the four identifier fields below are plain text, and
					' each is blank when null.
					Me.cbeWittra_data_location.Text = IIf(IsDBNull(dr.Item("wittra_data_location")), "", dr.Item("wittra_data_location"))
				Catch ex As Exception
					Me.cbeWittra_data_location.Text = ""
				End Try

				Try
					Me.teWittra_api_key.Text = IIf(IsDBNull(dr.Item("wittra_api_key")), "", dr.Item("wittra_api_key"))
				Catch ex As Exception
					Me.teWittra_api_key.Text = ""
				End Try

				Try
					Me.teWittra_device_id.Text = IIf(IsDBNull(dr.Item("wittra_device_id")), "", dr.Item("wittra_device_id"))
				Catch ex As Exception
					Me.teWittra_device_id.Text = ""
				End Try

				Try
					Me.teWittra_organization_id.Text = IIf(IsDBNull(dr.Item("wittra_organization_id")), "", dr.Item("wittra_organization_id"))
				Catch ex As Exception
					Me.teWittra_organization_id.Text = ""
				End Try

				Try
					Me.teWittra_project_id.Text = IIf(IsDBNull(dr.Item("wittra_project_id")), "", dr.Item("wittra_project_id"))
				Catch ex As Exception
					Me.teWittra_project_id.Text = ""
				End Try

				Try
					' The print-pallet flag is False when null.
					Me.cbxProcess_value_print_pallet_flag.Checked = IIf(IsDBNull(dr.Item("print_pallet_flag")), False, dr.Item("print_pallet_flag"))
				Catch ex As Exception
					Me.cbxProcess_value_print_pallet_flag.Checked = False
				End Try

				Try
					' The HTTP address, regex and credentials are plain text, blank when null.
					Me.txtHttp_address.Text = IIf(IsDBNull(dr.Item("http_address")), "", dr.Item("http_address"))
				Catch ex As Exception
					Me.txtHttp_address.Text = ""
				End Try
				Try
					Me.txtHttp_regex.Text = IIf(IsDBNull(dr.Item("http_regex")), "", dr.Item("http_regex"))
				Catch ex As Exception
					Me.txtHttp_regex.Text = ""
				End Try
				Try
					' The authorization flag is False when null.
					Me.ceHttp_use_authorization.Checked = IIf(IsDBNull(dr.Item("http_use_authorization")), False, dr.Item("http_use_authorization"))
				Catch ex As Exception
					Me.ceHttp_use_authorization.Checked = False
				End Try
				Try
					Me.txtHttp_username.Text = IIf(IsDBNull(dr.Item("http_username")), "", dr.Item("http_username"))
				Catch ex As Exception
					Me.txtHttp_username.Text = ""
				End Try
				Try
					Me.txtHttp_password.Text = IIf(IsDBNull(dr.Item("http_password")), "", dr.Item("http_password"))
				Catch ex As Exception
					Me.txtHttp_password.Text = ""
				End Try
				Try
					' A null selects "none", while a failed read selects the first entry by index.
					Me.cbxScrap_reason_for_trigger_setup.SelectedItem = IIf(IsDBNull(dr.Item("scrap_reason_for_trigger_setup")), "none", dr.Item("scrap_reason_for_trigger_setup"))
				Catch ex As Exception
					Me.cbxScrap_reason_for_trigger_setup.SelectedIndex = 0
				End Try

				Try
					' The use-as-cycle-time flag is False when null.
					Me.cbProcess_values_use_as_cycle_time.Checked = IIf(IsDBNull(dr.Item("use_as_cycle_time")), False, dr.Item("use_as_cycle_time"))
				Catch ex As Exception
					Me.cbProcess_values_use_as_cycle_time.Checked = False
				End Try

				Try
					' The MQTT address, port, subject and credentials are all shown as text, with
					' the port included, and each is blank when null.
					Me.txtMqTTAddress.Text = IIf(IsDBNull(dr.Item("mqtt_address")), "", dr.Item("mqtt_address"))
				Catch ex As Exception
					Me.txtMqTTAddress.Text = ""
				End Try
				Try
					Me.txtMqttPort.Text = IIf(IsDBNull(dr.Item("mqtt_port")), "", dr.Item("mqtt_port"))
				Catch ex As Exception
					Me.txtMqttPort.Text = ""
				End Try
				Try
					Me.txtMqttSubject.Text = IIf(IsDBNull(dr.Item("mqtt_subject")), "", dr.Item("mqtt_subject"))
				Catch ex As Exception
					Me.txtMqttSubject.Text = ""
				End Try
				Try
					Me.txtMqttUsername.Text = IIf(IsDBNull(dr.Item("mqtt_username")), "", dr.Item("mqtt_username"))
				Catch ex As Exception
					Me.txtMqttUsername.Text = ""
				End Try
				Try
					Me.txtMqttPassword.Text = IIf(IsDBNull(dr.Item("mqtt_password")), "", dr.Item("mqtt_password"))
				Catch ex As Exception
					Me.txtMqttPassword.Text = ""
				End Try
				'txtMqttRegex
				Try
					' The MQTT regex is blank when null.
					Me.txtMqttRegex.Text = IIf(IsDBNull(dr.Item("mqtt_regex")), "", dr.Item("mqtt_regex"))
				Catch ex As Exception
					Me.txtMqttRegex.Text = ""
				End Try

				Try
					' The UDP port is 0 when null or unreadable.
					Me.nudProcess_value_udp_port.Value = IIf(IsDBNull(dr.Item("udp_port")), 0, dr.Item("udp_port"))
				Catch ex As Exception
					Me.nudProcess_value_udp_port.Value = 0
				End Try

				Try
					' The UDP regex is blank when null. It is the last field loaded, so it is
					' reached only if no unguarded read above has failed.
					Me.txtProcess_parameters_udp_regex.Text = IIf(IsDBNull(dr.Item("udp_regex")), "", dr.Item("udp_regex"))
				Catch ex As Exception
					Me.txtProcess_parameters_udp_regex.Text = ""
				End Try

			End If


		Catch ex As Exception
			' Any exception not caught locally ends up here. It is logged with the handler name,
			' and then reported to Bugsnag. The breadcrumb is left before Notify, so it
			' accompanies the report.
			logg("Errors occurred in btnProcesss_values_edit_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
			modBugsnag.LeaveBreadCrumbs("Errors occurred frmAdmin - btnProcesss_values_edit_Click", Bugsnag.BreadcrumbType.Log, Nothing)
			modBugsnag.bugsnagClient.Notify(ex)
		End Try
	End Sub

End Class
