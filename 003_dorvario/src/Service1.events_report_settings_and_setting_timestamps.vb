' Declares completion events on the SOAP client proxy class, one for each remote operation: report
' settings, scheduled printing, server status, company settings, document history, and timestamped
' part, tool and machine setting updates. Code that starts one of these calls attaches a handler
' of the matching delegate type to the event with the same operation name. Because the class is
' Partial, these events are members of the same Service1 type as its other parts.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Saving and updating report settings have separate events, so a handler attached to one
        ''' is never called through the other.
        ''' </summary>
        Public Event fensavo_save_report_settings_data_16_1_95Completed As fensavo_save_report_settings_data_16_1_95CompletedEventHandler
        
        Public Event fensavo_update_report_settings_data_16_1_95Completed As fensavo_update_report_settings_data_16_1_95CompletedEventHandler
        
        Public Event fensavo_print_scheduled_reportCompleted As fensavo_print_scheduled_reportCompletedEventHandler
        
        Public Event fensavo_get_performance_deviation_dataCompleted As fensavo_get_performance_deviation_dataCompletedEventHandler
        
        ''' <summary>
        ''' The 5-minute and 10-minute status calls each have their own event, so each needs its own
        ''' handler.
        ''' </summary>
        Public Event fensavo_get_5_minute_server_statusCompleted As fensavo_get_5_minute_server_statusCompletedEventHandler
        
        Public Event fensavo_get_10_minute_server_statusCompleted As fensavo_get_10_minute_server_statusCompletedEventHandler
        
        Public Event fensavo_get_all_company_settingsCompleted As fensavo_get_all_company_settingsCompletedEventHandler
        
        ''' <summary>
        ''' Creating history and fetching its latest hash are separate events, so code awaiting both
        ''' must subscribe to both.
        ''' </summary>
        Public Event fensavo_create_document_historyCompleted As fensavo_create_document_historyCompletedEventHandler
        
        Public Event fensavo_get_document_history_latest_hashCompleted As fensavo_get_document_history_latest_hashCompletedEventHandler
        
        Public Event fensavo_get_sf220_dataCompleted As fensavo_get_sf220_dataCompletedEventHandler
        
        Public Event fensavo_erp_get_compression_timesCompleted As fensavo_erp_get_compression_timesCompletedEventHandler
        
        Public Event fensavo_update_part_setting_part_property_with_timestampCompleted As fensavo_update_part_setting_part_property_with_timestampCompletedEventHandler
        
        ''' <summary>
        ''' The name ending 16_1_121 is a different event from the unsuffixed one above it. Code
        ''' that switches to that call must move its handler to this event.
        ''' </summary>
        Public Event fensavo_update_part_setting_part_property_with_timestamp_16_1_121Completed As fensavo_update_part_setting_part_property_with_timestamp_16_1_121CompletedEventHandler
        
        Public Event fensavo_update_tool_setting_tool_property_with_timestampCompleted As fensavo_update_tool_setting_tool_property_with_timestampCompletedEventHandler
        
        ''' <summary>
        ''' The same pairing applies here: the suffixed and unsuffixed tool events never share
        ''' handlers.
        ''' </summary>
        Public Event fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121Completed As fensavo_update_tool_setting_tool_property_with_timestamp_16_1_121CompletedEventHandler
        
        Public Event fensavo_update_machine_setting_part_type_property_with_timestampCompleted As fensavo_update_machine_setting_part_type_property_with_timestampCompletedEventHandler
        
        ''' <summary>
        ''' As with the part and tool pairs, handlers for the suffixed event must be attached to it
        ''' separately.
        ''' </summary>
        Public Event fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121Completed As fensavo_update_machine_setting_part_type_property_with_timestamp_16_1_121CompletedEventHandler
    End Class
    
End Namespace
