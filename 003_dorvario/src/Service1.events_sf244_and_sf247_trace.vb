' Extends the SOAP HTTP client proxy class with public events, one per remote operation, each
' typed by its own delegate so a subscriber's handler receives arguments specific to that
' operation. Option Strict Off permits late binding and implicit narrowing conversions throughout
' the file, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Handlers attach with AddHandler or through a WithEvents field and Handles; with none
        ''' attached, raising an event in Visual Basic does nothing, so subscribing is optional for
        ''' each operation.
        ''' </summary>
        Public Event fensavo_save_SF244_recordCompleted As fensavo_save_SF244_recordCompletedEventHandler
        
        ''' <summary>
        ''' Deleting and invalidating SF244 data by record number are distinct events, so code
        ''' reacting to both needs two subscriptions.
        ''' </summary>
        Public Event fensavo_delete_SF244_data_by_record_noCompleted As fensavo_delete_SF244_data_by_record_noCompletedEventHandler
        
        Public Event fensavo_invalidate_SF244_data_by_record_noCompleted As fensavo_invalidate_SF244_data_by_record_noCompletedEventHandler
        
        Public Event fensavo_SF246_search_partCompleted As fensavo_SF246_search_partCompletedEventHandler
        
        ''' <summary>
        ''' Updating and getting the eTouch short-stop setting complete through separate events, so
        ''' a caller that writes then reads the setting handles each completion on its own.
        ''' </summary>
        Public Event fensavo_update_show_short_stops_etouch_settingCompleted As fensavo_update_show_short_stops_etouch_settingCompletedEventHandler
        
        Public Event fensavo_get_eTouch_show_short_stop_settingCompleted As fensavo_get_eTouch_show_short_stop_settingCompletedEventHandler
        
        Public Event fensavo_get_exact_part_no_match_for_start_order_by_partCompleted As fensavo_get_exact_part_no_match_for_start_order_by_partCompletedEventHandler
        
        ''' <summary>
        ''' These SF247 events and the later ones are independent members, and their declarations
        ''' impose no order among them.
        ''' </summary>
        Public Event fensavo_get_SF247_data_by_flag_IDCompleted As fensavo_get_SF247_data_by_flag_IDCompletedEventHandler
        
        Public Event fensavo_get_SF247_grid_dataCompleted As fensavo_get_SF247_grid_dataCompletedEventHandler
        
        Public Event fensavo_calculate_gold_partCompleted As fensavo_calculate_gold_partCompletedEventHandler
        
        Public Event fensavo_create_SF247_trace_recordCompleted As fensavo_create_SF247_trace_recordCompletedEventHandler
        
        Public Event fensavo_create_new_SF90_flag_from_old_flagCompleted As fensavo_create_new_SF90_flag_from_old_flagCompletedEventHandler
        
        Public Event fensavo_get_machine_id_from_single_erp_resourceCompleted As fensavo_get_machine_id_from_single_erp_resourceCompletedEventHandler
        
        Public Event fensavo_is_SF247_trace_record_createdCompleted As fensavo_is_SF247_trace_record_createdCompletedEventHandler
        
        Public Event fensavo_get_next_pallet_no_for_cardCompleted As fensavo_get_next_pallet_no_for_cardCompletedEventHandler
        
        Public Event fensavo_get_batch_info_genericCompleted As fensavo_get_batch_info_genericCompletedEventHandler
        
        Public Event fensavo_get_SF174_tool_statusCompleted As fensavo_get_SF174_tool_statusCompletedEventHandler
        
        Public Event fensavo_get_scrapreasons_for_machineCompleted As fensavo_get_scrapreasons_for_machineCompletedEventHandler
        
    End Class
    
End Namespace
