Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace eltevik.se.fensavolocal
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' These events follow the event-based async pattern: each one reports that its matching
        ''' background call has finished. RaiseEvent does nothing when no handler is attached, so a
        ''' finished call with no subscriber goes unnoticed.
        ''' </summary>
        Public Event fensavo_delete_all_user_stop_reasonsCompleted As fensavo_delete_all_user_stop_reasonsCompletedEventHandler
        
        Public Event fensavo_download_surveillance_definitionsCompleted As fensavo_download_surveillance_definitionsCompletedEventHandler
        
        Public Event fensavo_exec_surveillance_jobCompleted As fensavo_exec_surveillance_jobCompletedEventHandler
        
        Public Event fensavo_get_widget_templatesCompleted As fensavo_get_widget_templatesCompletedEventHandler
        
        Public Event fensavo_get_measurement_methodsCompleted As fensavo_get_measurement_methodsCompletedEventHandler
        
        Public Event fensavo_create_measurement_valueCompleted As fensavo_create_measurement_valueCompletedEventHandler
        
        Public Event fensavo_update_measurement_valueCompleted As fensavo_update_measurement_valueCompletedEventHandler
        
        Public Event fensavo_delete_measurement_valueCompleted As fensavo_delete_measurement_valueCompletedEventHandler
        
        Public Event fensavo_ws_templateCompleted As fensavo_ws_templateCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers bind by this exact name, suffix included, so renaming it breaks every
        ''' AddHandler and Handles clause that uses it.
        ''' </summary>
        Public Event fensavo_get_selected_default_tool_settings_16_1_123Completed As fensavo_get_selected_default_tool_settings_16_1_123CompletedEventHandler
        
        Public Event fensavo_add_default_tool_settingCompleted As fensavo_add_default_tool_settingCompletedEventHandler
        
        Public Event fensavo_delete_default_tool_settingCompleted As fensavo_delete_default_tool_settingCompletedEventHandler
        
        Public Event fensavo_update_tool_machine_propertyCompleted As fensavo_update_tool_machine_propertyCompletedEventHandler
        
        Public Event fensavo_get_tool_machine_propertiesCompleted As fensavo_get_tool_machine_propertiesCompletedEventHandler
        
        Public Event fensavo_create_tool_machine_propertyCompleted As fensavo_create_tool_machine_propertyCompletedEventHandler
        
        Public Event fensavo_get_setting_property_groupCompleted As fensavo_get_setting_property_groupCompletedEventHandler
        
        Public Event fensavo_get_available_tool_machine_propertiesCompleted As fensavo_get_available_tool_machine_propertiesCompletedEventHandler
        
        Public Event fensavo_get_selected_tool_machine_propertiesCompleted As fensavo_get_selected_tool_machine_propertiesCompletedEventHandler
        
        ''' <summary>
        ''' Each event's type is the matching delegate, so changing that delegate's signature breaks
        ''' every handler attached here.
        ''' </summary>
        Public Event fensavo_create_tool_machine_setting_machine_propertyCompleted As fensavo_create_tool_machine_setting_machine_propertyCompletedEventHandler
        
    End Class
    
End Namespace
