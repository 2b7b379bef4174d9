Option Strict Off
Option Explicit On

Imports System

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_stop_reasons_by_stop_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_stop_reasons_by_stop_groupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_zoneCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_zoneCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_zone_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_zone_3_0_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_zone_3_0_JCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_zone_3_0_JCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_zone_3_0_RCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_zone_3_0_RCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_zone_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_zone_dateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_zone_date_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_zone_date_3_0_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_zone_effCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_zone_effCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_statistics_zone_eff_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_statistics_zone_eff_15_2_37CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_status_dead_collectorsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_status_dead_collectorsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_status_dead_collectors_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_status_dead_collectors_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_status_dead_collectors_3CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_status_dead_collectors_3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_status_live_collectorsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_status_live_collectorsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_status_live_collectors_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_status_live_collectors_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_status_view_client_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_status_view_client_bufferedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_status_view_client_on_machine_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_status_view_client_on_machine_bufferedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_imageCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_imageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_image_linkCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_image_linkCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_image_link_16_1_118CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_image_link_16_1_118CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_order_codeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_order_codeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reasonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_by_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_by_categoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_categories_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_categories_by_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_categoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_category_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_category_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_descriptionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_descriptionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_group_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_group_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_group_list_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_group_list_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_group_list_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_group_list_3_0_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_group_list_searchableCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_group_list_searchableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_historyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_list_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_list_3_0_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_list_for_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_list_for_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_list_translatedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_list_translatedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_list_translated_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_list_translated_2_5CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_list_translated_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_list_translated_3_0_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_list_translated_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_list_translated_3_0_NCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_list_translated_view_order_stat_3_0_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_list_translated_view_order_stat_3_0_DCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_order_newCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_order_newCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_order_new_etouchCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_order_new_etouchCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_categoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_category_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_category_15_2_37CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_category_start_and_stop_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_category_start_and_stop_dateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_departmentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_departmentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_department_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_department_15_2_37CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_department_start_and_stop_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_department_start_and_stop_dateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_zoneCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_zoneCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_zone_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_zone_15_2_37CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_per_machine_zone_start_and_stop_dateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reason_textCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reason_textCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reasons_by_groupCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reasons_by_groupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reasons_by_group_and_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reasons_by_group_and_lineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_reasons_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_reasons_by_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_transactions_order_erp23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_transactions_order_erp23CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_transactions_order_erp24CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_transactions_order_erp24CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_transactions_order_erp25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_transactions_order_erp25CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_transactions_order_erp_16_1_22CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_transactions_order_erp_16_1_22CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_transactions_order_erp_3_0BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_transactions_order_erp_3_0BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_transactions_order_erp_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_transactions_order_erp_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_transactions_order_erp_V15_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_transactions_order_erp_V15_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stop_reason_from_tmp_tableCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stop_reason_from_tmp_tableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stop_reason_from_tmp_table_15_2_37CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stop_reason_from_tmp_table_2_4_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stop_reason_from_tmp_table_2_4_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stopreason_15_2_55CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stopreason_15_2_55CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stopreason_16_1_12CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stopreason_16_1_12CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stopreason_16_1_76CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stopreason_16_1_76CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stopreason_2_4_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stopreason_2_4_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stopreason_2_4_I_15_2_37CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stopreason_2_4_I_15_2_37CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stopreason_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stopreason_3_0_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stopreason_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stopreason_3_0_SCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stop_without_stopreason_dzcCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stop_without_stopreason_dzcCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_stopreason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_stopreason_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_storage_logCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_storage_logCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_suggested_pallet_qty_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_suggested_pallet_qty_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_suggested_scrapCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_suggested_scrapCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_summed_calc_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_summed_calc_valueCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_support_userCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_support_userCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sys_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sys_statusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sys_status_2_6_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sys_status_2_6_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sys_text_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sys_text_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sys_text_synch_summaryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sys_text_synch_summaryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sys_text_translation_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sys_text_translation_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sys_text_translation_data_v20_0_12CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sys_text_translation_data_v20_0_12CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sys_weekCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sys_weekCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_system_messagesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_system_messagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tableCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_target_detailCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_target_detailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_target_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_target_overviewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_templateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_templateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_time_per_pieceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_time_per_pieceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_cavitiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_cavitiesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_cavities_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_cavities_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_cavities_planned_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_cavities_planned_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_free_insertCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_free_insertCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_free_insert_16_1_73CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_free_insert_16_1_73CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_free_insert_16_1_75CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_free_insert_16_1_75CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_free_insert_2_4_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_free_insert_2_4_HCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_free_taken_insertCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_free_taken_insertCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_id_planned_work_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_id_planned_work_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_insertCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_insertCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_insert_log_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_insert_log_historyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_insertsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_insertsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_inserts_SF362CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_inserts_SF362CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_machine_setting_tool_type_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_machine_setting_tool_type_propertyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_setting_tool_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_setting_tool_propertyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_status_from_Monitor_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_status_from_Monitor_by_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_structureCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_structureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tool_typeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tool_typeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_toolsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_toolsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tools_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tools_3_0_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_tools_mainCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_tools_mainCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_top_work_order_in_timestamp_on_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_top_work_order_in_timestamp_on_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_traceability_work_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_traceability_work_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_traceability_work_order_2_6_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_traceability_work_order_2_6_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_transaction_history_detailCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_detailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_transaction_history_per_day_15_2_26CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_per_day_15_2_26CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_transaction_history_per_day_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_per_day_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_transaction_history_per_hourCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_per_hourCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_transaction_history_per_hour_15_2_26CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_per_hour_15_2_26CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_transaction_history_per_hour_3_0_HCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_per_hour_3_0_HCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_transaction_history_per_weekCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_transaction_history_per_weekCompletedEventArgs)
