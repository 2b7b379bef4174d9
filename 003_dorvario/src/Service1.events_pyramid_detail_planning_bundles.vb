Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_increase_detail_planning_bundle_run_orderCompleted As fensavo_increase_detail_planning_bundle_run_orderCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_decrease_detail_planning_bundle_run_orderCompleted As fensavo_decrease_detail_planning_bundle_run_orderCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_set_dashboard_layer_settings_16_1_61Completed As fensavo_set_dashboard_layer_settings_16_1_61CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_set_dashboard_layer_settings_20_0_2Completed As fensavo_set_dashboard_layer_settings_20_0_2CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_machine_settings_all_parts_machine_viewCompleted As fensavo_get_machine_settings_all_parts_machine_viewCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_production_reportCompleted As fensavo_production_reportCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_print_pyramid_pallet_flag_via_wsCompleted As fensavo_print_pyramid_pallet_flag_via_wsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_dashboard_objects_16_1_102Completed As fensavo_update_dashboard_objects_16_1_102CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_dashboard_objects_20_0_8Completed As fensavo_update_dashboard_objects_20_0_8CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_dashboard_objects_20_0_14Completed As fensavo_update_dashboard_objects_20_0_14CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_dashboard_objects_20_0_24Completed As fensavo_update_dashboard_objects_20_0_24CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_load_balancing_statusCompleted As fensavo_load_balancing_statusCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_on_latest_orderCompleted As fensavo_report_on_latest_orderCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_pyramid_materials_wsCompleted As fensavo_pyramid_materials_wsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_Pyramid_planned_orders_to_materials_dsCompleted As fensavo_Pyramid_planned_orders_to_materials_dsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_next_order_waiting_for_machineCompleted As fensavo_get_next_order_waiting_for_machineCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_internal_activity_checklist_action_id_16_1_66Completed As fensavo_get_internal_activity_checklist_action_id_16_1_66CompletedEventHandler
    
End Class
