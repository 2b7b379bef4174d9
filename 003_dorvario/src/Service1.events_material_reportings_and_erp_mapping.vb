' Declares the completion events that callers of the SOAP client proxy Service1 can subscribe to,
' one public event per web-service operation, each typed by its own CompletedEventHandler
' delegate. Because the class inherits SoapHttpClientProtocol, the operations behind these events
' are SOAP calls over HTTP. Option Strict Off lets late binding and implicit narrowing conversions
' compile in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Fetching new reportings and updating them report completion through two different
        ''' events, so code that needs both outcomes must subscribe to each.
        ''' </summary>
        Public Event fensavo_get_new_material_reportingsCompleted As fensavo_get_new_material_reportingsCompletedEventHandler
        
        Public Event fensavo_update_material_reportingsCompleted As fensavo_update_material_reportingsCompletedEventHandler
        
        Public Event fensavo_cancel_forced_stopCompleted As fensavo_cancel_forced_stopCompletedEventHandler
        
        Public Event fensavo_server_admin_get_attention_slide_symbolsCompleted As fensavo_server_admin_get_attention_slide_symbolsCompletedEventHandler
        
        ''' <summary>
        ''' An event declared without a Custom block gets a hidden backing delegate from the
        ''' compiler, so attaching the same handler twice with AddHandler makes it run twice per
        ''' raise.
        ''' </summary>
        Public Event fensavo_server_admin_get_db_versionCompleted As fensavo_server_admin_get_db_versionCompletedEventHandler
        
        Public Event fensavo_attention_get_setup_data_v2_3_0Completed As fensavo_attention_get_setup_data_v2_3_0CompletedEventHandler
        
        Public Event fensavo_attention_get_first_running_order_at_machineCompleted As fensavo_attention_get_first_running_order_at_machineCompletedEventHandler
        
        Public Event fensavo_attention_get_next_planned_order_at_machine_IFSCompleted As fensavo_attention_get_next_planned_order_at_machine_IFSCompletedEventHandler
        
        Public Event fensavo_get_produced_qty_by_card_noCompleted As fensavo_get_produced_qty_by_card_noCompletedEventHandler
        
        Public Event fensavo_attention_get_debug_settingsCompleted As fensavo_attention_get_debug_settingsCompletedEventHandler
        
        Public Event fensavo_get_machine_erp_mappingCompleted As fensavo_get_machine_erp_mappingCompletedEventHandler
        
        ''' <summary>
        ''' Separate event from fensavo_get_machine_erp_mappingCompleted. A handler attached to one
        ''' is never raised by the other, so each variant needs its own subscription.
        ''' </summary>
        Public Event fensavo_get_machine_erp_mapping_3_0Completed As fensavo_get_machine_erp_mapping_3_0CompletedEventHandler
        
        ''' <summary>
        ''' This mapping variant has its own delegate type, so a handler for it must match that
        ''' delegate's signature.
        ''' </summary>
        Public Event fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0Completed As fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0CompletedEventHandler
        
        Public Event fensavo_get_last_cycle_intervalCompleted As fensavo_get_last_cycle_intervalCompletedEventHandler
        
        ''' <summary>
        ''' Handlers must use the delegate type named here.
        ''' </summary>
        Public Event fensavo_get_ws_timeCompleted As fensavo_get_ws_timeCompletedEventHandler
        
        Public Event fensavo_is_now_production_timeCompleted As fensavo_is_now_production_timeCompletedEventHandler
        
        Public Event fensavo_create_multiple_scrap_reportsCompleted As fensavo_create_multiple_scrap_reportsCompletedEventHandler
        
        ''' <summary>
        ''' Distinct from fensavo_create_multiple_scrap_reportsCompleted, so handlers on that event
        ''' are not raised by this one.
        ''' </summary>
        Public Event fensavo_create_multiple_scrap_reports_3_0_SCompleted As fensavo_create_multiple_scrap_reports_3_0_SCompletedEventHandler
    End Class
    
End Namespace
