Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace se.fensavolocal
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event belongs to one proxy instance, so handlers attached to one WebServiceAdmin
        ''' object are not called for requests started on another. A handler added with AddHandler
        ''' keeps its target reachable as long as the proxy lives, until RemoveHandler is called.
        ''' </summary>
        Public Event fensavo_delete_tool_machine_setting_machine_propertyCompleted As fensavo_delete_tool_machine_setting_machine_propertyCompletedEventHandler
        
        ''' <summary>
        ''' Handlers must match the parameter list of the named delegate type. The numeric suffix is
        ''' part of the event name, so a handler bound here is not called for any other event.
        ''' </summary>
        Public Event fensavo_update_tool_machine_setting_tool_type_property_16_1_121Completed As fensavo_update_tool_machine_setting_tool_type_property_16_1_121CompletedEventHandler
        
        Public Event fensavo_delete_tool_machine_propertyCompleted As fensavo_delete_tool_machine_propertyCompletedEventHandler
        
        Public Event fensavo_get_available_property_tool_machinesCompleted As fensavo_get_available_property_tool_machinesCompletedEventHandler
        
        Public Event fensavo_get_selected_property_tool_machinesCompleted As fensavo_get_selected_property_tool_machinesCompletedEventHandler
        
        Public Event fensavo_create_tool_setting_tool_machine_propertyCompleted As fensavo_create_tool_setting_tool_machine_propertyCompletedEventHandler
        
        Public Event fensavo_delete_tool_setting_tool_machine_propertyCompleted As fensavo_delete_tool_setting_tool_machine_propertyCompletedEventHandler
        
        ''' <summary>
        ''' RaiseEvent on an event with no attached handler does nothing, so a result goes unseen
        ''' unless a handler is attached first.
        ''' </summary>
        Public Event fensavo_update_machine_machine_property_16_1_107Completed As fensavo_update_machine_machine_property_16_1_107CompletedEventHandler
        
        Public Event fensavo_get_available_machine_machine_propertiesCompleted As fensavo_get_available_machine_machine_propertiesCompletedEventHandler
        
        Public Event fensavo_get_selected_machine_machine_propertiesCompleted As fensavo_get_selected_machine_machine_propertiesCompletedEventHandler
        
        Public Event fensavo_create_machine_machine_setting_machine_propertyCompleted As fensavo_create_machine_machine_setting_machine_propertyCompletedEventHandler
        
        Public Event fensavo_delete_machine_machine_setting_machine_propertyCompleted As fensavo_delete_machine_machine_setting_machine_propertyCompletedEventHandler
        
        Public Event fensavo_update_machine_machine_setting_machine_property_16_1_121Completed As fensavo_update_machine_machine_setting_machine_property_16_1_121CompletedEventHandler
        
        Public Event fensavo_delete_machine_machine_propertyCompleted As fensavo_delete_machine_machine_propertyCompletedEventHandler
        
        Public Event fensavo_get_machine_machine_property_unitsCompleted As fensavo_get_machine_machine_property_unitsCompletedEventHandler
        
        Public Event fensavo_get_available_property_machine_machinesCompleted As fensavo_get_available_property_machine_machinesCompletedEventHandler
        
        Public Event fensavo_get_selected_property_machine_machinesCompleted As fensavo_get_selected_property_machine_machinesCompletedEventHandler
        
    End Class
    
End Namespace
