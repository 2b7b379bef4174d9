Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_is_now_calendar_timeCompleted As fensavo_is_now_calendar_timeCompletedEventHandler
    
    '''<remarks/>
    Public Event adjusted_now_dtCompleted As adjusted_now_dtCompletedEventHandler
    
    '''<remarks/>
    Public Event adjusted_now_strCompleted As adjusted_now_strCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_create_internal_activity_valueCompleted As fensavo_create_internal_activity_valueCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_internal_activity_valuesCompleted As fensavo_update_internal_activity_valuesCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_internal_activity_values_21_8_0Completed As fensavo_update_internal_activity_values_21_8_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_internal_activity_valuesCompleted As fensavo_get_internal_activity_valuesCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_machines_running_part_noCompleted As fensavo_get_machines_running_part_noCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_prod_qty_finished_orders_3_0_SCompleted As fensavo_get_prod_qty_finished_orders_3_0_SCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_prod_qty_finished_orders_16_1_38Completed As fensavo_get_prod_qty_finished_orders_16_1_38CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_prod_qty_finished_orders_16_1_64Completed As fensavo_get_prod_qty_finished_orders_16_1_64CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_delete_attention_default_templateCompleted As fensavo_delete_attention_default_templateCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_is_machine_running_orderCompleted As fensavo_is_machine_running_orderCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_attention_get_smartgraph_dataCompleted As fensavo_attention_get_smartgraph_dataCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_smartchart_dataCompleted As fensavo_get_smartchart_dataCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_assembly_pdfsCompleted As fensavo_get_assembly_pdfsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_create_checklistCompleted As fensavo_create_checklistCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_copy_checklistCompleted As fensavo_copy_checklistCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_checklistCompleted As fensavo_update_checklistCompletedEventHandler
    
End Class
