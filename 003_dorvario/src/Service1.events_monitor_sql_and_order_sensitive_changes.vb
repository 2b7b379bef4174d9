' Declares, on this part of the partial SOAP client class Service1, the completion events that
' subscribers attach handlers to for web service operations about stops without a stop reason,
' running and planned orders, stop codes, ad hoc SQL and data source queries, order-sensitive
' change monitoring and barcode information. Each event is typed by its own delegate named after
' the operation. Because the class inherits SoapHttpClientProtocol, all these events share one
' instance's base settings such as URL and timeout.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Four stop-without-stopreason events follow, told apart only by their name suffixes; a
        ''' handler attached to one receives none of the other three.
        ''' </summary>
        Public Event fensavo_get_stop_without_stopreason_3_0_SCompleted As fensavo_get_stop_without_stopreason_3_0_SCompletedEventHandler
        
        Public Event fensavo_get_stop_without_stopreason_15_2_55Completed As fensavo_get_stop_without_stopreason_15_2_55CompletedEventHandler
        
        Public Event fensavo_get_stop_without_stopreason_16_1_12Completed As fensavo_get_stop_without_stopreason_16_1_12CompletedEventHandler
        
        Public Event fensavo_get_stop_without_stopreason_16_1_76Completed As fensavo_get_stop_without_stopreason_16_1_76CompletedEventHandler
        
        Public Event fensavo_get_running_orders_card_noCompleted As fensavo_get_running_orders_card_noCompletedEventHandler
        
        Public Event fensavo_get_StopCode_HelpTextCompleted As fensavo_get_StopCode_HelpTextCompletedEventHandler
        
        Public Event fensavo_get_stop_order_codeCompleted As fensavo_get_stop_order_codeCompletedEventHandler
        
        ''' <summary>
        ''' The RunThisSQL, data source and ODBC events are all separate, so a caller must subscribe
        ''' to the exact variant whose operation it uses.
        ''' </summary>
        Public Event fensavo_server_admin_Monitor_RunThisSQLCompleted As fensavo_server_admin_Monitor_RunThisSQLCompletedEventHandler
        
        Public Event fensavo_execute_datasource_dsCompleted As fensavo_execute_datasource_dsCompletedEventHandler
        
        Public Event fensavo_odbc_RunThisSQL_dsCompleted As fensavo_odbc_RunThisSQL_dsCompletedEventHandler
        
        Public Event fensavo_server_admin_Monitor_RunThisSQL_dsCompleted As fensavo_server_admin_Monitor_RunThisSQL_dsCompletedEventHandler
        
        Public Event fensavo_get_planned_orders_monitorCompleted As fensavo_get_planned_orders_monitorCompletedEventHandler
        
        Public Event fensavo_server_admin_Monitor_RunThisSQL2Completed As fensavo_server_admin_Monitor_RunThisSQL2CompletedEventHandler
        
        ''' <summary>
        ''' The three order-sensitive-change events are independent in the same way.
        ''' </summary>
        Public Event sys_admin_Get_Order_Sensitive_changes_MonitorCompleted As sys_admin_Get_Order_Sensitive_changes_MonitorCompletedEventHandler
        
        Public Event sys_admin_Get_Order_Sensitive_changes_From_number_MonitorCompleted As sys_admin_Get_Order_Sensitive_changes_From_number_MonitorCompletedEventHandler
        
        Public Event sys_admin_Get_Order_Sensitive_changes_Source_MonitorCompleted As sys_admin_Get_Order_Sensitive_changes_Source_MonitorCompletedEventHandler
        
        Public Event Get_barcode_Info_MonitorCompleted As Get_barcode_Info_MonitorCompletedEventHandler
        
    End Class
    
End Namespace
