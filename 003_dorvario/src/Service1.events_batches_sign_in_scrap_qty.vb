Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_get_batch_infoCompleted As fensavo_get_batch_infoCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_fensavo_work_order_with_monitor_infoCompleted As fensavo_update_fensavo_work_order_with_monitor_infoCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_consumed_qty_by_card_noCompleted As fensavo_get_consumed_qty_by_card_noCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_employee_signed_in_FensavoCompleted As fensavo_get_employee_signed_in_FensavoCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_employee_signed_in_Fensavo_16_1_38Completed As fensavo_get_employee_signed_in_Fensavo_16_1_38CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_suggest_scrap_qtyCompleted As fensavo_suggest_scrap_qtyCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_suggest_scrap_qty_by_p_orderCompleted As fensavo_suggest_scrap_qty_by_p_orderCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_scrap_info_SF17Completed As fensavo_get_scrap_info_SF17CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_scrap_SF17Completed As fensavo_report_scrap_SF17CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_scrap_to_object_batch_unitsCompleted As fensavo_report_scrap_to_object_batch_unitsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_report_scrap_to_object_batch_units_16_1_23Completed As fensavo_report_scrap_to_object_batch_units_16_1_23CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_set_batch_emptyCompleted As fensavo_set_batch_emptyCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_set_batch_empty_3_0_SCompleted As fensavo_set_batch_empty_3_0_SCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_subtract_from_batchCompleted As fensavo_subtract_from_batchCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_subtract_from_batch_3_0_SCompleted As fensavo_subtract_from_batch_3_0_SCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_signed_in_at_MonitorCompleted As fensavo_get_signed_in_at_MonitorCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_signed_in_at_Monitor_3_0Completed As fensavo_get_signed_in_at_Monitor_3_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_signed_in_at_FensavoCompleted As fensavo_get_signed_in_at_FensavoCompletedEventHandler
    
End Class
