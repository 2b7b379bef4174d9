Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event update_or_create_OPWO_rowCompleted As update_or_create_OPWO_rowCompletedEventHandler
        
        '''<remarks/>
        Public Event generate_SF90_Bartender_fileCompleted As generate_SF90_Bartender_fileCompletedEventHandler
        
        '''<remarks/>
        Public Event dummyCompleted As dummyCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_Rennenor_delete_planned_order_and_materialsCompleted As fensavo_Rennenor_delete_planned_order_and_materialsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_tableCompleted As fensavo_get_tableCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_OPWO_and_OPWOM_by_woCompleted As fensavo_delete_OPWO_and_OPWOM_by_woCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_unique_erp_resourcesCompleted As fensavo_get_unique_erp_resourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event sp_whoCompleted As sp_whoCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_system_surveillance_dataCompleted As fensavo_save_system_surveillance_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_system_surveillance_data_by_dictionaryCompleted As fensavo_save_system_surveillance_data_by_dictionaryCompletedEventHandler
        
        '''<remarks/>
        Public Event pelrobex_test_surveillance_dataCompleted As pelrobex_test_surveillance_dataCompletedEventHandler
        
        '''<remarks/>
        Public Event asynch_SQL_testCompleted As asynch_SQL_testCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_synch_box_data_5119Completed As fensavo_synch_box_data_5119CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_jb_ws_templateCompleted As fensavo_jb_ws_templateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_json_outCompleted As fensavo_execute_json_outCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_jsonCompleted As fensavo_execute_jsonCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_debounce_json_outCompleted As fensavo_debounce_json_outCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_opc_local_settingsCompleted As fensavo_update_opc_local_settingsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_bound_stop_reason_list_stop_groupCompleted As fensavo_get_machine_bound_stop_reason_list_stop_groupCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_report_settings_data_16_1_122Completed As fensavo_update_report_settings_data_16_1_122CompletedEventHandler
        
    End Class
    
End Namespace
