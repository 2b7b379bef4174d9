' Declares the callback signatures through which client code receives the outcome of asynchronous
' web-service operations on production quantities, reports, running orders, scrap, setup data and
' related lookups. Each public delegate takes the sending object and an event-arguments type whose
' name matches the delegate's own, so each operation's completion data arrives in a type specific
' to that operation. Several operations appear in more than one variant with a numeric or lettered
' suffix, and each variant has its own delegate and argument type, so a handler written for one
' variant cannot be bound to another. No state is kept here and no call order is imposed; the
' delegates only fix the shape in which a completion is delivered. Option Strict Off permits
' implicit narrowing conversions and late binding in this file, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Every delegate in this file follows the same pairing rule: operation name plus
''' CompletedEventHandler for the delegate, and operation name plus CompletedEventArgs for its
''' second parameter, with the sender always typed as Object. The GeneratedCodeAttribute records the
''' tool that produced each declaration. A new operation therefore needs a delegate and an argument
''' type named the same way. Changing a parameter type here would stop existing handler methods from
''' binding through AddressOf wherever their signatures no longer match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_prod_qty_finished_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_prod_qty_finished_ordersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_prod_qty_finished_orders_16_1_38CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_prod_qty_finished_orders_16_1_38CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_prod_qty_finished_orders_16_1_64CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_prod_qty_finished_orders_16_1_64CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_prod_qty_finished_orders_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_prod_qty_finished_orders_3_0_SCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_prodgr_desc_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_prodgr_desc_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_produced_and_scrap_by_current_shiftCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_produced_and_scrap_by_current_shiftCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_produced_qty_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_produced_qty_by_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_production_report_kilo_per_hourCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_report_kilo_per_hourCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_production_report_machine_shift_informationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_report_machine_shift_informationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_production_report_machine_shift_information_24_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_report_machine_shift_information_24_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_production_report_work_order_finished_work_ordersCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_report_work_order_finished_work_ordersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_production_settings_for_saved_pointCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_settings_for_saved_pointCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_production_settings_report_data_sourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_settings_report_data_sourceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_production_settings_report_data_source_schemaCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_settings_report_data_source_schemaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_production_settings_saved_pointsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_production_settings_saved_pointsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_property_settings_with_sqlCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_property_settings_with_sqlCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_push_over_list_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_push_over_list_machinesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_qty_reported_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_qty_reported_MonitorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quantity_transactions_order_erp24CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quantity_transactions_order_erp24CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quantity_transactions_order_erp25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quantity_transactions_order_erp25CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quantity_transactions_order_erp26CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quantity_transactions_order_erp26CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quantity_transactions_order_erp_16_1_33CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quantity_transactions_order_erp_16_1_33CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quantity_transactions_order_erp_16_1_81CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quantity_transactions_order_erp_16_1_81CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quantity_transactions_order_erp_3_0BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quantity_transactions_order_erp_3_0BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quantity_transactions_order_erp_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quantity_transactions_order_erp_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quantity_transactions_order_erp_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quantity_transactions_order_erp_3_0_SCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quick_reports_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quick_reports_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_quick_reports_list_16_1_93CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_quick_reports_list_16_1_93CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_recent_alarmsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_recent_alarmsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_recipeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_recipeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_report_namesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_namesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_report_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_settingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_report_settings_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_settings_by_record_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_report_settings_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_settings_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_report_settings_data_by_record_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_settings_data_by_record_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_report_shift_handover_reportCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_shift_handover_reportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_report_to_archive_company_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_report_to_archive_company_settingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_reportlistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_reportlistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_reportlist_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_reportlist_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_reportlist_company_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_reportlist_company_settingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_rolling_24_hours_prod_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_rolling_24_hours_prod_qtyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_run_time_historical_shiftsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_run_time_historical_shiftsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_consumption_tool_by_porderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_consumption_tool_by_porderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_consumption_tool_combination_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_consumption_tool_combination_3_0_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_machinesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_machinesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_machines_by_CriteriaCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_machines_by_CriteriaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_order_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_order_by_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_order_by_card_no_15_2_168CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_order_by_card_no_15_2_168CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_order_partsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_order_partsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_Monitor_infoCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_Monitor_infoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_direct_connected_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_direct_connected_dsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_dsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_card_no_2_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_card_no_2_5CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_dsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_ds_20_0_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_ds_20_0_27CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_ds_20_0_4CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_ds_20_0_4CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_ds_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_ds_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_ds_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_ds_3_0_NCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_specified_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_specified_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_specified_order_3_0_BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_specified_order_3_0_BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_machine_specified_order_3_0_CCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_machine_specified_order_3_0_CCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_on_card_no_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_on_card_no_bufferedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_on_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_on_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_orders_on_machine_bufferedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_orders_on_machine_bufferedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp23CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp23CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp24CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp24CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp25CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp25CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp26CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp26CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp_15_2_161CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp_15_2_161CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp_16_1_33CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp_16_1_33CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp_16_1_81CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp_16_1_81CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp_3_0BCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp_3_0BCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_running_transactions_order_erp_to_centralCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_running_transactions_order_erp_to_centralCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sap_idoc_bad_reportingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sap_idoc_bad_reportingsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sap_idoc_fileCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sap_idoc_fileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_saved_grid_choicesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_saved_grid_choicesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scheduled_reportsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scheduled_reportsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_from_object_transactionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_from_object_transactionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_goodCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_goodCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_good_summary_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_good_summary_dsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_historyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_historyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_history_2_3_OCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_history_2_3_OCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_history_2_3_PCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_history_2_3_PCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_history_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_history_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_history_from_clientCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_history_from_clientCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_history_from_client_16_1_80CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_history_from_client_16_1_80CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_history_from_client_start_stop_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_history_from_client_start_stop_dateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_info_SF17CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_info_SF17CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_list_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_list_by_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_reason_by_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_reason_by_categoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_reason_categoriesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_reason_categoriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_reason_categories_by_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_reason_categories_by_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_reason_category_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_reason_category_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_reasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_reasonsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_statistics_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_statistics_by_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_statistics_by_dateCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_statistics_by_dateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_statistics_by_date_16_1_27CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_statistics_by_date_16_1_27CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_statistics_by_date_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_statistics_by_date_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_this_and_previous_opCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_this_and_previous_opCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrap_total_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrap_total_by_card_noCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrapreason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrapreason_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrapreasons_for_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrapreasons_for_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_scrapreasons_for_machine_20_0_5CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_scrapreasons_for_machine_20_0_5CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_search_part_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_search_part_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_search_tool_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_search_tool_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_setting_input_groups_for_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setting_input_groups_for_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_setup_codesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setup_codesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_setup_stop_reason_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setup_stop_reason_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_setup_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setup_timeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_setup_time_by_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setup_time_by_p_orderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_setup_typesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setup_typesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_setup_types_16_1_15CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setup_types_16_1_15CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_setup_types_3_0_ICompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_setup_types_3_0_ICompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sf220_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf220_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sf244_used_prefixesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf244_used_prefixesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sf256_textsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf256_textsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sf278_pallet_flag_printout_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf278_pallet_flag_printout_statusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sf285_suggested_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf285_suggested_qtyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_sf291_operationslistCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_sf291_operationslistCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_calvavo_settingsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_calvavo_settingsCompletedEventArgs)
