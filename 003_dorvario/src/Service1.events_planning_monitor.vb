Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event fensavo_get_planned_orders_machine_dsCompleted As fensavo_get_planned_orders_machine_dsCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_available_machinesCompleted As fensavo_get_available_machinesCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_available_machines_15_2_18Completed As fensavo_get_available_machines_15_2_18CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_available_Machines_MonitorCompleted As fensavo_get_available_Machines_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_Save_Planning_MonitorCompleted As fensavo_Save_Planning_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_Save_Planning_by_Priority_MonitorCompleted As fensavo_Save_Planning_by_Priority_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_Save_Planning_by_Priority_Monitor_2Completed As fensavo_Save_Planning_by_Priority_Monitor_2CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_Save_Planning_Monitor2Completed As fensavo_Save_Planning_Monitor2CompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_Delete_Planning_Monitor2Completed As fensavo_Delete_Planning_Monitor2CompletedEventHandler
        
        '''<remarks/>
        Public Event MonitorConnectionAuthenticatedCompleted As MonitorConnectionAuthenticatedCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_orders_at_Machine_MonitorCompleted As fensavo_get_orders_at_Machine_MonitorCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_planned_orders_machine_2_3_C_MONITORCompleted As fensavo_get_planned_orders_machine_2_3_C_MONITORCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_planned_orders_machine_2_3_CCompleted As fensavo_get_planned_orders_machine_2_3_CCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_planned_orders_machine_2_3_DCompleted As fensavo_get_planned_orders_machine_2_3_DCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_planned_orders_machine_specified_orderCompleted As fensavo_get_planned_orders_machine_specified_orderCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_prod_qty_finished_ordersCompleted As fensavo_get_prod_qty_finished_ordersCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_collector_messageCompleted As fensavo_get_collector_messageCompletedEventHandler
        
        '''<remarks/>
        Public Event fensavo_get_untransferred_erp_qtyCompleted As fensavo_get_untransferred_erp_qtyCompletedEventHandler
        
    End Class
    
End Namespace
