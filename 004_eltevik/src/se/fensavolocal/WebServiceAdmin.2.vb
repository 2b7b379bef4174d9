Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace se.fensavolocal
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_delete_locked_tool_setting_toolsCompleted As fensavo_delete_locked_tool_setting_toolsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_locked_tool_setting_propertiesCompleted As fensavo_delete_locked_tool_setting_propertiesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_report_settingsCompleted As fensavo_get_report_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_report_settingsCompleted As fensavo_delete_report_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_report_settingsCompleted As fensavo_update_report_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_next_report_runCompleted As fensavo_update_next_report_runCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_locked_tool_properties_for_toolCompleted As fensavo_get_locked_tool_properties_for_toolCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_copy_settings_machineCompleted As fensavo_copy_settings_machineCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_20_0_8Completed As fensavo_save_internal_activity_20_0_8CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_20_0_14Completed As fensavo_save_internal_activity_20_0_14CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_21_12_0Completed As fensavo_save_internal_activity_21_12_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_22_8_0Completed As fensavo_save_internal_activity_22_8_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_23_4_0Completed As fensavo_save_internal_activity_23_4_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_24_1_0Completed As fensavo_save_internal_activity_24_1_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_24_4_0Completed As fensavo_save_internal_activity_24_4_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_24_5_0Completed As fensavo_save_internal_activity_24_5_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_24_6_0Completed As fensavo_save_internal_activity_24_6_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_internal_activity_25_3_0Completed As fensavo_save_internal_activity_25_3_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_internal_activity_20_0_8Completed As fensavo_update_internal_activity_20_0_8CompletedEventHandler
        
    End Class
    
End Namespace
