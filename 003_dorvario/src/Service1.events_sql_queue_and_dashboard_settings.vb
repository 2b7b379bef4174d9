' Declares one public event per listed web-service operation on the SOAP client proxy Service1,
' each typed by its own handler delegate. Because the class is partial, these declarations merge
' with Service1's other parts, and Visual Basic allows RaiseEvent only inside the declaring class,
' so any raising happens there. Option Strict Off lets code in this file use late binding and
' implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A handler attached with AddHandler stays attached for the proxy's lifetime unless
        ''' removed with RemoveHandler, so code that reuses one Service1 instance keeps getting
        ''' calls on old handlers.
        ''' </summary>
        Public Event fensavo_get_good_qty_transactions_16_1_44Completed As fensavo_get_good_qty_transactions_16_1_44CompletedEventHandler
        
        Public Event fensavo_update_planned_work_order_16_1_44Completed As fensavo_update_planned_work_order_16_1_44CompletedEventHandler
        
        Public Event fensavo_save_planned_workorder_16_1_44Completed As fensavo_save_planned_workorder_16_1_44CompletedEventHandler
        
        Public Event fensavo_load_dashboard_settings_16_1_44Completed As fensavo_load_dashboard_settings_16_1_44CompletedEventHandler
        
        Public Event get_current_stop_info_all_machinesCompleted As get_current_stop_info_all_machinesCompletedEventHandler
        
        Public Event fensavo_get_open_alarms_for_machine_by_userCompleted As fensavo_get_open_alarms_for_machine_by_userCompletedEventHandler
        
        Public Event fensavo_get_acknowledged_alarms_for_machine_by_userCompleted As fensavo_get_acknowledged_alarms_for_machine_by_userCompletedEventHandler
        
        Public Event fensavo_create_SF133_records_16_1_52Completed As fensavo_create_SF133_records_16_1_52CompletedEventHandler
        
        ''' <summary>
        ''' The two historical process value events differ only in suffix and are independent
        ''' members, so a handler on one is never invoked for the other.
        ''' </summary>
        Public Event fensavo_get_historical_process_values_16_1_52Completed As fensavo_get_historical_process_values_16_1_52CompletedEventHandler
        
        Public Event fensavo_get_historical_process_values_16_1_122Completed As fensavo_get_historical_process_values_16_1_122CompletedEventHandler
        
        Public Event fensavo_save_fenbenix_overview_row_16_1_52Completed As fensavo_save_fenbenix_overview_row_16_1_52CompletedEventHandler
        
        Public Event fensavo_update_checklist_document_linkCompleted As fensavo_update_checklist_document_linkCompletedEventHandler
        
        Public Event fensavo_get_conditionCompleted As fensavo_get_conditionCompletedEventHandler
        
        ''' <summary>
        ''' These four SQL queue events are separate members, so watching queueing, fetching,
        ''' updating and deleting needs a subscription to each.
        ''' </summary>
        Public Event fensavo_queue_sqlCompleted As fensavo_queue_sqlCompletedEventHandler
        
        Public Event fensavo_get_sql_queueCompleted As fensavo_get_sql_queueCompletedEventHandler
        
        Public Event fensavo_update_sql_queueCompleted As fensavo_update_sql_queueCompletedEventHandler
        
        Public Event fensavo_delete_old_sql_queueCompleted As fensavo_delete_old_sql_queueCompletedEventHandler
        
        ''' <summary>
        ''' None of these events is Shared, so handlers attach per proxy instance rather than to the
        ''' class.
        ''' </summary>
        Public Event fensavo_execute_sql_overview_16_1_55Completed As fensavo_execute_sql_overview_16_1_55CompletedEventHandler
        
        Public Event fensavo_start_work_order_16_1_55Completed As fensavo_start_work_order_16_1_55CompletedEventHandler
        
    End Class
    
End Namespace
