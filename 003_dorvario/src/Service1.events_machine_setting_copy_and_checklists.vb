' Declares public events on the partial SOAP client class Service1, each typed by its own
' completion handler delegate, so callers can subscribe to the outcome of individual web
' operations. Option Strict Off permits implicit narrowing conversions and late binding in this
' part of the class, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event here accepts any number of subscribers, and raising it with RaiseEvent when
        ''' no handler is attached does nothing rather than failing.
        ''' </summary>
        Public Event fensavo_get_internal_activity_checklist_action_id_23_1_0Completed As fensavo_get_internal_activity_checklist_action_id_23_1_0CompletedEventHandler
        
        Public Event fensavo_machine_setting_add_empty_part_settingsCompleted As fensavo_machine_setting_add_empty_part_settingsCompletedEventHandler
        
        Public Event fensavo_machine_setting_copy_settingsCompleted As fensavo_machine_setting_copy_settingsCompletedEventHandler
        
        Public Event fensavo_card_no_was_started_earlierCompleted As fensavo_card_no_was_started_earlierCompletedEventHandler
        
        Public Event fensavo_get_machine_with_erp_resourceCompleted As fensavo_get_machine_with_erp_resourceCompletedEventHandler
        
        ''' <summary>
        ''' These two report events use distinct delegate types, so a handler written for one binds
        ''' to the other only if its signature matches that delegate.
        ''' </summary>
        Public Event fensavo_report_stopreason_analys_16_1_67Completed As fensavo_report_stopreason_analys_16_1_67CompletedEventHandler
        
        Public Event fensavo_report_stopreason_analys_20_0_23Completed As fensavo_report_stopreason_analys_20_0_23CompletedEventHandler
        
        Public Event fensavo_ds_statusCompleted As fensavo_ds_statusCompletedEventHandler
        
        Public Event ds_ct_statusCompleted As ds_ct_statusCompletedEventHandler
        
        Public Event call_status_dsCompleted As call_status_dsCompletedEventHandler
        
        Public Event fensavo_get_erp_documents_to_printCompleted As fensavo_get_erp_documents_to_printCompletedEventHandler
        
        Public Event fensavo_internal_activity_lock_checklist_rowCompleted As fensavo_internal_activity_lock_checklist_rowCompletedEventHandler
        
        Public Event fensavo_delete_machine_setting_part_propertyCompleted As fensavo_delete_machine_setting_part_propertyCompletedEventHandler
        
        Public Event fensavo_get_sf88_infoCompleted As fensavo_get_sf88_infoCompletedEventHandler
        
        Public Event fensavo_report_TAK_data_insert_16_1_44Completed As fensavo_report_TAK_data_insert_16_1_44CompletedEventHandler
        
        Public Event fensavo_SF158Completed As fensavo_SF158CompletedEventHandler
        
        Public Event fensavo_update_internal_activity_checklist_value_by_name_16_1_15Completed As fensavo_update_internal_activity_checklist_value_by_name_16_1_15CompletedEventHandler
        
        ''' <summary>
        ''' Because Service1 is declared Partial, every part of it compiles into one type, so each
        ''' event name must stay unique across that whole type.
        ''' </summary>
        Public Event fensavo_get_mtbf_production_report_machine_16_1_15Completed As fensavo_get_mtbf_production_report_machine_16_1_15CompletedEventHandler
        
    End Class
    
End Namespace
