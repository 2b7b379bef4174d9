' Declares a set of public events on the partial SOAP client class Service1, each typed by its own
' delegate, so any handler must match that event's delegate signature. Option Strict Off allows
' late binding and implicit narrowing conversions everywhere in the file. Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Subscribers attach through AddHandler or a WithEvents field with a Handles clause.
        ''' Raising an event that has no handlers attached does nothing, because RaiseEvent skips an
        ''' empty invocation list.
        ''' </summary>
        Public Event fensavo_force_delete_detail_planning_rowCompleted As fensavo_force_delete_detail_planning_rowCompletedEventHandler
        
        Public Event fensavo_get_production_settings_report_data_source_schemaCompleted As fensavo_get_production_settings_report_data_source_schemaCompletedEventHandler
        
        Public Event fensavo_update_performance_deviation_groupCompleted As fensavo_update_performance_deviation_groupCompletedEventHandler
        
        Public Event fensavo_update_deviation_code_by_machineCompleted As fensavo_update_deviation_code_by_machineCompletedEventHandler
        
        Public Event fensavo_active_SF_affecting_stopreason_codingCompleted As fensavo_active_SF_affecting_stopreason_codingCompletedEventHandler
        
        Public Event fensavo_get_input_group_settings_with_valueCompleted As fensavo_get_input_group_settings_with_valueCompletedEventHandler
        
        Public Event fensavo_get_quick_reports_list_16_1_93Completed As fensavo_get_quick_reports_list_16_1_93CompletedEventHandler
        
        Public Event fensavo_start_internal_activity_16_1_93Completed As fensavo_start_internal_activity_16_1_93CompletedEventHandler
        
        Public Event fensavo_get_performance_deveiationsCompleted As fensavo_get_performance_deveiationsCompletedEventHandler
        
        Public Event fensavo_get_machine_specific_performance_codesCompleted As fensavo_get_machine_specific_performance_codesCompletedEventHandler
        
        Public Event fensavo_get_machines_with_expired_performance_calculationsCompleted As fensavo_get_machines_with_expired_performance_calculationsCompletedEventHandler
        
        ''' <summary>
        ''' Each event is an instance member, so a handler attached to one Service1 object is not
        ''' notified by any other Service1 instance.
        ''' </summary>
        Public Event fensavo_create_performance_deviation_transactionsCompleted As fensavo_create_performance_deviation_transactionsCompletedEventHandler
        
        Public Event fensavo_initialize_fensavo_erp_mail_time_settingCompleted As fensavo_initialize_fensavo_erp_mail_time_settingCompletedEventHandler
        
        Public Event fensavo_erp_set_last_mail_sentCompleted As fensavo_erp_set_last_mail_sentCompletedEventHandler
        
        Public Event fensavo_calculate_performance_reviewCompleted As fensavo_calculate_performance_reviewCompletedEventHandler
        
        ''' <summary>
        ''' Several handlers may attach to the same event. On RaiseEvent they run one after another
        ''' in the order they were added, and an exception in one stops the rest.
        ''' </summary>
        Public Event fensavo_get_manually_linked_filesCompleted As fensavo_get_manually_linked_filesCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from fensavo_get_manually_linked_filesCompleted. A handler
        ''' attached to one is never raised by the other, so callers of both calls need both
        ''' handlers.
        ''' </summary>
        Public Event fensavo_get_manually_linked_files_16_1_102Completed As fensavo_get_manually_linked_files_16_1_102CompletedEventHandler
        
        ''' <summary>
        ''' Handlers run on whatever thread raises the event, since the declaration itself sets no
        ''' thread affinity.
        ''' </summary>
        Public Event fensavo_get_machines_running_ordersCompleted As fensavo_get_machines_running_ordersCompletedEventHandler
        
    End Class
    
End Namespace
