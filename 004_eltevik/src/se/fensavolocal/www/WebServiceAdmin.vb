Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace se.fensavolocal.www
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_available_default_tool_settings_16_1_123Completed As fensavo_get_available_default_tool_settings_16_1_123CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_json_outCompleted As fensavo_execute_json_outCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_jsonCompleted As fensavo_execute_jsonCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_debounce_json_outCompleted As fensavo_debounce_json_outCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_compiled_ws_versionCompleted As fensavo_compiled_ws_versionCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_current_log_fileCompleted As fensavo_get_current_log_fileCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_general_company_settingsCompleted As fensavo_delete_general_company_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_general_company_settings_22_6_0Completed As fensavo_delete_general_company_settings_22_6_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_general_company_settingsCompleted As fensavo_save_general_company_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_general_company_settings_22_6_0Completed As fensavo_save_general_company_settings_22_6_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_general_company_settingsCompleted As fensavo_update_general_company_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_general_company_settings_22_6_0Completed As fensavo_update_general_company_settings_22_6_0CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_general_company_settingsCompleted As fensavo_get_general_company_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_statistic_groupCompleted As fensavo_delete_statistic_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_statistic_groupCompleted As fensavo_save_statistic_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_statistic_groupCompleted As fensavo_update_statistic_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_statistic_groupCompleted As fensavo_get_statistic_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_message_groupCompleted As fensavo_delete_message_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_message_group_20_0_19Completed As fensavo_delete_message_group_20_0_19CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_message_groupCompleted As fensavo_update_message_groupCompletedEventHandler
        
    End Class
    
End Namespace
