Imports System.Web.Services
Imports System.Web.Services.Protocols

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumed_qty_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumed_qty_by_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumed_qty_by_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumed_qty_by_p_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_10_2_6CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_10_2_6CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_by_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_by_idCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_change_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_change_statusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_combinationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_combinationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_combination_2_6_GCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_combination_2_6_GCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_configuration_by_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_configuration_by_p_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_configurationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_configurationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_group_adminCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_group_adminCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_group_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_group_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_group_list_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_group_list_3_0_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_group_list_searchable_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_group_list_searchable_3_0_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_historyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_history_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_history_2_5CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_history_2_5_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_history_2_5_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_in_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_in_groupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_info_by_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_info_by_idCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_list_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_list_3_0_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_list_adminCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_list_adminCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_machine_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_machine_partCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_machine_part_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_machine_part_3_0_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_machine_position_by_porderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_machine_position_by_porderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_otherCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_otherCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_searchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_searchCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_consumption_tool_suppliers_searchable_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_consumption_tool_suppliers_searchable_3_0_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_created_calendarsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_created_calendarsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_assembly_instruction_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_assembly_instruction_idCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_directoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_directoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_machine_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_machine_statusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_process_info_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_process_info_valuesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_process_info_values_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_process_info_values_3_0_RCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_shift_code_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_shift_code_by_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_shift_gpdCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_shift_gpdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_shift_start_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_shift_start_by_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_current_stop_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_stop_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_customer_list_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_customer_list_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_customer_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_customer_ordersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dashboard_layer_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dashboard_layer_settingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dashboard_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dashboard_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dashboard_object_usage_countCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dashboard_object_usage_countCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dashboard_objects_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dashboard_objects_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_daughter_companiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_daughter_companiesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_day_start_and_endCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_day_start_and_endCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_daytype_scheduleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_daytype_scheduleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_daytypesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_daytypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_db_changesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_db_changesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_default_translationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_default_translationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dep_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dep_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dep_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dep_overviewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dep_overview_15_2_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dep_overview_15_2_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dep_overview_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dep_overview_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dep_overview_client_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dep_overview_client_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dep_overview_client_3_0_OCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dep_overview_client_3_0_OCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dep_overview_client_3_0_O_3CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dep_overview_client_3_0_O_3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_dep_overview_no_stopreasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_dep_overview_no_stopreasonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_department_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_department_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_detached_scrap_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_detached_scrap_reasonsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_detail_planningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_detail_planningCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_devexpress_report_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_devexpress_report_layoutCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_deviation_statisticsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviation_statisticsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_deviation_statistics_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviation_statistics_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_deviation_statistics_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviation_statistics_3_0_SCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_deviation_statistics_from_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviation_statistics_from_dateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_deviation_statistics_from_to_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviation_statistics_from_to_dateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_deviation_statistics_todayCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviation_statistics_todayCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_deviationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_deviations_list_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviations_list_by_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_distinct_material_no_for_all_work_orders_materialsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_distinct_material_no_for_all_work_orders_materialsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_document_groupsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_document_groupsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_document_history_latest_hashCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_document_history_latest_hashCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_eTouch_machine_list_form_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_eTouch_machine_list_form_settingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_eTouch_show_short_stop_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_eTouch_show_short_stop_settingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_eTouch_special_charactersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_eTouch_special_charactersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_editeable_process_valuesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_editeable_process_valuesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_efficiency_production_report_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_efficiency_production_report_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_efficiency_production_report_machine_15_2_126CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_efficiency_production_report_machine_15_2_126CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_efficiency_sum_production_report_machine_15_2_126CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_efficiency_sum_production_report_machine_15_2_126CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_infoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_info_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_info_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_info_by_verification_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_info_by_verification_codeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_lang_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_lang_codeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_man_at_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_man_at_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_signed_in_15_2_164CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_signed_in_15_2_164CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_signed_in_FensavoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_signed_in_FensavoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_signed_in_Fensavo_16_1_38CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_signed_in_Fensavo_16_1_38CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_employee_signed_in_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_employee_signed_in_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_batch_unit_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_batch_unit_infoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_batch_unit_info_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_batch_unit_info_3_0_SCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_batch_unit_info_between_datesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_batch_unit_info_between_datesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_customer_order_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_customer_order_infoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_erp_usersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_erp_usersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_op_texts_datasetCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_op_texts_datasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_operation_texts_datasetCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_operation_texts_datasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_order_documentsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_order_documentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_planned_work_order_datasetCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_planned_work_order_datasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_empty_planned_work_order_material_datasetCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_empty_planned_work_order_material_datasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_entered_value_by_question_noteCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_entered_value_by_question_noteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_connectiontype_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_connectiontype_machinesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_customer_partsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_customer_partsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_data_order_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_data_order_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_documents_to_printCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_documents_to_printCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_material_for_t_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_material_for_t_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_material_for_t_order_16_1_121CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_material_for_t_order_16_1_121CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_next_operationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_next_operationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_operation_from_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_operation_from_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_order_status_changed_postCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_order_status_changed_postCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_textCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_textCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_transfer_machine_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_transfer_machine_qtyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_erp_transfer_machine_qty_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_transfer_machine_qty_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_etouch_document_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_etouch_document_settingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_etouch_user_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_etouch_user_settingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_exact_part_no_match_for_start_order_by_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_exact_part_no_match_for_start_order_by_partCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_extended_stop_reason_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_extended_stop_reason_historyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_extended_stop_reason_history_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_extended_stop_reason_history_3_0_NCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_extended_stop_reason_history_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_extended_stop_reason_history_3_0_SCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_extended_stop_reason_history_3_0_TCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_extended_stop_reason_history_3_0_TCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_extended_stop_reason_history_alt_interval_16_1_12CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_extended_stop_reason_history_alt_interval_16_1_12CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_extended_stop_reason_history_for_specific_stop_numberCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_extended_stop_reason_history_for_specific_stop_numberCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_failed_material_erp_transferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_failed_material_erp_transferCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_failed_pallet_flag_erp_transferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_failed_pallet_flag_erp_transferCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_file_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_file_by_record_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_file_categoriesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_file_categoriesCompletedEventArgs)
