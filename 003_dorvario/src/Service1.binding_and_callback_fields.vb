Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols

''' <summary>
''' The part of Service1 that no piece holds: the callback fields that the XxxAsync methods of the
''' pieces keep their completion delegate in, the completion callback of one operation whose
''' XxxAsync method names it, and four operations that the client calls.
''' No piece carries the class attributes either; SoapHttpClientProtocol refuses to build a proxy
''' without a WebServiceBinding, so they are given here once, as WebServiceAdmin's beside it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://www.fensavo.se/ws/Service1"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Object()))>  _
Partial Public Class Service1
    
    Private Fensavo_check_reported_qty_greater_than_0_21_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetRemainingTimePercentageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_Planned_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Get_barcode_Info_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IFS_user_is_allowed_to_sign_inOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JB_test_functionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MonitorConnectionAuthenticatedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Update_internal_pallet_qty_SF90OperationCompleted As System.Threading.SendOrPostCallback
    
    Private add_monitor_specific_data_to_started_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private adjusted_now_dtOperationCompleted As System.Threading.SendOrPostCallback
    
    Private adjusted_now_strOperationCompleted As System.Threading.SendOrPostCallback
    
    Private after_stop_woOperationCompleted As System.Threading.SendOrPostCallback
    
    Private asynch_SQL_testOperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_DataListViewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_Overview1_DataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_get_GT_tabular_info_3_by_4OperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_get_control_backcolor_stopreason_red_yellow_greenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_get_controls_placement_data_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_get_current_stop_reason_colorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_get_tool_tipOperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_get_tool_tip_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private attention_overview1_data_erp_connectedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private call_status_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private check_SF266_skip_prepare_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private clear_Planning_at_Machine_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private collector_get_SAP_parametersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private create_SF90_pallet_flag_fileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private create_SF90_pallet_flag_file_16_1_113OperationCompleted As System.Threading.SendOrPostCallback
    
    Private create_SF90_pallet_flag_file_16_1_116OperationCompleted As System.Threading.SendOrPostCallback
    
    Private create_SF90_pallet_flag_file_16_1_125OperationCompleted As System.Threading.SendOrPostCallback
    
    Private create_SF90_pallet_flag_file_DorlaViaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private create_material_correctionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dratenex_security_page_nameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dratenex_security_per_siteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dratenex_sysadmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dratenex_sysadm_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private ds_ct_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private dummyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private erp_connect_delete_cancelled_planned_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private exclude_from_datasetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private export_monitor_valraro_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private export_pyramid_base_tablesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_100_100_analysisOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_AGDA_to_object_user_importOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Delete_Planning_Monitor2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ERP_get_all_machine_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ERP_get_all_machine_status_as_stringOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Elretra_update_pallet_currentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Monitor_generate_passwordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Pyramid_planned_orders_to_materials_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Pyramid_start_and_stop_single_woOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Rennenor_delete_planned_order_and_materialsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF119_machine_stopped_warningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF132_is_barcode_uniqueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF132_save_scrap_by_base_rollOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF132_save_scrap_by_base_roll_21_10_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF132_save_scrap_by_base_roll_21_11_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF143_report_diffOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF158OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF170_end_all_running_orders_by_machine_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF176_create_machinespecific_calendar_exceptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF214_report_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF246_search_partOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF262_adjust_scrap_wo_endOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF265_automatic_wo_startOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF274_check_tools_in_planningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF278_get_wo_materials_by_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF280_get_number_of_copiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF286_end_WO_at_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF286_start_WO_at_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF338_get_scrapreasons_by_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF90_get_last_record_no_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF90_get_last_record_no_by_card_no_20_0_4OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF90_order_print_outOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF90_order_print_out_21_2_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF90_order_print_out_21_7_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_SF90_order_print_out_23_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Save_Planning_Monitor2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Save_Planning_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Save_Planning_by_Priority_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_Save_Planning_by_Priority_Monitor_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_active_SF_affecting_stopreason_codingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_batch_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_order_documentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_single_work_order_operations_to_planningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_add_to_my_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_adjust_stop_reason_15_2_103OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_admin_get_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_admin_get_process_values_choosen_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_after_start_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_alive2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_aliveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_application_sign_inOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_apply_calendar_adjustmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_apply_default_part_settings_to_all_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_apply_default_tool_settings_to_all_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_apply_default_tool_settings_to_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_approved_sign_by_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_assembly_event_loggOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_current_and_next_order_tool_tipOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_debug_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_first_running_order_at_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_mixed_mode_slideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_next_planned_order_at_machine_IFSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_np_overview_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_object_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_setup_data_v2_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_smartgraph_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_smartgrid_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_get_symbol_8_colorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_attention_verify_company_slideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_batch_revoke_correctionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_batch_scrap_correctionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_bulk_synch_op_textsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_calculate_gold_partOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_calculate_performance_reviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_calculate_planned_and_possible_production_todayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_cancel_fenbenix_certificateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_cancel_forced_stopOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_cancel_imported_json_file_transferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_cancel_pallet_flag_erp_reportings_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_cancel_pallet_flag_erp_reportings_status_21_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_card_no_was_started_earlierOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_central_aliveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_central_local_testOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_change_password_valraro_appOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_change_tool_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_SF142OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_SF142_20_0_10OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_SF142_card_existsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_SF211OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_SF257OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_SF258OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_cancellationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_cancellation_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_consumption_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_consumption_tool_machine_part_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_days_in_calendar_templateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_delete_daytypeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_eTouch_updateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_escalation_levelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_existing_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_existing_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_existing_order_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_existing_woOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_friend_in_setupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_if_company_existsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_late_start_SF_25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_material_withdrawal_by_criteriaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_operation_status_updateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_pallet_flag_status_PyramidOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_planned_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_prepare_status_beyond_plannedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_running_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_sf148_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_sf278_inheritedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_sf297OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_signed_in_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_sys_db_changes_levelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_translation_levelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_version_upgradeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_check_wo_existing_cardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_clear_internal_activity_selectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_clear_internal_activity_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_clear_performance_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_clear_running_order_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_clone_dashboardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_close_old_eventsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_code_performance_deviationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_collector_get_machine_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_compiled_ws_versionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_complementary_create_card_history_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_convert_from_stoptime_to_runtimeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_copy_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_copy_checklist_16_1_75OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_copy_checklist_23_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_FENBENIX_material_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_FENBENIX_object_material_reportingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_SF133_recordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_SF133_records_16_1_52OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_SF208_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_SF210_pallet_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_SF247_trace_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_additional_SF90_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_alarm_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_auto_stopreasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_bundle_headerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_bundle_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_cancel_records_for_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_card_history_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_certificateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_certificate_16_1_30OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_checklist_16_1_75OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_dashboard_links_16_1_35OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_dashboard_links_20_0_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_detail_planningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_detail_planning_16_1_103OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_detail_planning_16_1_77OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_detail_planning_bundleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_detail_planning_bundle_with_one_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_detail_planning_bundle_with_two_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_document_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_erp_order_status_changed_postOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_eventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_event_21_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_internal_activityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_internal_activity_schemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_internal_activity_selectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_internal_activity_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_larm_code_16_1_36OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_material_cancellation_Monitor_by_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_material_cancellation_PyramidOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_material_cancellation_Pyramid_by_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_material_cancellation_Pyramid_by_wo_and_opOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_material_reportingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_material_reporting_15_2_159OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_material_reporting_16_1_118OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_message_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_missing_Monitor_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_missing_insert_tools_from_virtual_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_missing_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_missing_tool_insertsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_monitor_agv_reportingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_monitor_agv_reporting_24_6_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_multiple_scrap_reportsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_multiple_scrap_reports_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_new_SF90_flag_from_old_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_ogp_measurementsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_one_time_schedule_copy_from_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_order_cancellationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_order_cancellation_16_1_29OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_order_cancellation_with_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_part_setting_part_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_part_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_performance_deviation_transactionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_picking_list_after_printing_pallet_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_pickinglist_entry_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_planned_wo_material_records_at_wo_startOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_predefined_stopOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_process_value_limitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_setting_property_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_sf240_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_shift_overhand_reportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_shift_overhand_report_20_0_21OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_shift_overhand_report_24_2_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_system_messageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_system_message_15_2_157OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_system_message_16_1_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_system_message_to_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_tool_setting_tool_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_user_attention_mixed_slideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_user_defined_sqlOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_user_defined_sql_16_1_91OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_create_wo_start_jalvonorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_current_performance_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_debounce_json_outOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_decrease_detail_planning_bundle_run_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_OPWO_and_OPWOM_by_woOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_Op_Planning_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_SF244_data_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_attention_default_templateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_bundleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_bundle_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_calendar_adjustmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_dashboardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_dashboard_linksOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_dashboard_objectsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_employee_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_from_detail_planningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_improvementsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_internal_activity_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_setting_part_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_machine_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_old_eventsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_old_handled_erp_order_status_changed_postOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_old_log_wsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_old_sql_queueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_pickinglist_entry_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_pickinglist_fensavoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_planned_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_report_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_report_settings_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_scrap_by_category_from_cardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_scrap_object_transactionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_setting_property_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_sql_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_delete_user_attention_mixed_slideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_divide_stop_get_stop_reasons_by_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_divide_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_download_company_scrap_centralOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_download_work_order_info_for_wmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ds_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_Create_work_order_consumption_tool_data_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_Create_work_order_consumption_tool_data_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_get_Monitor_supplierOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_get_consumption_tool_combination_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_get_next_consumption_tool_positionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_get_previous_consumption_tool_positionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_get_single_consumption_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_loginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_eTouch_search_stop_reason_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_empty_priority_by_machine_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_erp_get_compression_timesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_erp_set_last_mail_sentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_Run_Conveyor_INOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_Run_Conveyor_OUTOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_Step_Conveyor_OUTOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_find_paletteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_get_tempering_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_loginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_palette_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_palettes2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_palettesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_palettes_melt_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_planned_material_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_save_paletteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_save_palette_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_save_picking_materialOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_select_Meltbatch_at_Start_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_set_tempering_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_sysadmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_update_picking_materialOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ex_update_tempering_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_exclude_running_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_exec_async_sqlOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_datasource_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_jsonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_json_outOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_overview_16_1_55OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_overview_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_overview_record_no_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_overview_record_no_3_0_TOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_overview_textOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_query_for_headersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_with_tagsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_with_tags_15_2_145OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_execute_sql_with_tags_16_1_54OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_export_active_sfOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_export_part_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_export_part_info_orgOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_export_part_info_testOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_fenlenex_access_21_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_fetch_SF334_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_find_and_update_last_pallet_flag_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_finish_activityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_finish_up_synchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_finish_up_sys_text_synchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_force_delete_detail_planning_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_force_monitor_transfer_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_freight_bill_export_valraroOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_10_minute_server_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_5_minute_server_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_Cycle_Time_Running_OrderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_EAN_Code_Verified_StatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_EEOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_EE_2_3_LOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_EndTimeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_GT_machine_1_to_4OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_GT_machine_1_to_4_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_GT_machine_5_and_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_GT_machine_5_and_6_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_GT_machine_7_8_9OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_GT_tabular_diagramsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPIOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_2_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_2_6_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_2_6_A_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_A_levelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_B_levelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_C_levelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_by_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_datesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_daughterOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_daughter_2_6_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_group_datesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_groupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_list_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_overview_2_4_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_overview_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_process_levelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_stakeholder_levelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_trendOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_trend_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_type_datesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_KPI_typesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_Margin_Intervals_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_Monitor_SF174_tool_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_Monitor_TO_textOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_OPE_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_PartList_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_PartNo_PlanningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_PartNo_Planning_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_Pyramid_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF113_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF113_data_fensavoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF115_or_SF116_recalc_unit_20_1_4OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF120_woOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF133_alarms_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF134_alarms_by_line_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF138_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF144_instructionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF158_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF166_batch_info_PyramidOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF166_material_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF16_OPE_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF174_tool_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF187_cavity_count_from_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF199_suggested_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF203_summaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF240_alternativesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF242_tool_IDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF244_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF247_data_by_flag_IDOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF247_grid_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF270_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF287_man_factor_previous_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF288_infotextOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF292_stopcode_21_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF34_TextOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF37_scrap_informationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF41_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF90_and_Monitor_card_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_SF_translationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_StopCode_HelpTextOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_WISE_machine_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_a_colorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_acknowledged_alarms_for_machine_by_userOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_active_alarmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_active_employeesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_active_internal_activity_of_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_activities_data_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_activities_with_timestampOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_activity_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_adjusted_date_buffered_and_unbuffered_testOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_agv_monitor_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_buffer_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_company_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_listsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_machine_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_machine_erp_resourcesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_machine_erp_resources_16_1_100OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_part_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_planned_work_order_materialsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_stop_reason_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_stop_reason_16_1_28OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_stop_reason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_stop_reason_list_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_stop_reason_list_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_stop_reason_list_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_table_sizesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_all_usersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_art_desc_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_art_id_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_assigned_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_assigned_parts_with_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_instructionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_pdfOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_pdfsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_started_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_started_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_assembly_started_orders_instructionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_KPIOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_KPI_slideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_graphics_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_slide_show_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_slide_show_order_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_slide_type_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_slide_type_list_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_slides_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_slides_list_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_symbol_typesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_symbol_types_16_1_25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_symbolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_textOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_text_content_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_text_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_valid_start_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_valid_start_date_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_attention_webpageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_automatic_stopreasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_availability_level_descriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_availability_statistics_16_1_75OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_Machines_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_dashboard_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_available_machines_15_2_18OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_batch_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_batch_info_PyramidOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_batch_info_Pyramid_15_2_161OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_batch_info_Pyramid_16_1_25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_batch_info_genericOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_batch_info_pre_scrap_reportingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_block_machine_stateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_bundle_headersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_bundle_line_work_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_bundle_line_work_orders_on_specific_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_bundle_linesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cabin_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_calendar_adjustmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_calendar_scheduleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_calendar_template_scheduleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_calendar_time_between_datesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_calvavo_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_calvavo_settings_21_12_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cancelled_card_no_by_machine_and_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cancelled_card_no_using_planned_order_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_cycle_run_time_2_4_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_no_from_work_order_no_and_operation_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_no_in_detail_planningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_no_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_summary_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_summary_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_summary_locationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_summary_running_order_eTouchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_summary_running_order_eTouch_16_1_10OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_summary_running_order_eTouch_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_card_summary_running_order_eTouch_3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cat_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cat_overview_15_2_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cat_overview_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cat_overview_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cat_overview_client_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cat_overview_client_3_0_OOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_cat_overview_client_3_0_O_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_certificate_data_selectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_certificate_headOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_certificate_lines_for_certificateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_certificatesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_checklist_head_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_checklist_header_pdfOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_checklist_linesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_checklist_lines_checklist_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_checklist_queriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_client_page_name_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_client_stop_chartOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_coil_wo_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_collation_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_collector_messageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_color_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_email_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_email_list_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_list_16_1_38OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_list_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_nameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_printersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_running_work_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_scrap23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_scrap25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_scrapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_scrap_16_1_113OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_scrap_16_1_79OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_scrap_16_1_81OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_scrap_centralOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_scrap_queue_length_centralOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_specific_translationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_specific_translation_16_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_system_languageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_with_internal_activitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_with_internal_activities_15_2_156OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_with_print_jobOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_with_report_runnerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_company_with_report_runner_15_2_156OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_conditionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_connection_stringOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumed_qty_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumed_qty_by_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_10_2_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_by_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_change_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_combinationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_combination_2_6_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_configuration_by_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_configurationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_group_adminOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_group_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_group_list_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_group_list_searchable_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_history_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_history_2_5_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_in_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_info_by_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_list_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_list_adminOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_machine_partOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_machine_part_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_machine_position_by_porderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_otherOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_searchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_consumption_tool_suppliers_searchable_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_created_calendarsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_assembly_instruction_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_directoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_machine_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_process_info_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_process_info_values_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_shift_code_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_shift_gpdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_shift_start_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_current_stop_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_customer_list_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_customer_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dashboard_layer_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dashboard_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dashboard_object_usage_countOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dashboard_objects_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_daughter_companiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_day_start_and_endOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_daytype_scheduleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_daytypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_db_changesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_default_translationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dep_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dep_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dep_overview_15_2_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dep_overview_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dep_overview_client_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dep_overview_client_3_0_OOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dep_overview_client_3_0_O_3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_dep_overview_no_stopreasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_department_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_detached_scrap_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_detail_planningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_devexpress_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_deviation_statisticsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_deviation_statistics_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_deviation_statistics_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_deviation_statistics_from_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_deviation_statistics_from_to_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_deviation_statistics_todayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_deviationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_deviations_list_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_distinct_material_no_for_all_work_orders_materialsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_document_groupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_document_history_latest_hashOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_eTouch_machine_list_form_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_eTouch_show_short_stop_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_eTouch_special_charactersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_editeable_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_efficiency_production_report_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_efficiency_production_report_machine_15_2_126OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_info_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_info_by_verification_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_lang_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_man_at_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_signed_in_15_2_164OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_signed_in_FensavoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_signed_in_Fensavo_16_1_38OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_employee_signed_in_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_batch_unit_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_batch_unit_info_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_batch_unit_info_between_datesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_customer_order_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_erp_usersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_op_texts_datasetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_operation_texts_datasetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_order_documentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_planned_work_order_datasetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_empty_planned_work_order_material_datasetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_entered_value_by_question_noteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_connectiontype_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_customer_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_data_order_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_documents_to_printOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_material_for_t_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_material_for_t_order_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_next_operationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_operation_from_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_order_status_changed_postOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_textOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_transfer_machine_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_erp_transfer_machine_qty_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_etouch_document_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_etouch_user_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_exact_part_no_match_for_start_order_by_partOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_extended_stop_reason_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_extended_stop_reason_history_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_extended_stop_reason_history_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_extended_stop_reason_history_for_specific_stop_numberOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_failed_material_erp_transferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_failed_pallet_flag_erp_transferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_fenbenix_overview_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_fenbenix_test_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_fenbenix_tests_from_work_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_fensavo_transactions_centralOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_fensavo_transactions_central_22_8_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_file_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_file_categoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_file_from_dbOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_file_hash_for_imagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_file_hash_for_synched_filesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_files_by_list_of_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_finished_orders_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_finished_orders_machine_24_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_finished_orders_machine_2_6_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_finished_orders_machine_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_finished_orders_machine_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_finished_work_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_forced_stopOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_formula_explanation_SF17OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_free_machine_positionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_function_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_function_codes_and_stop_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_function_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_function_settings_by_system_function_and_usernameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_functionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_generic_stop_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_generic_stop_reasons_2_3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_generic_stop_reasons_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_generic_stop_reasons_2_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_generic_stop_reasons_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_good_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_good_qty_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_good_qty_on_pallet_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_good_qty_transactionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_good_qty_transactions_16_1_44OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_gph_current_week_shiftOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_gph_current_week_shift_targetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_gph_current_week_summaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_graphical_history_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_graphical_history_data_for_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_graphical_history_data_intervalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_input_group_settings_with_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_process_values_16_1_122OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_process_values_16_1_52OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_process_values_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_process_values_3_0_TOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_production_settings_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_production_settings_machine_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_production_settings_machine_machine_for_specific_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_production_settings_partOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_production_settings_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_production_settings_tool_for_specific_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_production_settings_tool_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_historical_shift_start_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_host_alive_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_improvementsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_indir_transactions_erp23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_indir_transactions_erp25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_input_group_settings_with_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activities_in_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_id_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_15_2_165OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_16_1_35OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_16_1_87OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_by_machine_15_2_161OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_by_machine_3_0_TOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_checklist_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_checklist_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_action_list_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_actionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_checklist_action_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_checklist_action_id_16_1_66OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_checklist_action_id_23_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_checklist_standard_entered_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_checklists_in_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_eventsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_events_activeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_events_active_16_1_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_events_active_16_1_57OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_files_for_adminOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_files_for_admin_16_1_111OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_checklist_16_1_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_checklist_23_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_checklist_summaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_checklist_summary_16_1_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_checklist_summary_23_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_summaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_summary_16_1_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_follow_up_summary_23_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_groupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_performed_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_schedulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_schema_headOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_schema_linesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_schema_lines_schema_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_selectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_selection_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_sf0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_sf0_16_1_10OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_type_functionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_type_userOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_typesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_internal_activity_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_label_typesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_language_translationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_language_translation_15_2_96OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_language_translation_2_4_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_language_translation_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_language_translation_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_languagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_last_checked_sys_messagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_last_cycle_intervalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_last_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_last_order_with_tool_on_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_last_pallet_flag_ID_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_latest_KPI_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_latest_KPI_date_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_latest_batch_no_for_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_latest_started_activityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_latest_work_order_with_tool_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_list_of_stored_data_by_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_list_of_stored_data_by_type_singleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_list_of_stored_imagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_list_of_stored_images_informationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_list_2_4_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_list_2_4_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_list_2_4_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_list_2_4_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_list_2_4_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_locationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_location_detailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_materialOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_on_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_log_book_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_logged_in_employees_in_areaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_login_info_for_domain_userOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_SFOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_blocking_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_bound_stop_reason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_bound_stop_reason_list_16_1_8OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_bound_stop_reason_list_from_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_bound_stop_reason_list_stop_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_cycle_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_cycle_timestampsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_cycles_per_hourOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_data_2_6_FOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_direct_connectedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_effOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_eff_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_erp_mappingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_erp_mapping_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_id_from_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_id_from_card_no_16_1_20OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_id_from_descriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_id_from_erp_resourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_id_from_single_erp_resourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_in_lines_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_lines_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_15_2_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_3_0_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_depOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_dep_2_6_EOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_dep_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_dep_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_for_process_data_live_displayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_list_stopreason_at_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_locationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_locations_15_2_89OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_machine_setting_machine_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_notesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_parent_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_positionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_priorityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_priority_logOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_priority_log_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_process_master_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_process_parameters_for_companyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_process_parameters_for_company_16_1_36OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_process_value_logOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_run_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_run_time_15_2_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_running_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_setting_part_type_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_settings_all_parts_machine_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_settings_machine_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_specific_performance_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_16_1_76OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_16_1_89OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_16_1_95OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_16_1_97OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_20_0_12OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_20_0_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_20_0_4OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_2_6_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_2_6_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_3_0_EOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_3_0_FOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_3_0_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_data2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_status_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_stop_reason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_stop_reason_list_selected_itemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machine_with_erp_resourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_16_1_13OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_running_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_running_orders_direct_connectedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_running_part_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_running_part_no_15_2_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_with_employee_logged_inOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_with_expired_performance_calculationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_with_log_bookOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_with_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_machines_without_specific_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_man_at_machine_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_man_factor_SF175OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_manual_internal_activitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_manual_internal_activities_15_2_160OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_manually_linked_filesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_manually_linked_files_16_1_102OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_master_data_for_excel_exportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_master_data_for_excel_export_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_material_for_planned_orders_JeevesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_material_for_planned_orders_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_material_reporting_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_material_reporting_info_20_0_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_melt_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_message_group_users_with_use_emailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_message_typesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_messagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_module_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_customer_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_data_testOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_delivery_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_departmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_part_by_stop_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_recalc_factorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_recalc_unitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_report_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_scrap_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_warehouse_locationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_monitor_work_order_info_from_work_order_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_mother_companyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_mtbf_production_report_all_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_mtbf_production_report_all_machines_16_1_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_mtbf_production_report_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_mtbf_production_report_machine_15_2_126OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_mtbf_production_report_machine_16_1_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_mtbf_production_report_machine_16_1_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_multitable_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_multitable_saved_choicesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_multitable_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_my_dayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_my_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_my_machines_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_my_machines_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_n_top_deviationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_n_top_deviations_15_2_155OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_n_top_scrap_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_narrow_log_tablesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_new_eventsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_new_generic_print_jobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_new_material_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_new_system_message_emailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_newest_pallet_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_next_Monitor_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_next_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_next_card_no_bellerenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_next_imported_jsonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_next_order_waiting_for_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_next_pallet_no_for_cardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_next_pgOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_nice_label_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_nice_label_pallet_flag_history_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_np_colorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_np_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_IA_to_performOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_internal_activities_by_criteriaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_reportings_on_palletOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_scrapsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_scraps_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_stopsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_stops_2_3_LOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_number_of_sys_weekOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_company_document_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_import_json_filesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_partOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_parts_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_parts_list_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_parts_list_2_6_C_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_parts_list_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_scrap_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_scrap_reason_2_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_scrap_reason_per_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_system_update_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_touch_parametersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_touch_parameters_2_3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_touch_parameters_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_touch_parameters_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_touch_parameters_menu_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_touch_parameters_menu_list_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_object_work_order_pallet_flag_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_odbc_data_sourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_opc_last_process_value_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_opc_machine_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_opc_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_opc_process_values_15_2_89OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_opc_process_values_16_1_17OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_opc_value_by_record_linkOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_open_alarms_for_machine_by_userOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_open_internal_activity_with_process_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_operation_numbers_by_part_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_operation_numbers_by_work_order_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_operation_textsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_operation_texts_16_1_118OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_operation_texts_by_machine_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_operator_present_at_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_calendar_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_calendar_time_15_2_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_cancellation_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_cancellationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_cancellations_15_2_162OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_cancellations_22_7_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_cancellations_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_cancellations_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_documentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_document_16_1_33OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_document_21_2_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_document_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_document_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_document_for_planned_orders_from_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_done_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_done_status_16_1_12OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_end_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_good_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_good_qty_15_2_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_info_by_op_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_machine_cyclesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_machine_cycles_15_2_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_stop_code_not_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_order_types_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_orders_at_Machine_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_orders_for_saved_pointOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_original_planned_end_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_overview_client_3_0_QOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_overview_finished_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_overview_finished_orders_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_overview_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_overview_running_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_overview_scrapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_overview_scrap_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_p_order_and_start_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_p_order_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pagerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pager_alarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pager_group_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pager_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_palette_store_locationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_palette_store_locations_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_palette_typesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_palette_types_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pallet_flag_erp_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pallet_flag_erp_wms_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pallet_flag_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pallet_flag_history_15_2_159OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pallet_flag_history_16_1_98OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pallet_flag_history_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pallet_flag_history_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pallet_flag_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_from_part_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_history_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_history_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_history_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_history_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_history_newOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_2_3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_2_4_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_3_0_EOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_3_0_FOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_3_0_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_3_0_MOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_from_barcodeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_newOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_info_part_2_3_0_MOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_list_16_1_83OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_no_by_wo_and_opOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_setting_part_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_settings_machine_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_summation_production_report_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_summation_production_report_machine_24_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_part_type_by_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_partial_specific_stop_reason_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_partial_specific_stop_reason_info_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_from_erpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_info_part_descriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_info_part_description_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_info_part_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_info_part_no_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_production_report_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_production_report_machine_15_2_126OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_parts_production_report_machine_21_13_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_performance_deveiationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_performance_deviation_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_performance_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pickinglist_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pickinglist_errorsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pickinglist_fensavoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pivot_graph_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_pivot_plus_pivot_graph_overview_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_cycle_time_for_started_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_Pyramid_connectiontype7OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_15_2_115OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_16_1_13OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_16_1_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_16_1_52OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_16_1_54OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_16_1_56OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_16_1_62OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_2_3_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_2_3_C_MONITOROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_2_3_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_2_3_EOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_2_3_FOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_2_3_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_3_0_EOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_3_0_N_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_3_0_OOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_machine_specified_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_monitor_machine_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_orders_with_priorityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_work_order_detailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_work_order_details_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_work_order_details_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_work_order_details_3_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_planned_work_order_details_work_order_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_preset_stop_reason_group_by_stop_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_prev_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_prev_card_no_16_1_118OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_previously_run_order_by_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_printerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_priority_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_priority_overview_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_priority_overview_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_headingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_headings_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_value_adress_and_limitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_addressOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_for_displayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_for_display_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_for_display_3_0_TOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_for_excel_exportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_for_excel_export_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_process_values_for_excel_export_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_prod_qty_finished_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_prod_qty_finished_orders_16_1_38OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_prod_qty_finished_orders_16_1_64OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_prod_qty_finished_orders_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_prodgr_desc_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_produced_and_scrap_by_current_shiftOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_produced_qty_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_report_kilo_per_hourOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_report_machine_shift_informationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_report_machine_shift_information_24_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_report_work_order_finished_work_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_settings_for_saved_pointOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_settings_report_data_sourceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_settings_report_data_source_schemaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_production_settings_saved_pointsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_property_settings_with_sqlOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_push_over_list_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_qty_reported_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quantity_transactions_order_erp24OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quantity_transactions_order_erp25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quantity_transactions_order_erp26OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quantity_transactions_order_erp_16_1_33OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quantity_transactions_order_erp_16_1_81OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quantity_transactions_order_erp_3_0BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quantity_transactions_order_erp_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quantity_transactions_order_erp_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quick_reports_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_quick_reports_list_16_1_93OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_recent_alarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_recipeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_report_namesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_report_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_report_settings_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_report_settings_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_report_settings_data_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_report_shift_handover_reportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_report_to_archive_company_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_reportlistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_reportlist_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_reportlist_company_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_rolling_24_hours_prod_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_run_time_historical_shiftsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_consumption_tool_by_porderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_consumption_tool_combination_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_machines_by_CriteriaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_order_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_order_by_card_no_15_2_168OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_order_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_Monitor_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_direct_connected_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_card_no_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_ds_20_0_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_ds_20_0_4OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_ds_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_ds_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_specified_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_specified_order_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_machine_specified_order_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_on_card_no_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_on_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_orders_on_machine_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp24OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp26OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp_15_2_161OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp_16_1_33OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp_16_1_81OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp_3_0BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_running_transactions_order_erp_to_centralOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sap_idoc_bad_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sap_idoc_fileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_saved_grid_choicesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scheduled_reportsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_from_object_transactionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_goodOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_good_summary_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_history_2_3_OOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_history_2_3_POperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_history_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_history_from_clientOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_history_from_client_16_1_80OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_history_from_client_start_stop_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_info_SF17OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_list_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_reason_by_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_reason_categoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_reason_categories_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_reason_category_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_statistics_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_statistics_by_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_statistics_by_date_16_1_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_statistics_by_date_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_this_and_previous_opOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrap_total_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrapreason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrapreasons_for_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_scrapreasons_for_machine_20_0_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_search_part_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_search_tool_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setting_input_groups_for_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setup_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setup_stop_reason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setup_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setup_time_by_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setup_typesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setup_types_16_1_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_setup_types_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf220_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf244_used_prefixesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf256_textsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf278_pallet_flag_printout_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf285_suggested_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf291_operationslistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf348_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf71_textOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf88_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf90_box_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf90_pallet_flag_history_16_1_116OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf90_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf90_row_from_mouldingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf98_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sf_stateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shift_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shift_codes_periodOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shift_handoverOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shift_handover_headerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shift_interval_shifts_backOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shift_overhand_headersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shift_overhand_schedulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_shiftsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_signed_in_at_FensavoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_signed_in_at_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_signed_in_at_Monitor_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_signed_in_at_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_signed_in_user_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_single_consumption_tool_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_single_four_pack_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_single_stop_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_siteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_slide_show_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_slide_show_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_slide_show_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_smartchart_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sorted_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_special_functionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_special_function_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_special_function_stateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_specific_devexpress_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_specific_opc_actionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_specific_stop_reason_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_specified_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sql_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sql_overview_record_no_3_0_TOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sql_query_link_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sql_query_link_resultOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sql_queueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_started_activities_with_checklistsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_order_machine_effOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_order_statistics_machine_eff_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_order_statistics_machine_eff_3_0_MOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_order_stop_reason_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_order_stop_reason_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_order_stop_reason_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_order_stop_reason_newOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stat_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistical_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_category_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_category_3_0_JOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_category_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_category_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_category_date_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_category_effOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_category_eff_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_departmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_department_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_department_3_0_JOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_department_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_department_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_department_date_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_department_effOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_department_eff_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_department_for_intervalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_eff_16_1_75OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_machine_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_machine_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_machine_date_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_machine_dividedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_machine_divided_newOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_machine_divided_new_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_my_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_my_machines_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_my_machines_3_0_JOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_my_machines_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_my_machines_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_my_machines_date_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_my_machines_effOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_my_machines_eff_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_run_time_stop_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_group_start_and_stop_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_15_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_category_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_category_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_category_start_and_stop_date_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_department_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_department_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_department_start_and_stop_date_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_group_historical_shiftOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_group_shiftOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_group_todayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_historical_shiftOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_historical_shift_16_1_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_historical_shift_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_per_machine_my_machine_3_0_EOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_per_machine_my_machine_start_and_stop_date_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_shift_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_start_and_stop_date_15_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_start_and_stop_date_16_1_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_start_and_stop_date_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_start_and_stop_date_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_today_15_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_today_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_today_16_1_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_today_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_zone_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_zone_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reason_zone_start_and_stop_date_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_stop_reasons_by_stop_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_zoneOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_zone_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_zone_3_0_JOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_zone_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_zone_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_zone_date_3_0_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_zone_effOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_statistics_zone_eff_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_status_dead_collectorsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_status_dead_collectors_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_status_dead_collectors_3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_status_live_collectorsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_status_live_collectors_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_status_view_client_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_status_view_client_on_machine_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_imageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_image_linkOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_image_link_16_1_118OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_order_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_by_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_categories_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_category_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_descriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_group_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_group_list_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_group_list_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_group_list_searchableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_list_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_list_for_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_list_translatedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_list_translated_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_list_translated_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_list_translated_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_list_translated_view_order_stat_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_order_newOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_order_new_etouchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_category_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_category_start_and_stop_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_departmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_department_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_department_start_and_stop_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_zoneOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_zone_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reason_textOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reasons_by_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reasons_by_group_and_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_reasons_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_transactions_order_erp23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_transactions_order_erp24OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_transactions_order_erp25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_transactions_order_erp_16_1_22OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_transactions_order_erp_3_0BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_transactions_order_erp_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_transactions_order_erp_V15_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stopreason_15_2_55OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stopreason_16_1_12OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stopreason_16_1_76OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stopreason_2_4_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stopreason_2_4_I_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stopreason_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stopreason_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stop_without_stopreason_dzcOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_stopreason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_storage_logOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_suggested_pallet_qty_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_suggested_scrapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_summed_calc_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_support_userOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sys_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sys_status_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sys_text_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sys_text_synch_summaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sys_text_translation_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sys_text_translation_data_v20_0_12OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_sys_weekOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_system_messagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_target_detailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_target_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_templateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_time_per_pieceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_cavitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_cavities_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_cavities_planned_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_free_insertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_free_insert_16_1_73OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_free_insert_16_1_75OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_free_insert_2_4_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_free_taken_insertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_id_planned_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_insertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_insert_log_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_insertsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_inserts_SF362OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_machine_setting_tool_type_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_setting_tool_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_status_from_Monitor_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_structureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tool_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tools_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_tools_mainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_top_work_order_in_timestamp_on_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_traceability_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_traceability_work_order_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_detailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_per_day_15_2_26OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_per_day_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_per_hourOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_per_hour_15_2_26OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_per_hour_3_0_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_per_weekOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_per_week_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_history_per_week_3_0_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transaction_queueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transactions_erp22OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_transactions_erpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_translated_specialfunction_descriptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unique_erp_resourcesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unique_stop_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unique_work_order_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unit_qty_planned_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unprinted_jobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unprocessed_FENBENIX_material_recordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unsent_mail_alarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unsent_mail_alarms_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unsent_sf90_palletsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_unsent_sms_alarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_untransferred_erp_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_used_toolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_used_tools_from_object_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_user_attention_mixed_slidesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_user_defined_sqlOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_user_domain_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_user_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_user_with_sys_message_for_companyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_userdefined_attention_sql_resultOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_users_with_employeeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_users_with_specific_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_valid_calendarsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_version_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_version_informationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_version_information_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_warehouse_location_from_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_wo_documents_ERPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_bufferedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_crew_sizeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_details_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_details_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_during_dateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_history_statisticsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_info_from_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_info_on_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_info_textOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_info_text_by_companyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_informationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_materials_15_2_161OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_materials_16_1_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_materials_16_1_80OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_materials_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_materials_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_materials_3_0_N_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_materials_direct_erpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_process_value_limitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_tool_insertsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_tool_inserts_16_1_76OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_order_within_datesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_work_resourcesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_ws_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_zone_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_zone_overview_15_2_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_zone_overview_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_zone_overview_client_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_zone_overview_client_3_0_OOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_get_zone_overview_client_3_0_O_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_getall_card_summaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_gradate_pricesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_import_dynamics_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_import_dynamics_material_texts_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_import_json_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_increase_detail_planning_bundle_run_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_increment_wo_pallet_flag_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_increment_wo_pallet_flag_no_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_initialize_fensavo_erp_mail_time_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_initiate_monitor_tool_relationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_insert_Op_Planning_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_insert_started_orders_instructionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_insert_started_orders_instruction_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_internal_activities_set_deviationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_internal_activity_block_first_pieceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_internal_activity_block_pallet_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_internal_activity_lock_checklist_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_internal_activity_set_status_on_activity_and_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_invalidate_SF244_data_by_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_invert_pallet_flag_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_SF247_trace_record_createdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_SF292_partOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_activity_open_on_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_card_cancelledOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_fully_reported_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_machine_erp_connectedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_machine_running_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_machine_running_order_16_1_33OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_now_calendar_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_now_production_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_order_runningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_order_running_16_1_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_sf_active_on_any_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_is_valid_employee_numberOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_jb_ws_templateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_jh_ws_templateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_lagerlogg_time_criteria_from_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_load_all_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_load_balancing_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_load_dashboard_settings_16_1_44OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_load_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_load_selected_dashboard_objects_16_1_35OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_login_webOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_machine_setting_add_empty_part_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_machine_setting_copy_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_manual_delete_OPWOOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_material_reciept_reportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_move_internal_activityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_my_machines_addOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_my_machines_deleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_new_calendarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_new_calendar_15_2_69OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_new_planned_work_order_batch_doneOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_new_revision_warningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_odbc_RunThisSQL_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_order_materials_SF109OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_order_materials_SF110OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_order_materials_SF110_15_2_162OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_pelrobex_testOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_perform_SF166_cancel_all_materialsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_perform_SF166_material_reportingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_perform_SF166_material_reporting_16_1_126OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_perform_SF166_material_reporting_16_1_24OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_perform_SF170OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_perform_material_outtake_by_card_no_16_1_111OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_perform_material_outtake_by_card_no_16_1_118OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_perform_material_outtake_by_card_no_21_8_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_performance_monitor_get_sql_loadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_performance_monitor_get_sql_unused_indexesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_pj_test_loggingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_pj_ws_templateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_planned_order_cavitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_print_SF169_documentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_print_green_cardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_print_pyramid_pallet_flag_via_wsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_print_scheduled_reportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_print_sf161_documentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_production_reportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_pyramid_materials_wsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_queue_sqlOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_quick_touch_get_generic_stop_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_quick_touch_get_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_quick_touch_get_stop_reasons_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_quicktouch_get_machine_bound_stop_reason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_recalc_card_statisticsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_recalc_card_statistics_by_porderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_data_16_1_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_data_16_1_19OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_data_16_1_63OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_data_16_1_70OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_data_16_1_98OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_data_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_data_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_good_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_good_qty_15_2_161OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_good_qty_16_1_112OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_good_qty_16_1_81OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_good_qty_2_3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_good_qty_2_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_good_qty_by_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_15_2_161OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_16_1_112OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_16_1_112_tempOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_16_1_76OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_16_1_80OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_2_3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_2_3_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_receive_scrap_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_recompile_monitor_viewsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_recreate_calendarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_recreate_history_per_day_asynchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_refresh_internal_activity_pdf_referenceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_devexpress_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_material_erp_transferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_message_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_old_schedulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_order_from_planningOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_pallet_flag_erp_transferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_part_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_remove_sap_idoc_bad_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_KPI_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MDTOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MDT_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MDT_insertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MDT_insert_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MDT_insert_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MDT_insert_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MTBFOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MTBF_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MTBF_insertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MTBF_insert_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MTBF_insert_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_MTBF_insert_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_SF61_target_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_16_1_124OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_16_1_13OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_16_1_87OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_21_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_3_0_MOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_employee_insertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_employee_insert_16_1_44OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_insert_15_2_69OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_insert_16_1_30OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_insert_16_1_44OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_insert_21_11_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_insert_3_0_MOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_insert_table_16_1_78OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_insert_table_20_0_16OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_insert_table_20_0_17OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_TAK_data_pivot_graphOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_availabilityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_availability_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_cavity_reduction_in_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_cavity_reduction_in_tool_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_consumption_tool_analysis_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_consumption_tool_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_consumption_tool_list_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_consumption_tool_setup_instructionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_deviation_statisticsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_deviation_statistics_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_dynamics_material_outtakeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_dynamics_opOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_dynamics_op_16_1_117OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_prod_no_prod_scrap_run_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_prod_no_prod_scrap_run_2_4_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_prod_no_prod_scrap_run_3_0_N_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_prod_tot_scrap_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_setup_per_weekOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_setup_per_week_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_stop_time_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_stop_time_2_3_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_stop_time_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_follow_up_stop_time_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_followup_internal_activitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_followup_internal_activities_15_2_149OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_history_per_day_pivot_graphOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_history_scrap_pivot_graphOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_history_work_order_pivot_graphOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_internal_activity_action_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_internal_activity_action_list_2_5_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_internal_activity_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_log_book_list_2_4_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_log_book_list_2_4_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_log_book_location_2_3_KOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_log_book_tool_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_analysis_16_1_77OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_analysis_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_analysis_run_stop_time_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_analysis_run_stop_time_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_analysis_run_stop_time_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_earned_hour_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_earned_hour_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_eff_per_24_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_eff_per_24_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_eff_per_intervalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_eff_week_16_1_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_eff_week_2_6_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_eff_week_3_0_OOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_hourOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_hour_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_hour_20_0_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_hour_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_hour_dep_2_6_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_machine_stopOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_man_hourOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_man_hour_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_1_run_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_1_run_time_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_1_stop_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_1_stop_time_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_1_stop_time_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_2_run_time_15_2_150OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_2_run_time_16_1_118OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_2_stop_time_15_2_150OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_2_stop_time_16_1_116OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_2_stop_time_16_1_118OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_data_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_data_insertOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_data_insert_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_data_insert_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_department_per_weekOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_per_weekOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_per_week_2_6_KOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_per_week_department_zone_categoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_per_week_department_zone_category_2_6_KOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_run_time_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_run_time_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_to_excel_run_time_from_oee_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_to_excel_run_time_from_oee_data_23_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_oee_to_excel_stop_time_from_oee_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_on_latest_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_op_card_analysisOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_ortOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_departmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_department_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_department_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_department_3_0_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_report_detailedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_report_detailed_21_12_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_report_detailed_22_7_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_report_detailed_23_1_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_report_different_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_report_different_units_15_2_161OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_report_different_units_20_0_26OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_production_time_follow_up_excelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_run_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_run_time_15_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_run_time_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_run_time_2_6_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_SF17OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_differenceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_difference_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_difference_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_difference_per_weekOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_difference_per_week_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_on_latest_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_pivot_graphOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_pivot_graph_16_1_35OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_pivot_graph_good_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_to_object_batch_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_to_object_batch_units_16_1_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_scrap_visualisationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_average_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_average_time_2_6_EOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_average_time_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_average_time_3_0_KOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_average_time_3_0_MOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_average_time_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_average_time_3_0_N_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_average_time_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_time_deviationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_time_deviation_16_1_16OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_utilization_degreeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_setup_utilization_degree_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_special_function2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_special_function2_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_list_16_1_44OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_list_20_0_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_list_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_list_3_0_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_list_3_0_MOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_list_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reason_2_3_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reason_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reason_departmentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reason_department_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reason_newOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reason_with_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reason_with_time_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stop_reason_with_time_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analysOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_16_1_29OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_16_1_67OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_20_0_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_2_6_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_selectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_totalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_stopreason_analys_total_selectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_axis_analysisOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_axis_analysis_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_axis_analysis_2_6_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_axis_analysis_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_axis_analysis_newOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_2_6_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_graphOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_graph_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_graph_16_1_30OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_graph_16_1_31OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_graph_3_0_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_list_16_1_106OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_list_24_7_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_list_2_6_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_list_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_list_3_0_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_list_3_0_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_time_per_stopreason_list_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_to_object_batch_unitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_to_object_batch_units_15_2_147OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_to_object_batch_units_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_tool_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_tool_list_15_2_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_tool_list_15_2_169OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_tool_list_16_1_113OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_tool_list_3_0_DOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_report_tool_list_3_0_GOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reporting_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_all_buffersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_company_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_create_card_statisticsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_cycle_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_internal_activity_selection_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_machine_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_machine_status_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_object_status_at_workorder_startOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_own_counter_at_MachineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_part_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_parts_buffer_externalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_status_view_client_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_tool_service_counter_on_ia_eventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_version_updateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_reset_work_order_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_restart_order_with_new_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_retry_agv_monitor_reportingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_retry_imported_json_file_transferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_retry_material_erp_transferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_retry_pallet_flag_erp_transferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_retry_sap_idoc_bad_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_revert_cancellationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_running_order_cadas_analysisOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_running_order_cadas_analysis_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_running_order_cadas_analysis_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_running_order_cadas_analysis_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_KPIOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_KPI_2_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_KPI_2_6_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_KPI_2_6_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_KPI_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_SF244_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_assembly_pdfOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_assembly_pdf_22_2_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_assembly_pdf_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_coil_wo_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_company_report_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_consumption_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_consumption_tool_historyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_consumption_tool_history_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_consumption_tool_history_2_5OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_dashboard_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_devexpress_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_deviationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_deviation_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_deviation_qty_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_fenbenix_overview_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_fenbenix_overview_row_16_1_52OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_file_to_archiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_full_D0_countOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_generic_file_to_dbOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_generic_file_to_db_16_1_108OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_generic_print_jobOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_grid_choicesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_16_1_110OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_internal_activity_action_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_log_bookOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_log_book_2_3_KOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_log_book_2_3_LOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_log_book_2_4_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_log_book_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_log_book_machine_2_3_KOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_log_book_materialOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_log_book_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_machine_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_machine_stop_reason_16_1_28OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_machine_stop_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_manuell_setup_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_multitable_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_new_improvementOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_new_manual_consumption_tool_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_new_manual_consumption_tool_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_new_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_15_2_143OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_15_2_164OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_16_1_123OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_16_1_82OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_16_1_87OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_16_1_94OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_20_0_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_pallet_flag_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_planned_workorderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_planned_workorder_16_1_44OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_planned_workorder_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_print_commandOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_print_command_20_0_27OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_push_over_itemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_report_settings_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_report_settings_data_16_1_122OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_report_settings_data_16_1_95OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_scrap_object_transactionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_sql_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_itemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_item_2_5_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_item_2_5_B_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_item_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_item_ownerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_item_owner_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_userOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_user_2_5_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_user_2_6_HOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_support_user_2_6_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_sys_versionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_system_surveillance_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_system_surveillance_data_by_dictionaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_tool_insertsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_tool_inserts_2_4_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_tool_inserts_2_4_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_user_menu_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_user_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_user_settings_16_1_98OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_save_user_settings_stringOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_scrap_by_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_scrap_by_p_order_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_scrap_chartOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_scrap_chart_16_1_91OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_scrap_chart_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_search_cardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_search_consumption_toolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_search_part_bellerenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_search_part_by_op_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_search_part_by_op_id_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_search_part_by_part_no_or_descriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_search_part_by_part_no_or_description_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_search_parts_by_part_no_op_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_send_ERP_queue_warning_messageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_send_consumption_mail_alarmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_send_mail_alarmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_send_message_to_message_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_Monitor_RunThisSQL2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_Monitor_RunThisSQLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_Monitor_RunThisSQL_dsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_Monitor_get_DB_ChangesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_attention_slide_symbolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_attention_slide_type_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_client_page_name_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_company_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_db_changesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_db_level_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_db_versionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_lang_codesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_languageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_special_functionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_sys_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_sys_text_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_sys_text_translation_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_get_sys_weekOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_refresh_all_viewsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_send_dataset_testOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_Monitor_ViewsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_attention_slides_type_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_attention_symbol_type_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_client_page_name_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_db_changes_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_reportlist_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_special_function_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_status_codes_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_sys_language_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_sys_status_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_sys_text_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_sys_text_translation_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_server_admin_update_sys_week_LandenexOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_EAN_Code_Verified_StatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_MeltBatchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_SF212_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_automatic_stop_reasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_automatic_stop_reasons_16_1_97OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_batch_emptyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_batch_empty_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_block_machine_stateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_cancellation_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_cancellation_status_16_1_17OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_complementary_pyramid_info_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_dashboard_layer_settings_16_1_61OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_dashboard_layer_settings_20_0_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_employee_first_pieceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_employee_stopping_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_machine_blocked_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_machine_blocked_status_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_max_last_updateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_monitor_warehouselocationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_multitable_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_order_started_byOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_plan_cycle_time_for_started_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_print_job_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_print_job_status_15_2_159OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_print_job_status_21_13_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_production_variantOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_reset_SF214_OPC_valueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_running_wo_pallet_flag_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_set_setup_codeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sf265_find_and_start_work_order_from_qpsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sf265_find_and_start_work_order_from_qps_oldOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sf265_stop_work_order_from_qpsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sf265_stop_work_order_from_qps_oldOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_show_tool_listOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_in_employee_at_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_in_employee_at_machine_16_1_110OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_in_employee_at_machine_16_1_56OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_in_employee_at_machine_16_1_57OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_in_employee_at_machine_20_0_13OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_out_allOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_out_employee_at_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_out_employee_at_machine_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_sign_out_employee_at_machine_by_nameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_split_detail_planning_bundleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_split_detail_planning_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_split_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_split_stop_reason_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_split_stop_reason_by_datesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_split_stop_reason_by_dates_15_2_37OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_split_stop_reason_by_dates_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_Monitor_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_assembly_partsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_assembly_parts_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_internal_activity_16_1_76OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_internal_activity_16_1_83OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_internal_activity_16_1_93OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_internal_activity_21_12_1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_stop_wo_at_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_15_2_164OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_117OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_123OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_12OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_55OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_65OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_74OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_80OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_16_1_81OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_20_0_4OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_21_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_start_work_order_with_part_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_all_running_orders_20_0_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_all_running_orders_3_0_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_all_running_orders_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_reason_is_forcedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_123OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_32OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_33OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_55OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_65OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_70OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stop_work_order_16_1_81OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_stopresaon_reportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_subtract_from_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_subtract_from_batch_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_suggest_scrap_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_suggest_scrap_qty_by_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_synch_box_data_5119OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_synchronize_property_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_task_testOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_terminate_internal_activitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_test_JSON_eventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_test_asynch_callOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_test_asynch_sqlOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_test_delayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_tool_has_structureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_tool_id_availabilityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_tool_service_resetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_tool_service_reset_15_2_169OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_un_check_internal_activityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_undo_last_cancellationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_KPIOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_KPI_transactionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_KPI_transactions_2_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_KPI_transactions_2_6_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_KPI_transactions_2_6_COperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_Margin_Intervals_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_OPC_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_SF34_TextOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_SF90_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_SF_283_currently_activeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_SF_translationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_alternative_unit_recalc_factor_SF268OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_alternative_unit_recalc_factor_SF271OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_assembly_instructionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_assembly_started_ordersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_assembly_started_orders_instructionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_auto_stopreasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_batch_counterOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_batch_counter_26AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_batch_counter_2_6_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_belleren_statisticsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_bundle_headerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_card_statistics_createdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklistOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_16_1_75OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_document_linkOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_checklist_lines_pdf_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_company_scrap_16_1_79OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_company_scrap_status_centralOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_company_specific_translationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_consumption_tool_template_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_current_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_customer_order_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_dashboardOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_dashboard_16_1_39OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_dashboard_object_layer_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_dashboard_objectsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_dashboard_objects_16_1_102OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_dashboard_objects_20_0_14OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_dashboard_objects_20_0_24OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_dashboard_objects_20_0_8OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_detail_planning_bundle_booked_machine_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_devexpress_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_deviation_code_by_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_editeable_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_editeable_process_values_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_employee_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_erp_transfer_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_erp_usersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_external_source_read_status_from_tableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_fenbenix_overview_inclusionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_fensavo_transactions_centralOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_fensavo_transactions_central_20_0_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_fensavo_work_order_with_monitor_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_finished_date_single_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_generic_print_job_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_handled_erp_order_status_changed_postOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_historical_history_per_day_intervalOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_imported_json_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_improvementsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_indir_stop_transactions_erp23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_action_list_checklist_21_8_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_action_list_checklist_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_action_list_checklists_pdf_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_action_list_status_15_2_159OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_action_list_status_21_8_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_checklist_value_by_name_16_1_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_files_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_owner_15_2_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_schema_15_2_86OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_values_21_8_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_internal_activity_work_order_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_larm_code_16_1_36OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_last_checked_sys_messagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_calendarOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_calendar_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_cat_zoneOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_machine_setting_machine_property_with_timestampOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_machine_setting_machine_property_with_timestamp_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_noteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_note_updated_16_1_105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_priorityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_priority_2_4_IOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_priority_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_setting_part_type_property_from_machine_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_setting_part_type_property_with_timestampOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_settings_20_0_21OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_settings_21_9_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_settings_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_to_run_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machine_to_stop_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_machines_with_stopreasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_manual_machine_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_material_reportingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_message_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_most_recently_generated_20_0_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_most_recently_generated_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_next_report_runOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_next_report_run_20_0_23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_occurred_eventOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_occurred_event_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_ongoing_stop_note_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_op_textsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_opc_local_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_operation_textsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_order_with_new_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_overview_character_sizeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_ow_after_wo_start_SF180OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pallet_flagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pallet_flag_2_5_BOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pallet_flag_erp_reportings_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pallet_flag_erp_reportings_status_16_1_102OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pallet_flag_erp_wms_reportings_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pallet_flag_history_noteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_part_setting_part_property_with_timestampOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_part_setting_part_property_with_timestamp_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_part_setting_part_type_property_from_part_viewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_part_setting_part_type_property_from_part_view_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_part_typeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_performance_deviation_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pickinglist_error_text_fensavoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pickinglist_status_fensavoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_pivot_plus_pivot_graph_overview_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_planned_man_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_planned_speed_at_wo_startOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_planned_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_planned_work_order_16_1_44OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_planned_work_order_materialsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_planned_work_order_materials_on_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_planned_work_orders_on_companyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_planned_work_orders_on_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_prepare_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_prepare_status_16_1_98OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_propertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_quantity_on_bundle_lineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_quantity_transactions_erp24OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_quantity_transactions_erp25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_quantity_transactions_erp_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_recipesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_remaining_batch_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_report_layoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_report_settings_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_report_settings_data_16_1_122OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_report_settings_data_16_1_95OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_run_succeededOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_running_order_quality_scheduleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_running_orders_with_Monitor_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_running_transactions_erp23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_running_transactions_erp24OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_running_transactions_erp25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_running_transactions_erp_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_running_work_order_in_bundle_quantityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_running_work_order_planned_quantityOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_scrap_noteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_scrap_note_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sent_email_alarmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sent_email_alarm_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sent_sms_alarmOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_setting_property_groupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_setup_noteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_setup_time_nowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_setup_time_now_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sf90_box_rowsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sf90_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_shift_overhand_commentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_shift_overhand_schedule_last_and_next_runOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_shift_overhand_signatureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_shift_overhand_signature_20_0_18OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_shift_overhand_signature_21_2_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_show_short_stops_etouch_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_specific_assembly_instructionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sql_overviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sql_queueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_and_stop_noteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_and_stop_note_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_and_stop_note_3_0_S_2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_and_stop_note_on_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_noteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_note_2_6OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_note_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_note_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_note_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_note_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_reason_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_reason_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_reason_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_reason_eTouchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_reason_eTouch_16_1_81OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_reason_eTouch_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_reason_eTouch_3_0_ROperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_transactions_erp23OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stop_transactions_erp_3_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_stopreason_at_machineOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sys_text_20_0_22OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sys_text_translation_v20_0_20OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sys_text_translation_v20_0_21OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sys_text_translation_v20_0_22OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sys_text_translation_v20_0_25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sys_text_v20_0_20OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sys_text_v20_0_21OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_sys_text_v20_0_25OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_system_message_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_tool_insertsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_tool_inserts_openOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_tool_machine_setting_tool_type_property_with_timestampOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_tool_machine_setting_tool_type_property_with_timestamp_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_tool_setting_tool_property_with_timestampOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_transaction_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_transaction_status_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_transactions_erpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_uncoded_stopsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_uncoded_stops_16_1_15OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_uncoded_stops_24hOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_unprocessed_FENBENIX_material_recordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_user_defined_sqlOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_version_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_warehouselocation_from_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_wo_material_trace_logOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_wo_row_SF290OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_work_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_work_order_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_work_order_batch_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_work_order_datesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_update_work_order_infoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_updated_started_internal_activity_card_no_and_p_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_upload_collector_machine_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_upload_import_order_fileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_used_setup_timeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_used_setup_time_24AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_used_setup_time_3_0_AOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_validate_batchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_validate_batch_15_2_114OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_validate_batch_16_1_32OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_validate_partOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_valraro_kund_artOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_SF192_qty_reportingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_SF349_qty_reportingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_dashboard_quick_loginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_employeeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_employee_genericOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_login_20_0_19OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_login_22_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_login_3_0_SOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_sf228_scrapOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_sf297_wo_startOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_tool_idOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_verify_webservice_connection_with_companyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_version_management_update_allOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_version_management_update_all_16_1_16OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_version_management_updatesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_version_management_updates_16_1_16OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_version_management_updates_21_4_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_web_security_page_nameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_web_security_per_siteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_workorder_materials_genericOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_write_eTouch_machine_list_form_settingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_write_opc_action_sequenceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_write_stored_file_to_diskOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ws_log_from_appOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ws_machine_nameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private fensavo_ws_templateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private generate_SF90_Bartender_fileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_card_no_from_stringOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_categoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_consumed_time_percentage_running_order_3_0_NOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_current_stop_info_all_machinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_departmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_dynamics_error_messageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_historical_orders_by_part_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_last_deliveries_by_cutomer_no_valraroOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_last_n_customer_orders_by_customer_from_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_last_n_deliveries_by_customer_from_monitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_machine_selectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_machines_at_criteriaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_machines_at_criteria_CategoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_machines_with_stop_reasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_materials_dynamicsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_non_Working_HoursOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_operations_by_ProductionOrder_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_orders_by_customer_valraroOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_stop_reason_list_resultOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_sys_Monitor_order_sensitive_changesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private get_zonesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private import_all_dynamics_material_textsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private import_dynamics_material_textsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private pelrobex_test_process_valuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private pelrobex_test_surveillance_dataOperationCompleted As System.Threading.SendOrPostCallback
    
    Private pelrobex_test_wsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private perform_jeeves_scrap_qtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private perform_op_card_printoutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private reset_SF_bufferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sf292_should_skip_FBOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sf90_create_pallet_flag_recordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sf90_create_pallet_flag_record_16_1_124OperationCompleted As System.Threading.SendOrPostCallback
    
    Private sf90_create_pallet_flag_record_16_1_59OperationCompleted As System.Threading.SendOrPostCallback
    
    Private sf90_create_pallet_flag_record_21_5_0OperationCompleted As System.Threading.SendOrPostCallback
    
    Private should_tool_be_transferredOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sp_whoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private synch_object_status_mobileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sys_admin_Get_Order_Sensitive_changes_From_number_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sys_admin_Get_Order_Sensitive_changes_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private sys_admin_Get_Order_Sensitive_changes_Source_MonitorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private test_SF105OperationCompleted As System.Threading.SendOrPostCallback
    
    Private test_bugsnagOperationCompleted As System.Threading.SendOrPostCallback
    
    Private test_bugsnag_method_logOperationCompleted As System.Threading.SendOrPostCallback
    
    Private test_fensavo_relog_employeeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private test_zallevio_M3_callOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_Remaining_Time_all_Running_MachinesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_SF90_customer_pallet_height_at_record_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_cancellation_status_to_transferred_by_settingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_local_sys_Monitor_order_sensitive_changesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_next_package_by_card_noOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_or_create_OPWO_rowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_planned_setup_and_run_factorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_started_wo_from_jeeves_planned_orderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private update_sys_statusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private verify_SF326_stop_code_testOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>Creates the start message of the work order with the given p_order; the server answers with text.</summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_wo_start_msg", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_wo_start_msg(ByVal company_id As String, ByVal company_key As String, ByVal p_order As Integer) As String
        Dim results() As Object = Me.Invoke("fensavo_create_wo_start_msg", New Object() {company_id, company_key, p_order})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>Extended stop reason history of a machine, as its siblings _3_0_N and _3_0_S.</summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_extended_stop_reason_history_3_0_T", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_extended_stop_reason_history_3_0_T(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_extended_stop_reason_history_3_0_T", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>Extended stop reason history of a machine over the chosen interval.</summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_extended_stop_reason_history_alt_interval_16_1_12", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_extended_stop_reason_history_alt_interval_16_1_12(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal interval As stop_reason_history_alternative_interval) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_extended_stop_reason_history_alt_interval_16_1_12", New Object() {company_id, company_key, machine_id, interval})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>History of the manually registered setup times of a machine.</summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_manuell_setup_time_hst", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_manuell_setup_time_hst(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String) As System.Data.DataSet
        Dim results() As Object = Me.Invoke("fensavo_get_manuell_setup_time_hst", New Object() {company_id, company_key, machine_id})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    Private Sub Onfensavo_get_extended_stop_reason_history_3_0_SOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_extended_stop_reason_history_3_0_SCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_extended_stop_reason_history_3_0_SCompleted(Me, New fensavo_get_extended_stop_reason_history_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
