' Declares the completion events that the Service1 SOAP client proxy exposes, one per remote
' operation. Each event has its own handler delegate type, so a subscriber gets that operation's
' argument type rather than a shared one. Because the class is partial, these declarations merge
' with the rest of Service1 into a single type. Option Strict Off allows implicit narrowing
' conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Handlers are attached with AddHandler or through a WithEvents field. A RaiseEvent on an
        ''' event with no handlers attached does nothing, so subscribers must be attached before the
        ''' result is wanted.
        ''' </summary>
        Public Event fensavo_get_all_listsCompleted As fensavo_get_all_listsCompletedEventHandler
        
        ''' <summary>
        ''' The numeric suffix is part of the identifier, so the event name and its delegate name
        ''' must keep the same suffix.
        ''' </summary>
        Public Event fensavo_get_internal_activity_files_for_admin_16_1_111Completed As fensavo_get_internal_activity_files_for_admin_16_1_111CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_files_statusCompleted As fensavo_update_internal_activity_files_statusCompletedEventHandler
        
        Public Event fensavo_get_production_settings_saved_pointsCompleted As fensavo_get_production_settings_saved_pointsCompletedEventHandler
        
        Public Event fensavo_get_historical_production_settings_partCompleted As fensavo_get_historical_production_settings_partCompletedEventHandler
        
        Public Event fensavo_get_historical_production_settings_machineCompleted As fensavo_get_historical_production_settings_machineCompletedEventHandler
        
        Public Event fensavo_get_historical_production_settings_toolCompleted As fensavo_get_historical_production_settings_toolCompletedEventHandler
        
        ''' <summary>
        ''' The historical production settings events are each declared separately, so a handler for
        ''' one never receives another one's results.
        ''' </summary>
        Public Event fensavo_get_historical_production_settings_tool_machineCompleted As fensavo_get_historical_production_settings_tool_machineCompletedEventHandler
        
        Public Event fensavo_get_historical_production_settings_machine_machineCompleted As fensavo_get_historical_production_settings_machine_machineCompletedEventHandler
        
        Public Event fensavo_get_historical_production_settings_machine_machine_for_specific_settingCompleted As fensavo_get_historical_production_settings_machine_machine_for_specific_settingCompletedEventHandler
        
        Public Event fensavo_get_historical_production_settings_tool_for_specific_settingCompleted As fensavo_get_historical_production_settings_tool_for_specific_settingCompletedEventHandler
        
        ''' <summary>
        ''' This event is distinct from the saved points event declared earlier, and each needs its
        ''' own handler.
        ''' </summary>
        Public Event fensavo_get_production_settings_for_saved_pointCompleted As fensavo_get_production_settings_for_saved_pointCompletedEventHandler
        
        Public Event fensavo_get_planned_orders_monitor_machine_idCompleted As fensavo_get_planned_orders_monitor_machine_idCompletedEventHandler
        
        Public Event fensavo_get_material_for_planned_orders_monitorCompleted As fensavo_get_material_for_planned_orders_monitorCompletedEventHandler
        
        Public Event fensavo_get_historical_input_group_settings_with_valueCompleted As fensavo_get_historical_input_group_settings_with_valueCompletedEventHandler
        
        Public Event fensavo_get_order_document_for_planned_orders_from_monitorCompleted As fensavo_get_order_document_for_planned_orders_from_monitorCompletedEventHandler
        
        Public Event fensavo_get_empty_order_documentsCompleted As fensavo_get_empty_order_documentsCompletedEventHandler
        
        ''' <summary>
        ''' Each delegate named here must exist with exactly this name, or the declaration will not
        ''' compile.
        ''' </summary>
        Public Event fensavo_add_order_documentsCompleted As fensavo_add_order_documentsCompletedEventHandler
        
    End Class
    
End Namespace
