Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event get_consumed_time_percentage_running_order_3_0_NCompleted As get_consumed_time_percentage_running_order_3_0_NCompletedEventHandler
    
    '''<remarks/>
    Public Event Get_Planned_qtyCompleted As Get_Planned_qtyCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_time_per_pieceCompleted As fensavo_get_time_per_pieceCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_collation_infoCompleted As fensavo_get_collation_infoCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_2_3_ECompleted As fensavo_get_planned_orders_machine_2_3_ECompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_2_3_FCompleted As fensavo_get_planned_orders_machine_2_3_FCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_2_3_GCompleted As fensavo_get_planned_orders_machine_2_3_GCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_3_0_BCompleted As fensavo_get_planned_orders_machine_3_0_BCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_3_0_CCompleted As fensavo_get_planned_orders_machine_3_0_CCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_3_0_DCompleted As fensavo_get_planned_orders_machine_3_0_DCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_3_0_ECompleted As fensavo_get_planned_orders_machine_3_0_ECompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_3_0_NCompleted As fensavo_get_planned_orders_machine_3_0_NCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_3_0_N_2Completed As fensavo_get_planned_orders_machine_3_0_N_2CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_3_0_OCompleted As fensavo_get_planned_orders_machine_3_0_OCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_orders_machine_3_0_SCompleted As fensavo_get_planned_orders_machine_3_0_SCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_work_order_details_3_0Completed As fensavo_get_planned_work_order_details_3_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_planned_work_order_details_3_1Completed As fensavo_get_planned_work_order_details_3_1CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_machine_id_from_erp_resourceCompleted As fensavo_get_machine_id_from_erp_resourceCompletedEventHandler
    
End Class
