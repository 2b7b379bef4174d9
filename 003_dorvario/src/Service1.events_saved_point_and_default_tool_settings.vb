' Declares completion events for a SOAP web-service client that gets its HTTP transport and XML
' message handling from SoapHttpClientProtocol. Each event is its own member with its own handler
' delegate type, so a subscriber hears only about the operation it attached to. No fields or
' methods are declared here, so the events are the only members this code adds. Option Strict Off
' allows late binding and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event is declared with a named delegate type instead of a parameter list, so that
        ''' delegate fixes the arguments every subscriber receives.
        ''' </summary>
        Public Event fensavo_set_max_last_updateCompleted As fensavo_set_max_last_updateCompletedEventHandler
        
        Public Event fensavo_import_dynamics_material_texts_dsCompleted As fensavo_import_dynamics_material_texts_dsCompletedEventHandler
        
        Public Event fensavo_get_prev_card_no_16_1_118Completed As fensavo_get_prev_card_no_16_1_118CompletedEventHandler
        
        Public Event fensavo_get_orders_for_saved_pointCompleted As fensavo_get_orders_for_saved_pointCompletedEventHandler
        
        Public Event fensavo_start_work_order_with_part_noCompleted As fensavo_start_work_order_with_part_noCompletedEventHandler
        
        Public Event fensavo_is_activity_open_on_machineCompleted As fensavo_is_activity_open_on_machineCompletedEventHandler
        
        Public Event fensavo_get_internal_activity_by_record_noCompleted As fensavo_get_internal_activity_by_record_noCompletedEventHandler
        
        Public Event fensavo_get_open_internal_activity_with_process_valueCompleted As fensavo_get_open_internal_activity_with_process_valueCompletedEventHandler
        
        ''' <summary>
        ''' This event and the next one are separate, so a handler on the all-tools event does not
        ''' run for the single-tool event.
        ''' </summary>
        Public Event fensavo_apply_default_tool_settings_to_all_toolsCompleted As fensavo_apply_default_tool_settings_to_all_toolsCompletedEventHandler
        
        Public Event fensavo_apply_default_tool_settings_to_toolCompleted As fensavo_apply_default_tool_settings_to_toolCompletedEventHandler
        
        Public Event fensavo_get_setting_input_groups_for_machineCompleted As fensavo_get_setting_input_groups_for_machineCompletedEventHandler
        
        Public Event fensavo_create_missing_tool_insertsCompleted As fensavo_create_missing_tool_insertsCompletedEventHandler
        
        Public Event fensavo_get_material_reporting_info_20_0_2Completed As fensavo_get_material_reporting_info_20_0_2CompletedEventHandler
        
        Public Event fensavo_create_system_message_to_groupCompleted As fensavo_create_system_message_to_groupCompletedEventHandler
        
        Public Event fensavo_get_running_orders_machine_ds_20_0_4Completed As fensavo_get_running_orders_machine_ds_20_0_4CompletedEventHandler
        
        ''' <summary>
        ''' This event and the one above differ only in their suffix and are independent, so
        ''' subscribing to one leaves the other unobserved.
        ''' </summary>
        Public Event fensavo_get_running_orders_machine_ds_20_0_27Completed As fensavo_get_running_orders_machine_ds_20_0_27CompletedEventHandler
        
        Public Event fensavo_get_machine_status_20_0_4Completed As fensavo_get_machine_status_20_0_4CompletedEventHandler
        
        ''' <summary>
        ''' In VB, raising an event that has no subscribers does nothing, so no handler is required
        ''' here.
        ''' </summary>
        Public Event fensavo_check_SF257Completed As fensavo_check_SF257CompletedEventHandler
        
    End Class
    
End Namespace
