Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event fensavo_get_empty_batch_unit_infoCompleted As fensavo_get_empty_batch_unit_infoCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_empty_batch_unit_info_3_0_SCompleted As fensavo_get_empty_batch_unit_info_3_0_SCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_empty_batch_unit_info_between_datesCompleted As fensavo_get_empty_batch_unit_info_between_datesCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_batch_scrap_correctionCompleted As fensavo_batch_scrap_correctionCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_batch_revoke_correctionCompleted As fensavo_batch_revoke_correctionCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_planned_order_cavitiesCompleted As fensavo_planned_order_cavitiesCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_check_monitorCompleted As fensavo_check_monitorCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_update_process_valuesCompleted As fensavo_update_process_valuesCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_process_valuesCompleted As fensavo_get_process_valuesCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_process_values_3_0Completed As fensavo_get_process_values_3_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_100_100_analysisCompleted As fensavo_100_100_analysisCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_previously_run_order_by_toolCompleted As fensavo_get_previously_run_order_by_toolCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_running_order_cadas_analysisCompleted As fensavo_running_order_cadas_analysisCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_running_order_cadas_analysis_3_0Completed As fensavo_running_order_cadas_analysis_3_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_running_order_cadas_analysis_3_0_RCompleted As fensavo_running_order_cadas_analysis_3_0_RCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_running_order_cadas_analysis_3_0_SCompleted As fensavo_running_order_cadas_analysis_3_0_SCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_process_headingsCompleted As fensavo_get_process_headingsCompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_process_headings_3_0Completed As fensavo_get_process_headings_3_0CompletedEventHandler
    
    '''<remarks/>
    Public Event fensavo_get_process_values_for_excel_exportCompleted As fensavo_get_process_values_for_excel_exportCompletedEventHandler
    
End Class
