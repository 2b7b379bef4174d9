Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_report_namesCompleted As fensavo_get_report_namesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_check_operation_status_updateCompleted As fensavo_check_operation_status_updateCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_connection_stringCompleted As fensavo_get_connection_stringCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_opc_process_valuesCompleted As fensavo_get_opc_process_valuesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_sql_overviewCompleted As fensavo_execute_sql_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_sql_overview_record_noCompleted As fensavo_execute_sql_overview_record_noCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_sql_overview_record_no_3_0_RCompleted As fensavo_execute_sql_overview_record_no_3_0_RCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_sql_overview_record_no_3_0_TCompleted As fensavo_execute_sql_overview_record_no_3_0_TCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_execute_sql_overview_textCompleted As fensavo_execute_sql_overview_textCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_save_sql_overviewCompleted As fensavo_save_sql_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_sql_overviewCompleted As fensavo_update_sql_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sql_overviewCompleted As fensavo_get_sql_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_delete_sql_overviewCompleted As fensavo_delete_sql_overviewCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_sql_overview_record_no_3_0_TCompleted As fensavo_get_sql_overview_record_no_3_0_TCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_transaction_history_per_day_15_2_26Completed As fensavo_get_transaction_history_per_day_15_2_26CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_machine_process_value_logCompleted As fensavo_get_machine_process_value_logCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_stop_reason_is_forcedCompleted As fensavo_stop_reason_is_forcedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_editeable_process_valuesCompleted As fensavo_get_editeable_process_valuesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_update_editeable_process_valuesCompleted As fensavo_update_editeable_process_valuesCompletedEventHandler
        
    End Class
    
End Namespace
