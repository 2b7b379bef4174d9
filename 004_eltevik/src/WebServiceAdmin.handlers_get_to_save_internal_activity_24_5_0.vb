Namespace Global

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_current_log_fileCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_current_log_fileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_daytype_schedule_adminCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_daytype_schedule_adminCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_deviation_settings_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_deviation_settings_machinesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_distinct_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_distinct_partCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_document_groupsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_document_groupsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_erp_resource_from_machine_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_erp_resource_from_machine_idCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_file_storage_files_by_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_file_storage_files_by_categoryCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_four_pack_recordsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_four_pack_recordsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_general_company_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_general_company_settingsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_history_per_dayCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_history_per_dayCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_internal_activities_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activities_3_0_SCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_internal_activities_allCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activities_allCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_internal_activity_eventsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_eventsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_internal_activity_schemaCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_schemaCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_internal_activity_selection_16_1_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_selection_16_1_9CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_internal_activity_selection_20_0_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_selection_20_0_9CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_internal_activity_time_schedulesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_time_schedulesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_internal_activity_type_without_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_internal_activity_type_without_machineCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_languageCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_languageCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_listCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_list_headerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_list_headerCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_list_rowsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_list_rowsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_locked_tool_properties_for_toolCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_locked_tool_properties_for_toolCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_SF_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_SF_settingsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_alarm_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_alarm_codesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_lines_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_lines_listCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_list_3_0_1CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_list_3_0_1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_machine_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_machine_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_machine_property_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_machine_property_unitsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_opc_action_item_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_opc_action_item_listCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_opc_action_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_opc_action_listCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_machine_process_parameters_for_companyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_machine_process_parameters_for_companyCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_manually_linked_docsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_manually_linked_docsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_measurement_methodsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_measurement_methodsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_message_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_message_groupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_message_group_usersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_message_group_usersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_message_group_users_nogroupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_message_group_users_nogroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_mixed_slidesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_mixed_slidesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_odbc_data_sourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_odbc_data_sourceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_part_list_3_0_KCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_list_3_0_KCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_part_list_manually_linked_documentsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_list_manually_linked_documentsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_part_no_list_searchable_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_no_list_searchable_3_0_BCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_part_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_part_property_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_property_groupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_part_property_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_property_unitsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_part_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_part_typeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_performance_deviation_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_performance_deviation_codesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_performance_deviation_groupsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_performance_deviation_groupsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_pivot_graph_overview_16_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pivot_graph_overview_16_1_0CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_pivot_graph_overview_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pivot_graph_overview_record_noCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_pivot_plus_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_pivot_plus_pivot_graph_overviewCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_process_value_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_value_groupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_process_value_limits_16_1_1CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_value_limits_16_1_1CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_process_value_module_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_value_module_settingsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_process_values_sortedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_process_values_sortedCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_production_settings_in_input_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_settings_in_input_groupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_production_settings_not_in_input_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_settings_not_in_input_groupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_productions_setting_saved_pointCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_productions_setting_saved_pointCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_productions_setting_saved_point_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_productions_setting_saved_point_typeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_property_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_property_groupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_property_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_property_unitsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_recipesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_recipesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_report_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_listCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_report_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_settingsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_default_part_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_default_part_settingsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_default_tool_settings_16_1_123CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_default_tool_settings_16_1_123CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_locked_property_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_locked_property_toolsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_locked_tool_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_locked_tool_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_machine_couplingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_machine_couplingCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_machine_machine_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_machine_machine_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_machine_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_machine_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_machine_scrap_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_machine_scrap_reasonsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_machines_having_scrap_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_machines_having_scrap_reasonCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_machines_having_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_machines_having_stop_reasonCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_part_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_part_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_property_machine_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_property_machine_machinesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_property_partsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_property_partsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_property_tool_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_property_tool_machinesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_property_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_property_toolsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_tool_machine_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_tool_machine_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_selected_tool_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_selected_tool_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_setting_input_groupsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setting_input_groupsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_setting_property_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setting_property_groupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_sf_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf_historyCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_shift_handoverCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_handoverCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_shift_handover_headerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_handover_headerCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_shift_overhand_schedulesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_shift_overhand_schedulesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_smart_web_recordsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_smart_web_recordsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_smartchart_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_smartchart_listCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_smartgrid_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_smartgrid_listCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_special_function_stateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_special_function_stateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_sql_overview_16_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sql_overview_16_1_0CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_sql_overview_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sql_overview_record_noCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_statistic_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistic_groupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_target_schedulesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_target_schedulesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_tool_insert_possibleCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_insert_possibleCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_tool_machine_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_machine_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_tool_propertiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_propertiesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_tool_property_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_property_unitsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_tool_structuresCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_structuresCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_tools_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tools_3_0_DCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_translated_SF_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_translated_SF_listCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_unitsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_unitsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_user_stop_reason_list_selected_itemsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_user_stop_reason_list_selected_itemsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_user_stopreasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_user_stopreasonsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_users_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_users_3_0_NCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_get_widget_templatesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_widget_templatesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_load_languages_for_translationsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_load_languages_for_translationsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_machine_id_changeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_machine_id_changeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_perform_company_id_changeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_perform_company_id_changeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_recreate_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_recreate_historyCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_assembly_instructor_opc_itemCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_assembly_instructor_opc_itemCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_larm_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_larm_codeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_remove_tool_structureCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_remove_tool_structureCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_rename_internal_activity_fileCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_rename_internal_activity_fileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_BELVOZA_date_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_BELVOZA_date_codesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_certificateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_certificateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_certificate_20_0_19CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_certificate_20_0_19CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_general_company_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_general_company_settingsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_general_company_settings_22_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_general_company_settings_22_6_0CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_16_1_122CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_16_1_122CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_20_0_14CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_20_0_14CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_20_0_8CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_20_0_8CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_21_12_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_21_12_0CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_22_8_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_22_8_0CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_23_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_23_4_0CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_24_1_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_24_1_0CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_24_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_24_4_0CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
    Public Delegate Sub fensavo_save_internal_activity_24_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_internal_activity_24_5_0CompletedEventArgs)

End Namespace
