' Declares one public completion event per remote operation on the SOAP client proxy class
' Service1, each typed by its own handler delegate so that subscribers get that operation's result
' arguments. The events hold no state beyond their subscriber lists, and a handler is only called
' if it is attached before the event is raised. Option Strict Off allows late binding and implicit
' narrowing conversions in this class.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so a missing
        ''' subscription goes unnoticed instead of throwing.
        ''' </summary>
        Public Event fensavo_test_delayCompleted As fensavo_test_delayCompletedEventHandler
        
        Public Event fensavo_create_material_cancellation_Pyramid_by_dsCompleted As fensavo_create_material_cancellation_Pyramid_by_dsCompletedEventHandler
        
        Public Event fensavo_create_material_cancellation_Pyramid_by_wo_and_opCompleted As fensavo_create_material_cancellation_Pyramid_by_wo_and_opCompletedEventHandler
        
        Public Event fensavo_create_material_cancellation_Monitor_by_dsCompleted As fensavo_create_material_cancellation_Monitor_by_dsCompletedEventHandler
        
        ''' <summary>
        ''' Events whose names differ only by a numeric suffix are still separate events, so a
        ''' handler on one never receives another's completion.
        ''' </summary>
        Public Event fensavo_get_running_order_by_card_no_15_2_168Completed As fensavo_get_running_order_by_card_no_15_2_168CompletedEventHandler
        
        Public Event fensavo_tool_service_reset_15_2_169Completed As fensavo_tool_service_reset_15_2_169CompletedEventHandler
        
        Public Event fensavo_report_tool_list_15_2_169Completed As fensavo_report_tool_list_15_2_169CompletedEventHandler
        
        ''' <summary>
        ''' This event and the one above are independent despite the shared stem, so subscribe to
        ''' whichever operation is actually started.
        ''' </summary>
        Public Event fensavo_report_tool_list_16_1_113Completed As fensavo_report_tool_list_16_1_113CompletedEventHandler
        
        Public Event fensavo_get_machine_list_for_process_data_live_displayCompleted As fensavo_get_machine_list_for_process_data_live_displayCompletedEventHandler
        
        Public Event fensavo_get_part_setting_part_propertyCompleted As fensavo_get_part_setting_part_propertyCompletedEventHandler
        
        Public Event fensavo_update_part_setting_part_type_property_from_part_viewCompleted As fensavo_update_part_setting_part_type_property_from_part_viewCompletedEventHandler
        
        Public Event fensavo_update_part_setting_part_type_property_from_part_view_16_1_121Completed As fensavo_update_part_setting_part_type_property_from_part_view_16_1_121CompletedEventHandler
        
        Public Event fensavo_get_part_settings_machine_viewCompleted As fensavo_get_part_settings_machine_viewCompletedEventHandler
        
        Public Event fensavo_exec_async_sqlCompleted As fensavo_exec_async_sqlCompletedEventHandler
        
        Public Event fensavo_test_asynch_sqlCompleted As fensavo_test_asynch_sqlCompletedEventHandler
        
        Public Event fensavo_get_company_specific_translation_16_1_0Completed As fensavo_get_company_specific_translation_16_1_0CompletedEventHandler
        
        Public Event fensavo_report_setup_time_deviationCompleted As fensavo_report_setup_time_deviationCompletedEventHandler
        
        ''' <summary>
        ''' The delegate type fixes the handler signature, so a method attached with AddHandler or
        ''' Handles must match this event's handler delegate exactly.
        ''' </summary>
        Public Event fensavo_get_process_value_adress_and_limitsCompleted As fensavo_get_process_value_adress_and_limitsCompletedEventHandler
        
    End Class
    
End Namespace
